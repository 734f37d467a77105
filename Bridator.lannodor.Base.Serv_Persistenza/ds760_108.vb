' Defines a typed, serializable DataSet that holds one table, 760_108, together with its typed
' table class and typed row class, built on DataSetBase, DataTableBase and DataRowBase. A new
' DataSet builds the table and its columns in code. The serialization constructor instead rebuilds
' them from the XmlSchema entry and then binds the cached column fields by name through InitVars.
' The table keeps each DataColumn in a field, so the row class can reach its cells through typed
' properties that call the base row's GetField and SetField helpers. Any path that creates or
' replaces tables, such as cloning or deserializing, must call InitVars afterwards so the cached
' fields point at the current columns.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.IO
Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Classe che rappresenta il DataSet ds760_108
'''</summary>
<Serializable(), DebuggerStepThrough> Public Class ds760_108
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached reference to the single table. InitClass sets it on normal construction, and InitVars
    ''' sets it after deserializing or cloning. The _760_108 property returns it.
    ''' </summary>
    Private dt760_108 As _760_108DataTable

#Region "COSTRUTTORE"
    Public Sub New()
        InitClass()
    End Sub
    ''' <summary>
    ''' Serialization constructor. When the stream carries an XmlSchema string, the schema is loaded
    ''' into a scratch DataSet and its 760_108 table is wrapped in the typed class. Merge with
    ''' MissingSchemaAction.Add then brings in whatever the typed table lacks. When there is no
    ''' schema, the table is built in code, as in the parameterless constructor.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (strSchema IsNot Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))

            ' Only a table named exactly 760_108 is wrapped in the typed class. Any other table in
            ' the schema reaches this DataSet only through the Merge below, as a plain DataTable.
            If (ds.Tables("760_108") IsNot Nothing) Then
                Me.Tables.Add(New _760_108DataTable(ds.Tables("760_108")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Runs after the typed table has been added, so Merge finds a table with the same name
            ' and adds the missing columns to it instead of adding a plain DataTable in its place.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitClass did not build the table on this path, so the cached column fields stay
            ' Nothing until InitVars looks them up by name.
            InitVars()
        Else
            InitClass()
        End If
        ' DataSet.GetSerializationData reads the serialized data into the existing tables. It must
        ' therefore run last, after the tables and columns are in place on either path.
        Me.GetSerializationData(info, context)
    End Sub
#End Region
#Region "INIZIALIZZAZIONE VARIABILI E TABELLE"
    ''' <summary>
    ''' Rebinds the cached table field by name, then lets the table rebind its column fields. When
    ''' there is no 760_108 table, the field becomes Nothing and the column step is skipped. When a
    ''' table of that name exists but is not the typed class, the CType throws InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        dt760_108 = CType(Me.Tables("760_108"), _760_108DataTable)
        If (Not (dt760_108) Is Nothing) Then
            dt760_108.InitVars()
        End If
    End Sub
    ''' <summary>
    ''' Builds the schema entirely in code. The table constructor adds every column and the unique
    ''' key, so this path needs no InitVars call.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_108"
        Me.EnforceConstraints = True

        dt760_108 = New _760_108DataTable()
        Me.Tables.Add(dt760_108)
    End Sub
    ''' <summary>
    ''' Returning False keeps the Tables collection from being persisted as a property of its own.
    ''' On deserialization the tables are rebuilt from the schema in the constructor above.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
#End Region
#Region "TABELLE PRESENTI NEL DATA SET (IN ORDINE DI INSERIMENTO)"
    ''' <summary>
    ''' Scans the tables in insertion order and returns the first one whose runtime type is exactly
    ''' objtype; a subclass does not match. For example, GetType(ds760_108._760_108DataTable)
    ''' returns the single table. When nothing matches, including when objtype is Nothing, the
    ''' result is Nothing.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            ' GetType(Object) serves only as a receiver for the shared Object.Equals(a, b), which
            ' compares the two Type values; the Type instance itself plays no part.
            If GetType(Object).Equals(dt.GetType(), objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next dt
        Return Nothing
    End Function
    Public ReadOnly Property _760_108() As _760_108DataTable
        Get
            Return dt760_108
        End Get
    End Property
#End Region
    Public Overrides Function Clone() As DataSet
        ' The clone has bridator own tables, so bridator cached field must be rebound to them. Otherwise it
        ' would stay Nothing or refer to a table that is not bridator own.
        Dim cln As ds760_108 = CType(MyBase.Clone, ds760_108)
        cln.InitVars()
        Return cln
    End Function

#Region "DEFINIZIONE STRUTTURA TABELLA 760_108"
    ''' <summary>
    ''' Typed table. It keeps one DataColumn field per column so that rows and callers reach columns
    ''' without a name lookup each time. It also provides row creation, lookup by the five-column
    ''' key, and enumeration.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _760_108DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        ''' <summary>
        ''' These fields are filled either by InitClass, when the table is built in code, or by
        ''' InitVars, when the columns come from elsewhere. Until one of the two runs, they are
        ''' Nothing.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcTR_PluCom As DataColumn
        Private dcTR_PatNet As DataColumn
        Private dcTR_TipImp As DataColumn
        Private dcTR_PluAncSos As DataColumn
        Private dcTR_ImpSos As DataColumn
        Private dcTR_PluRea As DataColumn
        Private dcTR_ImpDov As DataColumn
        Private dcTR_CodFis As DataColumn
        Private dcCalcolo As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#Region "COSTRUTTORE"
        ''' <summary>
        ''' Builds the columns and the key in code, then sets the persistence metadata inherited
        ''' from DataTableBase.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_108")
            InitClass()

            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub


        ''' <summary>
        ''' Takes only the name of the given table and creates no columns here. The caller must
        ''' bring the columns in (the DataSet does so with Merge) and then call InitVars. The
        ''' metadata assignments repeat those of the parameterless constructor, and the two must
        ''' stay in step.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

#End Region
#Region "INIZIALIZZAZIONE VARIABILI E COLONNE"
        ''' <summary>
        ''' Looks columns up by name. Any column missing from the table leaves bridator field Nothing,
        ''' and the matching row property then fails on access.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcTR_PluCom = Me.Columns("TR_PluCom")
            dcTR_PatNet = Me.Columns("TR_PatNet")
            dcTR_TipImp = Me.Columns("TR_TipImp")
            dcTR_PluAncSos = Me.Columns("TR_PluAncSos")
            dcTR_ImpSos = Me.Columns("TR_ImpSos")
            dcTR_PluRea = Me.Columns("TR_PluRea")
            dcTR_ImpDov = Me.Columns("TR_ImpDov")
            dcTR_CodFis = Me.Columns("TR_CodFis")
            dcCalcolo = Me.Columns("Calcolo")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub
        ''' <summary>
        ''' Adds the columns in a fixed order, which Columns and the constraint rely on, then adds
        ''' the key last because it needs the column objects already in the table.
        ''' </summary>
        Private Sub InitClass()
            ' String columns get a MaxLength, so assigning a longer value throws
            ' ArgumentException. For example, an eight-character value in DatVar, whose limit is
            ' 6, is rejected.
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The PK extended property only marks the column for code that reads
            ' ExtendedProperties. The enforced key is the unique constraint added at the end,
            ' which also covers Sys_NumArc and Sys_Identity.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            ' Numeric columns have no MaxLength and allow DBNull, so a row can be added without
            ' setting them.
            dcTR_PluCom = New DataColumn("TR_PluCom", GetType(Long), Nothing, Data.MappingType.Element)
            Me.Columns.Add(dcTR_PluCom)
            dcTR_PatNet = New DataColumn("TR_PatNet", GetType(Long), Nothing, Data.MappingType.Element)
            Me.Columns.Add(dcTR_PatNet)
            dcTR_TipImp = New DataColumn("TR_TipImp", GetType(Short), Nothing, Data.MappingType.Element)
            Me.Columns.Add(dcTR_TipImp)
            dcTR_PluAncSos = New DataColumn("TR_PluAncSos", GetType(Long), Nothing, Data.MappingType.Element)
            Me.Columns.Add(dcTR_PluAncSos)
            dcTR_ImpSos = New DataColumn("TR_ImpSos", GetType(Long), Nothing, Data.MappingType.Element)
            Me.Columns.Add(dcTR_ImpSos)
            dcTR_PluRea = New DataColumn("TR_PluRea", GetType(Long), Nothing, Data.MappingType.Element)
            Me.Columns.Add(dcTR_PluRea)
            dcTR_ImpDov = New DataColumn("TR_ImpDov", GetType(Long), Nothing, Data.MappingType.Element)
            Me.Columns.Add(dcTR_ImpDov)
            ' Limit of 11 characters; a longer value throws when it is assigned.
            dcTR_CodFis = New DataColumn("TR_CodFis", GetType(String), Nothing, Data.MappingType.Element)
            dcTR_CodFis.MaxLength = 11
            Me.Columns.Add(dcTR_CodFis)
            dcCalcolo = New DataColumn("Calcolo", GetType(Short), Nothing, Data.MappingType.Element)
            Me.Columns.Add(dcCalcolo)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            ' Identity-style column: it cannot be null, and each NewRow draws the next value,
            ' starting at 1 and stepping by 1. So the first row created gets 1 and the second gets
            ' 2.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, Data.MappingType.Element)
            ' Has no default value, so adding a row without assigning Sys_NumDic throws
            ' NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)
            ' Passing True makes this constraint the table's primary key. That marks all five
            ' columns as not allowing DBNull and lets Rows.Find in FindByKey work with the same
            ' column order. A second row that equals an existing one in all five columns throws
            ' ConstraintException. Because Sys_Identity increments, such a clash normally arises
            ' only when that value is set by hand or rows are merged in.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_108", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub
#End Region
#Region "COLONNE PRESENTI NELLA TABELLA (IN ORDINE DI INSERIMENTO)"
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
        Public ReadOnly Property TR_PluComColumn() As DataColumn
            Get
                Return dcTR_PluCom
            End Get
        End Property
        Public ReadOnly Property TR_PatNetColumn() As DataColumn
            Get
                Return dcTR_PatNet
            End Get
        End Property
        Public ReadOnly Property TR_TipImpColumn() As DataColumn
            Get
                Return dcTR_TipImp
            End Get
        End Property
        Public ReadOnly Property TR_PluAncSosColumn() As DataColumn
            Get
                Return dcTR_PluAncSos
            End Get
        End Property
        Public ReadOnly Property TR_ImpSosColumn() As DataColumn
            Get
                Return dcTR_ImpSos
            End Get
        End Property
        Public ReadOnly Property TR_PluReaColumn() As DataColumn
            Get
                Return dcTR_PluRea
            End Get
        End Property
        Public ReadOnly Property TR_ImpDovColumn() As DataColumn
            Get
                Return dcTR_ImpDov
            End Get
        End Property
        Public ReadOnly Property TR_CodFisColumn() As DataColumn
            Get
                Return dcTR_CodFis
            End Get
        End Property
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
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
        ''' <summary>
        ''' Same as Rows.Count, so it includes rows marked deleted that are still in the collection.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' The index is zero-based and goes straight to Rows, so a value outside 0 to Count-1
        ''' throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_108Row
            Get
                Return CType(Me.Rows(index), _760_108Row)
            End Get
        End Property
        ''' <summary>
        ''' MyBase.Clone copies the schema into a new typed table. InitVars then binds the new
        ''' table's column fields to its own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_108DataTable = CType(MyBase.Clone, _760_108DataTable)
            cln.InitVars()
            Return cln
        End Function
        ''' <summary>
        ''' NewRow calls NewRowFromBuilder, so the result is always a _760_108Row. The row stays
        ''' detached until it is passed to Add_760_108Row.
        ''' </summary>
        Public Function New_760_108Row() As _760_108Row
            Return CType(Me.NewRow, _760_108Row)
        End Function
        ''' <summary>
        ''' Removes the row from the collection outright instead of marking it deleted, so no
        ''' Deleted state is kept for it.
        ''' </summary>
        Public Sub Remove_760_108Row(ByVal row As _760_108Row)
            Me.Rows.Remove(row)
        End Sub
        ''' <summary>
        ''' Adding the row enforces the not-null, MaxLength and unique-key rules. A row missing
        ''' Sys_NumDic or a key column fails here.
        ''' </summary>
        Public Sub Add_760_108Row(ByVal row As _760_108Row)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Yields each row as Object. Every row is a _760_108Row, because NewRowFromBuilder creates
        ''' that type.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Hook used by NewRow and when rows are loaded. Returning the typed row is what makes the
        ''' casts in Item and New_760_108Row succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_108Row(builder)
        End Function
        ''' <summary>
        ''' Reports the typed row class so DataTable internals that build row arrays use
        ''' _760_108Row.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_108Row)
        End Function
        ''' <summary>
        ''' The arguments must follow the key order ChiavePadreDic, ChiavePadreCustom, ChiaveCustom,
        ''' Sys_NumArc, Sys_Identity. The result is Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_108Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_108Row)
        End Function
    End Class
#End Region

#Region "CLASSE CHE RAPPRESENTA UNA RIGA DELLA TABELLA 760_108"
    ''' <summary>
    ''' Typed row. Each property reads or writes its cell through the DataRowBase helpers, passing
    ''' the cell value and the column name.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _760_108Row
        Inherits DataRowBase
        Private dt760_108 As _760_108DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Cached once at construction. Every property below depends on it and on the table's
            ' column fields already being bound.
            dt760_108 = CType(Me.Table, _760_108DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(dt760_108.FLAGColumn), dt760_108.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_108.FLAGColumn), Value, dt760_108.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_108.DatVarColumn), dt760_108.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_108.DatVarColumn), Value, dt760_108.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_108.OraVarColumn), dt760_108.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_108.OraVarColumn), Value, dt760_108.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dt760_108.FlagEditColumn), dt760_108.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_108.FlagEditColumn), Value, dt760_108.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(dt760_108.ChiavePadreDicColumn), dt760_108.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_108.ChiavePadreDicColumn), Value, dt760_108.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_108.ChiavePadreCustomColumn), dt760_108.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_108.ChiavePadreCustomColumn), Value, dt760_108.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_108.ChiaveCustomColumn), dt760_108.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_108.ChiaveCustomColumn), Value, dt760_108.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property TR_PluCom() As Long
            Get
                ' The parameterless getter always passes False as the third argument; the
                ' read-only overload below lets the caller choose that value.
                Return Me.GetFieldLong(Me(dt760_108.TR_PluComColumn), dt760_108.TR_PluComColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_108.TR_PluComColumn), Value, dt760_108.TR_PluComColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Reads the same cell as TR_PluCom and forwards bolNegative unchanged to GetFieldLong.
        ''' </summary>
        Public ReadOnly Property TR_PluCom(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt760_108.TR_PluComColumn), dt760_108.TR_PluComColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TR_PatNet() As Long
            Get
                Return Me.GetFieldLong(Me(dt760_108.TR_PatNetColumn), dt760_108.TR_PatNetColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_108.TR_PatNetColumn), Value, dt760_108.TR_PatNetColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR_PatNet(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt760_108.TR_PatNetColumn), dt760_108.TR_PatNetColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TR_TipImp() As Short
            Get
                ' No range check on read, so a value stored through the base helpers or by loading
                ' is returned as it is.
                Return Me.GetFieldShort(Me(dt760_108.TR_TipImpColumn), dt760_108.TR_TipImpColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Checks whether the decimal text of Value occurs in the list. Because that text
                ' never contains a separator, only 0 to 4 pass. For example, 3 is stored, while 5
                ' or -1 shows the message and exits with the cell unchanged, without throwing.
                If Not ("0|1|2|3|4").Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TR_TipImp della tabella 760_108", Value.ToString))
                    Exit Property
                End If

                SetField(Me(dt760_108.TR_TipImpColumn), Value, dt760_108.TR_TipImpColumn.ColumnName)
            End Set
        End Property
        Public Property TR_PluAncSos() As Long
            Get
                Return Me.GetFieldLong(Me(dt760_108.TR_PluAncSosColumn), dt760_108.TR_PluAncSosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_108.TR_PluAncSosColumn), Value, dt760_108.TR_PluAncSosColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR_PluAncSos(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt760_108.TR_PluAncSosColumn), dt760_108.TR_PluAncSosColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TR_ImpSos() As Long
            Get
                Return Me.GetFieldLong(Me(dt760_108.TR_ImpSosColumn), dt760_108.TR_ImpSosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_108.TR_ImpSosColumn), Value, dt760_108.TR_ImpSosColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR_ImpSos(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt760_108.TR_ImpSosColumn), dt760_108.TR_ImpSosColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TR_PluRea() As Long
            Get
                Return Me.GetFieldLong(Me(dt760_108.TR_PluReaColumn), dt760_108.TR_PluReaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_108.TR_PluReaColumn), Value, dt760_108.TR_PluReaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR_PluRea(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt760_108.TR_PluReaColumn), dt760_108.TR_PluReaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TR_ImpDov() As Long
            Get
                Return Me.GetFieldLong(Me(dt760_108.TR_ImpDovColumn), dt760_108.TR_ImpDovColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_108.TR_ImpDovColumn), Value, dt760_108.TR_ImpDovColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR_ImpDov(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt760_108.TR_ImpDovColumn), dt760_108.TR_ImpDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TR_CodFis() As String
            Get
                Return Me.GetFieldString(Me(dt760_108.TR_CodFisColumn), dt760_108.TR_CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_108.TR_CodFisColumn), Value, dt760_108.TR_CodFisColumn.ColumnName)
            End Set
        End Property
        Public Property Calcolo() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_108.CalcoloColumn), dt760_108.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Same check with only 0 and 1 allowed. For example, 2 shows the message and the
                ' cell keeps its previous value.
                If Not ("0|1").Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_108", Value.ToString))
                    Exit Property
                End If

                SetField(Me(dt760_108.CalcoloColumn), Value, dt760_108.CalcoloColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Part of the five-column key and limited to 3 characters, so it must be set before the
        ''' row is added.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dt760_108.Sys_NumArcColumn), dt760_108.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_108.Sys_NumArcColumn), Value, dt760_108.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_108.Sys_IdentityColumn), dt760_108.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Writing here replaces the auto-increment value, so the caller becomes
                ' responsible for keeping the five-column key unique.
                SetField(Me(dt760_108.Sys_IdentityColumn), Value, dt760_108.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_108.Sys_NumDicColumn), dt760_108.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Must be assigned before Add_760_108Row, because the column rejects DBNull and
                ' has no default.
                SetField(Me(dt760_108.Sys_NumDicColumn), Value, dt760_108.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
#End Region
End Class
