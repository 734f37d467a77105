' Defines a typed DataSet holding one table, "760_431", of twelve columns, with a typed table
' class and a typed row class that expose those columns as strongly typed members. A new instance
' builds the table and its columns in code through InitClass, while a deserialized instance
' rebuilds them from an XML schema string and merges that schema in. Table and column references
' are cached in fields, so InitVars must rebind them by name whenever a table comes into being
' without InitClass, as in deserialization and cloning. Row properties read and write each field
' through helpers inherited from the framework row base, passing the column name along.
Option Strict Off
Option Explicit On

Imports System.Xml
Imports System.Runtime.Serialization
Imports System.IO

Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_431
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached reference to the single typed table, set by InitClass or InitVars; it stays Nothing
    ''' when the table named "760_431" is absent, and the _760_431 property then returns Nothing.
    ''' </summary>
    Private dt760_431 As _760_431DataTable

    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor: the table structure comes from the "XmlSchema" string stored in
    ''' the serialization info rather than from InitClass.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' With Option Strict Off, the Object returned by GetValue is converted to String
        ' implicitly.
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))

        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            ' The typed table is added before the merge because Merge matches tables by name, so
            ' the schema's columns land in this typed wrapper instead of in a new plain DataTable.
            If Not (ds.Tables("760_431") Is Nothing) Then
                Me.Tables.Add(New _760_431DataTable(ds.Tables("760_431")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' ds was filled only by ReadXmlSchema, so the merge carries structure, not rows;
            ' MissingSchemaAction.Add creates in the typed table every column the schema has,
            ' since the second table constructor adds none.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must come after the merge, because the column fields can be bound by name only once
            ' the merge has created the columns.
            Me.InitVars()
        Else
            ' Without a schema string the instance is built exactly as the parameterless
            ' constructor builds it.
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        ' DirectCast throws InvalidCastException if a table with this name exists but is not the
        ' typed class.
        Me.dt760_431 = DirectCast(Me.Tables("760_431"), _760_431DataTable)
        If Not Me.dt760_431 Is Nothing Then Me.dt760_431.InitVars()
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_431"

        Me.EnforceConstraints = True

        Me.dt760_431 = New _760_431DataTable()
        Me.Tables.Add(Me.dt760_431)


    End Sub

    ''' <summary>
    ''' ShouldSerializeTables and ShouldSerializeRelations report these collections as not needing
    ''' persistence as properties, since the tables are rebuilt by InitClass or from the schema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Matches only the exact runtime type, so a subclass of objtype is not found; returns Nothing
    ''' when no table matches, and the DataTable-to-DataTableBase narrowing relies on Option Strict
    ''' Off.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim t As Data.DataTable
        For Each t In Me.Tables
            If Object.Equals(t.GetType, objtype) Then
                Return t
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _760_431() As _760_431DataTable
        Get
            Return Me.dt760_431
        End Get
    End Property

    ''' <summary>
    ''' After the base clone, InitVars rebinds the cached table field by name to the table in the
    ''' clone's own collection, so the typed property does not refer to another instance's table.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds760_431 = CType(MyBase.Clone, ds760_431)
        cln.InitVars()

        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_431DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields cached for typed access; InitClass sets them on a table built in code, and
        ''' InitVars sets them on a table rebuilt from a schema or cloned.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadreDic As System.Data.DataColumn
        Private dcChiavePadreCustom As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcCodTrib As System.Data.DataColumn
        Private dcComp As System.Data.DataColumn
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn

        Friend Sub New()
            ' The settings below are repeated in the other constructor. Keep both identical,
            ' because a table rebuilt from a schema gets bridator settings only from there.
            MyBase.New("760_431")
            Me.InitClass()

            'impostazioni 
            MyBase.NomeDatabase = "BNSTUDIO-2023"
            MyBase.YearForDbUnico = "2023"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "lannodor"
        End Sub

        Friend Sub New(ByVal table As System.Data.DataTable)
            ' Only the name is taken from the schema table; no columns or rows are copied, so the
            ' caller must add the columns (the DataSet's deserialization constructor does it
            ' through Merge) and then call InitVars before any row property is used.
            MyBase.New(table.TableName)
            'impostazioni 
            MyBase.NomeDatabase = "BNSTUDIO-2023"
            MyBase.YearForDbUnico = "2023"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Looks columns up by name; the string indexer returns Nothing for an absent column, and
        ''' any row property that uses that column then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCodTrib = MyBase.Columns("CodTrib")
            Me.dcComp = MyBase.Columns("Comp")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Each string column gets a MaxLength, so assigning a longer value raises
        ''' ArgumentException; for example a 7-character DatVar is rejected, since its limit is 6.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)

            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)

            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)

            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)

            Me.dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" entry is only metadata on the column's ExtendedProperties; the DataTable
            ' itself ignores it, and the actual primary key is set by the constraint at the end of
            ' this method.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)

            Me.dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)

            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)

            Me.dcCodTrib = New System.Data.DataColumn("CodTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodTrib.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodTrib)

            ' Comp is the only Int64 column, and it gets no MaxLength, which applies only to
            ' string columns.
            Me.dcComp = New System.Data.DataColumn("Comp", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcComp)

            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)

            ' Sys_Identity is numbered by the table itself: the first row created gets 1, the next
            ' 2, and so on, with the value assigned when NewRow builds the row.
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)

            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default value, so a row added without setting it raises
            ' NoNullAllowedException.
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)

            ' Passing True makes these five columns the table's primary key, which is what lets
            ' Rows.Find in FindByKey work; a row that repeats an existing five-part key raises
            ' ConstraintException while constraints are enforced.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_431", New System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))

        End Sub

        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property CodTribColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodTrib
            End Get
        End Property

        Public ReadOnly Property CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count includes rows marked Deleted until AcceptChanges takes them out, so this can
        ''' exceed the number of live rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position; an index outside 0 to Count minus 1 throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_431Row
            Get
                Return CType(MyBase.Rows(index), _760_431Row)
            End Get
        End Property

        ''' <summary>
        ''' InitVars points the cloned table's column fields at its own columns, found by name.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_431DataTable = CType(MyBase.Clone, _760_431DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The new row is detached: it already has its Sys_Identity value but joins the table only
        ''' through Add_760_431Row.
        ''' </summary>
        Public Function New_760_431Row() As _760_431Row
            Return CType(MyBase.NewRow, _760_431Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection outright instead of marking it Deleted,
        ''' so no Deleted row state is left behind.
        ''' </summary>
        Public Sub Remove_760_431Row(ByVal row As _760_431Row)
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding fails for a row that belongs to another table, for a duplicate primary key, or
        ''' for a null Sys_NumDic.
        ''' </summary>
        Public Sub Add_760_431Row(ByVal row As _760_431Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields DataRow objects typed as Object, so callers iterating the table cast each one to
        ''' _760_431Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' NewRowFromBuilder and GetRowType make the DataTable create and report _760_431Row
        ''' instances instead of plain DataRow.
        ''' </summary>
        Protected Overloads Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _760_431Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_431Row)
        End Function

        ''' <summary>
        ''' The values must follow the primary-key column order set in InitClass; the result is
        ''' Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _760_431Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_431Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row whose properties all go through the owning table's column fields, so that table
    ''' must have had InitClass or InitVars run first.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_431Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt760_431 As _760_431DataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The table is cached once, because every property reads bridator columns through it.
            Me.dt760_431 = CType(Me.Table, _760_431DataTable)
        End Sub

        ''' <summary>
        ''' Each property getter passes the raw field value and the column name to an inherited
        ''' helper, and each setter passes the current value, the new value and the column name to
        ''' SetField.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_431.FLAGColumn), Me.dt760_431.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of System.String)(Me(Me.dt760_431.FLAGColumn), Value, Me.dt760_431.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_431.DatVarColumn), Me.dt760_431.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of System.String)(Me(Me.dt760_431.DatVarColumn), Value, Me.dt760_431.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_431.OraVarColumn), Me.dt760_431.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of System.String)(Me(Me.dt760_431.OraVarColumn), Value, Me.dt760_431.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_431.FlagEditColumn), Me.dt760_431.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of System.String)(Me(Me.dt760_431.FlagEditColumn), Value, Me.dt760_431.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadreDic, ChiavePadreCustom and ChiaveCustom are part of the primary key, so
        ''' changing one so the key repeats another row's raises ConstraintException while
        ''' constraints are enforced.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_431.ChiavePadreDicColumn), Me.dt760_431.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of System.String)(Me(Me.dt760_431.ChiavePadreDicColumn), Value, Me.dt760_431.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_431.ChiavePadreCustomColumn), Me.dt760_431.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of System.String)(Me(Me.dt760_431.ChiavePadreCustomColumn), Value, Me.dt760_431.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_431.ChiaveCustomColumn), Me.dt760_431.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of System.String)(Me(Me.dt760_431.ChiaveCustomColumn), Value, Me.dt760_431.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property CodTrib() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_431.CodTribColumn), Me.dt760_431.CodTribColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of System.String)(Me(Me.dt760_431.CodTribColumn), Value, Me.dt760_431.CodTribColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passes False as the last helper argument, so Comp and Comp(False) return the same value.
        ''' </summary>
        Public Property Comp() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_431.CompColumn), Me.dt760_431.CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_431.CompColumn), Value, Me.dt760_431.CompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same read as Comp, but with the caller's flag passed to the helper in place of False.
        ''' </summary>
        Public ReadOnly Property Comp(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_431.CompColumn), Me.dt760_431.CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is also part of the primary key, with the same duplicate-key rule as the
        ''' other key columns.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_431.Sys_NumArcColumn), Me.dt760_431.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of System.String)(Me(Me.dt760_431.Sys_NumArcColumn), Value, Me.dt760_431.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The setter can overwrite the auto-incremented value; since the column is part of the
        ''' key, a value already used by another row with the same other key parts raises
        ''' ConstraintException.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return Me.GetFieldInt(Me(Me.dt760_431.Sys_IdentityColumn), Me.dt760_431.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Of System.Int32)(Me(Me.dt760_431.Sys_IdentityColumn), Value, Me.dt760_431.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The column rejects DBNull, so this value must be set before the row is added.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return Me.GetFieldInt(Me(Me.dt760_431.Sys_NumDicColumn), Me.dt760_431.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Of System.Int32)(Me(Me.dt760_431.Sys_NumDicColumn), Value, Me.dt760_431.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
