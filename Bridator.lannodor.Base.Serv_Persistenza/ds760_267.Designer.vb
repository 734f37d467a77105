<Global.System.Diagnostics.DebuggerStepThrough(), _
Global.System.Serializable()> _
Public Class ds760_267
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt760_267 As _760_267DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("760_267")) Is Nothing) Then
                Me.Tables.Add(New _760_267DataTable(ds.Tables("760_267")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub
    Friend Sub InitVars()
        Me.dt760_267 = CType(MyBase.Tables("760_267"), _760_267DataTable)
        If (Not dt760_267 Is Nothing) Then dt760_267.InitVars()
    End Sub
    Private Sub InitClass()
        Me.DataSetName = "ds760_267"
        Me.EnforceConstraints = True
        dt760_267 = New _760_267DataTable()
        Me.Tables.Add(dt760_267)
    End Sub
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim tab As DataTable
        For Each tab In Me.Tables()
            If tab.GetType Is objtype Then
                Return CType(tab, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    Public ReadOnly Property _760_267() As _760_267DataTable
        Get
            Return dt760_267
        End Get
    End Property
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds760_267 = CType(MyBase.Clone, ds760_267)
        cln.InitVars()
        Return cln
    End Function


    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_267DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCodFis As DataColumn
        Private dcAnno As DataColumn
        Private dcCodEst As DataColumn
        Private dcImpNaz As DataColumn
        Private dcImpEst As DataColumn
        Private dcArt168ter As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("760_267")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"

        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"

        End Sub
        Friend Sub InitVars()
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcCodFis = Me.Columns("CodFis")
            dcAnno = Me.Columns("Anno")
            dcCodEst = Me.Columns("CodEst")
            dcImpNaz = Me.Columns("ImpNaz")
            dcImpEst = Me.Columns("ImpEst")
            dcArt168ter = Me.Columns("Art168ter")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub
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
            dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 11
            MyBase.Columns.Add(dcCodFis)
            dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnno.MaxLength = 4
            MyBase.Columns.Add(dcAnno)
            dcCodEst = New DataColumn("CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodEst.MaxLength = 3
            MyBase.Columns.Add(dcCodEst)
            dcImpNaz = New DataColumn("ImpNaz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpNaz)
            dcImpEst = New DataColumn("ImpEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpEst)
            dcArt168ter = New DataColumn("Art168ter", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcArt168ter.MaxLength = 1
            MyBase.Columns.Add(dcArt168ter)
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

            Constraints.Add(New System.Data.UniqueConstraint("Uqc760_267", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property
        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property
        Public ReadOnly Property AnnoColumn() As DataColumn
            Get
                Return Me.dcAnno
            End Get
        End Property
        Public ReadOnly Property CodEstColumn() As DataColumn
            Get
                Return Me.dcCodEst
            End Get
        End Property
        Public ReadOnly Property ImpNazColumn() As DataColumn
            Get
                Return Me.dcImpNaz
            End Get
        End Property
        Public ReadOnly Property ImpEstColumn() As DataColumn
            Get
                Return Me.dcImpEst
            End Get
        End Property
        Public ReadOnly Property Art168terColumn() As DataColumn
            Get
                Return Me.dcArt168ter
            End Get
        End Property
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_267Row
            Get
                Return CType(Rows(index), _760_267Row)
            End Get
        End Property

        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_267DataTable = CType(MyBase.Clone, _760_267DataTable)
            cln.InitVars()
            Return cln
        End Function
        Public Function New_760_267Row() As _760_267Row
            Return (CType(NewRow(), _760_267Row))
        End Function
        Public Sub Remove_760_267Row(ByVal row As _760_267Row)
            Me.Rows.Remove(row)
        End Sub
        Public Sub Add_760_267Row(ByVal row As _760_267Row)
            Rows.Add(row)
        End Sub
        Public Overloads Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As DataRow
            Return New _760_267Row(builder)
        End Function
        Protected Overrides Function GetRowType() As Type
            Return GetType(_760_267Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_267Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_267Row)
        End Function
    End Class
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_267Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt760_267 As _760_267DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.new(rb)
            Me.dt760_267 = CType(MyBase.Table, _760_267DataTable)
        End Sub
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(dt760_267.FLAGColumn), dt760_267.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_267.FLAGColumn), Value, dt760_267.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_267.DatVarColumn), dt760_267.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_267.DatVarColumn), Value, dt760_267.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_267.OraVarColumn), dt760_267.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_267.OraVarColumn), Value, dt760_267.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dt760_267.FlagEditColumn), dt760_267.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_267.FlagEditColumn), Value, dt760_267.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(dt760_267.ChiavePadreDicColumn), dt760_267.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_267.ChiavePadreDicColumn), Value, dt760_267.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_267.ChiavePadreCustomColumn), dt760_267.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_267.ChiavePadreCustomColumn), Value, dt760_267.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_267.ChiaveCustomColumn), dt760_267.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_267.ChiaveCustomColumn), Value, dt760_267.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property CodFis() As String
            Get
                Return Me.GetFieldString(Me(dt760_267.CodFisColumn), dt760_267.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_267.CodFisColumn), Value, dt760_267.CodFisColumn.ColumnName)
            End Set
        End Property
        Public Property Anno() As String
            Get
                Return Me.GetFieldString(Me(dt760_267.AnnoColumn), dt760_267.AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_267.AnnoColumn), Value, dt760_267.AnnoColumn.ColumnName)
            End Set
        End Property
        Public Property CodEst() As String
            Get
                Return Me.GetFieldString(Me(dt760_267.CodEstColumn), dt760_267.CodEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_267.CodEstColumn), Value, dt760_267.CodEstColumn.ColumnName)
            End Set
        End Property
        Public Property ImpNaz() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_267.ImpNazColumn), dt760_267.ImpNazColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_267.ImpNazColumn), Value, dt760_267.ImpNazColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpNaz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_267.ImpNazColumn), dt760_267.ImpNazColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpEst() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_267.ImpEstColumn), dt760_267.ImpEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_267.ImpEstColumn), Value, dt760_267.ImpEstColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_267.ImpEstColumn), dt760_267.ImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Art168ter() As String
            Get
                Return Me.GetFieldString(Me(dt760_267.Art168terColumn), dt760_267.Art168terColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_267.Art168terColumn), Value, dt760_267.Art168terColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dt760_267.Sys_NumArcColumn), dt760_267.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_267.Sys_NumArcColumn), Value, dt760_267.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_267.Sys_IdentityColumn), dt760_267.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt760_267.Sys_IdentityColumn), Value, dt760_267.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_267.Sys_NumDicColumn), dt760_267.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt760_267.Sys_NumDicColumn), Value, dt760_267.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
