Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Collections
Imports System.Xml

Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Partial Public Class ds760_084
    Inherits DataSetBase


    Private dt760_084 As _760_084DataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("760_084")) Is Nothing) Then
                Me.Tables.Add(New _760_084DataTable(ds.Tables("760_084")))
            End If
            
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        Me.GetSerializationData(info, context)
    End Sub
    
    Friend Sub InitVars()
        Me.dt760_084 = CType(Me.Tables("760_084"),_760_084DataTable)
        If Not (Me.dt760_084 Is Nothing) Then
            Me.dt760_084.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ds760_084"
        Me.EnforceConstraints = true
        Me.dt760_084 = New _760_084DataTable()
        Me.Tables.Add(Me.dt760_084)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function

    Public Function GetTabellaByType(ByVal objtype As type) As DataTableBase
        For Each dt As DataTable In Me.Tables
            If Object.Equals(dt.GetType(),objtype) Then
                Return dt
            End If
        Next
        Return nothing
    End Function

    Public ReadOnly Property _760_084 As _760_084DataTable
       Get
           Return Me.dt760_084
       End Get
    End Property

    
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_084 = CType(MyBase.Clone,ds760_084)
        cln.InitVars
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_084DataTable
        Inherits DataTableBase
        Implements IEnumerable
        
        Private dcFLAG As DataColumn
        
        Private dcDatVar As DataColumn
        
        Private dcOraVar As DataColumn
        
        Private dcFlagEdit As DataColumn
        
        Private dcChiavePadreDic As DataColumn
        
        Private dcChiavePadreCustom As DataColumn
        
        Private dcChiaveCustom As DataColumn
        
        Private dcChiaveMov As DataColumn
        
        Private dcKeyCodFis As DataColumn
        
        Private dcCalcolo As DataColumn
        
        Private dcTrasp As DataColumn
        
        Private dcCodFisCont As DataColumn
        
        Private dcDenom1 As DataColumn
        
        Private dcSoggNoRes As DataColumn
        
        Private dcRip_M As DataColumn
        
        Private dcR1_ReddImp As DataColumn
        
        Private dcR1_UtDistr As DataColumn
        
        Private dcR2_SalIni As DataColumn
        
        Private dcR2_ImpAppl As DataColumn
        
        Private dcR2_Com6Man As DataColumn
        
        Private dcR2_Com6 As DataColumn
        
        Private dcR2_Com7Man As DataColumn
        
        Private dcR2_Com7 As DataColumn
        
        Private dcR2_SalFin As DataColumn
        
        Private dcRipUti_UtiDistr As DataColumn
        
        Private dcRipUti_ReddPrec As DataColumn
        
        Private dcSys_NumArc As DataColumn
        
        Private dcSys_Identity As DataColumn
        
        Private dcSys_NumDic As DataColumn
        
        Friend Sub New()
            MyBase.New("760_084")
            Me.InitClass
		    Me.NomeDatabase ="TELROTRO-2023"
		    Me.YearForDbUnico="2023"
		    Me.Schema=""
		    Me.OrdineAggiornamento=0
		    Me.ProgramNs="lannodor"
        End Sub
        
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
		    Me.NomeDatabase ="TELROTRO-2023"
		    Me.YearForDbUnico="2023"
		    Me.Schema=""
		    Me.OrdineAggiornamento=0
		    Me.ProgramNs="lannodor"
        End Sub
        
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcKeyCodFis = MyBase.Columns("KeyCodFis")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcTrasp = MyBase.Columns("Trasp")
            Me.dcCodFisCont = MyBase.Columns("CodFisCont")
            Me.dcDenom1 = MyBase.Columns("Denom1")
            Me.dcSoggNoRes = MyBase.Columns("SoggNoRes")
            Me.dcRip_M = MyBase.Columns("Rip_M")
            Me.dcR1_ReddImp = MyBase.Columns("R1_ReddImp")
            Me.dcR1_UtDistr = MyBase.Columns("R1_UtDistr")
            Me.dcR2_SalIni = MyBase.Columns("R2_SalIni")
            Me.dcR2_ImpAppl = MyBase.Columns("R2_ImpAppl")
            Me.dcR2_Com6Man = MyBase.Columns("R2_Com6Man")
            Me.dcR2_Com6 = MyBase.Columns("R2_Com6")
            Me.dcR2_Com7Man = MyBase.Columns("R2_Com7Man")
            Me.dcR2_Com7 = MyBase.Columns("R2_Com7")
            Me.dcR2_SalFin = MyBase.Columns("R2_SalFin")
            Me.dcRipUti_UtiDistr = MyBase.Columns("RipUti_UtiDistr")
            Me.dcRipUti_ReddPrec = MyBase.Columns("RipUti_ReddPrec")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveMov)
            Me.dcKeyCodFis = New DataColumn("KeyCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyCodFis.MaxLength = 16
            Me.dcKeyCodFis.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcKeyCodFis)
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)
            Me.dcTrasp = New DataColumn("Trasp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTrasp)
            Me.dcCodFisCont = New DataColumn("CodFisCont", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFisCont.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisCont)
            Me.dcDenom1 = New DataColumn("Denom1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDenom1.MaxLength = 50
            MyBase.Columns.Add(Me.dcDenom1)
            Me.dcSoggNoRes = New DataColumn("SoggNoRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSoggNoRes.MaxLength = 1
            MyBase.Columns.Add(Me.dcSoggNoRes)
            Me.dcRip_M = New DataColumn("Rip_M", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRip_M)
            Me.dcR1_ReddImp = New DataColumn("R1_ReddImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR1_ReddImp)
            Me.dcR1_UtDistr = New DataColumn("R1_UtDistr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR1_UtDistr)
            Me.dcR2_SalIni = New DataColumn("R2_SalIni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_SalIni)
            Me.dcR2_ImpAppl = New DataColumn("R2_ImpAppl", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_ImpAppl)
            Me.dcR2_Com6Man = New DataColumn("R2_Com6Man", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_Com6Man)
            Me.dcR2_Com6 = New DataColumn("R2_Com6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_Com6)
            Me.dcR2_Com7Man = New DataColumn("R2_Com7Man", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_Com7Man)
            Me.dcR2_Com7 = New DataColumn("R2_Com7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_Com7)
            Me.dcR2_SalFin = New DataColumn("R2_SalFin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_SalFin)
            Me.dcRipUti_UtiDistr = New DataColumn("RipUti_UtiDistr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRipUti_UtiDistr)
            Me.dcRipUti_ReddPrec = New DataColumn("RipUti_ReddPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRipUti_ReddPrec)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = false
            MyBase.Columns.Add(Me.dcSys_NumDic)
            Me.Constraints.Add(New UniqueConstraint("Uqc760_084", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, true))
        End Sub
        
        Public ReadOnly Property FLAGColumn As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        
        Public ReadOnly Property DatVarColumn As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        Public ReadOnly Property FlagEditColumn As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreDicColumn As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreCustomColumn As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property
        
        Public ReadOnly Property ChiaveCustomColumn As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        Public ReadOnly Property ChiaveMovColumn As DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property
        
        Public ReadOnly Property KeyCodFisColumn As DataColumn
            Get
                Return Me.dcKeyCodFis
            End Get
        End Property
        
        Public ReadOnly Property CalcoloColumn As DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property
        
        Public ReadOnly Property TraspColumn As DataColumn
            Get
                Return Me.dcTrasp
            End Get
        End Property
        
        Public ReadOnly Property CodFisContColumn As DataColumn
            Get
                Return Me.dcCodFisCont
            End Get
        End Property
        
        Public ReadOnly Property Denom1Column As DataColumn
            Get
                Return Me.dcDenom1
            End Get
        End Property
        
        Public ReadOnly Property SoggNoResColumn As DataColumn
            Get
                Return Me.dcSoggNoRes
            End Get
        End Property
        
        Public ReadOnly Property Rip_MColumn As DataColumn
            Get
                Return Me.dcRip_M
            End Get
        End Property
        
        Public ReadOnly Property R1_ReddImpColumn As DataColumn
            Get
                Return Me.dcR1_ReddImp
            End Get
        End Property
        
        Public ReadOnly Property R1_UtDistrColumn As DataColumn
            Get
                Return Me.dcR1_UtDistr
            End Get
        End Property
        
        Public ReadOnly Property R2_SalIniColumn As DataColumn
            Get
                Return Me.dcR2_SalIni
            End Get
        End Property
        
        Public ReadOnly Property R2_ImpApplColumn As DataColumn
            Get
                Return Me.dcR2_ImpAppl
            End Get
        End Property
        
        Public ReadOnly Property R2_Com6ManColumn As DataColumn
            Get
                Return Me.dcR2_Com6Man
            End Get
        End Property
        
        Public ReadOnly Property R2_Com6Column As DataColumn
            Get
                Return Me.dcR2_Com6
            End Get
        End Property
        
        Public ReadOnly Property R2_Com7ManColumn As DataColumn
            Get
                Return Me.dcR2_Com7Man
            End Get
        End Property
        
        Public ReadOnly Property R2_Com7Column As DataColumn
            Get
                Return Me.dcR2_Com7
            End Get
        End Property
        
        Public ReadOnly Property R2_SalFinColumn As DataColumn
            Get
                Return Me.dcR2_SalFin
            End Get
        End Property
        
        Public ReadOnly Property RipUti_UtiDistrColumn As DataColumn
            Get
                Return Me.dcRipUti_UtiDistr
            End Get
        End Property
        
        Public ReadOnly Property RipUti_ReddPrecColumn As DataColumn
            Get
                Return Me.dcRipUti_ReddPrec
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumArcColumn As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumDicColumn As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

	 Public ReadOnly Property Count As Integer
		 Get
			 Return MyBase.Rows.Count
		 End Get
	 End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_084Row
            Get
                Return CType(MyBase.Rows(index),_760_084Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _760_084DataTable = CType(MyBase.Clone,_760_084DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_760_084Row() As _760_084Row
            Return CType(MyBase.NewRow,_760_084Row)
        End Function
        
        Public Sub Remove_760_084Row(ByVal row As _760_084Row)
            MyBase.Rows.Remove(row)
        End Sub
        
        Public Overloads Sub Add_760_084Row(ByVal row As _760_084Row)
            MyBase.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

	 Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_084Row(builder)
	 End Function
	
	 Protected Overrides Function GetRowType() As System.Type
		  Return GetType(_760_084Row)  
	 End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_084Row
            return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}),_760_084Row)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_084Row
        Inherits DataRowBase
        
        Private dt760_084 As _760_084DataTable
        
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_084 = CType(Me.Table,_760_084DataTable)
        End Sub
        
        Public Property FLAG As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_084.FLAGColumn), Me.dt760_084.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_084.FLAGColumn), value, Me.dt760_084.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_084.DatVarColumn), Me.dt760_084.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_084.DatVarColumn), value, Me.dt760_084.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_084.OraVarColumn), Me.dt760_084.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_084.OraVarColumn), value, Me.dt760_084.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_084.FlagEditColumn), Me.dt760_084.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_084.FlagEditColumn), value, Me.dt760_084.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreDic As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_084.ChiavePadreDicColumn), Me.dt760_084.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_084.ChiavePadreDicColumn), value, Me.dt760_084.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreCustom As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_084.ChiavePadreCustomColumn), Me.dt760_084.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_084.ChiavePadreCustomColumn), value, Me.dt760_084.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_084.ChiaveCustomColumn), Me.dt760_084.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_084.ChiaveCustomColumn), value, Me.dt760_084.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveMov As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_084.ChiaveMovColumn), Me.dt760_084.ChiaveMovColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_084.ChiaveMovColumn), value, Me.dt760_084.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        
        Public Property KeyCodFis As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_084.KeyCodFisColumn), Me.dt760_084.KeyCodFisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_084.KeyCodFisColumn), value, Me.dt760_084.KeyCodFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property Calcolo As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_084.CalcoloColumn), Me.dt760_084.CalcoloColumn.ColumnName)
            End Get
            Set
                If Not ("0|1".Contains(value.ToString())) Then
                  MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_084",value.ToString()))
                Else
                   Me.SetField(Me(Me.dt760_084.CalcoloColumn), value, Me.dt760_084.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property Trasp As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_084.TraspColumn), Me.dt760_084.TraspColumn.ColumnName)
            End Get
            Set
                If Not ("0|1|2".Contains(value.ToString())) Then
                  MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Trasp della tabella 760_084",value.ToString()))
                Else
                   Me.SetField(Me(Me.dt760_084.TraspColumn), value, Me.dt760_084.TraspColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property CodFisCont As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_084.CodFisContColumn), Me.dt760_084.CodFisContColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_084.CodFisContColumn), value, Me.dt760_084.CodFisContColumn.ColumnName)
            End Set
        End Property
        
        Public Property Denom1 As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_084.Denom1Column), Me.dt760_084.Denom1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_084.Denom1Column), value, Me.dt760_084.Denom1Column.ColumnName)
            End Set
        End Property
        
        Public Property SoggNoRes As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_084.SoggNoResColumn), Me.dt760_084.SoggNoResColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_084.SoggNoResColumn), value, Me.dt760_084.SoggNoResColumn.ColumnName)
            End Set
        End Property
        
        Public Property Rip_M As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_084.Rip_MColumn), Me.dt760_084.Rip_MColumn.ColumnName)
            End Get
            Set
                If Not ("0|1".Contains(value.ToString())) Then
                  MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Rip_M della tabella 760_084",value.ToString()))
                Else
                   Me.SetField(Me(Me.dt760_084.Rip_MColumn), value, Me.dt760_084.Rip_MColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property R1_ReddImp As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_084.R1_ReddImpColumn), Me.dt760_084.R1_ReddImpColumn.ColumnName,false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_084.R1_ReddImpColumn), value, Me.dt760_084.R1_ReddImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R1_ReddImp(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_084.R1_ReddImpColumn), Me.dt760_084.R1_ReddImpColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        
        Public Property R1_UtDistr As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_084.R1_UtDistrColumn), Me.dt760_084.R1_UtDistrColumn.ColumnName,false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_084.R1_UtDistrColumn), value, Me.dt760_084.R1_UtDistrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R1_UtDistr(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_084.R1_UtDistrColumn), Me.dt760_084.R1_UtDistrColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        
        Public Property R2_SalIni As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_084.R2_SalIniColumn), Me.dt760_084.R2_SalIniColumn.ColumnName,false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_084.R2_SalIniColumn), value, Me.dt760_084.R2_SalIniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R2_SalIni(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_084.R2_SalIniColumn), Me.dt760_084.R2_SalIniColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        
        Public Property R2_ImpAppl As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_084.R2_ImpApplColumn), Me.dt760_084.R2_ImpApplColumn.ColumnName,false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_084.R2_ImpApplColumn), value, Me.dt760_084.R2_ImpApplColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R2_ImpAppl(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_084.R2_ImpApplColumn), Me.dt760_084.R2_ImpApplColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        
        Public Property R2_Com6Man As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_084.R2_Com6ManColumn), Me.dt760_084.R2_Com6ManColumn.ColumnName,false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_084.R2_Com6ManColumn), value, Me.dt760_084.R2_Com6ManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R2_Com6Man(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_084.R2_Com6ManColumn), Me.dt760_084.R2_Com6ManColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        
        Public Property R2_Com6 As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_084.R2_Com6Column), Me.dt760_084.R2_Com6Column.ColumnName,false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_084.R2_Com6Column), value, Me.dt760_084.R2_Com6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R2_Com6(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_084.R2_Com6Column), Me.dt760_084.R2_Com6Column.ColumnName,bolNegative)
            End Get
        End Property
        
        
        Public Property R2_Com7Man As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_084.R2_Com7ManColumn), Me.dt760_084.R2_Com7ManColumn.ColumnName,false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_084.R2_Com7ManColumn), value, Me.dt760_084.R2_Com7ManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R2_Com7Man(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_084.R2_Com7ManColumn), Me.dt760_084.R2_Com7ManColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        
        Public Property R2_Com7 As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_084.R2_Com7Column), Me.dt760_084.R2_Com7Column.ColumnName,false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_084.R2_Com7Column), value, Me.dt760_084.R2_Com7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R2_Com7(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_084.R2_Com7Column), Me.dt760_084.R2_Com7Column.ColumnName,bolNegative)
            End Get
        End Property
        
        
        Public Property R2_SalFin As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_084.R2_SalFinColumn), Me.dt760_084.R2_SalFinColumn.ColumnName,false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_084.R2_SalFinColumn), value, Me.dt760_084.R2_SalFinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R2_SalFin(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_084.R2_SalFinColumn), Me.dt760_084.R2_SalFinColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        
        Public Property RipUti_UtiDistr As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_084.RipUti_UtiDistrColumn), Me.dt760_084.RipUti_UtiDistrColumn.ColumnName,false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_084.RipUti_UtiDistrColumn), value, Me.dt760_084.RipUti_UtiDistrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RipUti_UtiDistr(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_084.RipUti_UtiDistrColumn), Me.dt760_084.RipUti_UtiDistrColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        
        Public Property RipUti_ReddPrec As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_084.RipUti_ReddPrecColumn), Me.dt760_084.RipUti_ReddPrecColumn.ColumnName,false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_084.RipUti_ReddPrecColumn), value, Me.dt760_084.RipUti_ReddPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RipUti_ReddPrec(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_084.RipUti_ReddPrecColumn), Me.dt760_084.RipUti_ReddPrecColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        
        Public Property Sys_NumArc As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_084.Sys_NumArcColumn), Me.dt760_084.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_084.Sys_NumArcColumn), value, Me.dt760_084.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity As Int32
            Get
                Return Me.GetFieldInt(Me(Me.dt760_084.Sys_IdentityColumn), Me.dt760_084.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_084.Sys_IdentityColumn), value, Me.dt760_084.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic As Int32
            Get
                Return Me.GetFieldInt(Me(Me.dt760_084.Sys_NumDicColumn), Me.dt760_084.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_084.Sys_NumDicColumn), value, Me.dt760_084.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
