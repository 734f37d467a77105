' Gives the _BIL_006 row of the dsTraBIL_Dichiarazione dataset typed accessors for loss-recap
' amounts and for the AIII origin, possibility and quota fields, each bound to one column exposed
' by dtBIL_006. Every getter passes the row's item for its column, plus that column's name, to a
' base-class reader: GetFieldlong for Long values and GetFieldString for the two String values.
' Every setter passes the item, the new value and the column name to the base-class SetField. Long
' amounts come in pairs: a read-write property whose getter always passes False as the reader's
' third argument, and a read-only overload that forwards the caller's bolNegative instead. The
' accessors share no state beyond the row and its table, so they can be called in any order.
Partial Public Class dsTraBIL_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_006Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' This name also has a parameterized overload below, so Visual Basic requires the
        ''' Overloads keyword on both declarations; dropping it from only one of them stops the pair
        ''' from compiling.
        ''' </summary>
        Public Overloads Property RiepCopPerdAII() As Long
            Get
                ' Reading row.RiepCopPerdAII passes the row's item for this column, the column
                ' name and False to GetFieldlong, so it returns whatever that reader yields for
                ' the False case; callers who need the other case use the overload below.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdAIIColumn), Me.dtBIL_006.RiepCopPerdAIIColumn.ColumnName, False)
            End Get
            Set
                ' The incoming Long is neither checked nor converted here; SetField receives the
                ' row's existing item for the column, the new value and the column name, in that
                ' order.
                Me.SetField(Me(Me.dtBIL_006.RiepCopPerdAIIColumn), value, Me.dtBIL_006.RiepCopPerdAIIColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' A parameterized read-only property, called as row.RiepCopPerdAII(True). It differs from
        ''' the parameterless getter only by forwarding bolNegative in place of a fixed False, so
        ''' both read the same column and make identical calls when bolNegative is False.
        ''' </summary>
        Public Overloads ReadOnly Property RiepCopPerdAII(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdAIIColumn), Me.dtBIL_006.RiepCopPerdAIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Each loss recap amount below follows the same pattern: a read-write property, plus a
        ''' read-only overload that takes bolNegative. Each one is bound to bridator own column.
        ''' </summary>
        Public Overloads Property RiepCopPerdIAII() As Long
            Get
                ' The item and the name both come from RiepCopPerdIAIIColumn; if they came from
                ' different columns, the reader would get a value and a name that do not match.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIAIIColumn), Me.dtBIL_006.RiepCopPerdIAIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.RiepCopPerdIAIIColumn), value, Me.dtBIL_006.RiepCopPerdIAIIColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property RiepCopPerdIAII(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIAIIColumn), Me.dtBIL_006.RiepCopPerdIAIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property RiepCopPerdIIAII() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIAIIColumn), Me.dtBIL_006.RiepCopPerdIIAIIColumn.ColumnName, False)
            End Get
            Set
                ' Writing here touches only the IIA column, so setting this amount leaves the A,
                ' IA and IIIA amounts of the same series unchanged.
                Me.SetField(Me(Me.dtBIL_006.RiepCopPerdIIAIIColumn), value, Me.dtBIL_006.RiepCopPerdIIAIIColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property RiepCopPerdIIAII(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIAIIColumn), Me.dtBIL_006.RiepCopPerdIIAIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property RiepCopPerdIIIAII() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIIAIIColumn), Me.dtBIL_006.RiepCopPerdIIIAIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.RiepCopPerdIIIAIIColumn), value, Me.dtBIL_006.RiepCopPerdIIIAIIColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property RiepCopPerdIIIAII(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIIAIIColumn), Me.dtBIL_006.RiepCopPerdIIIAIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' RiepAltreAII starts the second AII series; its A, IA, IIA and IIIA members each sit on a
        ''' separate column, like the RiepCopPerd series above.
        ''' </summary>
        Public Overloads Property RiepAltreAII() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreAIIColumn), Me.dtBIL_006.RiepAltreAIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.RiepAltreAIIColumn), value, Me.dtBIL_006.RiepAltreAIIColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property RiepAltreAII(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreAIIColumn), Me.dtBIL_006.RiepAltreAIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property RiepAltreIAII() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIAIIColumn), Me.dtBIL_006.RiepAltreIAIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.RiepAltreIAIIColumn), value, Me.dtBIL_006.RiepAltreIAIIColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property RiepAltreIAII(ByVal bolNegative As Boolean) As Long
            Get
                ' As in every overload here, bolNegative is passed straight through with no
                ' default, so each caller must choose the case explicitly.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIAIIColumn), Me.dtBIL_006.RiepAltreIAIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property RiepAltreIIAII() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIAIIColumn), Me.dtBIL_006.RiepAltreIIAIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.RiepAltreIIAIIColumn), value, Me.dtBIL_006.RiepAltreIIAIIColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property RiepAltreIIAII(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIAIIColumn), Me.dtBIL_006.RiepAltreIIAIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property RiepAltreIIIAII() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIIAIIColumn), Me.dtBIL_006.RiepAltreIIIAIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.RiepAltreIIIAIIColumn), value, Me.dtBIL_006.RiepAltreIIIAIIColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property RiepAltreIIIAII(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIIAIIColumn), Me.dtBIL_006.RiepAltreIIIAIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The String fields have no bolNegative overload and therefore no Overloads keyword;
        ''' GetFieldString takes only the item and the column name.
        ''' </summary>
        Public Property OrigineAIII() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_006.OrigineAIIIColumn), Me.dtBIL_006.OrigineAIIIColumn.ColumnName)
            End Get
            Set
                ' Assigning Nothing or an empty string still goes straight to SetField; this
                ' accessor treats neither case specially.
                Me.SetField(Me(Me.dtBIL_006.OrigineAIIIColumn), value, Me.dtBIL_006.OrigineAIIIColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' PossibAIII is read and written exactly like OrigineAIII but on its own column, so the
        ''' two strings can be set independently and in any order.
        ''' </summary>
        Public Property PossibAIII() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_006.PossibAIIIColumn), Me.dtBIL_006.PossibAIIIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.PossibAIIIColumn), value, Me.dtBIL_006.PossibAIIIColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' QuotaAIII is the one Long amount in the AIII block outside the recap series; it carries
        ''' Overloads because of its bolNegative overload below.
        ''' </summary>
        Public Overloads Property QuotaAIII() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.QuotaAIIIColumn), Me.dtBIL_006.QuotaAIIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.QuotaAIIIColumn), value, Me.dtBIL_006.QuotaAIIIColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Example: after row.QuotaAIII = 1200, row.QuotaAIII and row.QuotaAIII(False) make
        ''' identical calls to GetFieldlong, while row.QuotaAIII(True) differs only in the third
        ''' argument.
        ''' </summary>
        Public Overloads ReadOnly Property QuotaAIII(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.QuotaAIIIColumn), Me.dtBIL_006.QuotaAIIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Loss recap amounts for the AIII group. Their shape matches the AII group above, but each
        ''' is bound to a distinct column, so a copied accessor must have bridator column reference
        ''' updated in all three places: the getter, the setter and the overload.
        ''' </summary>
        Public Overloads Property RiepCopPerdAIII() As Long
            Get
                ' The fixed False matches every other parameterless Long getter in this class, so
                ' a plain read always gives the same case as the overload called with False.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdAIIIColumn), Me.dtBIL_006.RiepCopPerdAIIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.RiepCopPerdAIIIColumn), value, Me.dtBIL_006.RiepCopPerdAIIIColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property RiepCopPerdAIII(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdAIIIColumn), Me.dtBIL_006.RiepCopPerdAIIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property RiepCopPerdIAIII() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIAIIIColumn), Me.dtBIL_006.RiepCopPerdIAIIIColumn.ColumnName, False)
            End Get
            Set
                ' The IA column of the AIII series is separate from RiepCopPerdIAIIColumn, so the
                ' same position in the AII and AIII groups holds two independent values.
                Me.SetField(Me(Me.dtBIL_006.RiepCopPerdIAIIIColumn), value, Me.dtBIL_006.RiepCopPerdIAIIIColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property RiepCopPerdIAIII(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIAIIIColumn), Me.dtBIL_006.RiepCopPerdIAIIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property RiepCopPerdIIAIII() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIAIIIColumn), Me.dtBIL_006.RiepCopPerdIIAIIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.RiepCopPerdIIAIIIColumn), value, Me.dtBIL_006.RiepCopPerdIIAIIIColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only, so there is no setter to keep in step; writes go through the parameterless
        ''' property above.
        ''' </summary>
        Public Overloads ReadOnly Property RiepCopPerdIIAIII(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIAIIIColumn), Me.dtBIL_006.RiepCopPerdIIAIIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property RiepCopPerdIIIAIII() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIIAIIIColumn), Me.dtBIL_006.RiepCopPerdIIIAIIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.RiepCopPerdIIIAIIIColumn), value, Me.dtBIL_006.RiepCopPerdIIIAIIIColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property RiepCopPerdIIIAIII(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIIAIIIColumn), Me.dtBIL_006.RiepCopPerdIIIAIIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' RiepAltreAIII begins the second AIII series, with the same read-write plus bolNegative
        ''' pairing used throughout this class.
        ''' </summary>
        Public Overloads Property RiepAltreAIII() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreAIIIColumn), Me.dtBIL_006.RiepAltreAIIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.RiepAltreAIIIColumn), value, Me.dtBIL_006.RiepAltreAIIIColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property RiepAltreAIII(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreAIIIColumn), Me.dtBIL_006.RiepAltreAIIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property RiepAltreIAIII() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIAIIIColumn), Me.dtBIL_006.RiepAltreIAIIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.RiepAltreIAIIIColumn), value, Me.dtBIL_006.RiepAltreIAIIIColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property RiepAltreIAIII(ByVal bolNegative As Boolean) As Long
            Get
                ' Like every getter here, this one only reads the column and does not change the
                ' row.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIAIIIColumn), Me.dtBIL_006.RiepAltreIAIIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
