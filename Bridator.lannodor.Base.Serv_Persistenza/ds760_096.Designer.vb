Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds760_096
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt760_096 As _760_096DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("760_096") Is Nothing) Then Me.Tables.Add(New _760_096DataTable(ds.Tables("760_096")))

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        dt760_096 = CType(Tables("760_096"), _760_096DataTable)
        If Not (dt760_096 Is Nothing) Then
            dt760_096.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_096"
        Me.EnforceConstraints = True

        dt760_096 = New _760_096DataTable()
        Me.Tables.Add(dt760_096)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Overloads Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim tb As DataTable
        For Each tb In Me.Tables
            If Equals(tb.GetType, objtype) Then Return tb
        Next tb
        Return Nothing
    End Function

    Public ReadOnly Property _760_096() As _760_096DataTable
        Get
            Return dt760_096
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_096 = CType(MyBase.Clone, ds760_096)
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_096DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable


        'Definizione delle colonne della tabella

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn

        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCalcolo As DataColumn
        Private dcCodCred As DataColumn
        Private dcNaturaCessione As DataColumn
        Private dcAnnoRif As DataColumn
        Private dcCodFis As DataColumn

        Private dcImpRicev As DataColumn
        Private dcCreRicIIIInt As DataColumn
        Private dcCreRicIIICap As DataColumn
        Private dcCalCreRicIIICap As DataColumn

        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("760_096")
            InitClass()
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"

        End Sub

        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")

            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcChiaveMov = Columns("ChiaveMov")
            dcCalcolo = Columns("Calcolo")
            dcCodCred = Columns("CodCred")
            dcNaturaCessione = Columns("NaturaCessione")
            dcAnnoRif = Columns("AnnoRif")
            dcCodFis = Columns("CodFis")

            dcImpRicev = Columns("ImpRicev")
            dcCreRicIIIInt = Columns("CreRicIIIInt")
            dcCreRicIIICap = Columns("CreRicIIICap")
            dcCalCreRicIIICap = Columns("CalCreRicIIICap")

            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")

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

            'Chiave primaria: Inizio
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

            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)

            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcolo)

            dcCodCred = New DataColumn("CodCred", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCred.MaxLength = 2
            MyBase.Columns.Add(dcCodCred)

            dcNaturaCessione = New DataColumn("NaturaCessione", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNaturaCessione)

            dcAnnoRif = New DataColumn("AnnoRif", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoRif.MaxLength = 4
            MyBase.Columns.Add(dcAnnoRif)

            dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 16
            MyBase.Columns.Add(dcCodFis)

            dcImpRicev = New DataColumn("ImpRicev", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpRicev)

            dcCreRicIIIInt = New DataColumn("CreRicIIIInt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreRicIIIInt)

            dcCreRicIIICap = New DataColumn("CreRicIIICap", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreRicIIICap)

            dcCalCreRicIIICap = New DataColumn("CalCreRicIIICap", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalCreRicIIICap)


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

            Constraints.Add(New UniqueConstraint("Uqc760_096", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub
        'Proprieta colonne della tabella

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

        Public ReadOnly Property CodCredColumn() As DataColumn
            Get
                Return dcCodCred
            End Get
        End Property

        Public ReadOnly Property NaturaCessioneColumn() As DataColumn
            Get
                Return dcNaturaCessione
            End Get
        End Property

        Public ReadOnly Property AnnoRifColumn() As DataColumn
            Get
                Return dcAnnoRif
            End Get
        End Property

        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return dcCodFis
            End Get
        End Property

        Public ReadOnly Property ImpRicevColumn() As DataColumn
            Get
                Return dcImpRicev
            End Get
        End Property

        Public ReadOnly Property CreRicIIIIntColumn() As DataColumn
            Get
                Return dcCreRicIIIInt
            End Get
        End Property

        Public ReadOnly Property CreRicIIICapColumn() As DataColumn
            Get
                Return dcCreRicIIICap
            End Get
        End Property

        Public ReadOnly Property CalCreRicIIICapColumn() As DataColumn
            Get
                Return dcCalCreRicIIICap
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

        ''''''' Inizio metodi di default del framework ''''
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public Overloads ReadOnly Property Item(ByVal index As Integer) As _760_096Row
            Get
                Return CType(Me.Rows(index), _760_096Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _760_096DataTable = CType(MyBase.Clone, _760_096DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_096Row() As _760_096Row
            Return CType(Me.NewRow, _760_096Row)
        End Function

        Public Sub Remove_760_096Row(ByVal row As _760_096Row)
            Me.Rows.Remove(row)
        End Sub

        Public Overloads Sub Add_760_096Row(ByVal row As _760_096Row)
            Me.Rows.Add(row)
        End Sub


        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_096Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_096Row)
        End Function
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal ChiaveMov As System.String, ByVal Sys_NumArc As System.String) As _760_096Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_096Row)
        End Function

        '''''' Fine metodi di default del framework ''''''
    End Class

    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_096Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt760_096 As _760_096DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_096 = CType(Me.Table, _760_096DataTable)
        End Sub

        Public Property FLAG() As System.String
            '***  Proprietà standard per le colonne ereditate dalla tavola madre
            Get
                Return GetFieldString(Me(dt760_096.FLAGColumn), dt760_096.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_096.FLAGColumn), Value, dt760_096.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As System.String
            '***  Proprietà standard per le colonne ereditate dalla tavola madre
            Get
                Return GetFieldString(Me(dt760_096.DatVarColumn), dt760_096.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_096.DatVarColumn), Value, dt760_096.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As System.String
            '***  Proprietà standard per le colonne ereditate dalla tavola madre
            Get
                Return GetFieldString(Me(dt760_096.OraVarColumn), dt760_096.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_096.OraVarColumn), Value, dt760_096.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As System.String
            '***  Proprietà standard per le colonne ereditate dalla tavola madre
            Get
                Return GetFieldString(Me(dt760_096.FlagEditColumn), dt760_096.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_096.FlagEditColumn), Value, dt760_096.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As System.String
            '***  Proprietà standard per le colonne ereditate dalla tavola madre
            Get
                Return GetFieldString(Me(dt760_096.ChiavePadreDicColumn), dt760_096.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_096.ChiavePadreDicColumn), Value, dt760_096.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As System.String
            '***  Proprietà standard per le colonne ereditate dalla tavola madre
            Get
                Return GetFieldString(Me(dt760_096.ChiavePadreCustomColumn), dt760_096.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_096.ChiavePadreCustomColumn), Value, dt760_096.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As System.String
            '***  Proprietà standard per le colonne ereditate dalla tavola madre
            Get
                Return GetFieldString(Me(dt760_096.ChiaveCustomColumn), dt760_096.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_096.ChiaveCustomColumn), Value, dt760_096.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As System.String
            '***  Proprietà standard per le colonne ereditate dalla tavola madre
            Get
                Return GetFieldString(Me(dt760_096.ChiaveMovColumn), dt760_096.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_096.ChiaveMovColumn), Value, dt760_096.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As System.Int16
            '***  Proprietà standard per le colonne ereditate dalla tavola madre
            Get
                Return GetFieldShort(Me(dt760_096.CalcoloColumn), dt760_096.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                SetField(Me(dt760_096.CalcoloColumn), Value, dt760_096.CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property CodCred() As System.String
            '***  Proprietà standard per le colonne ereditate dalla tavola madre
            Get
                Return GetFieldString(Me(dt760_096.CodCredColumn), dt760_096.CodCredColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_096.CodCredColumn), Value, dt760_096.CodCredColumn.ColumnName)
            End Set
        End Property

        Public Property NaturaCessione() As System.Int16
            '***  Proprietà standard per le colonne ereditate dalla tavola madre
            Get
                Return GetFieldShort(Me(dt760_096.NaturaCessioneColumn), dt760_096.NaturaCessioneColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                If Not "0|1|2|3|4".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna NaturaCessione della tabella 760_096", Value.ToString))
                    Return
                End If
                SetField(Me(dt760_096.NaturaCessioneColumn), Value, dt760_096.NaturaCessioneColumn.ColumnName)
            End Set
        End Property

        Public Property AnnoRif() As System.String
            '***  Proprietà standard per le colonne ereditate dalla tavola madre
            Get
                Return GetFieldString(Me(dt760_096.AnnoRifColumn), dt760_096.AnnoRifColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_096.AnnoRifColumn), Value, dt760_096.AnnoRifColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As System.String
            '***  Proprietà standard per le colonne ereditate dalla tavola madre
            Get
                Return GetFieldString(Me(dt760_096.CodFisColumn), dt760_096.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_096.CodFisColumn), Value, dt760_096.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property ImpRicev() As System.Int64
            '***  Proprietà standard per le colonne ereditate dalla tavola madre
            Get
                Return GetFieldlong(Me(dt760_096.ImpRicevColumn), dt760_096.ImpRicevColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_096.ImpRicevColumn), Value, dt760_096.ImpRicevColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpRicev(ByVal bolNegative As Boolean) As Long
            '***  Proprietà standard per le colonne ereditate dalla tavola madre
            Get
                Return GetFieldlong(Me(dt760_096.ImpRicevColumn), dt760_096.ImpRicevColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property CreRicIIIInt() As System.Int64
            '***  Proprietà standard per le colonne ereditate dalla tavola madre
            Get
                Return GetFieldlong(Me(dt760_096.CreRicIIIIntColumn), dt760_096.CreRicIIIIntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_096.CreRicIIIIntColumn), Value, dt760_096.CreRicIIIIntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CreRicIIIInt(ByVal bolNegative As Boolean) As Long
            '***  Proprietà standard per le colonne ereditate dalla tavola madre
            Get
                Return GetFieldlong(Me(dt760_096.CreRicIIIIntColumn), dt760_096.CreRicIIIIntColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property CreRicIIICap() As System.Int64
            '***  Proprietà standard per le colonne ereditate dalla tavola madre
            Get
                Return GetFieldlong(Me(dt760_096.CreRicIIICapColumn), dt760_096.CreRicIIICapColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_096.CreRicIIICapColumn), Value, dt760_096.CreRicIIICapColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreRicIIICap(ByVal bolNegative As Boolean) As Long
            '***  Proprietà standard per le colonne ereditate dalla tavola madre
            Get
                Return GetFieldlong(Me(dt760_096.CreRicIIICapColumn), dt760_096.CreRicIIICapColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CalCreRicIIICap() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_096.CalCreRicIIICapColumn), dt760_096.CalCreRicIIICapColumn.ColumnName)
            End Get
            Set(value As System.Int16)
                SetField(Me(dt760_096.CalCreRicIIICapColumn), value, dt760_096.CalCreRicIIICapColumn.ColumnName)

            End Set
        End Property

        Public Property Sys_NumArc() As System.String
            '***  Proprietà standard per le colonne ereditate dalla tavola madre
            Get
                Return GetFieldString(Me(dt760_096.Sys_NumArcColumn), dt760_096.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_096.Sys_NumArcColumn), Value, dt760_096.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As System.Int32
            '***  Proprietà standard per le colonne ereditate dalla tavola madre
            Get
                Return GetFieldInt(Me(dt760_096.Sys_IdentityColumn), dt760_096.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                SetField(Me(dt760_096.Sys_IdentityColumn), Value, dt760_096.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As System.Int32
            '***  Proprietà standard per le colonne ereditate dalla tavola madre
            Get
                Return GetFieldInt(Me(dt760_096.Sys_NumDicColumn), dt760_096.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                SetField(Me(dt760_096.Sys_NumDicColumn), Value, dt760_096.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
