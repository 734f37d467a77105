Imports System.Data.SqlTypes
Imports Bridator.Framework.Base.Serv_Defbase

Partial Public Class ds760_086
    Inherits DataSetBase

    Partial Public Class _760_086Row
        Inherits DataRowBase

        ''' <summary>
        ''' Short, Integer and String fields have no flag overload. Only Decimal fields can be read
        ''' with the bolNegative option.
        ''' </summary>
        Public Property D_NumModRN() As Short
            Get
                ' The getter reads the raw cell through the row indexer, keyed by the column
                ' object from dt760_086, and passes that column's name beside it. GetFieldShort
                ' therefore gets both the stored value and the column it came from. Every getter
                ' in this class follows this shape, with a helper chosen by the property's type.
                Return GetFieldShort(Me(dt760_086.D_NumModRNColumn), dt760_086.D_NumModRNColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The setter does not assign through the indexer directly. It hands the current
                ' cell value, the new value and the column name to the base SetField. Whatever
                ' SetField does on a write applies here, and this property adds no check of its
                ' own.
                Me.SetField(Me(dt760_086.D_NumModRNColumn), Value, dt760_086.D_NumModRNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This follows the same Short pattern as D_NumModRN: one read/write property with no flag
        ''' overload, and the setter passes any Short through to SetField unchecked.
        ''' </summary>
        Public Property D_NumModStudi() As Short
            Get
                Return GetFieldShort(Me(dt760_086.D_NumModStudiColumn), dt760_086.D_NumModStudiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_086.D_NumModStudiColumn), Value, dt760_086.D_NumModStudiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the first Decimal pair. Only this parameterless property has a setter, so every
        ''' write to the column goes through here; the flag overload can only read.
        ''' </summary>
        Public Property E_TotCompPos() As Decimal
            Get
                ' The fixed False makes this getter return exactly what E_TotCompPos(False)
                ' returns. Callers who need the other reading must use the overload with True.
                Return GetFieldDec(Me(dt760_086.E_TotCompPosColumn), dt760_086.E_TotCompPosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' No sign or range test happens before SetField, so a negative total is handed
                ' over as given.
                Me.SetField(Me(dt760_086.E_TotCompPosColumn), Value, dt760_086.E_TotCompPosColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload passes the flag straight to GetFieldDec. The parameterless
        ''' getter above is the same as calling this with False, and every Decimal field below
        ''' repeats this pair.
        ''' </summary>
        Public ReadOnly Property E_TotCompPos(ByVal bolNegative As Boolean) As Decimal
            Get
                ' In VB, writing row.E_TotCompPos(True) selects this overload by its argument.
                ' Assigning through that form does not compile, because this overload is
                ' read-only.
                Return GetFieldDec(Me(dt760_086.E_TotCompPosColumn), dt760_086.E_TotCompPosColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_Perc() As Decimal
            Get
                ' This is read with the flag fixed to False, like the other parameterless Decimal
                ' getters.
                Return GetFieldDec(Me(dt760_086.E_PercColumn), dt760_086.E_PercColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The setter applies no percentage bounds before calling SetField. For example,
                ' 150 or -5 is passed on unchanged.
                Me.SetField(Me(dt760_086.E_PercColumn), Value, dt760_086.E_PercColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.E_PercColumn), dt760_086.E_PercColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E_Minimo and E_Massimo are separate columns with independent setters.
        ''' </summary>
        Public Property E_Minimo() As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.E_MinimoColumn), dt760_086.E_MinimoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' This setter does not compare the new value with E_Massimo, so nothing here stops
                ' a minimum above the maximum from being passed to SetField.
                Me.SetField(Me(dt760_086.E_MinimoColumn), Value, dt760_086.E_MinimoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_Minimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.E_MinimoColumn), dt760_086.E_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_Massimo() As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.E_MassimoColumn), dt760_086.E_MassimoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Likewise, this setter does not compare the new value with E_Minimo before
                ' handing it to SetField.
                Me.SetField(Me(dt760_086.E_MassimoColumn), Value, dt760_086.E_MassimoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_Massimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.E_MassimoColumn), dt760_086.E_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike CalcTot, this Short setter stores any value without checking it against allowed
        ''' codes.
        ''' </summary>
        Public Property E_CalTotale() As Short
            Get
                ' The getter returns whatever Short is stored and applies no code check on read.
                Return GetFieldShort(Me(dt760_086.E_CalTotaleColumn), dt760_086.E_CalTotaleColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_086.E_CalTotaleColumn), Value, dt760_086.E_CalTotaleColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' E_Totale and E_CalTotale are distinct columns. Nothing in this class recomputes E_Totale
        ''' when E_CalTotale or CalcTot changes.
        ''' </summary>
        Public Property E_Totale() As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.E_TotaleColumn), dt760_086.E_TotaleColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The value is stored as given; no total is derived from the other columns here.
                Me.SetField(Me(dt760_086.E_TotaleColumn), Value, dt760_086.E_TotaleColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_Totale(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.E_TotaleColumn), dt760_086.E_TotaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The 0/1/2 restriction lives only in the setter below.
        ''' </summary>
        Public Property CalcTot() As Short
            Get
                ' The getter does not re-check the 0/1/2 rule. A value put into the column by a
                ' path other than this setter is returned as it stands.
                Return GetFieldShort(Me(dt760_086.CalcTotColumn), dt760_086.CalcTotColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' This is a substring test on the text "0|1|2", not a list lookup. A Short's text
                ' never contains "|", so only 0, 1 and 2 pass. For example 10 gives "10" and -1
                ' gives "-1", and neither is found.
                If Not "0|1|2".Contains(Value.ToString) Then
                    ' A rejected value leaves the column unchanged and raises no exception. The
                    ' only signal is a modal message box, so calling code cannot tell from the
                    ' call that the write was dropped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcTot della tabella 760_086", Value.ToString))
                Else
                    ' This is reached only after the check above, so writes through this property
                    ' store only 0, 1 or 2.
                    Me.SetField(Me(dt760_086.CalcTotColumn), Value, dt760_086.CalcTotColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' MaxComp and Compenso are independent columns in this class.
        ''' </summary>
        Public Property MaxComp() As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.MaxCompColumn), dt760_086.MaxCompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' No comparison with Compenso happens before SetField, so a cap lower than the fee
                ' is not rejected here.
                Me.SetField(Me(dt760_086.MaxCompColumn), Value, dt760_086.MaxCompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MaxComp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.MaxCompColumn), dt760_086.MaxCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Compenso() As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.CompensoColumn), dt760_086.CompensoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The setter does not compare the fee with MaxComp before passing it on.
                Me.SetField(Me(dt760_086.CompensoColumn), Value, dt760_086.CompensoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Compenso(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.CompensoColumn), dt760_086.CompensoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Comp_A through Comp_E share one String pattern: read through GetFieldString, with no
        ''' flag overload.
        ''' </summary>
        Public Property Comp_A() As String
            Get
                Return GetFieldString(Me(dt760_086.Comp_AColumn), dt760_086.Comp_AColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The string goes to SetField without trimming or any length or content check in
                ' this class.
                Me.SetField(Me(dt760_086.Comp_AColumn), Value, dt760_086.Comp_AColumn.ColumnName)
            End Set
        End Property

        Public Property Comp_B() As String
            Get
                Return GetFieldString(Me(dt760_086.Comp_BColumn), dt760_086.Comp_BColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_086.Comp_BColumn), Value, dt760_086.Comp_BColumn.ColumnName)
            End Set
        End Property

        Public Property Comp_C() As String
            Get
                Return GetFieldString(Me(dt760_086.Comp_CColumn), dt760_086.Comp_CColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_086.Comp_CColumn), Value, dt760_086.Comp_CColumn.ColumnName)
            End Set
        End Property

        Public Property Comp_D() As String
            Get
                Return GetFieldString(Me(dt760_086.Comp_DColumn), dt760_086.Comp_DColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_086.Comp_DColumn), Value, dt760_086.Comp_DColumn.ColumnName)
            End Set
        End Property

        Public Property Comp_E() As String
            Get
                Return GetFieldString(Me(dt760_086.Comp_EColumn), dt760_086.Comp_EColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_086.Comp_EColumn), Value, dt760_086.Comp_EColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Pagato follows the Decimal pair: a read/write property plus a read-only flag overload.
        ''' </summary>
        Public Property Pagato() As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.PagatoColumn), dt760_086.PagatoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' This setter does not compare the paid amount with Compenso or E_Totale.
                Me.SetField(Me(dt760_086.PagatoColumn), Value, dt760_086.PagatoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Pagato(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.PagatoColumn), dt760_086.PagatoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is another Decimal pair. Its getter and overload differ only in the flag passed to
        ''' GetFieldDec.
        ''' </summary>
        Public Property A_ImpQuoInvioDicCNM() As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.A_ImpQuoInvioDicCNMColumn), dt760_086.A_ImpQuoInvioDicCNMColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_086.A_ImpQuoInvioDicCNMColumn), Value, dt760_086.A_ImpQuoInvioDicCNMColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A_ImpQuoInvioDicCNM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_086.A_ImpQuoInvioDicCNMColumn), dt760_086.A_ImpQuoInvioDicCNMColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The two String and Integer Sys_ columns have no flag overload, as the note on D_NumModRN
        ''' states.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_086.Sys_NumArcColumn), dt760_086.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_086.Sys_NumArcColumn), Value, dt760_086.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The value is read with GetFieldInt, the only Integer helper used in this class, which
        ''' Sys_NumDic also uses.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_086.Sys_IdentityColumn), dt760_086.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' This setter is public, like every other setter here. Sys_Identity gets no
                ' special handling in this class and can be written like any ordinary column.
                Me.SetField(Me(dt760_086.Sys_IdentityColumn), Value, dt760_086.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_086.Sys_NumDicColumn), dt760_086.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' The value is passed to SetField unchecked, so zero or a negative number is
                ' handed over as given.
                Me.SetField(Me(dt760_086.Sys_NumDicColumn), Value, dt760_086.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
