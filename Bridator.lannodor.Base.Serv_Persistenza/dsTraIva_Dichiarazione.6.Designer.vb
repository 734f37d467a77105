Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IVA_019Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dtIVA_019 As _IVA_019DataTable
        
        Public ReadOnly Property F27_Studi_Int(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.F27_Studi_IntColumn),Me.dtIVA_019.F27_Studi_IntColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_019.Sys_NumArcColumn),Me.dtIVA_019.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_019.Sys_NumArcColumn), value,Me.dtIVA_019.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dtIVA_019.Sys_IdentityColumn),Me.dtIVA_019.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_019.Sys_IdentityColumn), value,Me.dtIVA_019.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dtIVA_019.Sys_NumDicColumn),Me.dtIVA_019.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_019.Sys_NumDicColumn), value,Me.dtIVA_019.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property _IVA_001RowParent() As _IVA_001Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("IVA_001IVA_019")),_IVA_001Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("IVA_001IVA_019"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _IVA_055DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Private dcFLAG As DataColumn
        
        Private dcDatVar As DataColumn
        
        Private dcOraVar As DataColumn
        
        Private dcFlagEdit As DataColumn
        
        Private dcChiavePadre As DataColumn
        
        Private dcChiaveCustom As DataColumn
        
        Private dcInterQua As DataColumn
        
        Private dcCalcolo As DataColumn
        
        Private dcRichA As DataColumn
        
        Private dcRichA_S3A As DataColumn
        
        Private dcRichE As DataColumn
        
        Private dcRichF As DataColumn
        
        Private dcRichF_S1 As DataColumn
        
        Private dcRichF_S2 As DataColumn
        
        Private dcRichF_S6 As DataColumn
        
        Private dcRichJ As DataColumn
        
        Private dcRichL As DataColumn
        
        Private dcCompA As DataColumn
        
        Private dcCompA_S3A As DataColumn
        
        Private dcCompE As DataColumn
        
        Private dcCompF As DataColumn
        
        Private dcCompF_S1 As DataColumn
        
        Private dcCompF_S2 As DataColumn
        
        Private dcCompF_S6 As DataColumn
        
        Private dcCompJ As DataColumn
        
        Private dcCompL As DataColumn
        
        Private dcComp_VA As DataColumn
        
        Private dcComp_VE As DataColumn
        
        Private dcComp_VF As DataColumn
        
        Private dcComp_VJ As DataColumn
        
        Private dcComp_VL As DataColumn
        
        Private dcFiller01 As DataColumn
        
        Private dcFiller02 As DataColumn
        
        Private dcNumModVF As DataColumn
        
        Private dcStpA As DataColumn
        
        Private dcStpA_S3A As DataColumn
        
        Private dcStpE As DataColumn
        
        Private dcStpF As DataColumn
        
        Private dcStpF_S1 As DataColumn
        
        Private dcStpF_S2 As DataColumn
        
        Private dcStpF_S6 As DataColumn
        
        Private dcStpJ As DataColumn
        
        Private dcStpL As DataColumn
        
        Private dcC_OldA As DataColumn
        
        Private dcC_OldA_S3A As DataColumn
        
        Private dcC_OldE As DataColumn
        
        Private dcC_OldF As DataColumn
        
        Private dcC_OldF_S1 As DataColumn
        
        Private dcC_OldF_S2 As DataColumn
        
        Private dcC_OldF_S6 As DataColumn
        
        Private dcC_OldJ As DataColumn
        
        Private dcC_OldL As DataColumn
        
        Private dcStatoMessaggiVA As DataColumn
        
        Private dcStatoMessaggiVE As DataColumn
        
        Private dcStatoMessaggiVF As DataColumn
        
        Private dcStatoMessaggiVL_VX As DataColumn
        
        Private dcStatoMessaggiA As DataColumn
        
        Private dcSys_NumArc As DataColumn
        
        Private dcSys_Identity As DataColumn
        
        Private dcSys_NumDic As DataColumn
        
        Friend Sub New()
            MyBase.New("IVA_055")
            Me.InitClass
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 5
            Me.ProgramNs = "lannodor"
        End Sub
        
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 5
            Me.ProgramNs = "lannodor"
        End Sub
        
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcInterQua = MyBase.Columns("InterQua")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcRichA = MyBase.Columns("RichA")
            Me.dcRichA_S3A = MyBase.Columns("RichA_S3A")
            Me.dcRichE = MyBase.Columns("RichE")
            Me.dcRichF = MyBase.Columns("RichF")
            Me.dcRichF_S1 = MyBase.Columns("RichF_S1")
            Me.dcRichF_S2 = MyBase.Columns("RichF_S2")
            Me.dcRichF_S6 = MyBase.Columns("RichF_S6")
            Me.dcRichJ = MyBase.Columns("RichJ")
            Me.dcRichL = MyBase.Columns("RichL")
            Me.dcCompA = MyBase.Columns("CompA")
            Me.dcCompA_S3A = MyBase.Columns("CompA_S3A")
            Me.dcCompE = MyBase.Columns("CompE")
            Me.dcCompF = MyBase.Columns("CompF")
            Me.dcCompF_S1 = MyBase.Columns("CompF_S1")
            Me.dcCompF_S2 = MyBase.Columns("CompF_S2")
            Me.dcCompF_S6 = MyBase.Columns("CompF_S6")
            Me.dcCompJ = MyBase.Columns("CompJ")
            Me.dcCompL = MyBase.Columns("CompL")
            Me.dcComp_VA = MyBase.Columns("Comp_VA")
            Me.dcComp_VE = MyBase.Columns("Comp_VE")
            Me.dcComp_VF = MyBase.Columns("Comp_VF")
            Me.dcComp_VJ = MyBase.Columns("Comp_VJ")
            Me.dcComp_VL = MyBase.Columns("Comp_VL")
            Me.dcFiller01 = MyBase.Columns("Filler01")
            Me.dcFiller02 = MyBase.Columns("Filler02")
            Me.dcNumModVF = MyBase.Columns("NumModVF")
            Me.dcStpA = MyBase.Columns("StpA")
            Me.dcStpA_S3A = MyBase.Columns("StpA_S3A")
            Me.dcStpE = MyBase.Columns("StpE")
            Me.dcStpF = MyBase.Columns("StpF")
            Me.dcStpF_S1 = MyBase.Columns("StpF_S1")
            Me.dcStpF_S2 = MyBase.Columns("StpF_S2")
            Me.dcStpF_S6 = MyBase.Columns("StpF_S6")
            Me.dcStpJ = MyBase.Columns("StpJ")
            Me.dcStpL = MyBase.Columns("StpL")
            Me.dcC_OldA = MyBase.Columns("C_OldA")
            Me.dcC_OldA_S3A = MyBase.Columns("C_OldA_S3A")
            Me.dcC_OldE = MyBase.Columns("C_OldE")
            Me.dcC_OldF = MyBase.Columns("C_OldF")
            Me.dcC_OldF_S1 = MyBase.Columns("C_OldF_S1")
            Me.dcC_OldF_S2 = MyBase.Columns("C_OldF_S2")
            Me.dcC_OldF_S6 = MyBase.Columns("C_OldF_S6")
            Me.dcC_OldJ = MyBase.Columns("C_OldJ")
            Me.dcC_OldL = MyBase.Columns("C_OldL")
            Me.dcStatoMessaggiVA = MyBase.Columns("StatoMessaggiVA")
            Me.dcStatoMessaggiVE = MyBase.Columns("StatoMessaggiVE")
            Me.dcStatoMessaggiVF = MyBase.Columns("StatoMessaggiVF")
            Me.dcStatoMessaggiVL_VX = MyBase.Columns("StatoMessaggiVL_VX")
            Me.dcStatoMessaggiA = MyBase.Columns("StatoMessaggiA")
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
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            Me.dcChiavePadre.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadre)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 7
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcInterQua = New DataColumn("InterQua", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcInterQua)
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)
            Me.dcRichA = New DataColumn("RichA", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichA.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichA)
            Me.dcRichA_S3A = New DataColumn("RichA_S3A", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichA_S3A.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichA_S3A)
            Me.dcRichE = New DataColumn("RichE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichE.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichE)
            Me.dcRichF = New DataColumn("RichF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichF.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichF)
            Me.dcRichF_S1 = New DataColumn("RichF_S1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichF_S1.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichF_S1)
            Me.dcRichF_S2 = New DataColumn("RichF_S2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichF_S2.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichF_S2)
            Me.dcRichF_S6 = New DataColumn("RichF_S6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichF_S6.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichF_S6)
            Me.dcRichJ = New DataColumn("RichJ", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichJ.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichJ)
            Me.dcRichL = New DataColumn("RichL", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichL.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichL)
            Me.dcCompA = New DataColumn("CompA", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompA.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompA)
            Me.dcCompA_S3A = New DataColumn("CompA_S3A", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompA_S3A.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompA_S3A)
            Me.dcCompE = New DataColumn("CompE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompE.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompE)
            Me.dcCompF = New DataColumn("CompF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompF.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompF)
            Me.dcCompF_S1 = New DataColumn("CompF_S1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompF_S1.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompF_S1)
            Me.dcCompF_S2 = New DataColumn("CompF_S2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompF_S2.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompF_S2)
            Me.dcCompF_S6 = New DataColumn("CompF_S6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompF_S6.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompF_S6)
            Me.dcCompJ = New DataColumn("CompJ", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompJ.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompJ)
            Me.dcCompL = New DataColumn("CompL", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompL.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompL)
            Me.dcComp_VA = New DataColumn("Comp_VA", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_VA.MaxLength = 1
            MyBase.Columns.Add(Me.dcComp_VA)
            Me.dcComp_VE = New DataColumn("Comp_VE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_VE.MaxLength = 1
            MyBase.Columns.Add(Me.dcComp_VE)
            Me.dcComp_VF = New DataColumn("Comp_VF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_VF.MaxLength = 1
            MyBase.Columns.Add(Me.dcComp_VF)
            Me.dcComp_VJ = New DataColumn("Comp_VJ", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_VJ.MaxLength = 1
            MyBase.Columns.Add(Me.dcComp_VJ)
            Me.dcComp_VL = New DataColumn("Comp_VL", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_VL.MaxLength = 1
            MyBase.Columns.Add(Me.dcComp_VL)
            Me.dcFiller01 = New DataColumn("Filler01", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller01.MaxLength = 1
            MyBase.Columns.Add(Me.dcFiller01)
            Me.dcFiller02 = New DataColumn("Filler02", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller02.MaxLength = 1
            MyBase.Columns.Add(Me.dcFiller02)
            Me.dcNumModVF = New DataColumn("NumModVF", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumModVF)
            Me.dcStpA = New DataColumn("StpA", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStpA.MaxLength = 1
            MyBase.Columns.Add(Me.dcStpA)
            Me.dcStpA_S3A = New DataColumn("StpA_S3A", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStpA_S3A.MaxLength = 1
            MyBase.Columns.Add(Me.dcStpA_S3A)
            Me.dcStpE = New DataColumn("StpE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStpE.MaxLength = 1
            MyBase.Columns.Add(Me.dcStpE)
            Me.dcStpF = New DataColumn("StpF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStpF.MaxLength = 1
            MyBase.Columns.Add(Me.dcStpF)
            Me.dcStpF_S1 = New DataColumn("StpF_S1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStpF_S1.MaxLength = 1
            MyBase.Columns.Add(Me.dcStpF_S1)
            Me.dcStpF_S2 = New DataColumn("StpF_S2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStpF_S2.MaxLength = 1
            MyBase.Columns.Add(Me.dcStpF_S2)
            Me.dcStpF_S6 = New DataColumn("StpF_S6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStpF_S6.MaxLength = 1
            MyBase.Columns.Add(Me.dcStpF_S6)
            Me.dcStpJ = New DataColumn("StpJ", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStpJ.MaxLength = 1
            MyBase.Columns.Add(Me.dcStpJ)
            Me.dcStpL = New DataColumn("StpL", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStpL.MaxLength = 1
            MyBase.Columns.Add(Me.dcStpL)
            Me.dcC_OldA = New DataColumn("C_OldA", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldA.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldA)
            Me.dcC_OldA_S3A = New DataColumn("C_OldA_S3A", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldA_S3A.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldA_S3A)
            Me.dcC_OldE = New DataColumn("C_OldE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldE.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldE)
            Me.dcC_OldF = New DataColumn("C_OldF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldF.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldF)
            Me.dcC_OldF_S1 = New DataColumn("C_OldF_S1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldF_S1.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldF_S1)
            Me.dcC_OldF_S2 = New DataColumn("C_OldF_S2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldF_S2.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldF_S2)
            Me.dcC_OldF_S6 = New DataColumn("C_OldF_S6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldF_S6.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldF_S6)
            Me.dcC_OldJ = New DataColumn("C_OldJ", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldJ.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldJ)
            Me.dcC_OldL = New DataColumn("C_OldL", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldL.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldL)
            Me.dcStatoMessaggiVA = New DataColumn("StatoMessaggiVA", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiVA)
            Me.dcStatoMessaggiVE = New DataColumn("StatoMessaggiVE", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiVE)
            Me.dcStatoMessaggiVF = New DataColumn("StatoMessaggiVF", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiVF)
            Me.dcStatoMessaggiVL_VX = New DataColumn("StatoMessaggiVL_VX", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiVL_VX)
            Me.dcStatoMessaggiA = New DataColumn("StatoMessaggiA", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiA)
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
            Me.Constraints.Add(New UniqueConstraint("UqcIVA_055", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, true))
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
        
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property
        
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        Public ReadOnly Property InterQuaColumn() As DataColumn
            Get
                Return Me.dcInterQua
            End Get
        End Property
        
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property
        
        Public ReadOnly Property RichAColumn() As DataColumn
            Get
                Return Me.dcRichA
            End Get
        End Property
        
        Public ReadOnly Property RichA_S3AColumn() As DataColumn
            Get
                Return Me.dcRichA_S3A
            End Get
        End Property
        
        Public ReadOnly Property RichEColumn() As DataColumn
            Get
                Return Me.dcRichE
            End Get
        End Property
        
        Public ReadOnly Property RichFColumn() As DataColumn
            Get
                Return Me.dcRichF
            End Get
        End Property
        
        Public ReadOnly Property RichF_S1Column() As DataColumn
            Get
                Return Me.dcRichF_S1
            End Get
        End Property
        
        Public ReadOnly Property RichF_S2Column() As DataColumn
            Get
                Return Me.dcRichF_S2
            End Get
        End Property
        
        Public ReadOnly Property RichF_S6Column() As DataColumn
            Get
                Return Me.dcRichF_S6
            End Get
        End Property
        
        Public ReadOnly Property RichJColumn() As DataColumn
            Get
                Return Me.dcRichJ
            End Get
        End Property
        
        Public ReadOnly Property RichLColumn() As DataColumn
            Get
                Return Me.dcRichL
            End Get
        End Property
        
        Public ReadOnly Property CompAColumn() As DataColumn
            Get
                Return Me.dcCompA
            End Get
        End Property
        
        Public ReadOnly Property CompA_S3AColumn() As DataColumn
            Get
                Return Me.dcCompA_S3A
            End Get
        End Property
        
        Public ReadOnly Property CompEColumn() As DataColumn
            Get
                Return Me.dcCompE
            End Get
        End Property
        
        Public ReadOnly Property CompFColumn() As DataColumn
            Get
                Return Me.dcCompF
            End Get
        End Property
        
        Public ReadOnly Property CompF_S1Column() As DataColumn
            Get
                Return Me.dcCompF_S1
            End Get
        End Property
        
        Public ReadOnly Property CompF_S2Column() As DataColumn
            Get
                Return Me.dcCompF_S2
            End Get
        End Property
        
        Public ReadOnly Property CompF_S6Column() As DataColumn
            Get
                Return Me.dcCompF_S6
            End Get
        End Property
        
        Public ReadOnly Property CompJColumn() As DataColumn
            Get
                Return Me.dcCompJ
            End Get
        End Property
        
        Public ReadOnly Property CompLColumn() As DataColumn
            Get
                Return Me.dcCompL
            End Get
        End Property
        
        Public ReadOnly Property Comp_VAColumn() As DataColumn
            Get
                Return Me.dcComp_VA
            End Get
        End Property
        
        Public ReadOnly Property Comp_VEColumn() As DataColumn
            Get
                Return Me.dcComp_VE
            End Get
        End Property
        
        Public ReadOnly Property Comp_VFColumn() As DataColumn
            Get
                Return Me.dcComp_VF
            End Get
        End Property
        
        Public ReadOnly Property Comp_VJColumn() As DataColumn
            Get
                Return Me.dcComp_VJ
            End Get
        End Property
        
        Public ReadOnly Property Comp_VLColumn() As DataColumn
            Get
                Return Me.dcComp_VL
            End Get
        End Property
        
        Public ReadOnly Property Filler01Column() As DataColumn
            Get
                Return Me.dcFiller01
            End Get
        End Property
        
        Public ReadOnly Property Filler02Column() As DataColumn
            Get
                Return Me.dcFiller02
            End Get
        End Property
        
        Public ReadOnly Property NumModVFColumn() As DataColumn
            Get
                Return Me.dcNumModVF
            End Get
        End Property
        
        Public ReadOnly Property StpAColumn() As DataColumn
            Get
                Return Me.dcStpA
            End Get
        End Property
        
        Public ReadOnly Property StpA_S3AColumn() As DataColumn
            Get
                Return Me.dcStpA_S3A
            End Get
        End Property
        
        Public ReadOnly Property StpEColumn() As DataColumn
            Get
                Return Me.dcStpE
            End Get
        End Property
        
        Public ReadOnly Property StpFColumn() As DataColumn
            Get
                Return Me.dcStpF
            End Get
        End Property
        
        Public ReadOnly Property StpF_S1Column() As DataColumn
            Get
                Return Me.dcStpF_S1
            End Get
        End Property
        
        Public ReadOnly Property StpF_S2Column() As DataColumn
            Get
                Return Me.dcStpF_S2
            End Get
        End Property
        
        Public ReadOnly Property StpF_S6Column() As DataColumn
            Get
                Return Me.dcStpF_S6
            End Get
        End Property
        
        Public ReadOnly Property StpJColumn() As DataColumn
            Get
                Return Me.dcStpJ
            End Get
        End Property
        
        Public ReadOnly Property StpLColumn() As DataColumn
            Get
                Return Me.dcStpL
            End Get
        End Property
        
        Public ReadOnly Property C_OldAColumn() As DataColumn
            Get
                Return Me.dcC_OldA
            End Get
        End Property
        
        Public ReadOnly Property C_OldA_S3AColumn() As DataColumn
            Get
                Return Me.dcC_OldA_S3A
            End Get
        End Property
        
        Public ReadOnly Property C_OldEColumn() As DataColumn
            Get
                Return Me.dcC_OldE
            End Get
        End Property
        
        Public ReadOnly Property C_OldFColumn() As DataColumn
            Get
                Return Me.dcC_OldF
            End Get
        End Property
        
        Public ReadOnly Property C_OldF_S1Column() As DataColumn
            Get
                Return Me.dcC_OldF_S1
            End Get
        End Property
        
        Public ReadOnly Property C_OldF_S2Column() As DataColumn
            Get
                Return Me.dcC_OldF_S2
            End Get
        End Property
        
        Public ReadOnly Property C_OldF_S6Column() As DataColumn
            Get
                Return Me.dcC_OldF_S6
            End Get
        End Property
        
        Public ReadOnly Property C_OldJColumn() As DataColumn
            Get
                Return Me.dcC_OldJ
            End Get
        End Property
        
        Public ReadOnly Property C_OldLColumn() As DataColumn
            Get
                Return Me.dcC_OldL
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiVAColumn() As DataColumn
            Get
                Return Me.dcStatoMessaggiVA
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiVEColumn() As DataColumn
            Get
                Return Me.dcStatoMessaggiVE
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiVFColumn() As DataColumn
            Get
                Return Me.dcStatoMessaggiVF
            End Get
        End Property
        
    End Class
    
End Class
