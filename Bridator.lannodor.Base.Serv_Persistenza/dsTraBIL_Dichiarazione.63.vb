Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_005Row
        Inherits DataRowBase

#Region "Proprieta'"

        ''' <summary>
        ''' The Escludi flags are Short and go through GetFieldShort, while the Blocca flags further
        ''' down are strings. Keep each setter's SetField type argument matched to bridator getter, so a
        ''' value written can be read back through the same helper.
        ''' </summary>
        Public Property EscludiBIIIRetro() As Short
            Get
                ' The DataRow indexer is keyed by the DataColumn object rather than by its name,
                ' so the lookup still works if the column is renamed, but it throws if the column
                ' does not belong to this row's table. The same column also supplies the name
                ' passed as the second argument. Every property here takes both arguments from one
                ' column, so an edit that changes only one of them would read one field while
                ' passing another field's name.
                Return GetFieldShort(Me(Me.dtBIL_005.EscludiBIIIRetroColumn), Me.dtBIL_005.EscludiBIIIRetroColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The current value is read through Me(...) as SetField's first argument before
                ' SetField is called, so on a deleted row the indexer throws and nothing reaches
                ' SetField. Under Option Strict Off a caller may assign True, which becomes -1 as
                ' a Short. An Integer such as 40000, outside -32768 to 32767, fails with an
                ' OverflowException at the caller's conversion, before this setter is entered.
                SetField(Of Short)(Me(Me.dtBIL_005.EscludiBIIIRetroColumn), Value, Me.dtBIL_005.EscludiBIIIRetroColumn.ColumnName)
            End Set
        End Property
        Public Property EscludiCIIGeo() As Short
            Get
                ' A caller treating an Escludi value as a yes/no flag should test for nonzero
                ' rather than compare with 1, because an assigned True is stored as -1 while an
                ' assigned 1 is stored as 1.
                Return GetFieldShort(Me(Me.dtBIL_005.EscludiCIIGeoColumn), Me.dtBIL_005.EscludiCIIGeoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Of Short)(Me(Me.dtBIL_005.EscludiCIIGeoColumn), Value, Me.dtBIL_005.EscludiCIIGeoColumn.ColumnName)
            End Set
        End Property
        Public Property EscludiCIIRetro() As Short
            Get
                Return GetFieldShort(Me(Me.dtBIL_005.EscludiCIIRetroColumn), Me.dtBIL_005.EscludiCIIRetroColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Of Short)(Me(Me.dtBIL_005.EscludiCIIRetroColumn), Value, Me.dtBIL_005.EscludiCIIRetroColumn.ColumnName)
            End Set
        End Property
        Public Property EscludiRatei() As Short
            Get
                ' EscludiRatei reads and writes only its own column, so changing it leaves the
                ' other Escludi flags as they were.
                Return GetFieldShort(Me(Me.dtBIL_005.EscludiRateiColumn), Me.dtBIL_005.EscludiRateiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Of Short)(Me(Me.dtBIL_005.EscludiRateiColumn), Value, Me.dtBIL_005.EscludiRateiColumn.ColumnName)
            End Set
        End Property
        Public Property EscludiBIIIOltre5() As Short
            Get
                Return GetFieldShort(Me(Me.dtBIL_005.EscludiBIIIOltre5Column), Me.dtBIL_005.EscludiBIIIOltre5Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Of Short)(Me(Me.dtBIL_005.EscludiBIIIOltre5Column), Value, Me.dtBIL_005.EscludiBIIIOltre5Column.ColumnName)
            End Set
        End Property
        Public Property EscludiCIIOltre5() As Short
            Get
                Return GetFieldShort(Me(Me.dtBIL_005.EscludiCIIOltre5Column), Me.dtBIL_005.EscludiCIIOltre5Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Of Short)(Me(Me.dtBIL_005.EscludiCIIOltre5Column), Value, Me.dtBIL_005.EscludiCIIOltre5Column.ColumnName)
            End Set
        End Property
        Public Property BloccaB() As String
            Get
                ' The setter's SetField(Of String) type argument fixes what the setter receives.
                ' Under Option Strict Off, a number or Boolean assigned to a Blocca property
                ' arrives already converted to text: 1 becomes "1" and True becomes "True". A
                ' later comparison of the text read back has to allow for those forms.
                Return GetFieldString(Me(Me.dtBIL_005.BloccaBColumn), Me.dtBIL_005.BloccaBColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(Me.dtBIL_005.BloccaBColumn), Value, Me.dtBIL_005.BloccaBColumn.ColumnName)
            End Set
        End Property
        Public Property BloccaBI() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_005.BloccaBIColumn), Me.dtBIL_005.BloccaBIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(Me.dtBIL_005.BloccaBIColumn), Value, Me.dtBIL_005.BloccaBIColumn.ColumnName)
            End Set
        End Property
        Public Property BloccaBII() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_005.BloccaBIIColumn), Me.dtBIL_005.BloccaBIIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(Me.dtBIL_005.BloccaBIIColumn), Value, Me.dtBIL_005.BloccaBIIColumn.ColumnName)
            End Set
        End Property
        Public Property BloccaBIII134() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_005.BloccaBIII134Column), Me.dtBIL_005.BloccaBIII134Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' BloccaBIII134 and BloccaBIII2 are separate columns, so setting one leaves the
                ' other unchanged.
                SetField(Of String)(Me(Me.dtBIL_005.BloccaBIII134Column), Value, Me.dtBIL_005.BloccaBIII134Column.ColumnName)
            End Set
        End Property
        Public Property BloccaBIII2() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_005.BloccaBIII2Column), Me.dtBIL_005.BloccaBIII2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(Me.dtBIL_005.BloccaBIII2Column), Value, Me.dtBIL_005.BloccaBIII2Column.ColumnName)
            End Set
        End Property
        Public Property BloccaCII() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_005.BloccaCIIColumn), Me.dtBIL_005.BloccaCIIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(Me.dtBIL_005.BloccaCIIColumn), Value, Me.dtBIL_005.BloccaCIIColumn.ColumnName)
            End Set
        End Property
        Public Property BloccaD() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_005.BloccaDColumn), Me.dtBIL_005.BloccaDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(Me.dtBIL_005.BloccaDColumn), Value, Me.dtBIL_005.BloccaDColumn.ColumnName)
            End Set
        End Property
        Public Property BloccaOneriFin() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_005.BloccaOneriFinColumn), Me.dtBIL_005.BloccaOneriFinColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(Me.dtBIL_005.BloccaOneriFinColumn), Value, Me.dtBIL_005.BloccaOneriFinColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Amounts are Long, so only whole numbers can be kept. With Option Strict Off, as in this
        ''' file, assigning a Double or Decimal converts implicitly with round-half-to-even. For
        ''' example, 2.5 becomes 2 and 3.5 becomes 4, so any other rounding has to be done by the
        ''' caller before setting.
        ''' </summary>
        Public Property ImmobVendita() As Long
            Get
                ' With a Long the amount spans about plus or minus 9.2 quintillion. Under Option
                ' Strict Off, a Double outside that range raises an OverflowException during the
                ' caller's implicit conversion, not inside GetFieldlong or SetField.
                Return GetFieldlong(Me(Me.dtBIL_005.ImmobVenditaColumn), Me.dtBIL_005.ImmobVenditaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Long as SetField's type argument matches the GetFieldlong getter, so a value
                ' written here is read back from the same column by both ImmobVendita overloads.
                SetField(Of Long)(Me(Me.dtBIL_005.ImmobVenditaColumn), Value, Me.dtBIL_005.ImmobVenditaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload hands bolNegative to GetFieldlong on read. The parameterless ImmobVendita
        ''' above is the same read with False.
        ''' </summary>
        Public Property ImmobVendita(ByVal bolNegative As Boolean) As Long
            Get
                ' Only bolNegative differs from the parameterless getter. The column and its name
                ' are the same, so both overloads start from the one stored value.
                Return GetFieldlong(Me(Me.dtBIL_005.ImmobVenditaColumn), Me.dtBIL_005.ImmobVenditaColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                ' bolNegative has no effect when writing. ImmobVendita(True) = x and
                ' ImmobVendita(False) = x store the same number in the column, so only readers see
                ' a difference.
                SetField(Of Long)(Me(Me.dtBIL_005.ImmobVenditaColumn), Value, Me.dtBIL_005.ImmobVenditaColumn.ColumnName)
            End Set
        End Property
        Public Property ImmobVenditaVar() As Long
            Get
                ' ImmobVenditaVar has its own column, separate from ImmobVendita, and neither
                ' setter here writes to the other's column. A caller that keeps the two amounts in
                ' step has to set both.
                Return GetFieldlong(Me(Me.dtBIL_005.ImmobVenditaVarColumn), Me.dtBIL_005.ImmobVenditaVarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(Me.dtBIL_005.ImmobVenditaVarColumn), Value, Me.dtBIL_005.ImmobVenditaVarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This works the same way as ImmobVendita. bolNegative reaches GetFieldlong only on read,
        ''' and the parameterless ImmobVenditaVar reads with False.
        ''' </summary>
        Public Property ImmobVenditaVar(ByVal bolNegative As Boolean) As Long
            Get
                ' row.ImmobVenditaVar(True) and row.ImmobVenditaVar(False) read the same field and
                ' pass a different flag to GetFieldlong, so only GetFieldlong's handling of that
                ' flag can make their results differ.
                Return GetFieldlong(Me(Me.dtBIL_005.ImmobVenditaVarColumn), Me.dtBIL_005.ImmobVenditaVarColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                ' Value is stored unchanged whatever bolNegative holds, just as for ImmobVendita.
                SetField(Of Long)(Me(Me.dtBIL_005.ImmobVenditaVarColumn), Value, Me.dtBIL_005.ImmobVenditaVarColumn.ColumnName)
            End Set
        End Property
        Public Property IntroImmobVendita() As String
            Get
                ' IntroImmobVendita and CommImmobVendita are text columns stored on the same row
                ' as the ImmobVendita amounts. Nothing here links them, so setting an amount
                ' leaves the text as it was, and setting the text leaves the amount as it was.
                Return GetFieldString(Me(Me.dtBIL_005.IntroImmobVenditaColumn), Me.dtBIL_005.IntroImmobVenditaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(Me.dtBIL_005.IntroImmobVenditaColumn), Value, Me.dtBIL_005.IntroImmobVenditaColumn.ColumnName)
            End Set
        End Property
        Public Property CommImmobVendita() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_005.CommImmobVenditaColumn), Me.dtBIL_005.CommImmobVenditaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(Me.dtBIL_005.CommImmobVenditaColumn), Value, Me.dtBIL_005.CommImmobVenditaColumn.ColumnName)
            End Set
        End Property
        Public Property DettCIII7_Memo() As String
            Get
                ' DettCIII7_Memo goes through the same GetFieldString and SetField(Of String) pair
                ' as the short Blocca flags. The property itself puts no limit on length, so a
                ' long memo is passed to SetField unchanged.
                Return GetFieldString(Me(Me.dtBIL_005.DettCIII7_MemoColumn), Me.dtBIL_005.DettCIII7_MemoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(Me.dtBIL_005.DettCIII7_MemoColumn), Value, Me.dtBIL_005.DettCIII7_MemoColumn.ColumnName)
            End Set
        End Property
        Public Property BloccaLocFin() As String
            Get
                ' The Blocca properties from BloccaLocFin onward follow the same string pattern as
                ' BloccaB. Each one is a separate column with its own getter and setter.
                Return GetFieldString(Me(Me.dtBIL_005.BloccaLocFinColumn), Me.dtBIL_005.BloccaLocFinColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(Me.dtBIL_005.BloccaLocFinColumn), Value, Me.dtBIL_005.BloccaLocFinColumn.ColumnName)
            End Set
        End Property
        Public Property BloccaValImm() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_005.BloccaValImmColumn), Me.dtBIL_005.BloccaValImmColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(Me.dtBIL_005.BloccaValImmColumn), Value, Me.dtBIL_005.BloccaValImmColumn.ColumnName)
            End Set
        End Property
        Public Property BloccaPartContr_I() As String
            Get
                ' BloccaPartContr_I, BloccaPartColl_I, BloccaPartContr_C and BloccaPartColl_C are
                ' four separate columns. Setting the _I form of a flag leaves its _C form as it
                ' was, so a caller that wants both changed must set each one.
                Return GetFieldString(Me(Me.dtBIL_005.BloccaPartContr_IColumn), Me.dtBIL_005.BloccaPartContr_IColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(Me.dtBIL_005.BloccaPartContr_IColumn), Value, Me.dtBIL_005.BloccaPartContr_IColumn.ColumnName)
            End Set
        End Property
        Public Property BloccaPartColl_I() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_005.BloccaPartColl_IColumn), Me.dtBIL_005.BloccaPartColl_IColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(Me.dtBIL_005.BloccaPartColl_IColumn), Value, Me.dtBIL_005.BloccaPartColl_IColumn.ColumnName)
            End Set
        End Property
        Public Property BloccaPartContr_C() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_005.BloccaPartContr_CColumn), Me.dtBIL_005.BloccaPartContr_CColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(Me.dtBIL_005.BloccaPartContr_CColumn), Value, Me.dtBIL_005.BloccaPartContr_CColumn.ColumnName)
            End Set
        End Property
        Public Property BloccaPartColl_C() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_005.BloccaPartColl_CColumn), Me.dtBIL_005.BloccaPartColl_CColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' To add another string column, copy this getter and setter pair and replace the
                ' column in all four places: the indexer and the column name in the getter, and
                ' the same two in the setter. The SetField type argument must also match the
                ' getter helper used.
                SetField(Of String)(Me(Me.dtBIL_005.BloccaPartColl_CColumn), Value, Me.dtBIL_005.BloccaPartColl_CColumn.ColumnName)
            End Set
        End Property

#End Region


    End Class


End Class
