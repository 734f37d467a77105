' Defines a typed DataSet holding the table 760_295, whose rows expose each of its thirteen
' columns as a typed property. The outer DataSet either builds the table in InitClass or, when
' deserialized, rebuilds it from the serialized XML schema, and keeps dt760_295 pointing at the
' table actually held in Tables. The table class creates the columns and a five-column primary
' key, and sets its storage settings in both constructors. Its NewRowFromBuilder makes every row
' created through the DataTable machinery a _760_295Row. Each row caches its owning table and
' reaches values through that table's column properties.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds760_295
    Inherits DataSetBase
#Region " Strutture dati "
    ''' <summary>
    ''' Set by InitClass or InitVars and returned by the _760_295 property; it must refer to the
    ''' instance inside Tables, not to a detached copy.
    ''' </summary>
    Private dt760_295 As _760_295DataTable

    ''' <summary>
    ''' InitClass creates the typed table with all its columns, so no InitVars call is needed on
    ''' this path.
    ''' </summary>
    Public Sub New()

        InitClass()

    End Sub

    ''' <summary>
    ''' Runs when the DataSet is deserialized: the schema is rebuilt first, then
    ''' GetSerializationData fills the tables, so the typed table must exist and be shaped before
    ''' the data arrives.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

        ' SerializationInfo.GetValue throws if the stream holds no "XmlSchema" entry, so the Else
        ' branch is reached only when that entry is present but holds Nothing.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))

        If strSchema IsNot Nothing Then

            Dim dsTemp As DataSet = New DataSet
            dsTemp.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' Only a table with this exact name becomes the typed class; any other table in the
            ' schema is added by the Merge below as a plain DataTable.
            If dsTemp.Tables("760_295") IsNot Nothing Then
                ' This constructor copies only the table name and creates no columns; the columns
                ' arrive from the schema through the Merge below.
                Me.Tables.Add(New _760_295DataTable(dsTemp.Tables("760_295")))
            End If

            ' Copying EnforceConstraints from the schema means the deserialized DataSet may check
            ' constraints differently from a newly constructed one, which always starts with True.
            Me.DataSetName = dsTemp.DataSetName
            Me.EnforceConstraints = dsTemp.EnforceConstraints

            ' dsTemp holds schema and no rows, so the Merge copies structure only: the typed table
            ' added above is matched by name and receives its columns and constraints, and
            ' MissingSchemaAction.Add lets any absent table or column be created.
            Me.Merge(dsTemp, False, System.Data.MissingSchemaAction.Add)

            ' InitVars must follow the Merge, since the columns it looks up by name exist only
            ' after it.
            InitVars()
        Else
            InitClass()
        End If

        ' Row data is loaded into the tables that now carry the schema.
        Me.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Rebinds the cached table field and bridator column fields to the tables actually present. Call it
    ''' whenever tables were added without InitClass.
    ''' </summary>
    Friend Sub InitVars()

        ' If no table with this name is present the field becomes Nothing and the _760_295
        ' property returns Nothing instead of failing here.
        dt760_295 = CType(Tables("760_295"), _760_295DataTable)
        If (dt760_295 IsNot Nothing) Then
            dt760_295.InitVars()
        End If

    End Sub

    Private Sub InitClass()

        Me.DataSetName = "ds760_295"
        ' With constraints enforced, the primary key on the table is checked each time a row is
        ' added or a key column changes.
        Me.EnforceConstraints = True

        dt760_295 = New _760_295DataTable
        ' The table's own parameterless constructor already built and bound its columns.
        Me.Tables.Add(dt760_295)


    End Sub

    ''' <summary>
    ''' Returning False keeps property-based serialization from writing the Tables collection;
    ''' tables travel through the XML schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Matches the exact runtime type with Equals, so a table of a derived type is not found; the
    ''' first match is returned and Nothing when none matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase

        Dim objTb As DataTable

        For Each objTb In Me.Tables
            If objTb.GetType.Equals(objtype) Then
                Return CType(objTb, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next

        Return Nothing

    End Function

#End Region
#Region " Tables "


    Public ReadOnly Property _760_295() As _760_295DataTable
        Get
            Return dt760_295
        End Get
    End Property

#End Region

    Public Overrides Function Clone() As System.Data.DataSet
        ' The clone's fields are not bound to bridator own table until InitVars runs.
        Dim cln As ds760_295 = CType(MyBase.Clone(), ds760_295)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Represents the strongly named DataTable class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_295DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable


#Region " Metadata "
        ''' <summary>
        ''' Column fields created by InitClass or rebound by name in InitVars; the public column
        ''' properties and every row accessor read them.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcS33CodFis As DataColumn
        Private dcS33Ritenute As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
#End Region

#Region " Constructors "

        ''' <summary>
        ''' Builds the full column set and key; the property assignments that follow are repeated in
        ''' the other constructor, so both paths give the table the same settings.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_295")
            Call InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the name of the given table; columns must be added afterwards and InitVars
        ''' called before any column property or row accessor is used.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub


#End Region

#Region " Initialize "

        ''' <summary>
        ''' Looks columns up by name. A column absent from the table leaves bridator field Nothing, and
        ''' the matching row property then fails.
        ''' </summary>
        Friend Sub InitVars()

            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcS33CodFis = MyBase.Columns("S33CodFis")
            dcS33Ritenute = MyBase.Columns("S33Ritenute")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")


        End Sub

        Private Sub InitClass()

            ' Each MaxLength limits the string stored: assigning, for example, "AB" to FLAG with
            ' MaxLength 1 throws an ArgumentException.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)

            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is metadata only; the key itself comes from the
            ' UniqueConstraint at the end of InitClass, which also includes Sys_NumArc although
            ' that column carries no such mark.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)

            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)

            dcS33CodFis = New DataColumn("S33CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcS33CodFis.MaxLength = 16
            MyBase.Columns.Add(dcS33CodFis)

            ' The only Int64 column; it has no length limit and accepts DBNull.
            dcS33Ritenute = New DataColumn("S33Ritenute", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS33Ritenute)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Seed 1 and step 1 give the first new row 1, the next 2, and so on; the value is
            ' assigned when the row is created by NewRow, before it is added.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' It has no default and no autoincrement, so a value must be set before the row is
            ' added or Rows.Add rejects the row.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)


            ' Passing True makes these five columns the table's PrimaryKey, which sets AllowDBNull
            ' to False on each of them and enables Rows.Find. Two rows that agree on all five
            ' values cannot both be added, while rows differing only in Sys_NumArc can.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_295", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))


        End Sub

#End Region

#Region " Columns "

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property S33CodFisColumn() As DataColumn
            Get
                Return dcS33CodFis
            End Get
        End Property

        Public ReadOnly Property S33RitenuteColumn() As DataColumn
            Get
                Return dcS33Ritenute
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property


#End Region

#Region " Custom Column "


#End Region

#Region " Rows "

        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' An index outside 0 to Count - 1 throws from the Rows collection.
        ''' </summary>
        Public ReadOnly Property Item(ByVal index As Integer) As _760_295Row
            Get
                Return CType(Rows(index), _760_295Row)
            End Get
        End Property

#End Region

        ''' <summary>
        ''' InitVars rebinds the clone's column fields to the clone's own columns, so its column
        ''' properties and rows don't reach this table's columns.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_295DataTable = CType(MyBase.Clone(), _760_295DataTable)
            cln.InitVars()
            Return cln
        End Function

#Region " New[table]Row "

        ''' <summary>
        ''' The row is created detached, with its autoincrement value already assigned; it joins the
        ''' table only through Add_760_295Row.
        ''' </summary>
        Public Function New_760_295Row() As _760_295Row
            Return CType(NewRow(), _760_295Row)
        End Function

#End Region

#Region " Remove[table]"

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once rather than marking it Deleted,
        ''' so the removal leaves no Deleted row behind for later change processing.
        ''' </summary>
        Public Sub Remove_760_295Row(ByVal row As _760_295Row)
            Rows.Remove(row)
        End Sub

#End Region

#Region " Add[table]Row "

        ''' <summary>
        ''' Fails on a duplicate key, a Nothing key value, a missing Sys_NumDic, or a row that
        ''' already belongs to a table.
        ''' </summary>
        Public Sub Add_760_295Row(ByVal row As _760_295Row)
            Rows.Add(row)
        End Sub

#End Region

        ''' <summary>
        ''' Yields rows typed as Object, in collection order; callers cast each to _760_295Row.
        ''' </summary>
        Public Overloads Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

#Region " NewRowFromBuilder "

        ''' <summary>
        ''' Called by NewRow and by loading or merging, so every row of this table is a _760_295Row
        ''' with its table cached.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As DataRow
            Return New _760_295Row(builder)
        End Function

#End Region

#Region " GetRowType "

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_295Row)
        End Function

#End Region

#Region " Find Functions "

        ''' <summary>
        ''' Arguments must follow the key column order of the constraint; returns Nothing when no
        ''' row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal ChiaveMov As System.String, ByVal Sys_NumArc As System.String) As _760_295Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_295Row)
        End Function


