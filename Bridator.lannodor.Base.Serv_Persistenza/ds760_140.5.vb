' Typed accessors for the rows of table 760_140 in the ds760_140 dataset, written as partial
' classes so other parts can extend them. Each property maps to one column: getters fetch the raw
' cell through Item using the column object exposed by dt760_140, then pass it with that column's
' name to a base-class helper (GetFieldString, GetFieldShort or GetFieldlong) that returns the
' typed value. Setters hand the cell, the new value and the name to SetField. Every Long column
' also has a read-only overload taking a Boolean that is forwarded to GetFieldlong. Calc_PN is the
' only property that filters what it writes.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_140
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "Riga tabella 140"

    Partial Public Class _760_140Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "Colonne"

        '*** Colonna: ChiavePadre, Tipo: string
        Public Property ChiavePadre() As String
            Get
                ' The cell is looked up by column object, and the same column's ColumnName is
                ' passed too, so the helper receives both the raw value and the name; conversion
                ' from the stored cell to String happens inside GetFieldString.
                Return GetFieldString(Me.Item(Me.dt760_140.ChiavePadreColumn), Me.dt760_140.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Writes go through SetField rather than a direct Item assignment, so whatever the
                ' base class does on write applies alike to every column of this row.
                SetField(Me.Item(Me.dt760_140.ChiavePadreColumn), value, Me.dt760_140.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        '*** Colonna: ChiaveCustom, Tipo: string
        Public Property ChiaveCustom() As String
            Get
                ' Same pattern as ChiavePadre: ChiaveCustomColumn supplies both the cell lookup
                ' and the name, so both arguments refer to one column.
                Return GetFieldString(Me.Item(Me.dt760_140.ChiaveCustomColumn), Me.dt760_140.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Unlike Calc_PN, any String is passed on without a check.
                SetField(Me.Item(Me.dt760_140.ChiaveCustomColumn), value, Me.dt760_140.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        '*** Colonna: Calc_PN, Tipo: short
        '*** Colonna: Calc_PN Tipo: short. Colonna con combo. 
        Public Property Calc_PN() As Short 'Calc_PN
            Get
                ' GetFieldShort returns whatever code is stored. The setter below limits writes
                ' made through it to 0, 1 or 2, but this getter does no check of its own.
                Return GetFieldShort(Me.Item(Me.dt760_140.Calc_PNColumn), Me.dt760_140.Calc_PNColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The test is a substring search on the text of value. A Short's text is only
                ' digits with an optional leading minus, so the only substrings of "0|1|2" it can
                ' match are "0", "1" and "2". For example, 1 gives "1" and is accepted, while 12
                ' gives "12" and -1 gives "-1", neither of which occurs, so both are refused.
                If "0|1|2".Contains(value.ToString) = False Then
                    ' A rejected value is not stored and no exception is raised. The column
                    ' keeps bridator previous content, and the caller learns of the refusal only
                    ' through this modal message box, which must be dismissed before the
                    ' setter returns.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_PN della tabella 760_140", value.ToString))
                Else
                    ' Only the accepted branch reaches SetField, so the cell changes only for 0, 1
                    ' or 2.
                    SetField(Me.Item(Me.dt760_140.Calc_PNColumn), value, Me.dt760_140.Calc_PNColumn.ColumnName)
                End If
            End Set
        End Property

        '*** Colonna: PN1DivMan, Tipo: long
        Public Property PN1DivMan() As Long
            Get
                ' Passes False as the flag to GetFieldlong, so this parameterless form returns
                ' exactly what PN1DivMan(False) returns.
                Return GetFieldlong(Me.Item(Me.dt760_140.PN1DivManColumn), Me.dt760_140.PN1DivManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Any Long is accepted here; there is no range check like the one on Calc_PN.
                SetField(Me.Item(Me.dt760_140.PN1DivManColumn), value, Me.dt760_140.PN1DivManColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic chooses this overload when an argument is supplied. Because it has no
        ''' setter, it can only read, and assignments must use the parameterless PN1DivMan.
        ''' </summary>
        Public ReadOnly Property PN1DivMan(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag goes straight to GetFieldlong; that is the only difference
                ' from the parameterless getter, and both read the same cell.
                Return GetFieldlong(Me.Item(Me.dt760_140.PN1DivManColumn), Me.dt760_140.PN1DivManColumn.ColumnName, bolNegative)
            End Get
        End Property

        '*** Colonna: PN1Div, Tipo: long
        Public Property PN1Div() As Long
            Get
                ' PN1Div uses the same two-getter scheme as PN1DivMan, and this getter fixes the
                ' flag at False.
                Return GetFieldlong(Me.Item(Me.dt760_140.PN1DivColumn), Me.dt760_140.PN1DivColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_140.PN1DivColumn), value, Me.dt760_140.PN1DivColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Boolean changes only how GetFieldlong reads the value, never which column is read.
        ''' </summary>
        Public ReadOnly Property PN1Div(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_140.PN1DivColumn), Me.dt760_140.PN1DivColumn.ColumnName, bolNegative)
            End Get
        End Property

        '*** Colonna: PN1LeggeMan, Tipo: long
        Public Property PN1LeggeMan() As Long
            Get
                ' Both arguments name PN1LeggeColumn. When copying this pattern for a new column,
                ' change both together, or the helper will receive a cell and a name from
                ' different columns.
                Return GetFieldlong(Me.Item(Me.dt760_140.PN1LeggeManColumn), Me.dt760_140.PN1LeggeManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_140.PN1LeggeManColumn), value, Me.dt760_140.PN1LeggeManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN1LeggeMan(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_140.PN1LeggeManColumn), Me.dt760_140.PN1LeggeManColumn.ColumnName, bolNegative)
            End Get
        End Property

        '*** Colonna: PN1Legge, Tipo: long
        Public Property PN1Legge() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_140.PN1LeggeColumn), Me.dt760_140.PN1LeggeColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_140.PN1LeggeColumn), value, Me.dt760_140.PN1LeggeColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag-taking overload for PN1Legge; called with False it matches the property above.
        ''' </summary>
        Public ReadOnly Property PN1Legge(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_140.PN1LeggeColumn), Me.dt760_140.PN1LeggeColumn.ColumnName, bolNegative)
            End Get
        End Property

        '*** Colonna: PN1Lib, Tipo: long
        Public Property PN1Lib() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_140.PN1LibColumn), Me.dt760_140.PN1LibColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField receives the Long as given, and any conversion to the column's stored
                ' type is left to SetField and the underlying DataColumn.
                SetField(Me.Item(Me.dt760_140.PN1LibColumn), value, Me.dt760_140.PN1LibColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN1Lib(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_140.PN1LibColumn), Me.dt760_140.PN1LibColumn.ColumnName, bolNegative)
            End Get
        End Property

        '*** Colonna: PN1, Tipo: long
        Public Property PN1() As Long
            Get
                ' PN1 is read with the flag fixed at False, the same as every other parameterless
                ' Long getter in this row.
                Return GetFieldlong(Me.Item(Me.dt760_140.PN1Column), Me.dt760_140.PN1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_140.PN1Column), value, Me.dt760_140.PN1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only counterpart of PN1 for callers that need to choose the flag passed to
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property PN1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_140.PN1Column), Me.dt760_140.PN1Column.ColumnName, bolNegative)
            End Get
        End Property

        '*** Colonna: PN2, Tipo: long
        Public Property PN2() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_140.PN2Column), Me.dt760_140.PN2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Like the other Long setters, this one writes whatever the caller supplies, with
                ' no filtering.
                SetField(Me.Item(Me.dt760_140.PN2Column), value, Me.dt760_140.PN2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' PN2 follows the same overload pair, so PN2 and PN2(False) yield the same value.
        ''' </summary>
        Public ReadOnly Property PN2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_140.PN2Column), Me.dt760_140.PN2Column.ColumnName, bolNegative)
            End Get
        End Property

        '*** Colonna: PN3, Tipo: long
        Public Property PN3() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_140.PN3Column), Me.dt760_140.PN3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_140.PN3Column), value, Me.dt760_140.PN3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_140.PN3Column), Me.dt760_140.PN3Column.ColumnName, bolNegative)
            End Get
        End Property

        '*** Colonna: PN4, Tipo: long
        Public Property PN4() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_140.PN4Column), Me.dt760_140.PN4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_140.PN4Column), value, Me.dt760_140.PN4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' PN4 overload: the flag is the only input besides the row itself, so repeated reads with
        ''' the same flag and unchanged data return the same Long.
        ''' </summary>
        Public ReadOnly Property PN4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_140.PN4Column), Me.dt760_140.PN4Column.ColumnName, bolNegative)
            End Get
        End Property

        '*** Colonna: PN5_AltriCre, Tipo: long
        Public Property PN5_AltriCre() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_140.PN5_AltriCreColumn), Me.dt760_140.PN5_AltriCreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_140.PN5_AltriCreColumn), value, Me.dt760_140.PN5_AltriCreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' PN5_AltriCre keeps the two-getter pattern; only the column object differs from PN5
        ''' below.
        ''' </summary>
        Public ReadOnly Property PN5_AltriCre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_140.PN5_AltriCreColumn), Me.dt760_140.PN5_AltriCreColumn.ColumnName, bolNegative)
            End Get
        End Property

        '*** Colonna: PN5, Tipo: long
        Public Property PN5() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_140.PN5Column), Me.dt760_140.PN5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_140.PN5Column), value, Me.dt760_140.PN5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_140.PN5Column), Me.dt760_140.PN5Column.ColumnName, bolNegative)
            End Get
        End Property

        '*** Colonna: PN6TotAltri, Tipo: long
        Public Property PN6TotAltri() As Long
            Get
                ' PN6TotAltri is read with the flag at False; use the overload when another flag
                ' value is needed.
                Return GetFieldlong(Me.Item(Me.dt760_140.PN6TotAltriColumn), Me.dt760_140.PN6TotAltriColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_140.PN6TotAltriColumn), value, Me.dt760_140.PN6TotAltriColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN6TotAltri(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_140.PN6TotAltriColumn), Me.dt760_140.PN6TotAltriColumn.ColumnName, bolNegative)
            End Get
        End Property

        '*** Colonna: PN6QuoAltri, Tipo: long
        Public Property PN6QuoAltri() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_140.PN6QuoAltriColumn), Me.dt760_140.PN6QuoAltriColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_140.PN6QuoAltriColumn), value, Me.dt760_140.PN6QuoAltriColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only flag overload for PN6QuoAltri, which shares its cell with the parameterless
        ''' property above.
        ''' </summary>
        Public ReadOnly Property PN6QuoAltri(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_140.PN6QuoAltriColumn), Me.dt760_140.PN6QuoAltriColumn.ColumnName, bolNegative)
            End Get
        End Property

        '*** Colonna: PN6AltreImp, Tipo: long
        Public Property PN6AltreImp() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_140.PN6AltreImpColumn), Me.dt760_140.PN6AltreImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_140.PN6AltreImpColumn), value, Me.dt760_140.PN6AltreImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN6AltreImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_140.PN6AltreImpColumn), Me.dt760_140.PN6AltreImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        '*** Colonna: PN6QuoAltreImp, Tipo: long
        Public Property PN6QuoAltreImp() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_140.PN6QuoAltreImpColumn), Me.dt760_140.PN6QuoAltreImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_140.PN6QuoAltreImpColumn), value, Me.dt760_140.PN6QuoAltreImpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' PN6QuoAltreImp overload; writes still go only through the parameterless setter.
        ''' </summary>
        Public ReadOnly Property PN6QuoAltreImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_140.PN6QuoAltreImpColumn), Me.dt760_140.PN6QuoAltreImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        '*** Colonna: PN6c1, Tipo: long

        Public Property PN6c1() As Long
            Get
                ' PN6c1 uses the same column-object lookup as the rest, so its value comes from
                ' PN6c1Column alone.
                Return GetFieldlong(Me.Item(Me.dt760_140.PN6c1Column), Me.dt760_140.PN6c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_140.PN6c1Column), value, Me.dt760_140.PN6c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN6c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_140.PN6c1Column), Me.dt760_140.PN6c1Column.ColumnName, bolNegative)
            End Get
        End Property

        '*** Colonna: PN6c2, Tipo: long

        Public Property PN6c2() As Long
            Get
                ' PN6c2 getter with the flag fixed at False, matching PN6c2(False).
                Return GetFieldlong(Me.Item(Me.dt760_140.PN6c2Column), Me.dt760_140.PN6c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_140.PN6c2Column), value, Me.dt760_140.PN6c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last flag overload of the row; like every such overload here it has only a getter.
        ''' </summary>
        Public ReadOnly Property PN6c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_140.PN6c2Column), Me.dt760_140.PN6c2Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

    End Class

#End Region

End Class
