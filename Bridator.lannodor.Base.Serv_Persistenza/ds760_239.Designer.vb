Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), DebuggerStepThrough()> Public Class ds760_239
	Inherits DataSetBase

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))
            If Not (ds.Tables("760_239") Is Nothing) Then
                Me.Tables.Add(New _760_239DataTable(ds.Tables("760_239")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        Me.dt760_239 = CType(Me.Tables("760_239"), _760_239DataTable)
        If Not Me.dt760_239 Is Nothing Then
            Me.dt760_239.InitVars()
        End If
    End Sub
	
	Private Sub InitClass()
		Me.DataSetName = "ds760_239"
		Me.EnforceConstraints = True

        Me.dt760_239 = New _760_239DataTable()
        Me.Tables.Add(Me.dt760_239)
	End Sub

	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function

	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function

	Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each dt As DataTable In Tables
            If Object.Equals(dt.GetType, objtype) Then Return CType(dt, DataTableBase)
        Next
        Return Nothing
	End Function

	Public ReadOnly Property _760_239() As _760_239DataTable
		Get
            Return Me.dt760_239
		End Get
	End Property

    Private dt760_239 As _760_239DataTable

    Public Overrides Function Clone() As DataSet
        Dim OBJCloneDataset As ds760_239 = CType(MyBase.Clone(), ds760_239)
        OBJCloneDataset.InitVars()

        Return OBJCloneDataset
    End Function

	<DebuggerStepThrough()> Public Class _760_239DataTable
		Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Friend Sub New()
            MyBase.New("760_239")
            Me.InitClass()
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

		Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        Friend Sub InitVars()
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcCodCre = Me.Columns("CodCre")
            Me.dcAnnoRif = Me.Columns("AnnoRif")
            Me.dcImporto = Me.Columns("Importo")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

		Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
			Me.Columns.Add(dcFLAG)

            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
			Me.Columns.Add(dcDatVar)

            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
			Me.Columns.Add(dcOraVar)

            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
			Me.Columns.Add(dcFlagEdit)

            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
			dcChiavePadreDic.ExtendedProperties.Add("PK", True)
			Me.Columns.Add(dcChiavePadreDic)

            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
			dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
			Me.Columns.Add(dcChiavePadreCustom)

            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
			dcChiaveCustom.ExtendedProperties.Add("PK", True)
			Me.Columns.Add(dcChiaveCustom)

            Me.dcCodCre = New DataColumn("CodCre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCre.MaxLength = 2
			Me.Columns.Add(dcCodCre)

            Me.dcAnnoRif = New DataColumn("AnnoRif", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoRif.MaxLength = 4
			Me.Columns.Add(dcAnnoRif)

            Me.dcImporto = New DataColumn("Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcImporto)

            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
			Me.Columns.Add(dcSys_NumArc)

            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
			Me.Columns.Add(dcSys_Identity)

            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
			Me.Columns.Add(dcSys_NumDic)

            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_239", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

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

        Public ReadOnly Property CodCreColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodCre
            End Get
        End Property

        Public ReadOnly Property AnnoRifColumn() As System.Data.DataColumn
            Get
                Return Me.dcAnnoRif
            End Get
        End Property

        Public ReadOnly Property ImportoColumn() As System.Data.DataColumn
            Get
                Return Me.dcImporto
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


        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_239Row
            Get
                Return CType(Me.Rows(index), _760_239Row)
            End Get
        End Property

        Public Overloads Overrides Function Clone() As DataTable
            Dim OBJCloneTable As _760_239DataTable = CType(MyBase.Clone(), _760_239DataTable)
            OBJCloneTable.InitVars()
            Return OBJCloneTable
        End Function

		Public Function New_760_239Row() As _760_239Row
			Return CType(Me.NewRow(), _760_239Row)
		End Function
		
		Public Sub Remove_760_239Row(ByVal row As _760_239Row)
			Me.Rows.Remove(row)
		End Sub
		
		Public Sub Add_760_239Row(ByVal row As _760_239Row)
			Me.Rows.Add(row)
		End Sub
		
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator
		End Function
		
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New _760_239Row(builder)
		End Function
		
		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_760_239Row)
		End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_239Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_239Row)
        End Function

		Private dcFLAG As DataColumn
		Private dcDatVar As DataColumn
		Private dcOraVar As DataColumn
		Private dcFlagEdit As DataColumn
		Private dcChiavePadreDic As DataColumn
		Private dcChiavePadreCustom As DataColumn
		Private dcChiaveCustom As DataColumn
		Private dcCodCre As DataColumn
		Private dcAnnoRif As DataColumn
		Private dcImporto As DataColumn
		Private dcSys_NumArc As DataColumn
		Private dcSys_Identity As DataColumn
		Private dcSys_NumDic As DataColumn
	End Class
	
	<DebuggerStepThrough()> Public Class _760_239Row 
		Inherits DataRowBase
		
		Private dt760_239 As _760_239DataTable
		
		Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
			Me.dt760_239 = CType(Me.Table, _760_239DataTable)
		End Sub

		Public Property FLAG() As String
			Get
                Return Me.GetFieldString(Me(Me.dt760_239.FLAGColumn), Me.dt760_239.FLAGColumn.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt760_239.FLAGColumn), value, Me.dt760_239.FLAGColumn.ColumnName)
            End Set
        End Property
		
		Public Property DatVar() As String
			Get
                Return Me.GetFieldString(Me(Me.dt760_239.DatVarColumn), Me.dt760_239.DatVarColumn.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt760_239.DatVarColumn), value, Me.dt760_239.DatVarColumn.ColumnName)
            End Set
        End Property
		
		Public Property OraVar() As String
			Get
                Return Me.GetFieldString(Me(Me.dt760_239.OraVarColumn), Me.dt760_239.OraVarColumn.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt760_239.OraVarColumn), value, Me.dt760_239.OraVarColumn.ColumnName)
            End Set
        End Property
		
		Public Property FlagEdit() As String
			Get
                Return Me.GetFieldString(Me(Me.dt760_239.FlagEditColumn), Me.dt760_239.FlagEditColumn.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt760_239.FlagEditColumn), value, Me.dt760_239.FlagEditColumn.ColumnName)
            End Set
        End Property
		
		Public Property ChiavePadreDic() As String
			Get
                Return Me.GetFieldString(Me(Me.dt760_239.ChiavePadreDicColumn), Me.dt760_239.ChiavePadreDicColumn.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt760_239.ChiavePadreDicColumn), value, Me.dt760_239.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
		
		Public Property ChiavePadreCustom() As String
			Get
                Return Me.GetFieldString(Me(Me.dt760_239.ChiavePadreCustomColumn), Me.dt760_239.ChiavePadreCustomColumn.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt760_239.ChiavePadreCustomColumn), value, Me.dt760_239.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
		
		Public Property ChiaveCustom() As String
			Get
                Return Me.GetFieldString(Me(Me.dt760_239.ChiaveCustomColumn), Me.dt760_239.ChiaveCustomColumn.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt760_239.ChiaveCustomColumn), value, Me.dt760_239.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
		
		Public Property CodCre() As String
			Get
                Return Me.GetFieldString(Me(Me.dt760_239.CodCreColumn), Me.dt760_239.CodCreColumn.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt760_239.CodCreColumn), value, Me.dt760_239.CodCreColumn.ColumnName)
            End Set
        End Property
		
		Public Property AnnoRif() As String
			Get
                Return Me.GetFieldString(Me(Me.dt760_239.AnnoRifColumn), Me.dt760_239.AnnoRifColumn.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt760_239.AnnoRifColumn), value, Me.dt760_239.AnnoRifColumn.ColumnName)
            End Set
        End Property
		
        Public Property Importo() As Long
			Get
                Return Me.GetFieldlong(Me(Me.dt760_239.ImportoColumn), Me.dt760_239.ImportoColumn.ColumnName, False)
            End Get
			Set
                Me.SetField(Me(Me.dt760_239.ImportoColumn), value, Me.dt760_239.ImportoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_239.ImportoColumn), Me.dt760_239.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property
		
		Public Property Sys_NumArc() As String
			Get
                Return Me.GetFieldString(Me(Me.dt760_239.Sys_NumArcColumn), Me.dt760_239.Sys_NumArcColumn.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt760_239.Sys_NumArcColumn), value, Me.dt760_239.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
		
		Public Property Sys_Identity() As Integer
			Get
                Return Me.GetFieldInt(Me(Me.dt760_239.Sys_IdentityColumn), Me.dt760_239.Sys_IdentityColumn.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt760_239.Sys_IdentityColumn), value, Me.dt760_239.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
		
		Public Property Sys_NumDic() As Integer
			Get
                Return Me.GetFieldInt(Me(Me.dt760_239.Sys_NumDicColumn), Me.dt760_239.Sys_NumDicColumn.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt760_239.Sys_NumDicColumn), value, Me.dt760_239.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
		
	End Class
	
End Class