#End Region


    End Class

#Region " _760_295Row "

    ''' <summary>
    '''Represents strongly named DataRow class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_295Row
        Inherits DataRowBase

#Region " Metadata "
        ''' <summary>
        ''' Bound once in the constructor; every property goes through its column properties, so
        ''' column fields that are Nothing make the accessors fail.
        ''' </summary>
        Private dt760_295 As _760_295DataTable

#End Region

        ''' <summary>
        ''' Caches the owning table so that every property reaches bridator columns through it.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_295 = CType(Me.Table, _760_295DataTable)
        End Sub


#Region " Column Bind "

        ''' <summary>
        ''' Each accessor passes the cell value and the column name to the base class helpers; the
        ''' setter writes through SetField rather than assigning the cell directly.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_295.FLAGColumn), dt760_295.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_295.FLAGColumn), value, dt760_295.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_295.DatVarColumn), dt760_295.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_295.DatVarColumn), value, dt760_295.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_295.OraVarColumn), dt760_295.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_295.OraVarColumn), value, dt760_295.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_295.FlagEditColumn), dt760_295.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_295.FlagEditColumn), value, dt760_295.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_295.ChiavePadreDicColumn), dt760_295.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_295.ChiavePadreDicColumn), value, dt760_295.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_295.ChiavePadreCustomColumn), dt760_295.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_295.ChiavePadreCustomColumn), value, dt760_295.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_295.ChiaveCustomColumn), dt760_295.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_295.ChiaveCustomColumn), value, dt760_295.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dt760_295.ChiaveMovColumn), dt760_295.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_295.ChiaveMovColumn), value, dt760_295.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        Public Property S33CodFis() As String
            Get
                Return GetFieldString(Me(dt760_295.S33CodFisColumn), dt760_295.S33CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_295.S33CodFisColumn), value, dt760_295.S33CodFisColumn.ColumnName)
            End Set
        End Property
        Public Property S33Ritenute() As Int64
            Get
                ' The parameterless form passes False to GetFieldlong, and the indexed overload
                ' below passes the caller's flag.
                Return GetFieldlong(Me(dt760_295.S33RitenuteColumn), dt760_295.S33RitenuteColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(dt760_295.S33RitenuteColumn), value, dt760_295.S33RitenuteColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S33Ritenute(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_295.S33RitenuteColumn), dt760_295.S33RitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_295.Sys_NumArcColumn), dt760_295.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_295.Sys_NumArcColumn), value, dt760_295.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Me(dt760_295.Sys_IdentityColumn), dt760_295.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                ' Setting a value here replaces the number assigned by autoincrement; the new
                ' value does not change the seed used for later rows.
                SetField(Of Int32)(Me(dt760_295.Sys_IdentityColumn), value, dt760_295.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumDic() As Int32
            Get
                Return GetFieldInt(Me(dt760_295.Sys_NumDicColumn), dt760_295.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                SetField(Of Int32)(Me(dt760_295.Sys_NumDicColumn), value, dt760_295.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region


    End Class

#End Region


End Class
