' Gives typed access to the cells of the 760_027 table through the nested row class of the
' ds760_027 data set, which builds on the framework's DataSetBase and DataRowBase. Every property
' reads its cell through the base helpers GetFieldlong, GetFieldString or GetFieldShort, passing
' the cell value from the row indexer and the column name. Every property writes through SetField
' with the value and the column name. Column objects come from dt760_027, so that table reference
' must be set before any property is used. Five Short code columns check the incoming value
' against a fixed list of codes before they write.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data

Partial Public Class ds760_027

    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "760_027 Row"
    Partial Public Class _760_027Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Each Long column is exposed twice. This read-write property's getter always passes False
        ''' as the last argument of GetFieldlong. A read-only overload that takes bolNegative passes
        ''' the caller's flag instead. Both overloads read the same cell.
        ''' </summary>
        Public Property Q62Detraz_Ires() As Long
            Get
                ' The cell is fetched with Me(column), the DataRow indexer, and the column name is
                ' handed over separately to the helper.
                Return Me.GetFieldlong(Me(dt760_027.Q62Detraz_IresColumn), dt760_027.Q62Detraz_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The value goes straight to SetField with no range or sign check, so any Long is
                ' accepted here.
                Me.SetField(Me(dt760_027.Q62Detraz_IresColumn), value, dt760_027.Q62Detraz_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is read-only because the setter belongs to the parameterless overload.
        ''' Callers pick this one by supplying the Boolean argument, which is passed to GetFieldlong
        ''' unchanged.
        ''' </summary>
        Public ReadOnly Property Q62Detraz_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62Detraz_IresColumn), dt760_027.Q62Detraz_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q62ImpNetta_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62ImpNetta_IresColumn), dt760_027.Q62ImpNetta_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_027.Q62ImpNetta_IresColumn), value, dt760_027.Q62ImpNetta_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62ImpNetta_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62ImpNetta_IresColumn), dt760_027.Q62ImpNetta_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same two-overload layout. When copying a pair for a new column, the column reference has
        ''' to be changed in three places: the getter, the setter and the overload's getter.
        ''' </summary>
        Public Property Q62CredImpRit_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62CredImpRit_IresColumn), dt760_027.Q62CredImpRit_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_027.Q62CredImpRit_IresColumn), value, dt760_027.Q62CredImpRit_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62CredImpRit_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62CredImpRit_IresColumn), dt760_027.Q62CredImpRit_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The read-write property and its bolNegative overload both bind to the Q62AlloggiSoc_Ires
        ''' column, so they always return the same stored value and differ only in the flag passed.
        ''' </summary>
        Public Property Q62AlloggiSoc_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62AlloggiSoc_IresColumn), dt760_027.Q62AlloggiSoc_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_027.Q62AlloggiSoc_IresColumn), value, dt760_027.Q62AlloggiSoc_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62AlloggiSoc_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62AlloggiSoc_IresColumn), dt760_027.Q62AlloggiSoc_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q62AltriCre_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62AltriCre_IresColumn), dt760_027.Q62AltriCre_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_027.Q62AltriCre_IresColumn), value, dt760_027.Q62AltriCre_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62AltriCre_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62AltriCre_IresColumn), dt760_027.Q62AltriCre_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q62ImpAcc_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62ImpAcc_IresColumn), dt760_027.Q62ImpAcc_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_027.Q62ImpAcc_IresColumn), value, dt760_027.Q62ImpAcc_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62ImpAcc_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62ImpAcc_IresColumn), dt760_027.Q62ImpAcc_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The three PN1 properties follow the same Long pattern. Their setters write without
        ''' checks, like the Q62 group above.
        ''' </summary>
        Public Property PN1_E_daRA_Dom() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.PN1_E_daRA_DomColumn), dt760_027.PN1_E_daRA_DomColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_027.PN1_E_daRA_DomColumn), value, dt760_027.PN1_E_daRA_DomColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN1_E_daRA_Dom(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.PN1_E_daRA_DomColumn), dt760_027.PN1_E_daRA_DomColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PN1_E_daRA_Agr() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.PN1_E_daRA_AgrColumn), dt760_027.PN1_E_daRA_AgrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_027.PN1_E_daRA_AgrColumn), value, dt760_027.PN1_E_daRA_AgrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN1_E_daRA_Agr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.PN1_E_daRA_AgrColumn), dt760_027.PN1_E_daRA_AgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PN1_E_daRB() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.PN1_E_daRBColumn), dt760_027.PN1_E_daRBColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_027.PN1_E_daRBColumn), value, dt760_027.PN1_E_daRBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN1_E_daRB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.PN1_E_daRBColumn), dt760_027.PN1_E_daRBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q80c1 and Q80c2 are separate columns, each with its own pair of overloads. Neither
        ''' depends on the other.
        ''' </summary>
        Public Property Q80c1() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q80c1Column), dt760_027.Q80c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_027.Q80c1Column), value, dt760_027.Q80c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q80c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q80c1Column), dt760_027.Q80c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q80c2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q80c2Column), dt760_027.Q80c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_027.Q80c2Column), value, dt760_027.Q80c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q80c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q80c2Column), dt760_027.Q80c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String columns use GetFieldString, which takes no negative flag, so they have a single
        ''' read-write property with no overload. The setter stores the string as given, with no
        ''' length or content check.
        ''' </summary>
        Public Property ForzaDati() As String
            Get
                Return Me.GetFieldString(Me(dt760_027.ForzaDatiColumn), dt760_027.ForzaDatiColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_027.ForzaDatiColumn), value, dt760_027.ForzaDatiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This Short is read through GetFieldShort and written with no check of its value, unlike
        ''' the code columns below.
        ''' </summary>
        Public Property Provenienza() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_027.ProvenienzaColumn), dt760_027.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dt760_027.ProvenienzaColumn), value, dt760_027.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same single-property string pattern as ForzaDati, bound to its own column.
        ''' </summary>
        Public Property ForzaQuadroSocNoOp() As String
            Get
                Return Me.GetFieldString(Me(dt760_027.ForzaQuadroSocNoOpColumn), dt760_027.ForzaQuadroSocNoOpColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_027.ForzaQuadroSocNoOpColumn), value, dt760_027.ForzaQuadroSocNoOpColumn.ColumnName)
            End Set
        End Property

        Public Property S_Impegno() As String
            Get
                Return Me.GetFieldString(Me(dt760_027.S_ImpegnoColumn), dt760_027.S_ImpegnoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_027.S_ImpegnoColumn), value, dt760_027.S_ImpegnoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Plain string column. Neither the getter nor the setter transforms the value.
        ''' </summary>
        Public Property S_SogNoObb() As String
            Get
                Return Me.GetFieldString(Me(dt760_027.S_SogNoObbColumn), dt760_027.S_SogNoObbColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_027.S_SogNoObbColumn), value, dt760_027.S_SogNoObbColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter does no validation of its own and returns whatever the cell holds. The
        ''' allowed-code check runs only when assigning through this setter.
        ''' </summary>
        Public Property S_CausaEscl() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_027.S_CausaEsclColumn), dt760_027.S_CausaEsclColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The literal is split on the pipe character, and the value's text must equal one
                ' whole element. So 11 passes, while 1 is refused even though "1" occurs inside
                ' "11". Likewise 3 finds no matching element and is refused.
                If Not "0|2|6|7|8|9|11".Split("|"c).Contains(value.ToString) Then
                    ' When a code is not allowed, a message box is shown and nothing is written.
                    ' The column keeps bridator earlier value, and the caller gets no exception or
                    ' return value telling it the assignment was dropped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S_CausaEscl della tabella 760_027", value.ToString))
                Else
                    ' This line runs only for an allowed code. It is the setter's single write to
                    ' the row.
                    Me.SetField(Me(dt760_027.S_CausaEsclColumn), value, dt760_027.S_CausaEsclColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Allowed codes for this column are 0, 2 through 9, and 99. The getter returns the stored
        ''' Short with no check.
        ''' </summary>
        Public Property S_CausaDisap() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_027.S_CausaDisapColumn), dt760_027.S_CausaDisapColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Unlike S_CausaEscl, this test asks whether the value's text occurs anywhere
                ' inside the literal, not whether it equals an element. With the present list the
                ' result is the same. For example, 1 gives "1", which does not occur, so the
                ' message box appears, while 99 occurs and is written. Adding a code such as 12 to
                ' this literal would also let 1 through as a substring.
                If Not "0|2|3|4|5|6|7|8|9|99".Contains(value.ToString) Then
                    ' MsgBox is modal, so each refused assignment waits for the user to close the
                    ' dialog before the setter returns.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S_CausaDisap della tabella 760_027", value.ToString))
                Else
                    Me.SetField(Me(dt760_027.S_CausaDisapColumn), value, dt760_027.S_CausaDisapColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The getter does no validation. A value outside 0 to 3 can only be refused when it is
        ''' assigned through this setter.
        ''' </summary>
        Public Property S_ImpRedd() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_027.S_ImpReddColumn), dt760_027.S_ImpReddColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' S_ImpRedd, S_Irap and S_IVA share the codes 0 to 3, but each setter has bridator own
                ' copy of the literal. Changing one list leaves the other two as they are.
                If Not "0|1|2|3".Contains(value.ToString) Then
                    ' The message text names the column and table, so the user can tell which of
                    ' the code columns refused the value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S_ImpRedd della tabella 760_027", value.ToString))
                Else
                    Me.SetField(Me(dt760_027.S_ImpReddColumn), value, dt760_027.S_ImpReddColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property S_Irap() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_027.S_IrapColumn), dt760_027.S_IrapColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The substring test on "0|1|2|3" admits exactly 0, 1, 2 and 3. For example, 4 is
                ' refused, and so is -1, because "-1" does not occur in the literal.
                If Not "0|1|2|3".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S_Irap della tabella 760_027", value.ToString))
                Else
                    Me.SetField(Me(dt760_027.S_IrapColumn), value, dt760_027.S_IrapColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property S_IVA() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_027.S_IVAColumn), dt760_027.S_IVAColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Traced example: assigning 10 gives "10", which is not inside "0|1|2|3". The
                ' message box is shown and the S_IVA cell stays unchanged.
                If Not "0|1|2|3".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S_IVA della tabella 760_027", value.ToString))
                Else
                    ' Written only after the check passes. As with the other code columns,
                    ' SetField receives the Short unchanged.
                    Me.SetField(Me(dt760_027.S_IVAColumn), value, dt760_027.S_IVAColumn.ColumnName)
                End If
            End Set
        End Property

    End Class
#End Region

End Class
