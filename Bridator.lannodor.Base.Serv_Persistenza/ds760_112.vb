' Defines a typed ADO.NET DataSet that holds one table named "760_112", together with its typed
' table and row classes. A new dataset builds the schema itself, with fifteen columns and a
' five-column key. A deserialized one rebuilds it from the "XmlSchema" string stored in the
' SerializationInfo, merges the columns in, and then calls InitVars so the cached column fields
' point at the merged columns. Clone repeats that rebinding on the copy. The table creates only
' _760_112Row objects, and every row property reaches its value through the table's cached column
' fields.
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.IO
Imports Bridator.Framework.Base.Serv_DefBase


<Serializable(),
System.Diagnostics.DebuggerStepThrough()>
Public Class ds760_112 : Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached typed reference to the single table, returned by the _760_112 property; it must be
    ''' reassigned whenever the Tables collection is rebuilt, which InitClass and InitVars do.
    ''' </summary>
    Private dt760_112 As _760_112DataTable


    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub
    ''' <summary>
    ''' Deserialization constructor; info.GetValue throws if no "XmlSchema" entry exists, and a
    ''' Nothing value falls back to building the schema from scratch through InitClass.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))

        If Not strSchema Is Nothing Then
            Dim ds As DataSet = New DataSet()
            ' The schema is read into a throwaway DataSet first so its table, name and constraint
            ' setting can be copied before any data arrives.
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))

            ' If the schema carries no "760_112" table, none is added here, and InitVars later
            ' leaves dt760_112 as Nothing.
            If Not ds.Tables("760_112") Is Nothing Then
                Tables.Add(New _760_112DataTable(ds.Tables("760_112")))
            End If

            ' Copying EnforceConstraints from the schema keeps the deserialized copy checking
            ' constraints exactly as the serialized one did.
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' The typed table was created empty, so bridator columns come only from this Merge with
            ' MissingSchemaAction.Add.
            Me.Merge(ds, False, MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If

        ' Runs last in both branches, once the tables and their column fields exist, so the
        ' serialized contents have a schema to land in.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Looks the table up by name rather than trusting the field, because after a Merge or Clone
    ''' the Tables collection holds table objects the field does not yet point at.
    ''' </summary>
    Friend Sub InitVars()
        dt760_112 = CType(Tables("760_112"), _760_112DataTable)
        If Not dt760_112 Is Nothing Then
            dt760_112.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Schema path for a newly constructed dataset; the typed table builds its own columns in its
    ''' constructor, so nothing else needs binding here.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds760_112"
        EnforceConstraints = True
        dt760_112 = New _760_112DataTable()
        Tables.Add(dt760_112)
    End Sub

    ''' <summary>
    ''' Returning False here and in ShouldSerializeRelations keeps the Tables and Relations
    ''' collections from being persisted as property values, since the class rebuilds them itself.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Matches on the exact runtime type and returns the first table found, or Nothing; for example
    ''' GetType(_760_112DataTable) finds the table, but GetType(DataTableBase) finds nothing because
    ''' a base type never equals a derived one.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable

        For Each dt In Me.Tables
            If dt.GetType.Equals(objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next

        Return Nothing
    End Function

    Public ReadOnly Property _760_112() As _760_112DataTable
        Get
            Return dt760_112
        End Get
    End Property

    ''' <summary>
    ''' Cloning copies the schema only; rows are not carried over.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        ' The clone needs bridator field read again from bridator own Tables so that _760_112 returns
        ' the clone's table, not the source's.
        Dim cln As ds760_112 = CType(MyBase.Clone, ds760_112)
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()>
    Public Class _760_112DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' One cached DataColumn per column, set by InitClass or rebound by name in InitVars; the
        ''' row properties and the *Column accessors read only these fields.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcTR_TipOpe As DataColumn
        Private dcTR_TipImp As DataColumn
        Private dcTR_PluSos As DataColumn
        Private dcTR_CodFis As DataColumn
        Private dcTR_TipImpENC As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Constructor used when the schema is built from scratch: columns and the key come from
        ''' InitClass before the base-class properties are set.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_112")
            InitClass()

            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub
        '''' <summary>
        '''' Costruttore utilizzato per deserializzazione del DS
        '''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' No InitClass call here, so the table starts with no columns; they arrive through the
            ' dataset's Merge, after which the dataset calls InitVars.
            MyBase.New(table.TableName)

            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Rebinds every column field by name. A column absent from the table leaves bridator field
        ''' Nothing, and the matching row property then fails.
        ''' </summary>
        Friend Sub InitVars()

            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcTR_TipOpe = MyBase.Columns("TR_TipOpe")
            dcTR_TipImp = MyBase.Columns("TR_TipImp")
            dcTR_PluSos = MyBase.Columns("TR_PluSos")
            dcTR_CodFis = MyBase.Columns("TR_CodFis")
            dcTR_TipImpENC = MyBase.Columns("TR_TipImpENC")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()

            ' MaxLength holds only for string columns; storing a longer string, e.g. "ABCDE" in
            ' OraVar with its limit of 4, makes ADO.NET throw an ArgumentException.
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' Only the three Chiave columns carry the "PK" extended property, while the primary
            ' key below also includes Sys_NumArc and Sys_Identity.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            ' The Short and Long columns have no MaxLength; their allowed values are checked only
            ' in the row setters.
            dcTR_TipOpe = New DataColumn("TR_TipOpe", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR_TipOpe)
            dcTR_TipImp = New DataColumn("TR_TipImp", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR_TipImp)
            dcTR_PluSos = New DataColumn("TR_PluSos", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR_PluSos)
            dcTR_CodFis = New DataColumn("TR_CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            dcTR_CodFis.MaxLength = 16
            MyBase.Columns.Add(dcTR_CodFis)
            dcTR_TipImpENC = New DataColumn("TR_TipImpENC", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR_TipImpENC)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' Auto-increment numbers new rows from the seed by the step: the first NewRow in an
            ' empty table gets 1, the next 2, and so on, even if a row is later discarded without
            ' being added.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' Sys_NumDic gets no default and does not allow nulls, so each row must have it set
            ' before Add_760_112Row, or adding the row fails.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' The final True makes this unique constraint the table's primary key, which also
            ' makes the five key columns reject nulls; FindByKey depends on this key and on its
            ' column order.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_112", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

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

        Public ReadOnly Property TR_TipOpeColumn() As DataColumn
            Get
                Return dcTR_TipOpe
            End Get
        End Property

        Public ReadOnly Property TR_TipImpColumn() As DataColumn
            Get
                Return dcTR_TipImp
            End Get
        End Property

        Public ReadOnly Property TR_PluSosColumn() As DataColumn
            Get
                Return dcTR_PluSos
            End Get
        End Property

        Public ReadOnly Property TR_CodFisColumn() As DataColumn
            Get
                Return dcTR_CodFis
            End Get
        End Property

        Public ReadOnly Property TR_TipImpENCColumn() As DataColumn
            Get
                Return dcTR_TipImpENC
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


        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast always succeeds because NewRowFromBuilder makes every row in this table a
        ''' _760_112Row; an index outside 0 to Count-1 throws.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_112Row
            Get
                Return CType(Me.Rows(index), _760_112Row)
            End Get
        End Property

        ''' <summary>
        ''' The clone's new columns must be rebound to its own fields, otherwise its accessors would
        ''' return the source table's columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_112DataTable = CType(MyBase.Clone(), _760_112DataTable)

            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_112Row() As _760_112Row
            ' The row is detached and gets bridator Sys_Identity right away; it joins the table
            ' only through Add_760_112Row.
            Return CType(Me.NewRow(), _760_112Row)
        End Function

        ''' <summary>
        ''' Rows.Remove detaches the row at once instead of marking it Deleted, so no pending delete
        ''' is left for a later update.
        ''' </summary>
        Public Sub Remove_760_112Row(ByVal row As _760_112Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Unique key, non-null and MaxLength rules are checked here; a duplicate five-column key
        ''' or a missing Sys_NumDic makes the add throw, and the row stays out of the table.
        ''' </summary>
        Public Sub Add_760_112Row(ByVal row As _760_112Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets For Each walk the table directly; the items come typed as DataRow but are
        ''' _760_112Row instances.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function 'GetEnumerator

        ''' <summary>
        ''' ADO.NET calls this for every row it creates in this table, whether through NewRow,
        ''' loading or merging, which is what makes the typed casts elsewhere hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_112Row(builder)
        End Function 'NewRowFromBuilder

        ''' <summary>
        ''' Tells ADO.NET which row type to use when it builds row arrays for this table.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_112Row)
        End Function 'GetRowType

        ''' <summary>
        ''' Arguments must follow the key order ChiavePadreDic, ChiavePadreCustom, ChiaveCustom,
        ''' Sys_NumArc, Sys_Identity; no matching row returns Nothing, and a table without a primary
        ''' key makes Rows.Find throw.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_112Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_112Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()>
    Public Class _760_112Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Set once at construction; properties read it instead of casting Table each time.
        ''' </summary>
        Private dt760_112 As _760_112DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the typed table so that every property reaches bridator column through this
            ' reference.
            Me.dt760_112 = CType(Me.Table, _760_112DataTable)
        End Sub


        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(dt760_112.FLAGColumn), dt760_112.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_112.FLAGColumn), Value, dt760_112.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_112.DatVarColumn), dt760_112.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_112.DatVarColumn), Value, dt760_112.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_112.OraVarColumn), dt760_112.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_112.OraVarColumn), Value, dt760_112.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dt760_112.FlagEditColumn), dt760_112.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_112.FlagEditColumn), Value, dt760_112.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(dt760_112.ChiavePadreDicColumn), dt760_112.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_112.ChiavePadreDicColumn), Value, dt760_112.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_112.ChiavePadreCustomColumn), dt760_112.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_112.ChiavePadreCustomColumn), Value, dt760_112.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_112.ChiaveCustomColumn), dt760_112.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_112.ChiaveCustomColumn), Value, dt760_112.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The check accepts exactly 0 to 4: a value of 3 gives "3", found in the list, and is
        ''' stored; 12 gives "12", which is not a substring, so a message box appears and the field
        ''' keeps its previous value, with no exception raised.
        ''' </summary>
        Public Property TR_TipOpe() As Short
            'lista di valori :     0|1|2|3|4
            Get
                Return Me.GetFieldShort(Me(dt760_112.TR_TipOpeColumn), dt760_112.TR_TipOpeColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Numbers of two or more digits never match, because the listed digits are
                ' separated by "|", and negative numbers fail on their minus sign.
                If Not "0|1|2|3|4".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TR_TipOpe della tabella 760_112", Value.ToString))
                Else
                    Me.SetField(Me(dt760_112.TR_TipOpeColumn), Value, dt760_112.TR_TipOpeColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same rule as TR_TipOpe: only 0 to 4 are stored, and anything else shows a message box
        ''' and leaves the value unchanged.
        ''' </summary>
        Public Property TR_TipImp() As Short
            'lista di valori :     0|1|2|3|4
            Get
                Return Me.GetFieldShort(Me(dt760_112.TR_TipImpColumn), dt760_112.TR_TipImpColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1|2|3|4".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TR_TipImp della tabella 760_112", Value.ToString))
                Else
                    Me.SetField(Me(dt760_112.TR_TipImpColumn), Value, dt760_112.TR_TipImpColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' This parameterless form always passes False to GetFieldlong; the indexed overload below
        ''' lets the caller choose that flag.
        ''' </summary>
        Public Property TR_PluSos() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_112.TR_PluSosColumn), dt760_112.TR_PluSosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_112.TR_PluSosColumn), Value, dt760_112.TR_PluSosColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that forwards the caller's bolNegative to GetFieldlong; writes go
        ''' through the parameterless property.
        ''' </summary>
        Public ReadOnly Property TR_PluSos(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_112.TR_PluSosColumn), dt760_112.TR_PluSosColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR_CodFis() As String
            Get
                Return Me.GetFieldString(Me(dt760_112.TR_CodFisColumn), dt760_112.TR_CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_112.TR_CodFisColumn), Value, dt760_112.TR_CodFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Narrower list than the other two choice columns: 4 is rejected here, so 3 is stored
        ''' while 4 shows a message box and leaves the value unchanged.
        ''' </summary>
        Public Property TR_TipImpENC() As Short
            'lista di valori :     0|1|2|3
            Get
                Return Me.GetFieldShort(Me(dt760_112.TR_TipImpENCColumn), dt760_112.TR_TipImpENCColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1|2|3".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TR_TipImpENC della tabella 760_112", Value.ToString))
                Else
                    Me.SetField(Me(dt760_112.TR_TipImpENCColumn), Value, dt760_112.TR_TipImpENCColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dt760_112.Sys_NumArcColumn), dt760_112.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_112.Sys_NumArcColumn), Value, dt760_112.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The setter can overwrite the auto-increment value, and the new value then takes part in
        ''' the unique primary key.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_112.Sys_IdentityColumn), dt760_112.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt760_112.Sys_IdentityColumn), Value, dt760_112.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A row added to the table must have a value here, because the column rejects nulls and
        ''' has no default.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_112.Sys_NumDicColumn), dt760_112.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt760_112.Sys_NumDicColumn), Value, dt760_112.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


    End Class

End Class
