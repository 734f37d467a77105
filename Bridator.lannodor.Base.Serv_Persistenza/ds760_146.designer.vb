Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_146
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt760_146 As _760_146DataTable

    Public Sub New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If strSchema IsNot Nothing Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))

            If ds.Tables("760_146") IsNot Nothing Then
                Tables.Add(New _760_146DataTable(ds.Tables("760_146")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If

        GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        dt760_146 = CType(Tables("760_146"), _760_146DataTable)

        If dt760_146 IsNot Nothing Then dt760_146.InitVars()

    End Sub

    Private Sub InitClass()
        DataSetName = "ds760_146"
        EnforceConstraints = True

        dt760_146 = New _760_146DataTable
        Tables.Add(dt760_146)

    End Sub

#Region " Override ShouldSerialize "

    'Usa questo override per ottimizzare la serializzazione del dataset.
    Protected Overrides Function ShouldSerializeTables() As Boolean

        Return False

    End Function


    'Usa questo override per ottimizzare la serializzazione del dataset.
    Protected Overrides Function ShouldSerializeRelations() As Boolean

        Return False

    End Function

#End Region

    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each dt As System.Data.DataTable In Tables
            If dt.GetType Is objtype Then
                Return CType(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property [_760_146]() As _760_146DataTable
        Get
            Return dt760_146
        End Get
    End Property

    Public Overrides Function Clone() As DataSet

        Dim cln As ds760_146 = CType(MyBase.Clone, ds760_146)

        cln.InitVars()

        Return cln

    End Function


    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_146DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCalcolo As DataColumn
        Private dcDenomDip As DataColumn
        Private dcDatPart As DataColumn
        Private dcDatArr As DataColumn
        Private dcNumGG As DataColumn
        Private dcEstremiDoc As DataColumn
        Private dcCodComDest As DataColumn
        Private dcComDest As DataColumn
        Private dcProDest As DataColumn
        Private dcCapDest As DataColumn
        Private dcIndDest As DataColumn
        Private dcTipo As DataColumn
        Private dcProvenienza As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("760_146")
            InitClass()

            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        Friend Sub New(ByVal table As System.Data.DataTable)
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
            Me.dcChiaveMov = Me.Columns("ChiaveMov")
            Me.dcCalcolo = Me.Columns("Calcolo")
            Me.dcDenomDip = Me.Columns("DenomDip")
            Me.dcDatPart = Me.Columns("DatPart")
            Me.dcDatArr = Me.Columns("DatArr")
            Me.dcNumGG = Me.Columns("NumGG")
            Me.dcEstremiDoc = Me.Columns("EstremiDoc")
            Me.dcCodComDest = Me.Columns("CodComDest")
            Me.dcComDest = Me.Columns("ComDest")
            Me.dcProDest = Me.Columns("ProDest")
            Me.dcCapDest = Me.Columns("CapDest")
            Me.dcIndDest = Me.Columns("IndDest")
            Me.dcTipo = Me.Columns("Tipo")
            Me.dcProvenienza = Me.Columns("Provenienza")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()

            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)

            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)

            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)

            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)

            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreDic)

            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreCustom)

            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveCustom)

            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveMov)

            Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcolo)

            Me.dcDenomDip = New DataColumn("DenomDip", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDenomDip.MaxLength = 60
            Me.dcDenomDip.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcDenomDip)


            Me.dcDatPart = New DataColumn("DatPart", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatPart.MaxLength = 8
            Me.Columns.Add(Me.dcDatPart)

            Me.dcDatArr = New DataColumn("DatArr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatArr.MaxLength = 8
            Me.Columns.Add(Me.dcDatArr)

            Me.dcNumGG = New DataColumn("NumGG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumGG)

            Me.dcEstremiDoc = New DataColumn("EstremiDoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcEstremiDoc.MaxLength = 10
            Me.Columns.Add(Me.dcEstremiDoc)

            Me.dcCodComDest = New DataColumn("CodComDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComDest.MaxLength = 4
            Me.Columns.Add(Me.dcCodComDest)

            Me.dcComDest = New DataColumn("ComDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComDest.MaxLength = 28
            Me.Columns.Add(Me.dcComDest)

            Me.dcProDest = New DataColumn("ProDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProDest.MaxLength = 2
            Me.Columns.Add(Me.dcProDest)

            Me.dcCapDest = New DataColumn("CapDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCapDest.MaxLength = 5
            Me.Columns.Add(Me.dcCapDest)

            Me.dcIndDest = New DataColumn("IndDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIndDest.MaxLength = 30
            Me.Columns.Add(Me.dcIndDest)

            Me.dcTipo = New DataColumn("Tipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTipo)

            Me.dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcProvenienza)

            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)

            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)

            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(Me.dcSys_NumDic)


            Me.Constraints.Add(New UniqueConstraint("Uqc760_146", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))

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

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        Public ReadOnly Property DenomDipColumn() As DataColumn
            Get
                Return dcDenomDip
            End Get
        End Property

        Public ReadOnly Property DatPartColumn() As DataColumn
            Get
                Return dcDatPart
            End Get
        End Property

        Public ReadOnly Property DatArrColumn() As DataColumn
            Get
                Return dcDatArr
            End Get
        End Property

        Public ReadOnly Property NumGGColumn() As DataColumn
            Get
                Return dcNumGG
            End Get
        End Property

        Public ReadOnly Property EstremiDocColumn() As DataColumn
            Get
                Return dcEstremiDoc
            End Get
        End Property

        Public ReadOnly Property CodComDestColumn() As DataColumn
            Get
                Return dcCodComDest
            End Get
        End Property

        Public ReadOnly Property ComDestColumn() As DataColumn
            Get
                Return dcComDest
            End Get
        End Property

        Public ReadOnly Property ProDestColumn() As DataColumn
            Get
                Return dcProDest
            End Get
        End Property

        Public ReadOnly Property CapDestColumn() As DataColumn
            Get
                Return dcCapDest
            End Get
        End Property

        Public ReadOnly Property IndDestColumn() As DataColumn
            Get
                Return dcIndDest
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As DataColumn
            Get
                Return dcTipo
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return dcProvenienza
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


        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_146Row
            Get
                Return CType(Me.Rows(index), _760_146Row)
            End Get
        End Property

        Public Overrides Function Clone() As System.Data.DataTable

            Dim cln As _760_146DataTable = CType(MyBase.Clone, _760_146DataTable)

            cln.InitVars()

            Return cln

        End Function

        Public Function New_760_146Row() As _760_146Row

            Return CType(Me.NewRow, _760_146Row)

        End Function

        Public Sub Remove_760_146Row(ByVal row As _760_146Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_146Row(ByVal row As _760_146Row)
            Me.Rows.Add(row)
        End Sub
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _760_146Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_146Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_146Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_146Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_146Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt760_146 As _760_146DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_146 = CType(Me.Table, _760_146DataTable)

        End Sub

        Public Property FLAG As String
            Get
                Return GetFieldString(Me(Me.dt760_146.FLAGColumn), Me.dt760_146.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_146.FLAGColumn), Value, Me.dt760_146.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar As String
            Get
                Return GetFieldString(Me(Me.dt760_146.DatVarColumn), Me.dt760_146.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_146.DatVarColumn), Value, Me.dt760_146.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar As String
            Get
                Return GetFieldString(Me(Me.dt760_146.OraVarColumn), Me.dt760_146.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_146.OraVarColumn), Value, Me.dt760_146.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit As String
            Get
                Return GetFieldString(Me(Me.dt760_146.FlagEditColumn), Me.dt760_146.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_146.FlagEditColumn), Value, Me.dt760_146.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic As String
            Get
                Return GetFieldString(Me(Me.dt760_146.ChiavePadreDicColumn), Me.dt760_146.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_146.ChiavePadreDicColumn), Value, Me.dt760_146.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom As String
            Get
                Return GetFieldString(Me(Me.dt760_146.ChiavePadreCustomColumn), Me.dt760_146.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_146.ChiavePadreCustomColumn), Value, Me.dt760_146.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom As String
            Get
                Return GetFieldString(Me(Me.dt760_146.ChiaveCustomColumn), Me.dt760_146.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_146.ChiaveCustomColumn), Value, Me.dt760_146.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov As String
            Get
                Return GetFieldString(Me(Me.dt760_146.ChiaveMovColumn), Me.dt760_146.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_146.ChiaveMovColumn), Value, Me.dt760_146.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo As Int16

            Get
                Return Me.GetFieldShort(Me(Me.dt760_146.CalcoloColumn), Me.dt760_146.CalcoloColumn.ColumnName)
            End Get

            Set(ByVal Value As Int16)


                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_146", Value.ToString))
                    Exit Property
                End If

                Me.SetField(Me(Me.dt760_146.CalcoloColumn), Value, Me.dt760_146.CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property DenomDip As String
            Get
                Return GetFieldString(Me(Me.dt760_146.DenomDipColumn), Me.dt760_146.DenomDipColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_146.DenomDipColumn), Value, Me.dt760_146.DenomDipColumn.ColumnName)
            End Set
        End Property


        Public Property DatPart As String
            Get
                Return GetFieldString(Me(Me.dt760_146.DatPartColumn), Me.dt760_146.DatPartColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_146.DatPartColumn), Value, Me.dt760_146.DatPartColumn.ColumnName)
            End Set
        End Property

        Public Property DatArr As String
            Get
                Return GetFieldString(Me(Me.dt760_146.DatArrColumn), Me.dt760_146.DatArrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_146.DatArrColumn), Value, Me.dt760_146.DatArrColumn.ColumnName)
            End Set
        End Property

        Public Property NumGG As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_146.NumGGColumn), Me.dt760_146.NumGGColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(Me.dt760_146.NumGGColumn), Value, Me.dt760_146.NumGGColumn.ColumnName)
            End Set
        End Property

        Public Property EstremiDoc As String
            Get
                Return GetFieldString(Me(Me.dt760_146.EstremiDocColumn), Me.dt760_146.EstremiDocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_146.EstremiDocColumn), Value, Me.dt760_146.EstremiDocColumn.ColumnName)
            End Set
        End Property

        Public Property CodComDest As String
            Get
                Return GetFieldString(Me(Me.dt760_146.CodComDestColumn), Me.dt760_146.CodComDestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_146.CodComDestColumn), Value, Me.dt760_146.CodComDestColumn.ColumnName)
            End Set
        End Property

        Public Property ComDest As String
            Get
                Return GetFieldString(Me(Me.dt760_146.ComDestColumn), Me.dt760_146.ComDestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_146.ComDestColumn), Value, Me.dt760_146.ComDestColumn.ColumnName)
            End Set
        End Property

        Public Property ProDest As String
            Get
                Return GetFieldString(Me(Me.dt760_146.ProDestColumn), Me.dt760_146.ProDestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_146.ProDestColumn), Value, Me.dt760_146.ProDestColumn.ColumnName)
            End Set
        End Property

        Public Property CapDest As String
            Get
                Return GetFieldString(Me(Me.dt760_146.CapDestColumn), Me.dt760_146.CapDestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_146.CapDestColumn), Value, Me.dt760_146.CapDestColumn.ColumnName)
            End Set
        End Property

        Public Property IndDest As String
            Get
                Return GetFieldString(Me(Me.dt760_146.IndDestColumn), Me.dt760_146.IndDestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_146.IndDestColumn), Value, Me.dt760_146.IndDestColumn.ColumnName)
            End Set
        End Property

        Public Property Tipo As Int16

            Get
                Return Me.GetFieldShort(Me(Me.dt760_146.TipoColumn), Me.dt760_146.TipoColumn.ColumnName)
            End Get

            Set(ByVal Value As Int16)


                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo della tabella 760_146", Value.ToString))
                    Exit Property
                End If

                Me.SetField(Me(Me.dt760_146.TipoColumn), Value, Me.dt760_146.TipoColumn.ColumnName)
            End Set
        End Property

        Public Property Provenienza As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_146.ProvenienzaColumn), Me.dt760_146.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(Me.dt760_146.ProvenienzaColumn), Value, Me.dt760_146.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc As String
            Get
                Return GetFieldString(Me(Me.dt760_146.Sys_NumArcColumn), Me.dt760_146.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_146.Sys_NumArcColumn), Value, Me.dt760_146.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity As Int32
            Get
                Return GetFieldInt(Me(Me.dt760_146.Sys_IdentityColumn), Me.dt760_146.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me(Me.dt760_146.Sys_IdentityColumn), Value, Me.dt760_146.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic As Int32
            Get
                Return GetFieldInt(Me(Me.dt760_146.Sys_NumDicColumn), Me.dt760_146.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me(Me.dt760_146.Sys_NumDicColumn), Value, Me.dt760_146.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
