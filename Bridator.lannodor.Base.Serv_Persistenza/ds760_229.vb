' Provides a typed DataSet that holds one table, named 760_229, with 24 columns, plus a typed row
' class whose properties read and write those columns. A fresh instance builds the columns itself
' in the table's InitClass. A deserialized instance instead reads the XmlSchema entry into a
' scratch DataSet, merges that schema in, and then binds the column fields by name through the
' InitVars methods. Every row caches its typed table and reaches each cell through that table's
' column properties and the base-class field helpers. The column fields must therefore be bound
' before any row property is used, and the DataSet's field must be rebound after cloning.
Option Strict Off
Option Explicit On


Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Diagnostics

''' <summary>
''' Serializable typed DataSet around the single 760_229 table; DebuggerStepThrough makes the
''' debugger step over its members.
''' </summary>
<Serializable(), _
DebuggerStepThrough()> _
Public Class ds760_229
    Inherits Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached reference to the typed table, read by the _760_229 property; it is Nothing when a
    ''' deserialized schema had no table of that name.
    ''' </summary>
    Private dt760_229 As _760_229DataTable

    ''' <summary>
    ''' The parameterless path builds the table and all of its columns directly, with no schema
    ''' involved.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor: it restores the schema first and the data last, so that rows
    ''' have typed columns to land in.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)

        ' SerializationInfo.GetValue throws when the entry is missing, so the Else branch runs
        ' only when XmlSchema is present but holds Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If strSchema IsNot Nothing Then


            ' The schema is read into a scratch DataSet that carries tables, columns and
            ' constraints but no rows; only its schema is copied into this instance.
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))

            ' The typed table is built from the schema table's name only, with no columns. Bridator
            ' columns come from the Merge below, which adds them under MissingSchemaAction.Add.
            ' The table must therefore be in Tables before Merge, or Merge would create a plain
            ' DataTable instead of the typed one.
            If ds.Tables("760_229") IsNot Nothing Then Tables.Add(New _760_229DataTable(ds.Tables("760_229")))
            ' Name and constraint enforcement are copied from the serialized schema rather than
            ' taken from InitClass defaults, so the rebuilt set behaves like the one that was
            ' serialized.
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False and MissingSchemaAction.Add, every column and constraint
            ' that this instance lacks is added from the scratch schema.
            Merge(ds, False, MissingSchemaAction.Add)


            ' This call must follow the Merge, because the column objects that InitVars looks up
            ' by name exist only after it.
            InitVars()
        Else
            ' With no schema to restore, the default table and columns are built just as the
            ' public constructor builds them.
            InitClass()
        End If
        ' Loads the serialized data into the tables set up above; calling it before the schema is
        ' in place would leave no columns to receive the values.
        GetSerializationData(info, context)
    End Sub


    ''' <summary>
    ''' Rebinds the cached table field, and through it the table's column fields, to whatever table
    ''' named 760_229 this DataSet currently holds.
    ''' </summary>
    Friend Sub InitVars()

        ' The name indexer returns Nothing when no such table exists, and CType passes that
        ' Nothing through; a table of another type under this name would make the cast throw.
        dt760_229 = CType(Tables("760_229"), _760_229DataTable)
        If dt760_229 IsNot Nothing Then dt760_229.InitVars()

    End Sub

    ''' <summary>
    ''' Fresh-construction path, which creates the typed table and, through its constructor, all
    ''' columns and the unique key.
    ''' </summary>
    Private Sub InitClass()

        DataSetName = "ds760_229"
        ' With enforcement on, the unique key and the non-null columns are checked as each row is
        ' added, not only when enforcement is switched back on later.
        EnforceConstraints = True

        dt760_229 = New _760_229DataTable()
        Tables.Add(dt760_229)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection from being persisted as an ordinary property;
    ''' the deserializing constructor rebuilds the table from the XmlSchema entry instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Relations are likewise not persisted as a property; this set defines none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Matches on exact runtime type only: GetTabellaByType(GetType(_760_229DataTable)) returns the
    ''' table, while GetType(DataTable) matches nothing here and returns Nothing.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As System.Type) As Framework.Base.Serv_DefBase.DataTableBase

        Dim dtTmp As System.Data.DataTable
        For Each dtTmp In Tables
            If dtTmp.GetType.Equals(objtype) Then
                Return CType(dtTmp, Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        ' Reached when no table has exactly the requested type, including when Tables is empty.
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the field set by InitClass or InitVars; it is Nothing if a restored schema had no
    ''' 760_229 table.
    ''' </summary>
    Public ReadOnly Property _760_229() As _760_229DataTable
        Get
            Return dt760_229
        End Get
    End Property

    ''' <summary>
    ''' The cloned set receives copies of the table schema, so InitVars rebinds the clone's field by
    ''' name to the table the clone actually holds.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_229 = CType(MyBase.Clone, ds760_229)
        cln.InitVars()
        Return cln
    End Function
    ''' <summary>
    ''' Typed table for 760_229 that owns the column definitions, the three-column key and the typed
    ''' row factory.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_229DataTable
        Inherits Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable


        ''' <summary>
        ''' These fields hold one column each. InitClass sets them when it creates the columns, and
        ''' InitVars sets them when the columns already exist; every column property and row
        ''' accessor reads them.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_NI As DataColumn
        Private dcCessTass As DataColumn
        Private dcTassazione As DataColumn
        Private dcNI1c1 As DataColumn
        Private dcNI1c2 As DataColumn
        Private dcNI2c1 As DataColumn
        Private dcNI2c2 As DataColumn
        Private dcNI13 As DataColumn
        Private dcTotPerdPiena As DataColumn
        Private dcTotPerdLim As DataColumn
        Private dcNumSezI As DataColumn
        Private dcNumSezII As DataColumn
        Private dcNumSezIII As DataColumn
        Private dcTotAccI As DataColumn
        Private dcTotAccII As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn


        ''' <summary>
        ''' Friend visibility limits construction to this assembly; this overload creates every
        ''' column and the unique key itself.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_229")
            InitClass()

            ' These five base-class settings are assigned identically in both constructors, so a
            ' table rebuilt from a schema carries the same values as a fresh one.
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub


        ''' <summary>
        ''' Only the source table's name is used; its columns and constraints are not copied here,
        ''' and InitClass is not called, so the table starts with no columns.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub


        ''' <summary>
        ''' This binds the column fields by name to columns that already exist. A name missing from
        ''' the table leaves bridator field Nothing and fails only when the matching property is used.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadre = Columns("ChiavePadre")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcCalc_NI = Columns("Calc_NI")
            dcCessTass = Columns("CessTass")
            dcTassazione = Columns("Tassazione")
            dcNI1c1 = Columns("NI1c1")
            dcNI1c2 = Columns("NI1c2")
            dcNI2c1 = Columns("NI2c1")
            dcNI2c2 = Columns("NI2c2")
            dcNI13 = Columns("NI13")
            dcTotPerdPiena = Columns("TotPerdPiena")
            dcTotPerdLim = Columns("TotPerdLim")
            dcNumSezI = Columns("NumSezI")
            dcNumSezII = Columns("NumSezII")
            dcNumSezIII = Columns("NumSezIII")
            dcTotAccI = Columns("TotAccI")
            dcTotAccII = Columns("TotAccII")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' Columns.Add order fixes the ordinals: FLAG gets 0, DatVar 1 and so on, through
        ''' Sys_NumDic at 23.
        ''' </summary>
        Private Sub InitClass()

            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The DataColumn enforces this length on the stored string, so FLAG holds at most one
            ' character.
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)

            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The PK entry is only metadata on the column; the key that uniqueness and Find rely
            ' on is the constraint built at the end of this method.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadre)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)

            ' Int16 column whose row setter accepts only the values 0 and 1.
            dcCalc_NI = New DataColumn("Calc_NI", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalc_NI)

            dcCessTass = New DataColumn("CessTass", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCessTass.MaxLength = 8
            Columns.Add(dcCessTass)

            dcTassazione = New DataColumn("Tassazione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTassazione.MaxLength = 1
            Columns.Add(dcTassazione)

            ' Each Int64 column has a row property plus a read-only overload that forwards a
            ' bolNegative flag to GetFieldlong.
            dcNI1c1 = New DataColumn("NI1c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNI1c1)

            dcNI1c2 = New DataColumn("NI1c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNI1c2)

            dcNI2c1 = New DataColumn("NI2c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNI2c1)

            dcNI2c2 = New DataColumn("NI2c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNI2c2)

            dcNI13 = New DataColumn("NI13", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNI13)

            dcTotPerdPiena = New DataColumn("TotPerdPiena", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotPerdPiena)

            dcTotPerdLim = New DataColumn("TotPerdLim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotPerdLim)

            dcNumSezI = New DataColumn("NumSezI", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumSezI)

            dcNumSezII = New DataColumn("NumSezII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumSezII)

            dcNumSezIII = New DataColumn("NumSezIII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumSezIII)

            dcTotAccI = New DataColumn("TotAccI", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotAccI)

            dcTotAccII = New DataColumn("TotAccII", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotAccII)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)

            ' Non-null auto-increment key: rows created from this table receive 1, 2, 3 and so on
            ' in creation order, so the column never needs a value supplied.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)

            ' Non-null with no default or auto-increment, so a row added without Sys_NumDic set is
            ' rejected when it is added.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)


            ' Passing True makes these three columns the table's PrimaryKey, which also makes them
            ' non-null and lets FindByKey use Rows.Find. Rows that differ only in Sys_NumArc, for
            ' example "001" and "002", can coexist; a row repeating all three values fails on Add.
            Constraints.Add(New UniqueConstraint("Uqc760_229", New DataColumn() {dcChiavePadre, _
                                                                            dcChiaveCustom, _
                                                                            dcSys_NumArc}, True))


        End Sub

        ''' <summary>
        ''' These column properties return the bound fields and yield Nothing until InitClass or
        ''' InitVars has run.
        ''' </summary>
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

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property Calc_NIColumn() As DataColumn
            Get
                Return dcCalc_NI
            End Get
        End Property

        Public ReadOnly Property CessTassColumn() As DataColumn
            Get
                Return dcCessTass
            End Get
        End Property

        Public ReadOnly Property TassazioneColumn() As DataColumn
            Get
                Return dcTassazione
            End Get
        End Property

        Public ReadOnly Property NI1c1Column() As DataColumn
            Get
                Return dcNI1c1
            End Get
        End Property

        Public ReadOnly Property NI1c2Column() As DataColumn
            Get
                Return dcNI1c2
            End Get
        End Property

        Public ReadOnly Property NI2c1Column() As DataColumn
            Get
                Return dcNI2c1
            End Get
        End Property

        Public ReadOnly Property NI2c2Column() As DataColumn
            Get
                Return dcNI2c2
            End Get
        End Property

        Public ReadOnly Property NI13Column() As DataColumn
            Get
                Return dcNI13
            End Get
        End Property

        Public ReadOnly Property TotPerdPienaColumn() As DataColumn
            Get
                Return dcTotPerdPiena
            End Get
        End Property

        Public ReadOnly Property TotPerdLimColumn() As DataColumn
            Get
                Return dcTotPerdLim
            End Get
        End Property

        Public ReadOnly Property NumSezIColumn() As DataColumn
            Get
                Return dcNumSezI
            End Get
        End Property

        Public ReadOnly Property NumSezIIColumn() As DataColumn
            Get
                Return dcNumSezII
            End Get
        End Property

        Public ReadOnly Property NumSezIIIColumn() As DataColumn
            Get
                Return dcNumSezIII
            End Get
        End Property

        Public ReadOnly Property TotAccIColumn() As DataColumn
            Get
                Return dcTotAccI
            End Get
        End Property

        Public ReadOnly Property TotAccIIColumn() As DataColumn
            Get
                Return dcTotAccII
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
        ''' Rows.Count also counts rows marked Deleted whose deletion has not yet been accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based; an index outside 0 to Count - 1 throws from the Rows indexer. The cast holds
        ''' because NewRowFromBuilder makes every row a _760_229Row.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_229Row
            Get
                Return CType(Rows(index), _760_229Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            ' The clone is rebound to bridator own columns. Without this, bridator row accessors would use
            ' this table's DataColumn objects, which belong to a different table.
            Dim cln As _760_229DataTable = CType(MyBase.Clone, _760_229DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The new row is detached until Add_760_229Row is called. Bridator Sys_Identity number is
        ''' already taken.
        ''' </summary>
        Public Function New_760_229Row() As _760_229Row
            Return CType(NewRow, _760_229Row)
        End Function

        ''' <summary>
        ''' DataRowCollection.Remove deletes and accepts in one step, so the row is dropped outright
        ''' rather than left behind as Deleted for change tracking.
        ''' </summary>
        Public Sub Remove_760_229Row(ByVal row As _760_229Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding runs the unique-key and non-null checks; a row already in a table, this one or
        ''' another, is refused.
        ''' </summary>
        Public Sub Add_760_229Row(ByVal row As _760_229Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates Rows directly, including rows marked Deleted; adding or removing rows during
        ''' a For Each over this enumerator throws.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' DataTable calls this for every row it creates, whether through NewRow, a load or a
        ''' merge, so every row in the table is typed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_229Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row type to use when it builds typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_229Row)
        End Function

        ''' <summary>
        ''' Key values must follow the constraint's order (ChiavePadre, ChiaveCustom, Sys_NumArc);
        ''' the result is Nothing when no row matches, and Rows.Find throws if the table has no
        ''' primary key.
        ''' </summary>
        Public Function FindByKey(ChiavePadre As String, ChiaveCustom As String, Sys_NumArc As String) As _760_229Row
            Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_229Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row for 760_229; each property maps one column to the base-class get and set helpers.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_229Row
        Inherits Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Table reference cached at construction and used by every property to reach its column
        ''' object.
        ''' </summary>
        Private dt760_229 As _760_229DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            ' Every property of the row reads bridator column through this cached table. If the table's
            ' column fields were never bound by InitClass or InitVars, Me(Nothing) fails on first
            ' access.
            dt760_229 = CType(Table, _760_229DataTable)

        End Sub

        Public Property FLAG() As String
            Get
                ' Me(column) reads the row's current value and passes it, with the column name, to
                ' the base helper; on a row marked Deleted that read throws.
                Return GetFieldString(Me(dt760_229.FLAGColumn), dt760_229.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' SetField receives the current cell, the new value and the column name; how the
                ' value is stored is left to the base class.
                SetField(Me(dt760_229.FLAGColumn), value, dt760_229.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_229.DatVarColumn), dt760_229.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_229.DatVarColumn), value, dt760_229.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_229.OraVarColumn), dt760_229.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_229.OraVarColumn), value, dt760_229.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_229.FlagEditColumn), dt760_229.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_229.FlagEditColumn), value, dt760_229.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt760_229.ChiavePadreColumn), dt760_229.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_229.ChiavePadreColumn), value, dt760_229.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_229.ChiaveCustomColumn), dt760_229.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_229.ChiaveCustomColumn), value, dt760_229.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only this setter validates its input before storing; the other setters pass the value
        ''' straight to SetField.
        ''' </summary>
        Public Property Calc_NI() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_229.Calc_NIColumn), dt760_229.Calc_NIColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                ' The value's text must occur within "0|1". For example, 0 gives "0" and passes,
                ' while 2 gives "2" and fails; since Int16 text contains only digits and a minus
                ' sign, only 0 and 1 pass.
                If Not "0|1".Contains(value.ToString()) Then
                    ' A rejected value shows a message box and returns, leaving the cell unchanged
                    ' and raising no exception to the caller.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_NI della tabella 760_229", value.ToString()))
                    Return
                End If
                SetField(Me(dt760_229.Calc_NIColumn), value, dt760_229.Calc_NIColumn.ColumnName)
            End Set
        End Property

        Public Property CessTass() As String
            Get
                Return GetFieldString(Me(dt760_229.CessTassColumn), dt760_229.CessTassColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_229.CessTassColumn), value, dt760_229.CessTassColumn.ColumnName)
            End Set
        End Property

        Public Property Tassazione() As String
            Get
                Return GetFieldString(Me(dt760_229.TassazioneColumn), dt760_229.TassazioneColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_229.TassazioneColumn), value, dt760_229.TassazioneColumn.ColumnName)
            End Set
        End Property

        Public Property NI1c1() As System.Int64
            Get
                ' The parameterless getter always passes False for the flag.
                Return GetFieldlong(Me(dt760_229.NI1c1Column), dt760_229.NI1c1Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me(dt760_229.NI1c1Column), value, dt760_229.NI1c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that lets the caller choose the flag passed to GetFieldlong; the same
        ''' pattern repeats for each Int64 column.
        ''' </summary>
        Public ReadOnly Property NI1c1(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt760_229.NI1c1Column), dt760_229.NI1c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NI1c2() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_229.NI1c2Column), dt760_229.NI1c2Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me(dt760_229.NI1c2Column), value, dt760_229.NI1c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NI1c2(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt760_229.NI1c2Column), dt760_229.NI1c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NI2c1() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_229.NI2c1Column), dt760_229.NI2c1Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me(dt760_229.NI2c1Column), value, dt760_229.NI2c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NI2c1(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt760_229.NI2c1Column), dt760_229.NI2c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NI2c2() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_229.NI2c2Column), dt760_229.NI2c2Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me(dt760_229.NI2c2Column), value, dt760_229.NI2c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NI2c2(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt760_229.NI2c2Column), dt760_229.NI2c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NI13() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_229.NI13Column), dt760_229.NI13Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me(dt760_229.NI13Column), value, dt760_229.NI13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NI13(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt760_229.NI13Column), dt760_229.NI13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotPerdPiena() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_229.TotPerdPienaColumn), dt760_229.TotPerdPienaColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me(dt760_229.TotPerdPienaColumn), value, dt760_229.TotPerdPienaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerdPiena(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt760_229.TotPerdPienaColumn), dt760_229.TotPerdPienaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotPerdLim() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_229.TotPerdLimColumn), dt760_229.TotPerdLimColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me(dt760_229.TotPerdLimColumn), value, dt760_229.TotPerdLimColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerdLim(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt760_229.TotPerdLimColumn), dt760_229.TotPerdLimColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Int16 section-count columns have no bolNegative overload, unlike the Int64 columns.
        ''' </summary>
        Public Property NumSezI() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_229.NumSezIColumn), dt760_229.NumSezIColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                SetField(Me(dt760_229.NumSezIColumn), value, dt760_229.NumSezIColumn.ColumnName)
            End Set
        End Property

        Public Property NumSezII() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_229.NumSezIIColumn), dt760_229.NumSezIIColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                SetField(Me(dt760_229.NumSezIIColumn), value, dt760_229.NumSezIIColumn.ColumnName)
            End Set
        End Property

        Public Property NumSezIII() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_229.NumSezIIIColumn), dt760_229.NumSezIIIColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                SetField(Me(dt760_229.NumSezIIIColumn), value, dt760_229.NumSezIIIColumn.ColumnName)
            End Set
        End Property

        Public Property TotAccI() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_229.TotAccIColumn), dt760_229.TotAccIColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me(dt760_229.TotAccIColumn), value, dt760_229.TotAccIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotAccI(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt760_229.TotAccIColumn), dt760_229.TotAccIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotAccII() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_229.TotAccIIColumn), dt760_229.TotAccIIColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me(dt760_229.TotAccIIColumn), value, dt760_229.TotAccIIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotAccII(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt760_229.TotAccIIColumn), dt760_229.TotAccIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Third part of the unique key, so changing it on an added row is checked against the
        ''' other rows for a duplicate key.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_229.Sys_NumArcColumn), dt760_229.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_229.Sys_NumArcColumn), value, dt760_229.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter reads the auto-incremented value; the setter can overwrite it, and the
        ''' column's own constraints apply to whatever is stored.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                Return GetFieldInt(Me(dt760_229.Sys_IdentityColumn), dt760_229.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int32)
                SetField(Me(dt760_229.Sys_IdentityColumn), value, dt760_229.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must be set before the row is added, because the column is non-null and has no default.
        ''' </summary>
        Public Property Sys_NumDic() As System.Int32
            Get
                Return GetFieldInt(Me(dt760_229.Sys_NumDicColumn), dt760_229.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int32)
                SetField(Me(dt760_229.Sys_NumDicColumn), value, dt760_229.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


    End Class

End Class
