' Typed row accessors for table 760_029 of the ds760_Obbligatori dataset. Each property maps one
' column of the row to a Long or Short value: reads go through the base-class helpers GetFieldlong
' or GetFieldShort, and writes go through SetField. Column objects and their names always come
' from the member dt760_029. Every Long column is exposed twice: as a read/write property that
' fixes the bolNegative flag to False, and as a read-only overload that lets the caller choose the
' flag. The single Short column, Q62Rip_Ires, adds a setter guard that admits only 0 and 1 and
' shows a message box for anything else instead of storing it.
Option Strict Off
Option Explicit On

Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_029Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read/write accessor for the Q43c7_Ires column. The column object is looked up through
        ''' dt760_029 on every call rather than cached, so the property always addresses whatever
        ''' column that member currently returns.
        ''' </summary>
        Public Property Q43c7_Ires() As Long
            Get
                ' Me(column) fetches the raw stored object for the column and hands it to
                ' GetFieldlong together with the column name. The hard-coded False means this
                ' getter returns the same result as Q43c7_Ires(False).
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c7_IresColumn), Me.dt760_029.Q43c7_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives the current stored value first, then the new Long and the
                ' column name, so the base class is given both the old and the new value for this
                ' column on each assignment.
                Me.SetField(Me(Me.dt760_029.Q43c7_IresColumn), Value, Me.dt760_029.Q43c7_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload differs only by its Boolean parameter and is read-only, so a write must go
        ''' through the parameterless property above. bolNegative is passed to GetFieldlong
        ''' unchanged, and nothing in this row interprets it.
        ''' </summary>
        Public ReadOnly Property Q43c7_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c7_IresColumn), Me.dt760_029.Q43c7_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q43c8_Ires through Q43c15_Ires, including the named columns in between, repeat the
        ''' Q43c7_Ires pattern; only the column reference changes. A new column of this kind needs
        ''' both the pair of properties and a matching Column member on dt760_029.
        ''' </summary>
        Public Property Q43c8_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c8_IresColumn), Me.dt760_029.Q43c8_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.Q43c8_IresColumn), Value, Me.dt760_029.Q43c8_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43c8_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c8_IresColumn), Me.dt760_029.Q43c8_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q43c9_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c9_IresColumn), Me.dt760_029.Q43c9_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.Q43c9_IresColumn), Value, Me.dt760_029.Q43c9_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43c9_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c9_IresColumn), Me.dt760_029.Q43c9_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q43c10_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c10_IresColumn), Me.dt760_029.Q43c10_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.Q43c10_IresColumn), Value, Me.dt760_029.Q43c10_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43c10_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c10_IresColumn), Me.dt760_029.Q43c10_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q43c11_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c11_IresColumn), Me.dt760_029.Q43c11_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.Q43c11_IresColumn), Value, Me.dt760_029.Q43c11_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43c11_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c11_IresColumn), Me.dt760_029.Q43c11_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q43c12_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c12_IresColumn), Me.dt760_029.Q43c12_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.Q43c12_IresColumn), Value, Me.dt760_029.Q43c12_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43c12_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c12_IresColumn), Me.dt760_029.Q43c12_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q43AltreDetr_Ires sits between Q43c12_Ires and Q43c13_Ires in declaration order. The
        ''' order has no effect on lookup, because every accessor addresses its column by column
        ''' object and name rather than by position.
        ''' </summary>
        Public Property Q43AltreDetr_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43AltreDetr_IresColumn), Me.dt760_029.Q43AltreDetr_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.Q43AltreDetr_IresColumn), Value, Me.dt760_029.Q43AltreDetr_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43AltreDetr_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43AltreDetr_IresColumn), Me.dt760_029.Q43AltreDetr_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q43c13_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c13_IresColumn), Me.dt760_029.Q43c13_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.Q43c13_IresColumn), Value, Me.dt760_029.Q43c13_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43c13_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c13_IresColumn), Me.dt760_029.Q43c13_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q43c14_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c14_IresColumn), Me.dt760_029.Q43c14_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.Q43c14_IresColumn), Value, Me.dt760_029.Q43c14_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43c14_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c14_IresColumn), Me.dt760_029.Q43c14_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' As with every Long accessor here, the raw cell object is passed straight to GetFieldlong
        ''' whatever it holds, so any handling of an empty or missing value is left entirely to that
        ''' helper.
        ''' </summary>
        Public Property Q43AlloggiSoc_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43AlloggiSoc_IresColumn), Me.dt760_029.Q43AlloggiSoc_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.Q43AlloggiSoc_IresColumn), Value, Me.dt760_029.Q43AlloggiSoc_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43AlloggiSoc_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43AlloggiSoc_IresColumn), Me.dt760_029.Q43AlloggiSoc_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q43AltriCre_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43AltriCre_IresColumn), Me.dt760_029.Q43AltriCre_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.Q43AltriCre_IresColumn), Value, Me.dt760_029.Q43AltriCre_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43AltriCre_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43AltriCre_IresColumn), Me.dt760_029.Q43AltriCre_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q43c15_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c15_IresColumn), Me.dt760_029.Q43c15_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.Q43c15_IresColumn), Value, Me.dt760_029.Q43c15_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43c15_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c15_IresColumn), Me.dt760_029.Q43c15_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q43ImpAcc_Ires is stored in its own column and is not derived from the Q43 columns
        ''' above; no accessor in this row computes one column from others.
        ''' </summary>
        Public Property Q43ImpAcc_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43ImpAcc_IresColumn), Me.dt760_029.Q43ImpAcc_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.Q43ImpAcc_IresColumn), Value, Me.dt760_029.Q43ImpAcc_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43ImpAcc_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43ImpAcc_IresColumn), Me.dt760_029.Q43ImpAcc_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Q62 group uses the same Long read/write and read-only pairs; only Q62Rip_Ires at the
        ''' end departs from that pattern.
        ''' </summary>
        Public Property Q62Redd_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62Redd_IresColumn), Me.dt760_029.Q62Redd_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.Q62Redd_IresColumn), Value, Me.dt760_029.Q62Redd_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62Redd_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62Redd_IresColumn), Me.dt760_029.Q62Redd_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q62ImpEst_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62ImpEst_IresColumn), Me.dt760_029.Q62ImpEst_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.Q62ImpEst_IresColumn), Value, Me.dt760_029.Q62ImpEst_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62ImpEst_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62ImpEst_IresColumn), Me.dt760_029.Q62ImpEst_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q62Totale_Ires reads and writes its own column. It is not summed here from Q62Redd_Ires,
        ''' Q62ImpEst_Ires or Q62Fondi_Ires, so keeping the total consistent with them is up to
        ''' callers.
        ''' </summary>
        Public Property Q62Totale_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62Totale_IresColumn), Me.dt760_029.Q62Totale_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.Q62Totale_IresColumn), Value, Me.dt760_029.Q62Totale_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62Totale_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62Totale_IresColumn), Me.dt760_029.Q62Totale_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q62Fondi_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62Fondi_IresColumn), Me.dt760_029.Q62Fondi_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.Q62Fondi_IresColumn), Value, Me.dt760_029.Q62Fondi_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62Fondi_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62Fondi_IresColumn), Me.dt760_029.Q62Fondi_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short-typed column with no bolNegative overload. GetFieldShort is called with only the
        ''' raw value and the column name, so there is no flag to forward.
        ''' </summary>
        Public Property Q62Rip_Ires() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_029.Q62Rip_IresColumn), Me.dt760_029.Q62Rip_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The check is a substring test of Value's decimal text against "0|1". For
                ' example, 0 gives "0" and 1 gives "1", both of which are found, while 2 gives "2"
                ' and -1 gives "-1", neither of which is found. No Short renders as "|", "0|" or
                ' "0|1", so exactly 0 and 1 pass.
                If Not "0|1".Contains(Value.ToString) Then
                    ' On a rejected value the user sees this message and the setter returns
                    ' normally without raising an error. The column keeps bridator previous value, so a
                    ' caller can only detect the rejection by reading the property back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Q62Rip_Ires della tabella 760_029", Value.ToString))
                Else
                    ' Only an admitted value reaches SetField, so this property never writes a
                    ' value outside 0 and 1. The getter does not repeat the check, so a value
                    ' placed in the column by other means is returned as stored.
                    Me.SetField(Me(Me.dt760_029.Q62Rip_IresColumn), Value, Me.dt760_029.Q62Rip_IresColumn.ColumnName)
                End If
            End Set
        End Property

    End Class ' End Class _760_029Row

End Class ' End Class DataSet
