Option Strict Off
Option Explicit On

Partial Public Class ds760_410
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


#Region "Tabella  5060 - 760_410"
    Public Partial Class _760_410DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
#Region "Properties"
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
        Public ReadOnly Property O1Opz1Column() As DataColumn
            Get
                Return Me.dcO1Opz1
            End Get
        End Property
        Public ReadOnly Property O2Opz1Column() As DataColumn
            Get
                Return Me.dcO2Opz1
            End Get
        End Property
        Public ReadOnly Property O2Rev2Column() As DataColumn
            Get
                Return Me.dcO2Rev2
            End Get
        End Property
        Public ReadOnly Property O3Rin1Column() As DataColumn
            Get
                Return Me.dcO3Rin1
            End Get
        End Property
        Public ReadOnly Property O3Rev2Column() As DataColumn
            Get
                Return Me.dcO3Rev2
            End Get
        End Property
        Public ReadOnly Property O3Opz3Column() As DataColumn
            Get
                Return Me.dcO3Opz3
            End Get
        End Property
        Public ReadOnly Property O3Rev4Column() As DataColumn
            Get
                Return Me.dcO3Rev4
            End Get
        End Property
        Public ReadOnly Property O3Opz5Column() As DataColumn
            Get
                Return Me.dcO3Opz5
            End Get
        End Property
        Public ReadOnly Property O3Rev6Column() As DataColumn
            Get
                Return Me.dcO3Rev6
            End Get
        End Property
        Public ReadOnly Property O4Opz1Column() As DataColumn
            Get
                Return Me.dcO4Opz1
            End Get
        End Property
        Public ReadOnly Property O4Rev2Column() As DataColumn
            Get
                Return Me.dcO4Rev2
            End Get
        End Property
        Public ReadOnly Property O5Opz1Column() As DataColumn
            Get
                Return Me.dcO5Opz1
            End Get
        End Property
        Public ReadOnly Property O5Rev2Column() As DataColumn
            Get
                Return Me.dcO5Rev2
            End Get
        End Property
        Public ReadOnly Property O6Opz1Column() As DataColumn
            Get
                Return Me.dcO6Opz1
            End Get
        End Property
        Public ReadOnly Property O6Rev2Column() As DataColumn
            Get
                Return Me.dcO6Rev2
            End Get
        End Property
        Public ReadOnly Property O7Opz1Column() As DataColumn
            Get
                Return Me.dcO7Opz1
            End Get
        End Property
        Public ReadOnly Property O7Rev2Column() As DataColumn
            Get
                Return Me.dcO7Rev2
            End Get
        End Property
        Public ReadOnly Property O8Opz1Column() As DataColumn
            Get
                Return Me.dcO8Opz1
            End Get
        End Property
        Public ReadOnly Property O8Rev2Column() As DataColumn
            Get
                Return Me.dcO8Rev2
            End Get
        End Property
        Public ReadOnly Property O9Opz1Column() As DataColumn
            Get
                Return Me.dcO9Opz1
            End Get
        End Property
        Public ReadOnly Property O9Opz2Column() As DataColumn
            Get
                Return Me.dcO9Opz2
            End Get
        End Property
        Public ReadOnly Property O9Opz3Column() As DataColumn
            Get
                Return Me.dcO9Opz3
            End Get
        End Property
        Public ReadOnly Property O9Rev4Column() As DataColumn
            Get
                Return Me.dcO9Rev4
            End Get
        End Property
        Public ReadOnly Property O9Rev5Column() As DataColumn
            Get
                Return Me.dcO9Rev5
            End Get
        End Property
        Public ReadOnly Property O10OpzBeColumn() As DataColumn
            Get
                Return Me.dcO10OpzBe
            End Get
        End Property
        Public ReadOnly Property O10OpzDeColumn() As DataColumn
            Get
                Return Me.dcO10OpzDe
            End Get
        End Property
        Public ReadOnly Property O10OpzDkColumn() As DataColumn
            Get
                Return Me.dcO10OpzDk
            End Get
        End Property
        Public ReadOnly Property O10OpzElColumn() As DataColumn
            Get
                Return Me.dcO10OpzEl
            End Get
        End Property
        Public ReadOnly Property O10OpzEsColumn() As DataColumn
            Get
                Return Me.dcO10OpzEs
            End Get
        End Property
        Public ReadOnly Property O10OpzFrColumn() As DataColumn
            Get
                Return Me.dcO10OpzFr
            End Get
        End Property
        Public ReadOnly Property O10OpzXiColumn() As DataColumn
            Get
                Return Me.dcO10OpzXi
            End Get
        End Property
        Public ReadOnly Property O10OpzIeColumn() As DataColumn
            Get
                Return Me.dcO10OpzIe
            End Get
        End Property
        Public ReadOnly Property O10OpzLuColumn() As DataColumn
            Get
                Return Me.dcO10OpzLu
            End Get
        End Property
        Public ReadOnly Property O10OpzNlColumn() As DataColumn
            Get
                Return Me.dcO10OpzNl
            End Get
        End Property
        Public ReadOnly Property O10OpzPtColumn() As DataColumn
            Get
                Return Me.dcO10OpzPt
            End Get
        End Property
        Public ReadOnly Property O10OpzSmColumn() As DataColumn
            Get
                Return Me.dcO10OpzSm
            End Get
        End Property
        Public ReadOnly Property O10OpzAtColumn() As DataColumn
            Get
                Return Me.dcO10OpzAt
            End Get
        End Property
        Public ReadOnly Property O10OpzFiColumn() As DataColumn
            Get
                Return Me.dcO10OpzFi
            End Get
        End Property
        Public ReadOnly Property O10OpzSeColumn() As DataColumn
            Get
                Return Me.dcO10OpzSe
            End Get
        End Property
        Public ReadOnly Property O10OpzCyColumn() As DataColumn
            Get
                Return Me.dcO10OpzCy
            End Get
        End Property
        Public ReadOnly Property O10OpzEeColumn() As DataColumn
            Get
                Return Me.dcO10OpzEe
            End Get
        End Property
        Public ReadOnly Property O10OpzLvColumn() As DataColumn
            Get
                Return Me.dcO10OpzLv
            End Get
        End Property
        Public ReadOnly Property O10OpzLtColumn() As DataColumn
            Get
                Return Me.dcO10OpzLt
            End Get
        End Property
        Public ReadOnly Property O10OpzMtColumn() As DataColumn
            Get
                Return Me.dcO10OpzMt
            End Get
        End Property
        Public ReadOnly Property O10OpzPlColumn() As DataColumn
            Get
                Return Me.dcO10OpzPl
            End Get
        End Property
        Public ReadOnly Property O10OpzCzColumn() As DataColumn
            Get
                Return Me.dcO10OpzCz
            End Get
        End Property
        Public ReadOnly Property O10OpzSkColumn() As DataColumn
            Get
                Return Me.dcO10OpzSk
            End Get
        End Property
        Public ReadOnly Property O10OpzSiColumn() As DataColumn
            Get
                Return Me.dcO10OpzSi
            End Get
        End Property
        Public ReadOnly Property O10OpzHuColumn() As DataColumn
            Get
                Return Me.dcO10OpzHu
            End Get
        End Property
        Public ReadOnly Property O10OpzBGColumn() As DataColumn
            Get
                Return Me.dcO10OpzBG
            End Get
        End Property
        Public ReadOnly Property O10OpzROColumn() As DataColumn
            Get
                Return Me.dcO10OpzRO
            End Get
        End Property
        Public ReadOnly Property O10OpzHRColumn() As DataColumn
            Get
                Return Me.dcO10OpzHR
            End Get
        End Property
        Public ReadOnly Property O11RevBeColumn() As DataColumn
            Get
                Return Me.dcO11RevBe
            End Get
        End Property
        Public ReadOnly Property O11RevDeColumn() As DataColumn
            Get
                Return Me.dcO11RevDe
            End Get
        End Property
        Public ReadOnly Property O11RevDkColumn() As DataColumn
            Get
                Return Me.dcO11RevDk
            End Get
        End Property
        Public ReadOnly Property O11RevElColumn() As DataColumn
            Get
                Return Me.dcO11RevEl
            End Get
        End Property
        Public ReadOnly Property O11RevEsColumn() As DataColumn
            Get
                Return Me.dcO11RevEs
            End Get
        End Property
        Public ReadOnly Property O11RevFrColumn() As DataColumn
            Get
                Return Me.dcO11RevFr
            End Get
        End Property
        Public ReadOnly Property O11RevXiColumn() As DataColumn
            Get
                Return Me.dcO11RevXi
            End Get
        End Property
        Public ReadOnly Property O11RevIeColumn() As DataColumn
            Get
                Return Me.dcO11RevIe
            End Get
        End Property
        Public ReadOnly Property O11RevLuColumn() As DataColumn
            Get
                Return Me.dcO11RevLu
            End Get
        End Property
        Public ReadOnly Property O11RevNlColumn() As DataColumn
            Get
                Return Me.dcO11RevNl
            End Get
        End Property
        Public ReadOnly Property O11RevPtColumn() As DataColumn
            Get
                Return Me.dcO11RevPt
            End Get
        End Property
        Public ReadOnly Property O11RevSmColumn() As DataColumn
            Get
                Return Me.dcO11RevSm
            End Get
        End Property
        Public ReadOnly Property O11RevAtColumn() As DataColumn
            Get
                Return Me.dcO11RevAt
            End Get
        End Property
        Public ReadOnly Property O11RevFiColumn() As DataColumn
            Get
                Return Me.dcO11RevFi
            End Get
        End Property
        Public ReadOnly Property O11RevSeColumn() As DataColumn
            Get
                Return Me.dcO11RevSe
            End Get
        End Property
        Public ReadOnly Property O11RevCYColumn() As DataColumn
            Get
                Return Me.dcO11RevCY
            End Get
        End Property
        Public ReadOnly Property O11RevEEColumn() As DataColumn
            Get
                Return Me.dcO11RevEE
            End Get
        End Property
        Public ReadOnly Property O11RevLVColumn() As DataColumn
            Get
                Return Me.dcO11RevLV
            End Get
        End Property
        Public ReadOnly Property O11RevLTColumn() As DataColumn
            Get
                Return Me.dcO11RevLT
            End Get
        End Property
        Public ReadOnly Property O11RevMTColumn() As DataColumn
            Get
                Return Me.dcO11RevMT
            End Get
        End Property
        Public ReadOnly Property O11RevPLColumn() As DataColumn
            Get
                Return Me.dcO11RevPL
            End Get
        End Property
        Public ReadOnly Property O11RevCZColumn() As DataColumn
            Get
                Return Me.dcO11RevCZ
            End Get
        End Property
        Public ReadOnly Property O11RevSKColumn() As DataColumn
            Get
                Return Me.dcO11RevSK
            End Get
        End Property
        Public ReadOnly Property O11RevSIColumn() As DataColumn
            Get
                Return Me.dcO11RevSI
            End Get
        End Property
        Public ReadOnly Property O11RevHUColumn() As DataColumn
            Get
                Return Me.dcO11RevHU
            End Get
        End Property
        Public ReadOnly Property O11RevBGColumn() As DataColumn
            Get
                Return Me.dcO11RevBG
            End Get
        End Property
        Public ReadOnly Property O11RevROColumn() As DataColumn
            Get
                Return Me.dcO11RevRO
            End Get
        End Property
        Public ReadOnly Property O11RevHRColumn() As DataColumn
            Get
                Return Me.dcO11RevHR
            End Get
        End Property
        Public ReadOnly Property O12Opz1Column() As DataColumn
            Get
                Return Me.dcO12Opz1
            End Get
        End Property
        Public ReadOnly Property O12Rev2Column() As DataColumn
            Get
                Return Me.dcO12Rev2
            End Get
        End Property
        Public ReadOnly Property O13Opz1Column() As DataColumn
            Get
                Return Me.dcO13Opz1
            End Get
        End Property
        Public ReadOnly Property O13Opz2Column() As DataColumn
            Get
                Return Me.dcO13Opz2
            End Get
        End Property
        Public ReadOnly Property O13Rev3Column() As DataColumn
            Get
                Return Me.dcO13Rev3
            End Get
        End Property
        Public ReadOnly Property O13Opz4Column() As DataColumn
            Get
                Return Me.dcO13Opz4
            End Get
        End Property
        Public ReadOnly Property O14Opz1Column() As DataColumn
            Get
                Return Me.dcO14Opz1
            End Get
        End Property
        Public ReadOnly Property O14Rev2Column() As DataColumn
            Get
                Return Me.dcO14Rev2
            End Get
        End Property
        Public ReadOnly Property O15Opz1Column() As DataColumn
            Get
                Return Me.dcO15Opz1
            End Get
        End Property
        Public ReadOnly Property O15Rev2Column() As DataColumn
            Get
                Return Me.dcO15Rev2
            End Get
        End Property
        Public ReadOnly Property O16OpzBeColumn() As DataColumn
            Get
                Return Me.dcO16OpzBe
            End Get
        End Property
        Public ReadOnly Property O16OpzDeColumn() As DataColumn
            Get
                Return Me.dcO16OpzDe
            End Get
        End Property
        Public ReadOnly Property O16OpzDkColumn() As DataColumn
            Get
                Return Me.dcO16OpzDk
            End Get
        End Property
        Public ReadOnly Property O16OpzElColumn() As DataColumn
            Get
                Return Me.dcO16OpzEl
            End Get
        End Property
        Public ReadOnly Property O16OpzEsColumn() As DataColumn
            Get
                Return Me.dcO16OpzEs
            End Get
        End Property
        Public ReadOnly Property O16OpzFrColumn() As DataColumn
            Get
                Return Me.dcO16OpzFr
            End Get
        End Property
        Public ReadOnly Property O16OpzIeColumn() As DataColumn
            Get
                Return Me.dcO16OpzIe
            End Get
        End Property
        Public ReadOnly Property O16OpzLuColumn() As DataColumn
            Get
                Return Me.dcO16OpzLu
            End Get
        End Property
        Public ReadOnly Property O16OpzNlColumn() As DataColumn
            Get
                Return Me.dcO16OpzNl
            End Get
        End Property
        Public ReadOnly Property O16OpzPtColumn() As DataColumn
            Get
                Return Me.dcO16OpzPt
            End Get
        End Property
        Public ReadOnly Property O16OpzAtColumn() As DataColumn
            Get
                Return Me.dcO16OpzAt
            End Get
        End Property
        Public ReadOnly Property O16OpzFiColumn() As DataColumn
            Get
                Return Me.dcO16OpzFi
            End Get
        End Property
        Public ReadOnly Property O16OpzSeColumn() As DataColumn
            Get
                Return Me.dcO16OpzSe
            End Get
        End Property
        Public ReadOnly Property O16OpzCyColumn() As DataColumn
            Get
                Return Me.dcO16OpzCy
            End Get
        End Property
        Public ReadOnly Property O16OpzEeColumn() As DataColumn
            Get
                Return Me.dcO16OpzEe
            End Get
        End Property
        Public ReadOnly Property O16OpzLvColumn() As DataColumn
            Get
                Return Me.dcO16OpzLv
            End Get
        End Property
        Public ReadOnly Property O16OpzLtColumn() As DataColumn
            Get
                Return Me.dcO16OpzLt
            End Get
        End Property
        Public ReadOnly Property O16OpzMtColumn() As DataColumn
            Get
                Return Me.dcO16OpzMt
            End Get
        End Property
        Public ReadOnly Property O16OpzPlColumn() As DataColumn
            Get
                Return Me.dcO16OpzPl
            End Get
        End Property
        Public ReadOnly Property O16OpzCzColumn() As DataColumn
            Get
                Return Me.dcO16OpzCz
            End Get
        End Property
        Public ReadOnly Property O16OpzSkColumn() As DataColumn
            Get
                Return Me.dcO16OpzSk
            End Get
        End Property
        Public ReadOnly Property O16OpzSiColumn() As DataColumn
            Get
                Return Me.dcO16OpzSi
            End Get
        End Property
        Public ReadOnly Property O16OpzHuColumn() As DataColumn
            Get
                Return Me.dcO16OpzHu
            End Get
        End Property
        Public ReadOnly Property O16OpzBGColumn() As DataColumn
            Get
                Return Me.dcO16OpzBG
            End Get
        End Property
        Public ReadOnly Property O16OpzROColumn() As DataColumn
            Get
                Return Me.dcO16OpzRO
            End Get
        End Property
        Public ReadOnly Property O16OpzHRColumn() As DataColumn
            Get
                Return Me.dcO16OpzHR
            End Get
        End Property
        Public ReadOnly Property O17RevBeColumn() As DataColumn
            Get
                Return Me.dcO17RevBe
            End Get
        End Property
        Public ReadOnly Property O17RevDeColumn() As DataColumn
            Get
                Return Me.dcO17RevDe
            End Get
        End Property
        Public ReadOnly Property O17RevDkColumn() As DataColumn
            Get
                Return Me.dcO17RevDk
            End Get
        End Property
        Public ReadOnly Property O17RevElColumn() As DataColumn
            Get
                Return Me.dcO17RevEl
            End Get
        End Property
        Public ReadOnly Property O17RevEsColumn() As DataColumn
            Get
                Return Me.dcO17RevEs
            End Get
        End Property
        Public ReadOnly Property O17RevFrColumn() As DataColumn
            Get
                Return Me.dcO17RevFr
            End Get
        End Property
        Public ReadOnly Property O17RevIeColumn() As DataColumn
            Get
                Return Me.dcO17RevIe
            End Get
        End Property
        Public ReadOnly Property O17RevLuColumn() As DataColumn
            Get
                Return Me.dcO17RevLu
            End Get
        End Property
        Public ReadOnly Property O17RevNlColumn() As DataColumn
            Get
                Return Me.dcO17RevNl
            End Get
        End Property
        Public ReadOnly Property O17RevPtColumn() As DataColumn
            Get
                Return Me.dcO17RevPt
            End Get
        End Property
        Public ReadOnly Property O17RevAtColumn() As DataColumn
            Get
                Return Me.dcO17RevAt
            End Get
        End Property
        Public ReadOnly Property O17RevFiColumn() As DataColumn
            Get
                Return Me.dcO17RevFi
            End Get
        End Property
        Public ReadOnly Property O17RevSeColumn() As DataColumn
            Get
                Return Me.dcO17RevSe
            End Get
        End Property
        Public ReadOnly Property O17RevCyColumn() As DataColumn
            Get
                Return Me.dcO17RevCy
            End Get
        End Property
        Public ReadOnly Property O17RevEeColumn() As DataColumn
            Get
                Return Me.dcO17RevEe
            End Get
        End Property
        Public ReadOnly Property O17RevLvColumn() As DataColumn
            Get
                Return Me.dcO17RevLv
            End Get
        End Property
        Public ReadOnly Property O17RevLtColumn() As DataColumn
            Get
                Return Me.dcO17RevLt
            End Get
        End Property
        Public ReadOnly Property O17RevMtColumn() As DataColumn
            Get
                Return Me.dcO17RevMt
            End Get
        End Property
        Public ReadOnly Property O17RevPlColumn() As DataColumn
            Get
                Return Me.dcO17RevPl
            End Get
        End Property
        Public ReadOnly Property O17RevCzColumn() As DataColumn
            Get
                Return Me.dcO17RevCz
            End Get
        End Property
        Public ReadOnly Property O17RevSkColumn() As DataColumn
            Get
                Return Me.dcO17RevSk
            End Get
        End Property
        Public ReadOnly Property O17RevSiColumn() As DataColumn
            Get
                Return Me.dcO17RevSi
            End Get
        End Property
        Public ReadOnly Property O17RevHuColumn() As DataColumn
            Get
                Return Me.dcO17RevHu
            End Get
        End Property
        Public ReadOnly Property O17RevBGColumn() As DataColumn
            Get
                Return Me.dcO17RevBG
            End Get
        End Property
        Public ReadOnly Property O17RevROColumn() As DataColumn
            Get
                Return Me.dcO17RevRO
            End Get
        End Property
        Public ReadOnly Property O17RevHRColumn() As DataColumn
            Get
                Return Me.dcO17RevHR
            End Get
        End Property
        Public ReadOnly Property O20Opz1Column() As DataColumn
            Get
                Return Me.dcO20Opz1
            End Get
        End Property
        Public ReadOnly Property O20Rev2Column() As DataColumn
            Get
                Return Me.dcO20Rev2
            End Get
        End Property
        Public ReadOnly Property O21Opz1Column() As DataColumn
            Get
                Return Me.dcO21Opz1
            End Get
        End Property
        Public ReadOnly Property O21Rev2Column() As DataColumn
            Get
                Return Me.dcO21Rev2
            End Get
        End Property
        Public ReadOnly Property O22Opz1Column() As DataColumn
            Get
                Return Me.dcO22Opz1
            End Get
        End Property
        Public ReadOnly Property O22Rev2Column() As DataColumn
            Get
                Return Me.dcO22Rev2
            End Get
        End Property
        Public ReadOnly Property O23Opz1Column() As DataColumn
            Get
                Return Me.dcO23Opz1
            End Get
        End Property
        Public ReadOnly Property O23Rev2Column() As DataColumn
            Get
                Return Me.dcO23Rev2
            End Get
        End Property
        Public ReadOnly Property O24Opz1Column() As DataColumn
            Get
                Return Me.dcO24Opz1
            End Get
        End Property
        Public ReadOnly Property O24Rev2Column() As DataColumn
            Get
                Return Me.dcO24Rev2
            End Get
        End Property
        Public ReadOnly Property O25Opz1Column() As DataColumn
            Get
                Return Me.dcO25Opz1
            End Get
        End Property
        Public ReadOnly Property O25Rev2Column() As DataColumn
            Get
                Return Me.dcO25Rev2
            End Get
        End Property
        Public ReadOnly Property O26Opz1Column() As DataColumn
            Get
                Return Me.dcO26Opz1
            End Get
        End Property
        Public ReadOnly Property O26Rev2Column() As DataColumn
            Get
                Return Me.dcO26Rev2
            End Get
        End Property
        Public ReadOnly Property O30Opz1Column() As DataColumn
            Get
                Return Me.dcO30Opz1
            End Get
        End Property
        Public ReadOnly Property O30Rev2Column() As DataColumn
            Get
                Return Me.dcO30Rev2
            End Get
        End Property
        Public ReadOnly Property O31Opz1Column() As DataColumn
            Get
                Return Me.dcO31Opz1
            End Get
        End Property
        Public ReadOnly Property O31Rev2Column() As DataColumn
            Get
                Return Me.dcO31Rev2
            End Get
        End Property
        Public ReadOnly Property O32Opz1Column() As DataColumn
            Get
                Return Me.dcO32Opz1
            End Get
        End Property
        Public ReadOnly Property O32Rev2Column() As DataColumn
            Get
                Return Me.dcO32Rev2
            End Get
        End Property
        Public ReadOnly Property O33Opz1Column() As DataColumn
            Get
                Return Me.dcO33Opz1
            End Get
        End Property
        Public ReadOnly Property O33Rev2Column() As DataColumn
            Get
                Return Me.dcO33Rev2
            End Get
        End Property
        Public ReadOnly Property O34Opz1Column() As DataColumn
            Get
                Return Me.dcO34Opz1
            End Get
        End Property
        Public ReadOnly Property O34Rev2Column() As DataColumn
            Get
                Return Me.dcO34Rev2
            End Get
        End Property
        Public ReadOnly Property O34Rev3Column() As DataColumn
            Get
                Return Me.dcO34Rev3
            End Get
        End Property
        Public ReadOnly Property O35Opz1Column() As DataColumn
            Get
                Return Me.dcO35Opz1
            End Get
        End Property
        Public ReadOnly Property O35Rev2Column() As DataColumn
            Get
                Return Me.dcO35Rev2
            End Get
        End Property
        Public ReadOnly Property O36Opz1Column() As DataColumn
            Get
                Return Me.dcO36Opz1
            End Get
        End Property
        Public ReadOnly Property O40Opz1Column() As DataColumn
            Get
                Return Me.dcO40Opz1
            End Get
        End Property
        Public ReadOnly Property O40Rev2Column() As DataColumn
            Get
                Return Me.dcO40Rev2
            End Get
        End Property
        Public ReadOnly Property O50Opz1Column() As DataColumn
            Get
                Return Me.dcO50Opz1
            End Get
        End Property
        Public ReadOnly Property O50Rev2Column() As DataColumn
            Get
                Return Me.dcO50Rev2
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_410Row
            Get
                Return CType(Me.Rows(index), _760_410Row)
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
#End Region

