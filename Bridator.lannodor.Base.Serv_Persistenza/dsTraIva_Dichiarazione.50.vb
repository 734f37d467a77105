' Strongly typed table and row classes for the _IVA_088 rows of the dsTraIva_Dichiarazione data
' set, built on the framework's DataSetBase, DataTableBase and DataRowBase types. The table's
' NewRow path goes through NewRowFromBuilder, so each row it creates is an _IVA_088Row whose
' constructor caches the owning table in dtIVA_088. Every row property then reads or writes one
' column through that cached table. It reads the raw cell, hands it with the column name to an
' inherited helper (GetFieldString, GetFieldShort or SetField), and writes the cell back. Rows are
' looked up by a three-part key of ChiavePadre, ChiaveCustom and Sys_NumArc.
Partial Public Class dsTraIva_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IVA_088DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Creates a Detached row with the table's schema and column defaults. FindByKey and
        ''' enumeration cannot see it until it is passed to Add_IVA_088Row. The cast cannot fail
        ''' because NewRow builds rows through NewRowFromBuilder below.
        ''' </summary>
        Public Function New_IVA_088Row() As _IVA_088Row
            Return CType(Me.NewRow, _IVA_088Row)
        End Function

        ''' <summary>
        ''' Takes the row out of the Rows collection entirely rather than marking it Deleted, so the
        ''' table's change tracking keeps no deletion for it.
        ''' </summary>
        Public Sub Remove_IVA_088Row(ByVal row As _IVA_088Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Attaches a row made by New_IVA_088Row. DataRowCollection.Add throws ArgumentException if
        ''' the row already belongs to this or another table. It throws ConstraintException if a
        ''' primary key or unique constraint is set and the key values duplicate an existing row.
        ''' </summary>
        Public Sub Add_IVA_088Row(ByVal row As _IVA_088Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets For Each run directly over the table, yielding rows typed as Object that callers
        ''' cast to _IVA_088Row. Adding or removing rows while enumerating invalidates the
        ''' enumerator, and the next MoveNext throws InvalidOperationException.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function


        ''' <summary>
        ''' DataTable calls this whenever it needs a new row, such as for NewRow or loading. That
        ''' makes every row in this table an _IVA_088Row and keeps the casts in New_IVA_088Row and
        ''' FindByKey valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _IVA_088Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row type to use when it creates row arrays, so the arrays it
        ''' returns hold _IVA_088Row instances.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_088Row)
        End Function


        ''' <summary>
        ''' Looks a row up by its full primary key, and the array order here must match the order of
        ''' the table's PrimaryKey columns. Rows.Find throws MissingPrimaryKeyException if
        ''' PrimaryKey is not set. With no match Find returns Nothing and so does this function, so
        ''' FindByKey("A", "B", "1") on a table without that key triple returns Nothing rather than
        ''' throwing.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _IVA_088Row

            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _IVA_088Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _IVA_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Friend, so only code in this assembly builds rows; NewRowFromBuilder is the path shown.
        ''' The cached dtIVA_088 gives every property below typed access to its column objects
        ''' without casting Me.Table each time.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The builder has already attached the row to bridator table here. If a row of this type
            ' were built for any other table, this cast would throw InvalidCastException.
            Me.dtIVA_088 = CType(Me.Table, _IVA_088DataTable)
        End Sub

#Region "Get String"
        ''' <summary>
        ''' Every String property below follows the same three steps: read the raw cell, which may
        ''' be DBNull.Value, convert it with the inherited GetFieldString given the column name,
        ''' then write _value back. That write-back assigns through the DataRow indexer, so
        ''' ColumnChanging and ColumnChanged fire even on a plain read. Reading a Deleted row throws
        ''' DeletedRowInaccessibleException at the first step.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Dim _value As Object = Me(Me.dtIVA_088.FLAGColumn)
                Dim _result As String = GetFieldString(_value, Me.dtIVA_088.FLAGColumn.ColumnName)
                ' Stores _value back so that any change GetFieldString makes to it by reference
                ' reaches the row; when it makes none, the same value is simply reassigned.
                Me(Me.dtIVA_088.FLAGColumn) = _value
                Return _result
            End Get

            Set(ByVal value As String)
                ' The setter passes both the current cell value and the new value to SetField.
                ' Only the final assignment stores anything, so the cell gets whatever SetField
                ' leaves in _value, which is still the old value if SetField does not change it in
                ' place.
                Dim _value As Object = Me(Me.dtIVA_088.FLAGColumn)
                SetField(_value, value, Me.dtIVA_088.FLAGColumn.ColumnName)
                Me(Me.dtIVA_088.FLAGColumn) = _value
            End Set

        End Property


        ''' <summary>
        ''' Maps the DatVar column, which is separate from Var_Data, so writing one leaves the other
        ''' untouched.
        ''' </summary>
        Public Property DatVar() As String
            Get
                Dim _value As Object = Me(Me.dtIVA_088.DatVarColumn)
                Dim _result As String = GetFieldString(_value, Me.dtIVA_088.DatVarColumn.ColumnName)
                Me(Me.dtIVA_088.DatVarColumn) = _value
                Return _result
            End Get

            Set(ByVal value As String)
                Dim _value As Object = Me(Me.dtIVA_088.DatVarColumn)
                SetField(_value, value, Me.dtIVA_088.DatVarColumn.ColumnName)
                Me(Me.dtIVA_088.DatVarColumn) = _value
            End Set

        End Property


        ''' <summary>
        ''' Separate from Var_Ora in the same way. Both are held as String, so no date or time
        ''' parsing happens in this class.
        ''' </summary>
        Public Property OraVar() As String
            Get
                Dim _value As Object = Me(Me.dtIVA_088.OraVarColumn)
                Dim _result As String = GetFieldString(_value, Me.dtIVA_088.OraVarColumn.ColumnName)
                Me(Me.dtIVA_088.OraVarColumn) = _value
                Return _result
            End Get

            Set(ByVal value As String)
                Dim _value As Object = Me(Me.dtIVA_088.OraVarColumn)
                SetField(_value, value, Me.dtIVA_088.OraVarColumn.ColumnName)
                Me(Me.dtIVA_088.OraVarColumn) = _value
            End Set

        End Property


        ''' <summary>
        ''' A distinct column from FLAG; the two are read and written independently.
        ''' </summary>
        Public Property FlagEdit() As String
            Get
                Dim _value As Object = Me(Me.dtIVA_088.FlagEditColumn)
                Dim _result As String = GetFieldString(_value, Me.dtIVA_088.FlagEditColumn.ColumnName)
                Me(Me.dtIVA_088.FlagEditColumn) = _value
                Return _result
            End Get

            Set(ByVal value As String)
                Dim _value As Object = Me(Me.dtIVA_088.FlagEditColumn)
                SetField(_value, value, Me.dtIVA_088.FlagEditColumn.ColumnName)
                Me(Me.dtIVA_088.FlagEditColumn) = _value
            End Set

        End Property


        ''' <summary>
        ''' First part of the key used by FindByKey. Changing it here changes the row's key, so a
        ''' later FindByKey must use the new value. If a primary key constraint is set and the new
        ''' triple already exists, the write-back throws ConstraintException.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Dim _value As Object = Me(Me.dtIVA_088.ChiavePadreColumn)
                Dim _result As String = GetFieldString(_value, Me.dtIVA_088.ChiavePadreColumn.ColumnName)
                Me(Me.dtIVA_088.ChiavePadreColumn) = _value
                Return _result
            End Get

            Set(ByVal value As String)
                Dim _value As Object = Me(Me.dtIVA_088.ChiavePadreColumn)
                SetField(_value, value, Me.dtIVA_088.ChiavePadreColumn.ColumnName)
                Me(Me.dtIVA_088.ChiavePadreColumn) = _value
            End Set

        End Property


        ''' <summary>
        ''' Second key part, with the same effect on FindByKey and on the key constraint as
        ''' ChiavePadre. The third key part, Sys_NumArc, has no property in this class and is
        ''' reached only through FindByKey.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                Dim _value As Object = Me(Me.dtIVA_088.ChiaveCustomColumn)
                Dim _result As String = GetFieldString(_value, Me.dtIVA_088.ChiaveCustomColumn.ColumnName)
                Me(Me.dtIVA_088.ChiaveCustomColumn) = _value
                Return _result
            End Get

            Set(ByVal value As String)
                Dim _value As Object = Me(Me.dtIVA_088.ChiaveCustomColumn)
                SetField(_value, value, Me.dtIVA_088.ChiaveCustomColumn.ColumnName)
                Me(Me.dtIVA_088.ChiaveCustomColumn) = _value
            End Set

        End Property


        Public Property Var_Data() As String
            Get
                Dim _value As Object = Me(Me.dtIVA_088.Var_DataColumn)
                Dim _result As String = GetFieldString(_value, Me.dtIVA_088.Var_DataColumn.ColumnName)
                Me(Me.dtIVA_088.Var_DataColumn) = _value
                Return _result
            End Get

            Set(ByVal value As String)
                Dim _value As Object = Me(Me.dtIVA_088.Var_DataColumn)
                SetField(_value, value, Me.dtIVA_088.Var_DataColumn.ColumnName)
                Me(Me.dtIVA_088.Var_DataColumn) = _value
            End Set

        End Property


        Public Property Var_Ora() As String
            Get
                Dim _value As Object = Me(Me.dtIVA_088.Var_OraColumn)
                Dim _result As String = GetFieldString(_value, Me.dtIVA_088.Var_OraColumn.ColumnName)
                Me(Me.dtIVA_088.Var_OraColumn) = _value
                Return _result
            End Get

            Set(ByVal value As String)
                Dim _value As Object = Me(Me.dtIVA_088.Var_OraColumn)
                SetField(_value, value, Me.dtIVA_088.Var_OraColumn.ColumnName)
                Me(Me.dtIVA_088.Var_OraColumn) = _value
            End Set

        End Property


        ''' <summary>
        ''' Held as text like the other String properties. If the column has a MaxLength, the
        ''' DataRow indexer throws ArgumentException when the write-back stores a longer string.
        ''' </summary>
        Public Property Var_SiglaOp() As String
            Get
                Dim _value As Object = Me(Me.dtIVA_088.Var_SiglaOpColumn)
                Dim _result As String = GetFieldString(_value, Me.dtIVA_088.Var_SiglaOpColumn.ColumnName)
                Me(Me.dtIVA_088.Var_SiglaOpColumn) = _value
                Return _result
            End Get

            Set(ByVal value As String)
                Dim _value As Object = Me(Me.dtIVA_088.Var_SiglaOpColumn)
                SetField(_value, value, Me.dtIVA_088.Var_SiglaOpColumn.ColumnName)
                Me(Me.dtIVA_088.Var_SiglaOpColumn) = _value
            End Set

        End Property


#End Region
#Region "Get Short"
        ''' <summary>
        ''' One of the two Short properties, with Messaggi. The getter converts through
        ''' GetFieldShort instead of GetFieldString, so how a DBNull or non-numeric cell comes back
        ''' is decided there. The setter calls SetField with a Short value.
        ''' </summary>
        Public Property Calcolo() As Short
            Get
                Dim _value As Object = Me(Me.dtIVA_088.CalcoloColumn)
                Dim _result As Short = GetFieldShort(_value, Me.dtIVA_088.CalcoloColumn.ColumnName)
                Me(Me.dtIVA_088.CalcoloColumn) = _value
                Return _result
            End Get

            Set(ByVal value As Short)
                Dim _value As Object = Me(Me.dtIVA_088.CalcoloColumn)
                SetField(_value, value, Me.dtIVA_088.CalcoloColumn.ColumnName)
                Me(Me.dtIVA_088.CalcoloColumn) = _value
            End Set

        End Property

        ''' <summary>
        ''' Though it sits among the Short properties, this is a String column read through
        ''' GetFieldString.
        ''' </summary>
        Public Property PronSta() As String
            Get
                Dim _value As Object = Me(Me.dtIVA_088.PronStaColumn)
                Dim _result As String = GetFieldString(_value, Me.dtIVA_088.PronStaColumn.ColumnName)
                Me(Me.dtIVA_088.PronStaColumn) = _value
                Return _result
            End Get

            Set(ByVal value As String)
                Dim _value As Object = Me(Me.dtIVA_088.PronStaColumn)
                SetField(_value, value, Me.dtIVA_088.PronStaColumn.ColumnName)
                Me(Me.dtIVA_088.PronStaColumn) = _value
            End Set

        End Property

        ''' <summary>
        ''' The second Short property, limited to -32768 through 32767. A caller converting a larger
        ''' Integer with CShort before calling the setter gets OverflowException, for example
        ''' CShort(40000).
        ''' </summary>
        Public Property Messaggi() As Short
            Get
                Dim _value As Object = Me(Me.dtIVA_088.MessaggiColumn)
                Dim _result As Short = GetFieldShort(_value, Me.dtIVA_088.MessaggiColumn.ColumnName)
                Me(Me.dtIVA_088.MessaggiColumn) = _value
                Return _result
            End Get

            Set(ByVal value As Short)
                Dim _value As Object = Me(Me.dtIVA_088.MessaggiColumn)
                SetField(_value, value, Me.dtIVA_088.MessaggiColumn.ColumnName)
                Me(Me.dtIVA_088.MessaggiColumn) = _value
            End Set

        End Property


        Public Property EseguiMes() As String
            Get
                Dim _value As Object = Me(Me.dtIVA_088.EseguiMesColumn)
                Dim _result As String = GetFieldString(_value, Me.dtIVA_088.EseguiMesColumn.ColumnName)
                Me(Me.dtIVA_088.EseguiMesColumn) = _value
                Return _result
            End Get

            Set(ByVal value As String)
                Dim _value As Object = Me(Me.dtIVA_088.EseguiMesColumn)
                SetField(_value, value, Me.dtIVA_088.EseguiMesColumn.ColumnName)
                Me(Me.dtIVA_088.EseguiMesColumn) = _value
            End Set

        End Property


        Public Property DaCalcolare() As String
            Get
                Dim _value As Object = Me(Me.dtIVA_088.DaCalcolareColumn)
                Dim _result As String = GetFieldString(_value, Me.dtIVA_088.DaCalcolareColumn.ColumnName)
                Me(Me.dtIVA_088.DaCalcolareColumn) = _value
                Return _result
            End Get

            Set(ByVal value As String)
                Dim _value As Object = Me(Me.dtIVA_088.DaCalcolareColumn)
                SetField(_value, value, Me.dtIVA_088.DaCalcolareColumn.ColumnName)
                Me(Me.dtIVA_088.DaCalcolareColumn) = _value
            End Set

        End Property


        ''' <summary>
        ''' RichA through RichJ each map their own String column, and so do RichA_S3A and the
        ''' RichF_S1, RichF_S2 and RichF_S6 variants. The suffixed ones are separate columns, not
        ''' derived from the base property, so each must be read and set on its own.
        ''' </summary>
        Public Property RichA() As String
            Get
                Dim _value As Object = Me(Me.dtIVA_088.RichAColumn)
                Dim _result As String = GetFieldString(_value, Me.dtIVA_088.RichAColumn.ColumnName)
                Me(Me.dtIVA_088.RichAColumn) = _value
                Return _result
            End Get

            Set(ByVal value As String)
                Dim _value As Object = Me(Me.dtIVA_088.RichAColumn)
                SetField(_value, value, Me.dtIVA_088.RichAColumn.ColumnName)
                Me(Me.dtIVA_088.RichAColumn) = _value
            End Set

        End Property


        Public Property RichB() As String
            Get
                Dim _value As Object = Me(Me.dtIVA_088.RichBColumn)
                Dim _result As String = GetFieldString(_value, Me.dtIVA_088.RichBColumn.ColumnName)
                Me(Me.dtIVA_088.RichBColumn) = _value
                Return _result
            End Get

            Set(ByVal value As String)
                Dim _value As Object = Me(Me.dtIVA_088.RichBColumn)
                SetField(_value, value, Me.dtIVA_088.RichBColumn.ColumnName)
                Me(Me.dtIVA_088.RichBColumn) = _value
            End Set

        End Property


        Public Property RichA_S3A() As String
            Get
                Dim _value As Object = Me(Me.dtIVA_088.RichA_S3AColumn)
                Dim _result As String = GetFieldString(_value, Me.dtIVA_088.RichA_S3AColumn.ColumnName)
                Me(Me.dtIVA_088.RichA_S3AColumn) = _value
                Return _result
            End Get

            Set(ByVal value As String)
                Dim _value As Object = Me(Me.dtIVA_088.RichA_S3AColumn)
                SetField(_value, value, Me.dtIVA_088.RichA_S3AColumn.ColumnName)
                Me(Me.dtIVA_088.RichA_S3AColumn) = _value
            End Set

        End Property


        Public Property RichC() As String
            Get
                Dim _value As Object = Me(Me.dtIVA_088.RichCColumn)
                Dim _result As String = GetFieldString(_value, Me.dtIVA_088.RichCColumn.ColumnName)
                Me(Me.dtIVA_088.RichCColumn) = _value
                Return _result
            End Get

            Set(ByVal value As String)
                Dim _value As Object = Me(Me.dtIVA_088.RichCColumn)
                SetField(_value, value, Me.dtIVA_088.RichCColumn.ColumnName)
                Me(Me.dtIVA_088.RichCColumn) = _value
            End Set

        End Property


        Public Property RichD() As String
            Get
                Dim _value As Object = Me(Me.dtIVA_088.RichDColumn)
                Dim _result As String = GetFieldString(_value, Me.dtIVA_088.RichDColumn.ColumnName)
                Me(Me.dtIVA_088.RichDColumn) = _value
                Return _result
            End Get

            Set(ByVal value As String)
                Dim _value As Object = Me(Me.dtIVA_088.RichDColumn)
                SetField(_value, value, Me.dtIVA_088.RichDColumn.ColumnName)
                Me(Me.dtIVA_088.RichDColumn) = _value
            End Set

        End Property


        Public Property RichE() As String
            Get
                Dim _value As Object = Me(Me.dtIVA_088.RichEColumn)
                Dim _result As String = GetFieldString(_value, Me.dtIVA_088.RichEColumn.ColumnName)
                Me(Me.dtIVA_088.RichEColumn) = _value
                Return _result
            End Get

            Set(ByVal value As String)
                Dim _value As Object = Me(Me.dtIVA_088.RichEColumn)
                SetField(_value, value, Me.dtIVA_088.RichEColumn.ColumnName)
                Me(Me.dtIVA_088.RichEColumn) = _value
            End Set

        End Property


        Public Property RichF() As String
            Get
                Dim _value As Object = Me(Me.dtIVA_088.RichFColumn)
                Dim _result As String = GetFieldString(_value, Me.dtIVA_088.RichFColumn.ColumnName)
                Me(Me.dtIVA_088.RichFColumn) = _value
                Return _result
            End Get

            Set(ByVal value As String)
                Dim _value As Object = Me(Me.dtIVA_088.RichFColumn)
                SetField(_value, value, Me.dtIVA_088.RichFColumn.ColumnName)
                Me(Me.dtIVA_088.RichFColumn) = _value
            End Set

        End Property


        ''' <summary>
        ''' A separate column from RichF, so setting RichF does not change it, nor does setting it
        ''' change RichF.
        ''' </summary>
        Public Property RichF_S1() As String
            Get
                Dim _value As Object = Me(Me.dtIVA_088.RichF_S1Column)
                Dim _result As String = GetFieldString(_value, Me.dtIVA_088.RichF_S1Column.ColumnName)
                Me(Me.dtIVA_088.RichF_S1Column) = _value
                Return _result
            End Get

            Set(ByVal value As String)
                Dim _value As Object = Me(Me.dtIVA_088.RichF_S1Column)
                SetField(_value, value, Me.dtIVA_088.RichF_S1Column.ColumnName)
                Me(Me.dtIVA_088.RichF_S1Column) = _value
            End Set

        End Property


        Public Property RichF_S2() As String
            Get
                Dim _value As Object = Me(Me.dtIVA_088.RichF_S2Column)
                Dim _result As String = GetFieldString(_value, Me.dtIVA_088.RichF_S2Column.ColumnName)
                Me(Me.dtIVA_088.RichF_S2Column) = _value
                Return _result
            End Get

            Set(ByVal value As String)
                Dim _value As Object = Me(Me.dtIVA_088.RichF_S2Column)
                SetField(_value, value, Me.dtIVA_088.RichF_S2Column.ColumnName)
                Me(Me.dtIVA_088.RichF_S2Column) = _value
            End Set

        End Property

        ''' <summary>
        ''' Like RichF_S1 and RichF_S2, independent of RichF; there are no S3 to S5 columns in this
        ''' row class.
        ''' </summary>
        Public Property RichF_S6() As String
            Get
                Dim _value As Object = Me(Me.dtIVA_088.RichF_S6Column)
                Dim _result As String = GetFieldString(_value, Me.dtIVA_088.RichF_S6Column.ColumnName)
                Me(Me.dtIVA_088.RichF_S6Column) = _value
                Return _result
            End Get

            Set(ByVal value As String)
                Dim _value As Object = Me(Me.dtIVA_088.RichF_S6Column)
                SetField(_value, value, Me.dtIVA_088.RichF_S6Column.ColumnName)
                Me(Me.dtIVA_088.RichF_S6Column) = _value
            End Set

        End Property


        Public Property RichH() As String
            Get
                Dim _value As Object = Me(Me.dtIVA_088.RichHColumn)
                Dim _result As String = GetFieldString(_value, Me.dtIVA_088.RichHColumn.ColumnName)
                Me(Me.dtIVA_088.RichHColumn) = _value
                Return _result
            End Get

            Set(ByVal value As String)
                Dim _value As Object = Me(Me.dtIVA_088.RichHColumn)
                SetField(_value, value, Me.dtIVA_088.RichHColumn.ColumnName)
                Me(Me.dtIVA_088.RichHColumn) = _value
            End Set

        End Property


        ''' <summary>
        ''' Last property of the row. Adding a column means adding a matching Column member on the
        ''' table and a property here with the same read, convert and write-back steps.
        ''' </summary>
        Public Property RichJ() As String
            Get
                Dim _value As Object = Me(Me.dtIVA_088.RichJColumn)
                Dim _result As String = GetFieldString(_value, Me.dtIVA_088.RichJColumn.ColumnName)
                Me(Me.dtIVA_088.RichJColumn) = _value
                Return _result
            End Get

            Set(ByVal value As String)
                Dim _value As Object = Me(Me.dtIVA_088.RichJColumn)
                SetField(_value, value, Me.dtIVA_088.RichJColumn.ColumnName)
                Me(Me.dtIVA_088.RichJColumn) = _value
            End Set

        End Property


#End Region
    End Class


End Class
