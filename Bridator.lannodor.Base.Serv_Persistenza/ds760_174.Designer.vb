Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<System.Serializable(), System.Diagnostics.DebuggerStepThrough()> Public Class ds760_174
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
	Private dt760_174 As _760_174DataTable
	
	Public Sub New()
		MyBase.New()
        Me.InitClass()
	End Sub
	
	'Costruttore Protected utilizzato in deserializzazione
	Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
		MyBase.New()

        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If strSchema IsNot Nothing Then
            'Carico lo schema
            Dim ds As New DataSet()

            ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))

            If ds.Tables("760_174") IsNot Nothing Then Me.Tables.Add(New _760_174DataTable(ds.Tables("760_174")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            Me.InitVars()
        Else
            'Init strutture fisiche
            Me.InitClass()
        End If

        'Deserializzazione dati
		Me.GetSerializationData(info, context)
	End Sub
	
	'Ripristina riferimenti strutture fisiche dataset
	Friend Sub InitVars()
		dt760_174 = CType(Me.Tables("760_174"),_760_174DataTable)
		If Not (dt760_174 Is Nothing) Then dt760_174.InitVars()
	End Sub
	
	'Inizializza struttura fisica dataset
	Private Sub InitClass()
		Me.DataSetName = "ds760_174"
		Me.EnforceConstraints = true

        dt760_174 = New _760_174DataTable()
        Me.Tables.Add(dt760_174)
	End Sub
	
	'Controllo serializzazione tabelle(in questo caso non le serializzo)
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function
	
	'Controllo serializzazione relazioni(in questo caso non lo serializzo)
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function
	
	Public Overloads Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
		Dim dt As DataTable
		For Each dt In Me.Tables
			If dt.GetType() Is objtype Then Return DirectCast(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
		Next
		Return Nothing
	End Function

	Public ReadOnly Property _760_174() As _760_174DataTable
        Get
            Return dt760_174
        End Get
	End Property

    Public Overrides Function Clone() As DataSet
        Dim ds As ds760_174 = DirectCast(MyBase.Clone, ds760_174)
        ds.InitVars()
        Return ds
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_174DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Private dcDatVar As DataColumn
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Private dcOraVar As DataColumn
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Private dcFlagEdit As DataColumn
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        Private dcChiavePadreDic As DataColumn
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        Private dcChiavePadreCustom As DataColumn
        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        Private dcChiaveCustom As DataColumn
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Private dcCodCre As DataColumn
        Public ReadOnly Property CodCreColumn() As DataColumn
            Get
                Return dcCodCre
            End Get
        End Property

        Private dcAnno As DataColumn
        Public ReadOnly Property AnnoColumn() As DataColumn
            Get
                Return dcAnno
            End Get
        End Property

        Private dcImporto As DataColumn
        Public ReadOnly Property ImportoColumn() As DataColumn
            Get
                Return dcImporto
            End Get
        End Property

        Private dcCredInt As DataColumn
        Public ReadOnly Property CredIntColumn() As DataColumn
            Get
                Return dcCredInt
            End Get
        End Property

        Private dcCredCap As DataColumn
        Public ReadOnly Property CredCapColumn() As DataColumn
            Get
                Return dcCredCap
            End Get
        End Property

        Private dcCredCons12 As DataColumn
        Public ReadOnly Property CredCons12Column() As DataColumn
            Get
                Return dcCredCons12
            End Get
        End Property

        Private dcCredCons13 As DataColumn
        Public ReadOnly Property CredCons13Column() As DataColumn
            Get
                Return dcCredCons13
            End Get
        End Property

        Private dcCodReg As DataColumn
        Public ReadOnly Property CodRegColumn() As DataColumn
            Get
                Return dcCodReg
            End Get
        End Property

        Private dcSys_NumArc As DataColumn
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Private dcSys_Identity As DataColumn
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Private dcSys_NumDic As DataColumn
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        Friend Sub New()
            MyBase.New("760_174")
            Me.InitClass()

            'Startup Code
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"

        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            'Startup Code
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"

        End Sub

        'Ripristina riferimenti strutture fisiche tabella
        Friend Sub InitVars()

            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCodCre = MyBase.Columns("CodCre")
            dcAnno = MyBase.Columns("Anno")
            dcImporto = MyBase.Columns("Importo")
            dcCredInt = MyBase.Columns("CredInt")
            dcCredCap = MyBase.Columns("CredCap")
            dcCredCons12 = MyBase.Columns("CredCons12")
            dcCredCons13 = MyBase.Columns("CredCons13")
            dcCodReg = MyBase.Columns("CodReg")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")

        End Sub

        'Inizializza struttura fisica tabella
        Private Sub InitClass()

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

            dcCodCre = New DataColumn("CodCre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCre.MaxLength = 2
            MyBase.Columns.Add(dcCodCre)

            dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnno.MaxLength = 4
            MyBase.Columns.Add(dcAnno)

            dcImporto = New DataColumn("Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImporto)

            dcCredInt = New DataColumn("CredInt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCredInt)

            dcCredCap = New DataColumn("CredCap", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCredCap)

            dcCredCons12 = New DataColumn("CredCons12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCredCons12)

            dcCredCons13 = New DataColumn("CredCons13", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCredCons13)

            dcCodReg = New DataColumn("CodReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodReg.MaxLength = 2
            MyBase.Columns.Add(dcCodReg)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)


            Me.Constraints.Add(New UniqueConstraint("Uqc760_174", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_174Row
            Get
                Return DirectCast(MyBase.Rows(index), _760_174Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim dtClone As _760_174DataTable = DirectCast(MyBase.Clone, _760_174DataTable)
            dtClone.InitVars()
            Return dtClone
        End Function

        Public Function New_760_174Row() As _760_174Row
            Return DirectCast(Me.NewRow, _760_174Row)
        End Function

        Public Sub Remove_760_174Row(ByVal row As _760_174Row)
            MyBase.Rows.Remove(row)
        End Sub

        Public Sub Add_760_174Row(ByVal row As _760_174Row)
            MyBase.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_174Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_174Row)
        End Function

        Public Function FindByKey( _
                ByVal ChiavePadreDic As String, _
                ByVal ChiavePadreCustom As String, _
                ByVal ChiaveCustom As String, _
                ByVal Sys_NumArc As String, _
                ByVal Sys_Identity As Int32 _
                ) As _760_174Row
            Return DirectCast(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_174Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
   Public Class _760_174Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        Private dt760_174 As _760_174DataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_174 = CType(Me.Table, _760_174DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_174.FLAGColumn), dt760_174.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_174.FLAGColumn), Value, dt760_174.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_174.DatVarColumn), dt760_174.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_174.DatVarColumn), Value, dt760_174.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_174.OraVarColumn), dt760_174.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_174.OraVarColumn), Value, dt760_174.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_174.FlagEditColumn), dt760_174.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_174.FlagEditColumn), Value, dt760_174.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_174.ChiavePadreDicColumn), dt760_174.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_174.ChiavePadreDicColumn), Value, dt760_174.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_174.ChiavePadreCustomColumn), dt760_174.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_174.ChiavePadreCustomColumn), Value, dt760_174.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_174.ChiaveCustomColumn), dt760_174.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_174.ChiaveCustomColumn), Value, dt760_174.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property CodCre() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_174.CodCreColumn), dt760_174.CodCreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_174.CodCreColumn), Value, dt760_174.CodCreColumn.ColumnName)
            End Set
        End Property

        Public Property Anno() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_174.AnnoColumn), dt760_174.AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_174.AnnoColumn), Value, dt760_174.AnnoColumn.ColumnName)
            End Set
        End Property

        Public Property Importo() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_174.ImportoColumn), dt760_174.ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt760_174.ImportoColumn), Value, dt760_174.ImportoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_174.ImportoColumn), dt760_174.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CredInt() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_174.CredIntColumn), dt760_174.CredIntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt760_174.CredIntColumn), Value, dt760_174.CredIntColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredInt(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_174.CredIntColumn), dt760_174.CredIntColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CredCap() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_174.CredCapColumn), dt760_174.CredCapColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt760_174.CredCapColumn), Value, dt760_174.CredCapColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredCap(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_174.CredCapColumn), dt760_174.CredCapColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CredCons12() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_174.CredCons12Column), dt760_174.CredCons12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt760_174.CredCons12Column), Value, dt760_174.CredCons12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredCons12(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_174.CredCons12Column), dt760_174.CredCons12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CredCons13() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_174.CredCons13Column), dt760_174.CredCons13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt760_174.CredCons13Column), Value, dt760_174.CredCons13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredCons13(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_174.CredCons13Column), dt760_174.CredCons13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CodReg() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_174.CodRegColumn), dt760_174.CodRegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_174.CodRegColumn), Value, dt760_174.CodRegColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_174.Sys_NumArcColumn), dt760_174.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_174.Sys_NumArcColumn), Value, dt760_174.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Int32
            Get
                Return MyBase.GetFieldInt(Me(dt760_174.Sys_IdentityColumn), dt760_174.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(Me(dt760_174.Sys_IdentityColumn), Value, dt760_174.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Int32
            Get
                Return MyBase.GetFieldInt(Me(dt760_174.Sys_NumDicColumn), dt760_174.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(Me(dt760_174.Sys_NumDicColumn), Value, dt760_174.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
