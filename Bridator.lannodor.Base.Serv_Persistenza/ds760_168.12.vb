' Adds typed accessors to the row class of the ds760_168 dataset, each bound to one column object
' exposed by dt760_168. Getters read the stored value through GetFieldlong or GetFieldShort, and
' setters write through SetField, every call passing the column's name alongside the column
' itself. Most Long columns come in pairs: a read-write property that reads with the flag False,
' and a read-only overload that forwards a caller-chosen bolNegative flag to the same helper. Two
' Short columns, S113ACE and Interpello, test the value against a fixed list before storing it,
' while every other setter stores whatever it receives.
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_168
    Inherits DataSetBase

Partial Public Class _760_168Row
    Inherits DataRowBase
    ''' <summary>
    ''' Only this read form is declared here for GN22ZES_Ires; GetFieldlong receives the caller's
    ''' bolNegative unchanged, so the caller alone decides how the value is read.
    ''' </summary>
    Public Overloads ReadOnly Property GN22ZES_Ires(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt760_168.GN22ZES_IresColumn), dt760_168.GN22ZES_IresColumn.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' Short columns are read through GetFieldShort, which takes no bolNegative flag, so NumSez_V
    ''' has a single read-write property and no flag overload.
    ''' </summary>
    Public Overloads Property NumSez_V() As Short
        Get
            Return GetFieldShort(Me(dt760_168.NumSez_VColumn), dt760_168.NumSez_VColumn.ColumnName)
        End Get
        Set(ByVal value As Short)
            SetField(Me(dt760_168.NumSez_VColumn), value, dt760_168.NumSez_VColumn.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' Parameterless half of the S173c1 pair: its getter is the same call as S173c1(False), so both
    ''' forms return the same number whenever the flag is False.
    ''' </summary>
    Public Overloads Property S173c1() As Long
        Get
            Return GetFieldlong(Me(dt760_168.S173c1Column), dt760_168.S173c1Column.ColumnName, False)
        End Get
        Set(ByVal value As Long)
            SetField(Me(dt760_168.S173c1Column), value, dt760_168.S173c1Column.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' Overload resolution picks this read-only form whenever an argument is supplied, as in
    ''' row.S173c1(True); assigning to the column is possible only through the parameterless form
    ''' above.
    ''' </summary>
    Public Overloads ReadOnly Property S173c1(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt760_168.S173c1Column), dt760_168.S173c1Column.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' Same pair shape as S173c1; the getter hard-codes False for the flag.
    ''' </summary>
    Public Overloads Property S173c2() As Long
        Get
            Return GetFieldlong(Me(dt760_168.S173c2Column), dt760_168.S173c2Column.ColumnName, False)
        End Get
        Set(ByVal value As Long)
            SetField(Me(dt760_168.S173c2Column), value, dt760_168.S173c2Column.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' Forwards bolNegative as given, so S173c2(False) and S173c2 read identically.
    ''' </summary>
    Public Overloads ReadOnly Property S173c2(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt760_168.S173c2Column), dt760_168.S173c2Column.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' Third column of the S173c group, with the same read-write and flag-read pair.
    ''' </summary>
    Public Overloads Property S173c3() As Long
        Get
            Return GetFieldlong(Me(dt760_168.S173c3Column), dt760_168.S173c3Column.ColumnName, False)
        End Get
        Set(ByVal value As Long)
            SetField(Me(dt760_168.S173c3Column), value, dt760_168.S173c3Column.ColumnName)
        End Set
    End Property
    Public Overloads ReadOnly Property S173c3(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt760_168.S173c3Column), dt760_168.S173c3Column.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' The getter returns the stored value with no check; only the setter restricts what may be
    ''' written.
    ''' </summary>
    Public Overloads Property S113ACE() As Short
        Get
            Return GetFieldShort(Me(dt760_168.S113ACEColumn), dt760_168.S113ACEColumn.ColumnName)
        End Get
        Set(ByVal value As Short)
            ' The test is a substring search on the number's text. For 1, "1" occurs in "0|1" and
            ' the value passes; for 2, "2" does not occur and it is rejected; for 10, "10" does
            ' not occur either. Negative numbers carry a minus sign that never appears in the
            ' list, so they fail too.
            If Not "0|1".Contains(value.ToString()) Then
                ' A rejected value is not stored, so the column keeps bridator previous value. No
                ' exception is raised, so the caller cannot tell the assignment failed. MsgBox
                ' opens a modal dialog, so this setter needs an interactive user session.
                MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S113ACE della tabella 760_168", value.ToString))
            Else
                ' Reached only for 0 or 1, the sole Short values whose text is a substring of
                ' "0|1".
                SetField(Me(dt760_168.S113ACEColumn), value, dt760_168.S113ACEColumn.ColumnName)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Same shape as NumSez_V: the setter stores any Short with no list check, unlike S113ACE next
    ''' to it.
    ''' </summary>
    Public Overloads Property S113CalcEcc() As Short
        Get
            Return GetFieldShort(Me(dt760_168.S113CalcEccColumn), dt760_168.S113CalcEccColumn.ColumnName)
        End Get
        Set(ByVal value As Short)
            SetField(Me(dt760_168.S113CalcEccColumn), value, dt760_168.S113CalcEccColumn.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' Read-write half of the S113EcccreIRAP pair; the getter passes False as the flag.
    ''' </summary>
    Public Overloads Property S113EcccreIRAP() As Long
        Get
            Return GetFieldlong(Me(dt760_168.S113EcccreIRAPColumn), dt760_168.S113EcccreIRAPColumn.ColumnName, False)
        End Get
        Set(ByVal value As Long)
            SetField(Me(dt760_168.S113EcccreIRAPColumn), value, dt760_168.S113EcccreIRAPColumn.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' Flag-taking read of the same column; callers needing a different reading from the default
    ''' pass True here.
    ''' </summary>
    Public Overloads ReadOnly Property S113EcccreIRAP(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt760_168.S113EcccreIRAPColumn), dt760_168.S113EcccreIRAPColumn.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' GN17_IresDaCE26, GN17_IresAltri and GN17_Totale are three independent columns; none of these
    ''' setters updates another.
    ''' </summary>
    Public Overloads Property GN17_IresDaCE26() As Long
        Get
            Return GetFieldlong(Me(dt760_168.GN17_IresDaCE26Column), dt760_168.GN17_IresDaCE26Column.ColumnName, False)
        End Get
        Set(ByVal value As Long)
            SetField(Me(dt760_168.GN17_IresDaCE26Column), value, dt760_168.GN17_IresDaCE26Column.ColumnName)
        End Set
    End Property
    Public Overloads ReadOnly Property GN17_IresDaCE26(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt760_168.GN17_IresDaCE26Column), dt760_168.GN17_IresDaCE26Column.ColumnName, bolNegative)
        End Get
    End Property
    Public Overloads Property GN17_IresAltri() As Long
        Get
            Return GetFieldlong(Me(dt760_168.GN17_IresAltriColumn), dt760_168.GN17_IresAltriColumn.ColumnName, False)
        End Get
        Set(ByVal value As Long)
            SetField(Me(dt760_168.GN17_IresAltriColumn), value, dt760_168.GN17_IresAltriColumn.ColumnName)
        End Set
    End Property
    Public Overloads ReadOnly Property GN17_IresAltri(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt760_168.GN17_IresAltriColumn), dt760_168.GN17_IresAltriColumn.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' Setting GN17_IresDaCE26 or GN17_IresAltri does not recompute GN17_Totale, so code that edits
    ''' either part must also assign the total itself.
    ''' </summary>
    Public Overloads Property GN17_Totale() As Long
        Get
            Return GetFieldlong(Me(dt760_168.GN17_TotaleColumn), dt760_168.GN17_TotaleColumn.ColumnName, False)
        End Get
        Set(ByVal value As Long)
            SetField(Me(dt760_168.GN17_TotaleColumn), value, dt760_168.GN17_TotaleColumn.ColumnName)
        End Set
    End Property
    Public Overloads ReadOnly Property GN17_Totale(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt760_168.GN17_TotaleColumn), dt760_168.GN17_TotaleColumn.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' Like S113ACE, the getter is unchecked and only the setter enforces a fixed list, here three
    ''' values instead of two.
    ''' </summary>
    Public Overloads Property Interpello() As Short
        Get
            Return GetFieldShort(Me(dt760_168.InterpelloColumn), dt760_168.InterpelloColumn.ColumnName)
        End Get
        Set(ByVal value As Short)
            ' Accepts 0, 1 or 2. Because this is a substring search, 12 is turned away since "12"
            ' does not occur in "0|1|2", and -1 fails because "-1" does not occur either. A
            ' rejected value is handled exactly as in S113ACE: the message is shown and the column
            ' keeps its value.
            If Not "0|1|2".Contains(value.ToString()) Then
                MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Interpello della tabella 760_168", value.ToString))
            Else
                ' Reached only for 0, 1 or 2.
                SetField(Me(dt760_168.InterpelloColumn), value, dt760_168.InterpelloColumn.ColumnName)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Read-write half of the RipEccedenza pair; the getter always reads with the flag False.
    ''' </summary>
    Public Overloads Property RipEccedenza() As Long
        Get
            Return GetFieldlong(Me(dt760_168.RipEccedenzaColumn), dt760_168.RipEccedenzaColumn.ColumnName, False)
        End Get
        Set(ByVal value As Long)
            SetField(Me(dt760_168.RipEccedenzaColumn), value, dt760_168.RipEccedenzaColumn.ColumnName)
        End Set
    End Property
    Public Overloads ReadOnly Property RipEccedenza(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt760_168.RipEccedenzaColumn), dt760_168.RipEccedenzaColumn.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' GN4_Ricevuta_Ires follows the same pair pattern: a settable property plus a read-only
    ''' overload taking bolNegative.
    ''' </summary>
    Public Overloads Property GN4_Ricevuta_Ires() As Long
        Get
            Return GetFieldlong(Me(dt760_168.GN4_Ricevuta_IresColumn), dt760_168.GN4_Ricevuta_IresColumn.ColumnName, False)
        End Get
        Set(ByVal value As Long)
            SetField(Me(dt760_168.GN4_Ricevuta_IresColumn), value, dt760_168.GN4_Ricevuta_IresColumn.ColumnName)
        End Set
    End Property
    Public Overloads ReadOnly Property GN4_Ricevuta_Ires(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt760_168.GN4_Ricevuta_IresColumn), dt760_168.GN4_Ricevuta_IresColumn.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' The columns ending in _P, from ReddCompl_P down to EccPrecDic_P, each have the usual pair: a
    ''' read-write property reading with False and a read-only overload forwarding the caller's
    ''' flag.
    ''' </summary>
    Public Overloads Property ReddCompl_P() As Long
        Get
            Return GetFieldlong(Me(dt760_168.ReddCompl_PColumn), dt760_168.ReddCompl_PColumn.ColumnName, False)
        End Get
        Set(ByVal value As Long)
            SetField(Me(dt760_168.ReddCompl_PColumn), value, dt760_168.ReddCompl_PColumn.ColumnName)
        End Set
    End Property
    Public Overloads ReadOnly Property ReddCompl_P(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt760_168.ReddCompl_PColumn), dt760_168.ReddCompl_PColumn.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' As with the other _P columns, the setter writes any Long without range or sign checks.
    ''' </summary>
    Public Overloads Property CredImp_P() As Long
        Get
            Return GetFieldlong(Me(dt760_168.CredImp_PColumn), dt760_168.CredImp_PColumn.ColumnName, False)
        End Get
        Set(ByVal value As Long)
            SetField(Me(dt760_168.CredImp_PColumn), value, dt760_168.CredImp_PColumn.ColumnName)
        End Set
    End Property
    Public Overloads ReadOnly Property CredImp_P(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt760_168.CredImp_PColumn), dt760_168.CredImp_PColumn.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' The parameterless getter equals PerdScomp_P(False); only the flag overload can request the
    ''' other reading.
    ''' </summary>
    Public Overloads Property PerdScomp_P() As Long
        Get
            Return GetFieldlong(Me(dt760_168.PerdScomp_PColumn), dt760_168.PerdScomp_PColumn.ColumnName, False)
        End Get
        Set(ByVal value As Long)
            SetField(Me(dt760_168.PerdScomp_PColumn), value, dt760_168.PerdScomp_PColumn.ColumnName)
        End Set
    End Property
    Public Overloads ReadOnly Property PerdScomp_P(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt760_168.PerdScomp_PColumn), dt760_168.PerdScomp_PColumn.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' ACEStartLib_P is stored as given, with no link to the S113ACE selector; setting one leaves
    ''' the other unchanged.
    ''' </summary>
    Public Overloads Property ACEStartLib_P() As Long
        Get
            Return GetFieldlong(Me(dt760_168.ACEStartLib_PColumn), dt760_168.ACEStartLib_PColumn.ColumnName, False)
        End Get
        Set(ByVal value As Long)
            SetField(Me(dt760_168.ACEStartLib_PColumn), value, dt760_168.ACEStartLib_PColumn.ColumnName)
        End Set
    End Property
    Public Overloads ReadOnly Property ACEStartLib_P(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt760_168.ACEStartLib_PColumn), dt760_168.ACEStartLib_PColumn.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' ReddComplNet_P is not derived from ReddCompl_P or PerdScomp_P in this code; it is read and
    ''' written on its own.
    ''' </summary>
    Public Overloads Property ReddComplNet_P() As Long
        Get
            Return GetFieldlong(Me(dt760_168.ReddComplNet_PColumn), dt760_168.ReddComplNet_PColumn.ColumnName, False)
        End Get
        Set(ByVal value As Long)
            SetField(Me(dt760_168.ReddComplNet_PColumn), value, dt760_168.ReddComplNet_PColumn.ColumnName)
        End Set
    End Property
    Public Overloads ReadOnly Property ReddComplNet_P(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt760_168.ReddComplNet_PColumn), dt760_168.ReddComplNet_PColumn.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' Last column of the _P group that still has the flag overload.
    ''' </summary>
    Public Overloads Property EccPrecDic_P() As Long
        Get
            Return GetFieldlong(Me(dt760_168.EccPrecDic_PColumn), dt760_168.EccPrecDic_PColumn.ColumnName, False)
        End Get
        Set(ByVal value As Long)
            SetField(Me(dt760_168.EccPrecDic_PColumn), value, dt760_168.EccPrecDic_PColumn.ColumnName)
        End Set
    End Property
    Public Overloads ReadOnly Property EccPrecDic_P(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt760_168.EccPrecDic_PColumn), dt760_168.EccPrecDic_PColumn.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' Unlike the other Long columns of this row, EccCompF24_P has no bolNegative overload, so this
    ''' file reads it only with the flag False.
    ''' </summary>
    Public Overloads Property EccCompF24_P() As Long
        Get
            Return GetFieldlong(Me(dt760_168.EccCompF24_PColumn), dt760_168.EccCompF24_PColumn.ColumnName, False)
        End Get
        Set(ByVal value As Long)
            SetField(Me(dt760_168.EccCompF24_PColumn), value, dt760_168.EccCompF24_PColumn.ColumnName)
        End Set
    End Property
End Class
End Class