#Region "Methods"
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_410DataTable = CType(MyBase.Clone(), _760_410DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_410Row() As _760_410Row
            Return CType(Me.NewRow(), _760_410Row)
        End Function

        Public Sub Remove_760_410Row(ByVal row As _760_410Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_410Row(ByVal row As _760_410Row)
            Me.Rows.Add(row)
        End Sub

        Public Shadows Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_410Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_410Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_410Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_410Row)
        End Function
#End Region
    End Class

#Region "Classe  5060 - 760_410Row"
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Partial Class _760_410Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        Private dt760_410 As _760_410DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_410 = CType(Me.Table, _760_410DataTable)
        End Sub

#Region "Properties"
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.FLAGColumn), dt760_410.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_410.FLAGColumn), value, dt760_410.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.DatVarColumn), dt760_410.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_410.DatVarColumn), value, dt760_410.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.OraVarColumn), dt760_410.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_410.OraVarColumn), value, dt760_410.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.FlagEditColumn), dt760_410.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_410.FlagEditColumn), value, dt760_410.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.ChiavePadreColumn), dt760_410.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_410.ChiavePadreColumn), value, dt760_410.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.ChiaveCustomColumn), dt760_410.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_410.ChiaveCustomColumn), value, dt760_410.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property O1Opz1() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O1Opz1Column), dt760_410.O1Opz1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_410.O1Opz1Column), value, dt760_410.O1Opz1Column.ColumnName)
            End Set
        End Property
        Public Property O2Opz1() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O2Opz1Column), dt760_410.O2Opz1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_410.O2Opz1Column), value, dt760_410.O2Opz1Column.ColumnName)
            End Set
        End Property
        Public Property O2Rev2() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O2Rev2Column), dt760_410.O2Rev2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_410.O2Rev2Column), value, dt760_410.O2Rev2Column.ColumnName)
            End Set
        End Property

#End Region

    End Class
#End Region

#End Region

End Class
