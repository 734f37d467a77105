' Exposes the columns of one row of the 760_042 table as typed Long properties on the nested
' _760_042Row class, which extends DataRowBase. Each column gets a read/write property and a
' same-named read-only overload taking bolNegative. Reads hand GetFieldlong the row's value for
' that column (taken through the row indexer with a column object from dt760_042), the column's
' name and a flag. Writes hand SetField that current value, the new value and the name. No
' property touches any column but its own, so the properties share only the row itself and need no
' call order.
Partial Public Class ds760_042
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _760_042Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' This is the plain read/write form of one amount. Bridator getter matches L4ImpEst(False), so
        ''' both forms must keep pointing at the same column.
        ''' </summary>
        Public Property L4ImpEst() As Long
            Get
                ' The column object is used twice, as the indexer key and for its ColumnName, so
                ' the value and the name passed to GetFieldlong always come from the same column.
                ' Copying this line for a new column means changing both references together.
                Return GetFieldlong(Me(dt760_042.L4ImpEstColumn), dt760_042.L4ImpEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives the row's current value for the column alongside the new
                ' Value. The property adds no check or conversion of its own before that call.
                SetField(Me(dt760_042.L4ImpEstColumn), Value, dt760_042.L4ImpEstColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB allows this overload to share the read/write property's name because bridator parameter
        ''' list differs. It is ReadOnly, so writes always go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property L4ImpEst(ByVal bolNegative As Boolean) As Long
            Get
                ' Only the third argument differs from the parameterless getter. Passing True here
                ' is the only way a caller reaches GetFieldlong with the flag set for this column.
                Return GetFieldlong(Me(dt760_042.L4ImpEstColumn), dt760_042.L4ImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Trust amount is bridator own column with the same accessor pattern. Setting L4ImpEst does
        ''' not touch it, and setting this does not touch L4ImpEst.
        ''' </summary>
        Public Property L4ImpEstTrust() As Long
            Get
                ' Reads L4ImpEstTrustColumn rather than L4ImpEstColumn. Mixing the two references
                ' between the indexer and the name argument would hand GetFieldlong one column's
                ' value labelled with the other column's name.
                Return GetFieldlong(Me(dt760_042.L4ImpEstTrustColumn), dt760_042.L4ImpEstTrustColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes only the Trust column, so a caller that wants both L4 amounts changed has
                ' to set L4ImpEst and L4ImpEstTrust separately.
                SetField(Me(dt760_042.L4ImpEstTrustColumn), Value, dt760_042.L4ImpEstTrustColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged overload for the Trust amount, mirroring L4ImpEst(Boolean). It has no setter, so
        ''' any write goes through the parameterless L4ImpEstTrust.
        ''' </summary>
        Public ReadOnly Property L4ImpEstTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L4ImpEstTrustColumn), dt760_042.L4ImpEstTrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' L4RecImpSos and L4RecImpSosTrust repeat the plain-plus-Trust pairing used for L4ImpEst,
        ''' and each one is bound to its own column.
        ''' </summary>
        Public Property L4RecImpSos() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L4RecImpSosColumn), dt760_042.L4RecImpSosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_042.L4RecImpSosColumn), Value, dt760_042.L4RecImpSosColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' With bolNegative set to False this returns exactly what L4RecImpSos returns, because
        ''' both getters make the same GetFieldlong call.
        ''' </summary>
        Public ReadOnly Property L4RecImpSos(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L4RecImpSosColumn), dt760_042.L4RecImpSosColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property L4RecImpSosTrust() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L4RecImpSosTrustColumn), dt760_042.L4RecImpSosTrustColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_042.L4RecImpSosTrustColumn), Value, dt760_042.L4RecImpSosTrustColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like the other L4 overloads, the caller's flag is passed through unchanged, so the
        ''' caller alone decides how GetFieldlong treats this read.
        ''' </summary>
        Public ReadOnly Property L4RecImpSosTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L4RecImpSosTrustColumn), dt760_042.L4RecImpSosTrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' From this point, most line codes come as a Red and a Spe column, and each has bridator own
        ''' getter, setter and negative-option getter.
        ''' </summary>
        Public Property L5Red() As Long
            Get
                ' For example, L5Red and L5Red(False) build the identical argument list (the
                ' L5RedColumn value, its ColumnName, False). Any difference a caller sees can come
                ' only from passing True.
                Return GetFieldlong(Me(dt760_042.L5RedColumn), dt760_042.L5RedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_042.L5RedColumn), Value, dt760_042.L5RedColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property L5Red(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L5RedColumn), dt760_042.L5RedColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' L5Spe reads and writes L5SpeColumn only. Its pairing with L5Red exists only in the
        ''' naming, since no property here combines or compares the two.
        ''' </summary>
        Public Property L5Spe() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L5SpeColumn), dt760_042.L5SpeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_042.L5SpeColumn), Value, dt760_042.L5SpeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property L5Spe(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L5SpeColumn), dt760_042.L5SpeColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' L6 through L8 follow the same Red/Spe pairing as L5, giving six read/write properties
        ''' and six flagged overloads among them.
        ''' </summary>
        Public Property L6Red() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L6RedColumn), dt760_042.L6RedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_042.L6RedColumn), Value, dt760_042.L6RedColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property L6Red(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L6RedColumn), dt760_042.L6RedColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property L6Spe() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L6SpeColumn), dt760_042.L6SpeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_042.L6SpeColumn), Value, dt760_042.L6SpeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property L6Spe(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L6SpeColumn), dt760_042.L6SpeColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property L7Red() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L7RedColumn), dt760_042.L7RedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_042.L7RedColumn), Value, dt760_042.L7RedColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property L7Red(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L7RedColumn), dt760_042.L7RedColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property L7Spe() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L7SpeColumn), dt760_042.L7SpeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_042.L7SpeColumn), Value, dt760_042.L7SpeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property L7Spe(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L7SpeColumn), dt760_042.L7SpeColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property L8Red() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L8RedColumn), dt760_042.L8RedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_042.L8RedColumn), Value, dt760_042.L8RedColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property L8Red(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L8RedColumn), dt760_042.L8RedColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property L8Spe() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L8SpeColumn), dt760_042.L8SpeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_042.L8SpeColumn), Value, dt760_042.L8SpeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property L8Spe(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L8SpeColumn), dt760_042.L8SpeColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Unlike L5 to L8, L9Red is followed directly by L10c1A rather than by an L9Spe property.
        ''' </summary>
        Public Property L9Red() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L9RedColumn), dt760_042.L9RedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_042.L9RedColumn), Value, dt760_042.L9RedColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property L9Red(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L9RedColumn), dt760_042.L9RedColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' L10c1A does not use the Red/Spe suffix. Its column is L10c1AColumn, and it is otherwise
        ''' handled the same way, with the parameterless getter passing False.
        ''' </summary>
        Public Property L10c1A() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L10c1AColumn), dt760_042.L10c1AColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_042.L10c1AColumn), Value, dt760_042.L10c1AColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property L10c1A(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L10c1AColumn), dt760_042.L10c1AColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' L10Red and L11Red, like L9Red, have no Spe neighbour in the sequence. Code that assumes
        ''' every Red has a matching Spe would not fit these columns.
        ''' </summary>
        Public Property L10Red() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L10RedColumn), dt760_042.L10RedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_042.L10RedColumn), Value, dt760_042.L10RedColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property L10Red(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L10RedColumn), dt760_042.L10RedColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property L11Red() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L11RedColumn), dt760_042.L11RedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_042.L11RedColumn), Value, dt760_042.L11RedColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property L11Red(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L11RedColumn), dt760_042.L11RedColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' L12 returns to the Red/Spe pairing, with L12Red and L12Spe bound to separate columns.
        ''' </summary>
        Public Property L12Red() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L12RedColumn), dt760_042.L12RedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_042.L12RedColumn), Value, dt760_042.L12RedColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property L12Red(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L12RedColumn), dt760_042.L12RedColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property L12Spe() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L12SpeColumn), dt760_042.L12SpeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_042.L12SpeColumn), Value, dt760_042.L12SpeColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged getter for L12Spe. Like every overload in the class it is read-only, so the flag
        ''' never reaches SetField.
        ''' </summary>
        Public ReadOnly Property L12Spe(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L12SpeColumn), dt760_042.L12SpeColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' L13Red ends the row class and again has no Spe counterpart in the sequence. A column
        ''' added after it would need both a read/write property and a flagged overload to match the
        ''' rest.
        ''' </summary>
        Public Property L13Red() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L13RedColumn), dt760_042.L13RedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_042.L13RedColumn), Value, dt760_042.L13RedColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property L13Red(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative goes straight through, so every flagged read of L13Red depends only
                ' on the caller's choice and on GetFieldlong.
                Return GetFieldlong(Me(dt760_042.L13RedColumn), dt760_042.L13RedColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class


End Class
