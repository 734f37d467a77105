Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_042
    Inherits DataSetBase

    Partial Public Class _760_042DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ' Declare each column in the table.
        Private dcL6Red As DataColumn

        Private dcL6Spe As DataColumn

        Private dcL7Red As DataColumn

        Private dcL7Spe As DataColumn

        Private dcL8Red As DataColumn

        Private dcL8Spe As DataColumn

        Private dcL9Red As DataColumn

        Private dcL10c1A As DataColumn

        Private dcL10Red As DataColumn

        Private dcL11Red As DataColumn

        Private dcL12Red As DataColumn

        Private dcL12Spe As DataColumn

        Private dcL13Red As DataColumn

        Private dcL13Spe As DataColumn

        Private dcL14Red As DataColumn

        Private dcL14Spe As DataColumn

        Private dcL15Red As DataColumn

        Private dcL15Spe As DataColumn

        Private dcL16Red As DataColumn

        Private dcL16Spe As DataColumn

        Private dcL17DiCui As DataColumn

        Private dcL17 As DataColumn

        Private dcL18Red As DataColumn

        Private dcL18Spe As DataColumn

        Private dcL19Red As DataColumn

        Private dcL19Spe As DataColumn

        Private dcL20Red As DataColumn

        Private dcL20Spe As DataColumn

        Private dcL21Red As DataColumn

        Private dcL21Trust As DataColumn

        Private dcL22Red As DataColumn

        Private dcL22Trust As DataColumn

        Private dcSys_NumArc As DataColumn

        Private dcSys_Identity As DataColumn

        Private dcSys_NumDic As DataColumn

        Public ReadOnly Property L6RedColumn() As DataColumn
            Get
                Return Me.dcL6Red
            End Get
        End Property

        Public ReadOnly Property L6SpeColumn() As DataColumn
            Get
                Return Me.dcL6Spe
            End Get
        End Property

        Public ReadOnly Property L7RedColumn() As DataColumn
            Get
                Return Me.dcL7Red
            End Get
        End Property

        Public ReadOnly Property L7SpeColumn() As DataColumn
            Get
                Return Me.dcL7Spe
            End Get
        End Property

        Public ReadOnly Property L8RedColumn() As DataColumn
            Get
                Return Me.dcL8Red
            End Get
        End Property

        Public ReadOnly Property L8SpeColumn() As DataColumn
            Get
                Return Me.dcL8Spe
            End Get
        End Property

        Public ReadOnly Property L9RedColumn() As DataColumn
            Get
                Return Me.dcL9Red
            End Get
        End Property

        Public ReadOnly Property L10c1AColumn() As DataColumn
            Get
                Return Me.dcL10c1A
            End Get
        End Property

        Public ReadOnly Property L10RedColumn() As DataColumn
            Get
                Return Me.dcL10Red
            End Get
        End Property

        Public ReadOnly Property L11RedColumn() As DataColumn
            Get
                Return Me.dcL11Red
            End Get
        End Property

        Public ReadOnly Property L12RedColumn() As DataColumn
            Get
                Return Me.dcL12Red
            End Get
        End Property

        Public ReadOnly Property L12SpeColumn() As DataColumn
            Get
                Return Me.dcL12Spe
            End Get
        End Property

        Public ReadOnly Property L13RedColumn() As DataColumn
            Get
                Return Me.dcL13Red
            End Get
        End Property

        Public ReadOnly Property L13SpeColumn() As DataColumn
            Get
                Return Me.dcL13Spe
            End Get
        End Property

        Public ReadOnly Property L14RedColumn() As DataColumn
            Get
                Return Me.dcL14Red
            End Get
        End Property

        Public ReadOnly Property L14SpeColumn() As DataColumn
            Get
                Return Me.dcL14Spe
            End Get
        End Property

        Public ReadOnly Property L15RedColumn() As DataColumn
            Get
                Return Me.dcL15Red
            End Get
        End Property

        Public ReadOnly Property L15SpeColumn() As DataColumn
            Get
                Return Me.dcL15Spe
            End Get
        End Property

        Public ReadOnly Property L16RedColumn() As DataColumn
            Get
                Return Me.dcL16Red
            End Get
        End Property

        Public ReadOnly Property L16SpeColumn() As DataColumn
            Get
                Return Me.dcL16Spe
            End Get
        End Property

        Public ReadOnly Property L17DiCuiColumn() As DataColumn
            Get
                Return Me.dcL17DiCui
            End Get
        End Property

        Public ReadOnly Property L17Column() As DataColumn
            Get
                Return Me.dcL17
            End Get
        End Property

        Public ReadOnly Property L18RedColumn() As DataColumn
            Get
                Return Me.dcL18Red
            End Get
        End Property

        Public ReadOnly Property L18SpeColumn() As DataColumn
            Get
                Return Me.dcL18Spe
            End Get
        End Property

        Public ReadOnly Property L19RedColumn() As DataColumn
            Get
                Return Me.dcL19Red
            End Get
        End Property

        Public ReadOnly Property L19SpeColumn() As DataColumn
            Get
                Return Me.dcL19Spe
            End Get
        End Property

        Public ReadOnly Property L20RedColumn() As DataColumn
            Get
                Return Me.dcL20Red
            End Get
        End Property

        Public ReadOnly Property L20SpeColumn() As DataColumn
            Get
                Return Me.dcL20Spe
            End Get
        End Property

        Public ReadOnly Property L21RedColumn() As DataColumn
            Get
                Return Me.dcL21Red
            End Get
        End Property

        Public ReadOnly Property L21TrustColumn() As DataColumn
            Get
                Return Me.dcL21Trust
            End Get
        End Property

        Public ReadOnly Property L22RedColumn() As DataColumn
            Get
                Return Me.dcL22Red
            End Get
        End Property

        Public ReadOnly Property L22TrustColumn() As DataColumn
            Get
                Return Me.dcL22Trust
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

        '''<summary>
        '''Represents the number of rows that are in this table.
        '''</summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        '''<summary>
        '''Returns the row at the specified index.
        '''</summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_042Row
            Get
                Return CType(Me.Rows(index), _760_042Row)
            End Get
        End Property

        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_042DataTable = CType(MyBase.Clone, _760_042DataTable)
            cln.InitVars()
            Return cln
        End Function

        '''<summary>
        '''Creates and returns a new row.
        ''' </summary>
        Public Function New_760_042Row() As _760_042Row
            Return CType(Me.NewRow, _760_042Row)
        End Function

        '''<summary>
        '''Takes a row and simply tells the table to remove it.
        ''' </summary>
        Public Sub Remove_760_042Row(ByVal row As _760_042Row)
            Me.Rows.Remove(row)
        End Sub

        '''<summary>
        '''Simply tells the table to add this row to the collection.
        ''' </summary>
        Public Sub Add_760_042Row(ByVal row As _760_042Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_042Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(_760_042Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_042Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_042Row)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_042Row
        Inherits DataRowBase

        Private dt760_042 As _760_042DataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)

            dt760_042 = CType(Me.Table, _760_042DataTable)
        End Sub

        '''<summary>
        '''Gets or sets the value of the '760_042.Flag' field.
        '''</summary>
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(dt760_042.FLAGColumn)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(dt760_042.FLAGColumn, value)
            End Set
        End Property

        '''<summary>
        '''Gets or sets the value of the '760_042.DatVar' field.
        '''</summary>
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(dt760_042.DatVarColumn)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(dt760_042.DatVarColumn, value)
            End Set
        End Property

        '''<summary>
        '''Gets or sets the value of the '760_042.OraVar' field.
        '''</summary>
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(dt760_042.OraVarColumn)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(dt760_042.OraVarColumn, value)
            End Set
        End Property

        '''<summary>
        '''Gets or sets the value of the '760_042.FlagEdit' field.
        '''</summary>
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(dt760_042.FlagEditColumn)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(dt760_042.FlagEditColumn, value)
            End Set
        End Property

        '''<summary>
        '''Gets or sets the value of the '760_042.ChiavePadre' field.
        '''</summary>
        Public Property ChiavePadre() As String
            Get
                Return MyBase.GetFieldString(dt760_042.ChiavePadreColumn)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(dt760_042.ChiavePadreColumn, value)
            End Set
        End Property

        '''<summary>
        '''Gets or sets the value of the '760_042.ChiaveCustom' field.
        '''</summary>
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(dt760_042.ChiaveCustomColumn)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(dt760_042.ChiaveCustomColumn, value)
            End Set
        End Property

        '''<summary>
        '''Gets or sets the value of the '760_042.Calc_L' field.
        '''</summary>
        Public Property Calc_L() As Short
            Get
                Return MyBase.GetFieldShort(dt760_042.Calc_LColumn)
            End Get
            Set(ByVal value As Short)
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_L della tabella 760_042", value.ToString))
                Else
                    MyBase.SetField(dt760_042.Calc_LColumn, value)
                End If
            End Set
        End Property

        '''<summary>
        '''Gets or sets the value of the '760_042.L1Tipo' field.
        '''</summary>
        Public Property L1Tipo() As Short
            Get
                Return MyBase.GetFieldShort(dt760_042.L1TipoColumn)
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2|3|4|5".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L1Tipo della tabella 760_042", value.ToString))
                Else
                    MyBase.SetField(dt760_042.L1TipoColumn, value)
                End If
            End Set
        End Property

        '''<summary>
        '''Gets or sets the value of the '760_042.L1Uti' field.
        '''</summary>
        Public Property L1Uti() As Long
            Get
                Return MyBase.GetFieldLong(dt760_042.L1UtiColumn, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(dt760_042.L1UtiColumn, value)
            End Set
        End Property

        '''<summary>
        '''Gets the value of the '760_042.L1Uti' field.
        '''Accetta un argomento, posto a True permette di leggere i valori in negativo.
        '''</summary>
        Public ReadOnly Property L1Uti(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(dt760_042.L1UtiColumn, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Gets or sets the value of the '760_042.L1UtiDiCui' field.
        '''</summary>
        Public Property L1UtiDiCui() As Long
            Get
                Return MyBase.GetFieldLong(dt760_042.L1UtiDiCuiColumn, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(dt760_042.L1UtiDiCuiColumn, value)
            End Set
        End Property

        '''<summary>
        '''Gets the value of the '760_042.L1UtiDiCui' field.
        '''Accetta un argomento, posto a True permette di leggere i valori in negativo.
        '''</summary>
        Public ReadOnly Property L1UtiDiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(dt760_042.L1UtiDiCuiColumn, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Gets or sets the value of the '760_042.L1Red' field.
        '''</summary>
        Public Property L1Red() As Long
            Get
                Return MyBase.GetFieldLong(dt760_042.L1RedColumn, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(dt760_042.L1RedColumn, value)
            End Set
        End Property

        '''<summary>
        '''Gets the value of the '760_042.L1Red' field.
        '''Accetta un argomento, posto a True permette di leggere i valori in negativo.
        '''</summary>
        Public ReadOnly Property L1Red(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(dt760_042.L1RedColumn, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Gets or sets the value of the '760_042.L1BTipo' field.
        '''</summary>
        Public Property L1BTipo() As Short
            Get
                Return MyBase.GetFieldShort(dt760_042.L1BTipoColumn)
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2|3|4|5".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L1BTipo della tabella 760_042", value.ToString))
                Else
                    MyBase.SetField(dt760_042.L1BTipoColumn, value)
                End If
            End Set
        End Property

        '''<summary>
        '''Gets or sets the value of the '760_042.L1BUti' field.
        '''</summary>
        Public Property L1BUti() As Long
            Get
                Return MyBase.GetFieldLong(dt760_042.L1BUtiColumn, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(dt760_042.L1BUtiColumn, value)
            End Set
        End Property

        '''<summary>
        '''Gets the value of the '760_042.L1BUti' field.
        '''Accetta un argomento, posto a True permette di leggere i valori in negativo.
        '''</summary>
        Public ReadOnly Property L1BUti(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(dt760_042.L1BUtiColumn, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Gets or sets the value of the '760_042.L1BUtiDiCui' field.
        '''</summary>
        Public Property L1BUtiDiCui() As Long
            Get
                Return MyBase.GetFieldLong(dt760_042.L1BUtiDiCuiColumn, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(dt760_042.L1BUtiDiCuiColumn, value)
            End Set
        End Property

        '''<summary>
        '''Gets the value of the '760_042.L1BUtiDiCui' field.
        '''Accetta un argomento, posto a True permette di leggere i valori in negativo.
        '''</summary>
        Public ReadOnly Property L1BUtiDiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(dt760_042.L1BUtiDiCuiColumn, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Gets or sets the value of the '760_042.L1BRed' field.
        '''</summary>
        Public Property L1BRed() As Long
            Get
                Return MyBase.GetFieldLong(dt760_042.L1BRedColumn, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(dt760_042.L1BRedColumn, value)
            End Set
        End Property

        '''<summary>
        '''Gets the value of the '760_042.L1BRed' field.
        '''Accetta un argomento, posto a True permette di leggere i valori in negativo.
        '''</summary>
        Public ReadOnly Property L1BRed(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(dt760_042.L1BRedColumn, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Gets or sets the value of the '760_042.L1CTipo' field.
        '''</summary>
        Public Property L1CTipo() As Short
            Get
                Return MyBase.GetFieldShort(dt760_042.L1CTipoColumn)
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2|3|4|5".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L1CTipo della tabella 760_042", value.ToString))
                Else
                    MyBase.SetField(dt760_042.L1CTipoColumn, value)
                End If
            End Set
        End Property

        '''<summary>
        '''Gets or sets the value of the '760_042.L1CUti' field.
        '''</summary>
        Public Property L1CUti() As Long
            Get
                Return MyBase.GetFieldLong(dt760_042.L1CUtiColumn, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(dt760_042.L1CUtiColumn, value)
            End Set
        End Property

        '''<summary>
        '''Gets the value of the '760_042.L1CUti' field.
        '''Accetta un argomento, posto a True permette di leggere i valori in negativo.
        '''</summary>
        Public ReadOnly Property L1CUti(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(dt760_042.L1CUtiColumn, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Gets or sets the value of the '760_042.L1CUtiDiCui' field.
        '''</summary>
        Public Property L1CUtiDiCui() As Long
            Get
                Return MyBase.GetFieldLong(dt760_042.L1CUtiDiCuiColumn, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(dt760_042.L1CUtiDiCuiColumn, value)
            End Set
        End Property

        '''<summary>
        '''Gets the value of the '760_042.L1CUtiDiCui' field.
        '''Accetta un argomento, posto a True permette di leggere i valori in negativo.
        '''</summary>
        Public ReadOnly Property L1CUtiDiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(dt760_042.L1CUtiDiCuiColumn, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Gets or sets the value of the '760_042.L1CRed' field.
        '''</summary>
        Public Property L1CRed() As Long
            Get
                Return MyBase.GetFieldLong(dt760_042.L1CRedColumn, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(dt760_042.L1CRedColumn, value)
            End Set
        End Property

    End Class

End Class
