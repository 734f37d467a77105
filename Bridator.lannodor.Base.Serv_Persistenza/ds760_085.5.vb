' Gives typed read and write access to the fields of one row of the 760_085 table, with each
' property bound to a single column object reached through dt760_085. Reads go through the
' DataRowBase helpers GetFieldlong, GetFieldDec, GetFieldShort or GetFieldString, which receive
' the cell's current value and the column name. Writes go through SetField with that same cell
' value, the new value and the column name. Numeric Int64 and Decimal columns also expose a
' read-only overload taking bolNegative, which the plain property fixes at False. The two Int16
' columns check the incoming value against a fixed list of choices before anything is written.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_085
    Inherits DataSetBase

    Partial Public Class _760_085Row
        Inherits DataRowBase


        ''' <summary>
        ''' Getter and setter both hand over the cell value together with the column's name, so the
        ''' base helpers see the value alongside the column it belongs to. The getter always passes
        ''' False for the flag that the Boolean overload below exposes.
        ''' </summary>
        Public Property V29_c1() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_085.V29_c1Column), dt760_085.V29_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(Me.dt760_085.V29_c1Column), Value, dt760_085.V29_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload sharing the property's name; its only difference is that the caller's
        ''' bolNegative goes straight to GetFieldlong, so V29_c1 and V29_c1(False) read the cell
        ''' identically.
        ''' </summary>
        Public ReadOnly Property V29_c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_085.V29_c1Column), dt760_085.V29_c1Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same Int64 pattern as V29_c1, bound to the V29_c2 column; the Boolean overload below
        ''' forwards bolNegative unchanged.
        ''' </summary>
        Public Property V29_c2() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_085.V29_c2Column), dt760_085.V29_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(Me.dt760_085.V29_c2Column), Value, dt760_085.V29_c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only, so callers that need a bolNegative of True can only read through this form,
        ''' never write.
        ''' </summary>
        Public ReadOnly Property V29_c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_085.V29_c2Column), dt760_085.V29_c2Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Int64 column read with bolNegative fixed at False and written through SetField without
        ''' any range or value check.
        ''' </summary>
        Public Property V30_c1() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_085.V30_c1Column), dt760_085.V30_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(Me.dt760_085.V30_c1Column), Value, dt760_085.V30_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards the caller's flag to GetFieldlong on the same column as the plain V30_c1
        ''' property.
        ''' </summary>
        Public ReadOnly Property V30_c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_085.V30_c1Column), dt760_085.V30_c1Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same unchecked Int64 read and write pattern, on the V30_c2 column.
        ''' </summary>
        Public Property V30_c2() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_085.V30_c2Column), dt760_085.V30_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(Me.dt760_085.V30_c2Column), Value, dt760_085.V30_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property V30_c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_085.V30_c2Column), dt760_085.V30_c2Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Int64 column with the usual pair of a read-write form and a read-only Boolean overload.
        ''' </summary>
        Public Property V31_c1() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_085.V31_c1Column), dt760_085.V31_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(Me.dt760_085.V31_c1Column), Value, dt760_085.V31_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property V31_c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_085.V31_c1Column), dt760_085.V31_c1Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Any Int64 value is accepted by the setter; only the two Int16 columns further down
        ''' filter what is written.
        ''' </summary>
        Public Property V31_c2() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_085.V31_c2Column), dt760_085.V31_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(Me.dt760_085.V31_c2Column), Value, dt760_085.V31_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property V31_c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_085.V31_c2Column), dt760_085.V31_c2Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same pattern on the V33_c1 column; both getters share the cell lookup and differ only in
        ''' the flag.
        ''' </summary>
        Public Property V33_c1() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_085.V33_c1Column), dt760_085.V33_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(Me.dt760_085.V33_c1Column), Value, dt760_085.V33_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property V33_c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_085.V33_c1Column), dt760_085.V33_c1Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Int64 column V33_c2, written through SetField without validation.
        ''' </summary>
        Public Property V33_c2() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_085.V33_c2Column), dt760_085.V33_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(Me.dt760_085.V33_c2Column), Value, dt760_085.V33_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property V33_c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_085.V33_c2Column), dt760_085.V33_c2Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' String columns have no bolNegative overload, because GetFieldString takes only the cell
        ''' value and the column name.
        ''' </summary>
        Public Property V35_CodFis() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_085.V35_CodFisColumn), dt760_085.V35_CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_085.V35_CodFisColumn), Value, dt760_085.V35_CodFisColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Plain string read and write; whatever string the caller supplies is handed to SetField
        ''' unchanged.
        ''' </summary>
        Public Property V35_Denom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_085.V35_DenomColumn), dt760_085.V35_DenomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_085.V35_DenomColumn), Value, dt760_085.V35_DenomColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Same string pattern, bound to the V36_Codif column.
        ''' </summary>
        Public Property V36_Codif() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_085.V36_CodifColumn), dt760_085.V36_CodifColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_085.V36_CodifColumn), Value, dt760_085.V36_CodifColumn.ColumnName)
            End Set
        End Property


        Public Property V36_Descr() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_085.V36_DescrColumn), dt760_085.V36_DescrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_085.V36_DescrColumn), Value, dt760_085.V36_DescrColumn.ColumnName)
            End Set
        End Property


        Public Property V36_Mod() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_085.V36_ModColumn), dt760_085.V36_ModColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_085.V36_ModColumn), Value, dt760_085.V36_ModColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Stored and returned as String, so no numeric conversion or range check applies here.
        ''' </summary>
        Public Property V36_Anno() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_085.V36_AnnoColumn), dt760_085.V36_AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_085.V36_AnnoColumn), Value, dt760_085.V36_AnnoColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Also a String column; the value is passed through to SetField as given, with no parsing
        ''' or format check.
        ''' </summary>
        Public Property V36_Data() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_085.V36_DataColumn), dt760_085.V36_DataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_085.V36_DataColumn), Value, dt760_085.V36_DataColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Decimal column read through GetFieldDec. Like the Int64 columns, it has a plain form
        ''' fixed at False and a read-only Boolean overload below.
        ''' </summary>
        Public Property V37() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_085.V37Column), dt760_085.V37Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt760_085.V37Column), Value, dt760_085.V37Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passes the caller's bolNegative to GetFieldDec on the same V37 column.
        ''' </summary>
        Public ReadOnly Property V37(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_085.V37Column), dt760_085.V37Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Int16 getter via GetFieldShort, which takes no bolNegative flag, so this column has no
        ''' Boolean overload.
        ''' </summary>
        Public Property V38c2() As Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_085.V38c2Column), dt760_085.V38c2Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Value.ToString is searched as a substring of the list rather than split into
                ' items. Single digits 0 to 3 pass. By contrast, 12 gives "12" and -1 gives "-1",
                ' and neither occurs in "0|1|2|3", so only 0 through 3 get through.
                If Not "0|1|2|3".Contains(Value.ToString) Then
                    ' A refused value raises a message box naming the value and the column, then
                    ' leaves the property without calling SetField. The cell keeps its previous
                    ' value, and the caller gets no exception or return signal.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna V38c2 della tabella 760_085", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Me.Item(Me.dt760_085.V38c2Column), Value, dt760_085.V38c2Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Int64 column with no value check, unlike its Int16 neighbours.
        ''' </summary>
        Public Property V38c3() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_085.V38c3Column), dt760_085.V38c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(Me.dt760_085.V38c3Column), Value, dt760_085.V38c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property V38c3(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_085.V38c3Column), dt760_085.V38c3Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same unchecked Int64 pattern, on the V39c4 column.
        ''' </summary>
        Public Property V39c4() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_085.V39c4Column), dt760_085.V39c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(Me.dt760_085.V39c4Column), Value, dt760_085.V39c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property V39c4(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_085.V39c4Column), dt760_085.V39c4Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' String column written as given.
        ''' </summary>
        Public Property V40c1() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_085.V40c1Column), dt760_085.V40c1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_085.V40c1Column), Value, dt760_085.V40c1Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Second Int16 column with a choice list, read without a flag through GetFieldShort.
        ''' </summary>
        Public Property V40c2() As Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_085.V40c2Column), dt760_085.V40c2Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Same substring check with a shorter list. For example, 2 gives "2", which is
                ' found, while 3 gives "3", which is absent from "0|1|2", so 3 gets the message
                ' and no write.
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna V40c2 della tabella 760_085", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Me.Item(Me.dt760_085.V40c2Column), Value, dt760_085.V40c2Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Int64 column with the usual read-write form plus a read-only Boolean overload.
        ''' </summary>
        Public Property V40c3() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_085.V40c3Column), dt760_085.V40c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(Me.dt760_085.V40c3Column), Value, dt760_085.V40c3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative to GetFieldlong for the V40c3 column.
        ''' </summary>
        Public ReadOnly Property V40c3(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_085.V40c3Column), dt760_085.V40c3Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Last string column; like the others, it has no value check and no overload.
        ''' </summary>
        Public Property V41c1() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_085.V41c1Column), dt760_085.V41c1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_085.V41c1Column), Value, dt760_085.V41c1Column.ColumnName)
            End Set
        End Property

    End Class


End Class
