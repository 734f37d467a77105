' Typed accessors on the row class of the 760_087 table expose each column as a property of
' matching type. Every getter passes the row's current cell and the column name to a base-class
' reader chosen by type (GetFieldShort, GetFieldDec or GetFieldString). Every setter hands the new
' value, the cell and the name to SetField, so conversion and storage rules live in DataRowBase
' rather than here. Decimal columns come in pairs: a read-write property that passes False as the
' extra flag, and a read-only overload that takes the flag from the caller. CalcTot is the one
' column whose setter checks its input first.
Option Strict Off
Option Explicit On

Imports System

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_087
    Inherits DataSetBase


    Partial Public Class _760_087Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each of the five D_ properties maps one Short column with no checks on read or write, so
        ''' any range rule for these values has to come from DataRowBase or from callers.
        ''' </summary>
        Public Property D_NumModRN() As Short
            Get
                ' Me(column) uses the DataRow indexer keyed by the DataColumn object, so the cell
                ' is found by reference rather than by name; the name travels alongside it, and
                ' turning the raw cell object, including an empty one, into a Short is left to
                ' GetFieldShort.
                Return GetFieldShort(Me(dt760_087.D_NumModRNColumn), dt760_087.D_NumModRNColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Writes go through SetField rather than straight into the indexer, so any
                ' handling the base class adds on assignment applies the same way to every column
                ' in this class.
                SetField(Me(dt760_087.D_NumModRNColumn), Value, dt760_087.D_NumModRNColumn.ColumnName)
            End Set
        End Property
        Public Property D_NumModDI() As Short
            Get
                Return GetFieldShort(Me(dt760_087.D_NumModDIColumn), dt760_087.D_NumModDIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_087.D_NumModDIColumn), Value, dt760_087.D_NumModDIColumn.ColumnName)
            End Set
        End Property
        Public Property D_NumModVO() As Short
            Get
                Return GetFieldShort(Me(dt760_087.D_NumModVOColumn), dt760_087.D_NumModVOColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_087.D_NumModVOColumn), Value, dt760_087.D_NumModVOColumn.ColumnName)
            End Set
        End Property
        Public Property D_NumModOP() As Short
            Get
                Return GetFieldShort(Me(dt760_087.D_NumModOPColumn), dt760_087.D_NumModOPColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_087.D_NumModOPColumn), Value, dt760_087.D_NumModOPColumn.ColumnName)
            End Set
        End Property
        Public Property D_NumModStudi() As Short
            Get
                Return GetFieldShort(Me(dt760_087.D_NumModStudiColumn), dt760_087.D_NumModStudiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_087.D_NumModStudiColumn), Value, dt760_087.D_NumModStudiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The parameterless decimal getter fixes the third argument of GetFieldDec at False, so
        ''' E_TotCompPos and E_TotCompPos(False) return the same value.
        ''' </summary>
        Public Property E_TotCompPos() As Decimal
            Get
                Return GetFieldDec(Me(dt760_087.E_TotCompPosColumn), dt760_087.E_TotCompPosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_087.E_TotCompPosColumn), Value, dt760_087.E_TotCompPosColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The overload is legal because its parameter list differs from the read-write form; being
        ''' ReadOnly it has no setter, so assignments must use the parameterless property.
        ''' </summary>
        Public ReadOnly Property E_TotCompPos(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_087.E_TotCompPosColumn), dt760_087.E_TotCompPosColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property E_Perc() As Decimal
            Get
                Return GetFieldDec(Me(dt760_087.E_PercColumn), dt760_087.E_PercColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_087.E_PercColumn), Value, dt760_087.E_PercColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_087.E_PercColumn), dt760_087.E_PercColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property E_Minimo() As Decimal
            Get
                Return GetFieldDec(Me(dt760_087.E_MinimoColumn), dt760_087.E_MinimoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_087.E_MinimoColumn), Value, dt760_087.E_MinimoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_Minimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_087.E_MinimoColumn), dt760_087.E_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property E_Massimo() As Decimal
            Get
                Return GetFieldDec(Me(dt760_087.E_MassimoColumn), dt760_087.E_MassimoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_087.E_MassimoColumn), Value, dt760_087.E_MassimoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_Massimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_087.E_MassimoColumn), dt760_087.E_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' E_CalTotale is stored as a Short although the columns around it are decimals, so it
        ''' reads through GetFieldShort and has no flag overload.
        ''' </summary>
        Public Property E_CalTotale() As Short
            Get
                Return GetFieldShort(Me(dt760_087.E_CalTotaleColumn), dt760_087.E_CalTotaleColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_087.E_CalTotaleColumn), Value, dt760_087.E_CalTotaleColumn.ColumnName)
            End Set
        End Property
        Public Property E_Totale() As Decimal
            Get
                Return GetFieldDec(Me(dt760_087.E_TotaleColumn), dt760_087.E_TotaleColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_087.E_TotaleColumn), Value, dt760_087.E_TotaleColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_Totale(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_087.E_TotaleColumn), dt760_087.E_TotaleColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Reading CalcTot is unchecked like every other getter; only the setter applies a rule.
        ''' </summary>
        Public Property CalcTot() As Short
            Get
                Return GetFieldShort(Me(dt760_087.CalcTotColumn), dt760_087.CalcTotColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The test is a substring search on the text of Value, not a split on the pipe: 1
                ' gives "1", which occurs in "0|1|2", so it passes; 12 gives "12" and -1 gives
                ' "-1", neither of which occurs, so both fail. Because the text of a Short never
                ' contains a pipe, only 0, 1 and 2 get through.
                If Not ("0|1|2").Contains(Value.ToString) Then
                    ' A rejected value opens a modal message box naming the value and the column,
                    ' and the setter waits until it is dismissed; no exception is raised.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcTot della tabella 760_087", Value.ToString))
                    ' Exit Property skips SetField, so the column keeps its previous value, and a
                    ' caller can only detect the rejection by reading the property back.
                    Exit Property
                End If
                ' Only 0, 1 or 2 reach this write.
                SetField(Me(dt760_087.CalcTotColumn), Value, dt760_087.CalcTotColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' MaxComp, Compenso and Pagato follow the same decimal pattern: the read-write form passes
        ''' False as the flag, and the read-only overload passes the caller's flag.
        ''' </summary>
        Public Property MaxComp() As Decimal
            Get
                Return GetFieldDec(Me(dt760_087.MaxCompColumn), dt760_087.MaxCompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_087.MaxCompColumn), Value, dt760_087.MaxCompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MaxComp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_087.MaxCompColumn), dt760_087.MaxCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Compenso() As Decimal
            Get
                Return GetFieldDec(Me(dt760_087.CompensoColumn), dt760_087.CompensoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_087.CompensoColumn), Value, dt760_087.CompensoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Compenso(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_087.CompensoColumn), dt760_087.CompensoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' String columns read through GetFieldString and have no flag overload; Comp_A through
        ''' Comp_E write whatever string they receive, with no length or content check at this
        ''' level.
        ''' </summary>
        Public Property Comp_A() As String
            Get
                Return GetFieldString(Me(dt760_087.Comp_AColumn), dt760_087.Comp_AColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Each Comp_ setter must name the same column object as its getter; the five
                ' blocks are identical apart from that reference, so a copied block left pointing
                ' at the wrong column would still compile.
                SetField(Me(dt760_087.Comp_AColumn), Value, dt760_087.Comp_AColumn.ColumnName)
            End Set
        End Property
        Public Property Comp_B() As String
            Get
                Return GetFieldString(Me(dt760_087.Comp_BColumn), dt760_087.Comp_BColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_087.Comp_BColumn), Value, dt760_087.Comp_BColumn.ColumnName)
            End Set
        End Property
        Public Property Comp_C() As String
            Get
                Return GetFieldString(Me(dt760_087.Comp_CColumn), dt760_087.Comp_CColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_087.Comp_CColumn), Value, dt760_087.Comp_CColumn.ColumnName)
            End Set
        End Property
        Public Property Comp_D() As String
            Get
                Return GetFieldString(Me(dt760_087.Comp_DColumn), dt760_087.Comp_DColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_087.Comp_DColumn), Value, dt760_087.Comp_DColumn.ColumnName)
            End Set
        End Property
        Public Property Comp_E() As String
            Get
                Return GetFieldString(Me(dt760_087.Comp_EColumn), dt760_087.Comp_EColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_087.Comp_EColumn), Value, dt760_087.Comp_EColumn.ColumnName)
            End Set
        End Property
        Public Property Pagato() As Decimal
            Get
                Return GetFieldDec(Me(dt760_087.PagatoColumn), dt760_087.PagatoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_087.PagatoColumn), Value, dt760_087.PagatoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Pagato(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_087.PagatoColumn), dt760_087.PagatoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' A_IVAFEIAcc, A_IVAFEIIAcc and A_IVIEIAcc differ by only one or two letters, and each
        ''' binds to its own column object, so an edit to one must be checked against the matching
        ''' column reference in the getter, the setter and the overload.
        ''' </summary>
        Public Property A_IVAFEIAcc() As Decimal
            Get
                Return GetFieldDec(Me(dt760_087.A_IVAFEIAccColumn), dt760_087.A_IVAFEIAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_087.A_IVAFEIAccColumn), Value, dt760_087.A_IVAFEIAccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A_IVAFEIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_087.A_IVAFEIAccColumn), dt760_087.A_IVAFEIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property A_IVAFEIIAcc() As Decimal
            Get
                Return GetFieldDec(Me(dt760_087.A_IVAFEIIAccColumn), dt760_087.A_IVAFEIIAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_087.A_IVAFEIIAccColumn), Value, dt760_087.A_IVAFEIIAccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A_IVAFEIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_087.A_IVAFEIIAccColumn), dt760_087.A_IVAFEIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property A_IVIEIAcc() As Decimal
            Get
                Return GetFieldDec(Me(dt760_087.A_IVIEIAccColumn), dt760_087.A_IVIEIAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_087.A_IVIEIAccColumn), Value, dt760_087.A_IVIEIAccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A_IVIEIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                ' As with every decimal overload here, the flag is passed to GetFieldDec
                ' unchanged, so its effect on the returned value is defined entirely by that base
                ' method.
                Return GetFieldDec(Me(dt760_087.A_IVIEIAccColumn), dt760_087.A_IVIEIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
