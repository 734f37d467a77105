Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_093
    Inherits DataSetBase


#Region " Classe _760_093Row "

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_093Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        '''<summary>
        '''Variabile della colonna (U110c6)<br></br>
        '''Testo della colonna: Codice cod_oright<br></br>
        '''Nome  colonna     : U110c6<br></br>
        '''DefaultValue      : 0<br></br>
        '''</summary>
        Public ReadOnly Property U110c6(ByVal bolNegative As Boolean) As Long
            Get
                ' Only the overload with bolNegative is declared for this column here, and it has
                ' no setter. Reading it always needs an explicit choice about negative values.
                Return GetFieldlong(Me(dt760_093.U110c6Column), dt760_093.U110c6Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Variabile della colonna (U110c7)<br></br>
        '''Testo della colonna: Cod.prv.occupaz.<br></br>
        '''Nome  colonna     : U110c7<br></br>
        '''DefaultValue      : 0<br></br>
        '''</summary>
        Public Property U110c7() As Long
            Get
                ' The parameterless getter always passes False, so it returns the same as
                ' U110c7(False). The same holds for every other Long column in this class.
                Return GetFieldlong(Me(dt760_093.U110c7Column), dt760_093.U110c7Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Long setters check neither range nor sign. Any value, including a negative one,
                ' is handed to SetField together with the column name.
                SetField(Me(dt760_093.U110c7Column), value, dt760_093.U110c7Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload lets the caller decide whether a negative stored value is allowed. The
        ''' parameterless property always uses False.
        ''' </summary>
        Public ReadOnly Property U110c7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U110c7Column), dt760_093.U110c7Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Variabile della colonna (U110c8)<br></br>
        '''Testo della colonna: Ind.Norm/Par<br></br>
        '''Nome  colonna     : U110c8<br></br>
        '''DefaultValue      : 0<br></br>
        '''Valori validi della colonna: (0), (1), (2), (3), <br></br>
        '''</summary>
        Public Property U110c8() As Short
            Get
                ' The Short getter takes no bolNegative flag, unlike the Long columns.
                Return GetFieldShort(Me(dt760_093.U110c8Column), dt760_093.U110c8Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Short.ToString yields only digits and an optional minus sign, so only 0, 1, 2
                ' and 3 match an entry of the list. For example, 4, 12 and -1 are all refused.
                If (Not "0|1|2|3".Contains(value.ToString)) Then
                    ' A refused value shows a message box and the setter returns normally without
                    ' writing, so the column keeps bridator previous value. Callers get no exception
                    ' and can only detect the refusal by reading the value back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna U110c8 della tabella 760_093", value.ToString))
                Else
                    SetField(Me(dt760_093.U110c8Column), value, dt760_093.U110c8Column.ColumnName)
                End If
            End Set
        End Property

        '''<summary>
        '''Variabile della colonna (U110c9)<br></br>
        '''Testo della colonna: Sottoclassifica attività<br></br>
        '''Nome  colonna     : U110c9<br></br>
        '''<br></br>
        '''Valori validi della colonna: (" "), (A), (B), (C), (D), (E), (F), (G), (H), (I), (J), (K), (L), (M), <br></br>
        '''</summary>
        Public Property U110c9() As String
            Get
                ' The stored string is returned through GetFieldString with no check against the
                ' list of valid values. A value written by other means is therefore read back as
                ' it is.
                Return GetFieldString(Me(dt760_093.U110c9Column), dt760_093.U110c9Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The first entry of the list is a single space, so a blank sub-class is accepted
                ' alongside the letters A to M.
                If value IsNot Nothing AndAlso (Not " |A|B|C|D|E|F|G|H|I|J|K|L|M".Split("|"c).Contains(value.ToString)) Then
                    ' As with U110c8, the refusal only shows a message and leaves the stored value
                    ' unchanged.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna U110c9 della tabella 760_093", value.ToString))
                Else
                    SetField(Me(dt760_093.U110c9Column), value, dt760_093.U110c9Column.ColumnName)
                End If
            End Set
        End Property

        '''<summary>
        '''Variabile della colonna (U130c1)<br></br>
        '''Testo della colonna: Mensilita' stipendiali<br></br>
        '''Nome  colonna     : U130c1<br></br>
        '''DefaultValue      : 0<br></br>
        '''</summary>
        Public Property U130c1() As Long
            Get
                ' Like every Long column below, this read passes the column name along with the
                ' value, so GetFieldlong can refer to the column by name.
                Return GetFieldlong(Me(dt760_093.U130c1Column), dt760_093.U130c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_093.U130c1Column), value, dt760_093.U130c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same value as U130c1, read with the caller's choice of bolNegative in place of the fixed
        ''' False.
        ''' </summary>
        Public ReadOnly Property U130c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U130c1Column), dt760_093.U130c1Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Variabile della colonna (U130c2)<br></br>
        '''Testo della colonna: Monte retributivo<br></br>
        '''Nome  colonna     : U130c2<br></br>
        '''DefaultValue      : 0<br></br>
        '''</summary>
        Public Property U130c2() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U130c2Column), dt760_093.U130c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_093.U130c2Column), value, dt760_093.U130c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U130c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U130c2Column), dt760_093.U130c2Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Variabile della colonna (U130c3)<br></br>
        '''Testo della colonna: Oneri agricoli<br></br>
        '''Nome  colonna     : U130c3<br></br>
        '''DefaultValue      : 0<br></br>
        '''</summary>
        Public Property U130c3() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U130c3Column), dt760_093.U130c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_093.U130c3Column), value, dt760_093.U130c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U130c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U130c3Column), dt760_093.U130c3Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Variabile della colonna (U130c4)<br></br>
        '''Testo della colonna: Acconti<br></br>
        '''Nome  colonna     : U130c4<br></br>
        '''DefaultValue      : 0<br></br>
        '''</summary>
        Public Property U130c4() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U130c4Column), dt760_093.U130c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_093.U130c4Column), value, dt760_093.U130c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U130c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U130c4Column), dt760_093.U130c4Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Variabile della colonna (U130c4A)<br></br>
        '''Testo della colonna: Versamenti maggiorati<br></br>
        '''Nome  colonna     : U130c4A<br></br>
        '''DefaultValue      : 0<br></br>
        '''</summary>
        Public Property U130c4A() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U130c4AColumn), dt760_093.U130c4AColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' U130c4A, U130c4B and U130c4C are written independently of U130c4. No setter here
                ' derives one from another or checks them against each other.
                SetField(Me(dt760_093.U130c4AColumn), value, dt760_093.U130c4AColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U130c4A(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U130c4AColumn), dt760_093.U130c4AColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Variabile della colonna (U130c4B)<br></br>
        '''Testo della colonna: Maggiorazioni trimestrali<br></br>
        '''Nome  colonna     : U130c4B<br></br>
        '''DefaultValue      : 0<br></br>
        '''</summary>
        Public Property U130c4B() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U130c4BColumn), dt760_093.U130c4BColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_093.U130c4BColumn), value, dt760_093.U130c4BColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U130c4B(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U130c4BColumn), dt760_093.U130c4BColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Variabile della colonna (U130c4C)<br></br>
        '''Testo della colonna: Versamenti agevolati<br></br>
        '''Nome  colonna     : U130c4C<br></br>
        '''DefaultValue      : 0<br></br>
        '''</summary>
        Public Property U130c4C() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U130c4CColumn), dt760_093.U130c4CColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_093.U130c4CColumn), value, dt760_093.U130c4CColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U130c4C(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U130c4CColumn), dt760_093.U130c4CColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Variabile della colonna (U130c5)<br></br>
        '''Testo della colonna: Oneri da Recupero sgravi<br></br>
        '''Nome  colonna     : U130c5<br></br>
        '''DefaultValue      : 0<br></br>
        '''</summary>
        Public Property U130c5() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U130c5Column), dt760_093.U130c5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_093.U130c5Column), value, dt760_093.U130c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U130c5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U130c5Column), dt760_093.U130c5Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Variabile della colonna (U130c6)<br></br>
        '''Testo della colonna: Sottoclassifica attività<br></br>
        '''Nome  colonna     : U130c6<br></br>
        '''<br></br>
        '''</summary>
        Public Property U130c6() As String
            Get
                Return GetFieldString(Me(dt760_093.U130c6Column), dt760_093.U130c6Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' This column shares bridator label with U110c9, but this setter checks no list of
                ' valid values. Any string is passed straight to SetField.
                SetField(Me(dt760_093.U130c6Column), value, dt760_093.U130c6Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Variabile della colonna (U140c1)<br></br>
        '''Testo della colonna: Contribuenti<br></br>
        '''Nome  colonna     : U140c1<br></br>
        '''DefaultValue      : 0<br></br>
        '''</summary>
        Public Property U140c1() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U140c1Column), dt760_093.U140c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' U140c1 to U140c5 follow the same pattern: a read/write property that reads with
                ' bolNegative False, plus a read-only overload taking bolNegative.
                SetField(Me(dt760_093.U140c1Column), value, dt760_093.U140c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U140c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U140c1Column), dt760_093.U140c1Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Variabile della colonna (U140c2)<br></br>
        '''Testo della colonna: Imposta<br></br>
        '''Nome  colonna     : U140c2<br></br>
        '''DefaultValue      : 0<br></br>
        '''</summary>
        Public Property U140c2() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U140c2Column), dt760_093.U140c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_093.U140c2Column), value, dt760_093.U140c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U140c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U140c2Column), dt760_093.U140c2Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Variabile della colonna (U140c3)<br></br>
        '''Testo della colonna: Saldo a credito<br></br>
        '''Nome  colonna     : U140c3<br></br>
        '''DefaultValue      : 0<br></br>
        '''</summary>
        Public Property U140c3() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U140c3Column), dt760_093.U140c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Saldo a credito and saldo a debito are stored in separate columns. Neither
                ' setter clears or checks the other.
                SetField(Me(dt760_093.U140c3Column), value, dt760_093.U140c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U140c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U140c3Column), dt760_093.U140c3Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Variabile della colonna (U140c4)<br></br>
        '''Testo della colonna: Saldo a debito<br></br>
        '''Nome  colonna     : U140c4<br></br>
        '''DefaultValue      : 0<br></br>
        '''</summary>
        Public Property U140c4() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U140c4Column), dt760_093.U140c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_093.U140c4Column), value, dt760_093.U140c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U140c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U140c4Column), dt760_093.U140c4Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Variabile della colonna (U140c4A)<br></br>
        '''Testo della colonna: Saldo a debito gratuito<br></br>
        '''Nome  colonna     : U140c4A<br></br>
        '''DefaultValue      : 0<br></br>
        '''</summary>
        Public Property U140c4A() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U140c4AColumn), dt760_093.U140c4AColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_093.U140c4AColumn), value, dt760_093.U140c4AColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U140c4A(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U140c4AColumn), dt760_093.U140c4AColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Variabile della colonna (U140c4B)<br></br>
        '''Testo della colonna: Credito imposta 2013<br></br>
        '''Nome  colonna     : U140c4B<br></br>
        '''DefaultValue      : 0<br></br>
        '''</summary>
        Public Property U140c4B() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U140c4BColumn), dt760_093.U140c4BColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_093.U140c4BColumn), value, dt760_093.U140c4BColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U140c4B(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U140c4BColumn), dt760_093.U140c4BColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Variabile della colonna (U140c4C)<br></br>
        '''Testo della colonna: Versamento agevolato<br></br>
        '''Nome  colonna     : U140c4C<br></br>
        '''DefaultValue      : 0<br></br>
        '''</summary>
        Public Property U140c4C() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U140c4CColumn), dt760_093.U140c4CColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_093.U140c4CColumn), value, dt760_093.U140c4CColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U140c4C(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U140c4CColumn), dt760_093.U140c4CColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Variabile della colonna (U140c5)<br></br>
        '''Testo della colonna: Autoliquidati<br></br>
        '''Nome  colonna     : U140c5<br></br>
        '''DefaultValue      : 0<br></br>
        '''</summary>
        Public Property U140c5() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U140c5Column), dt760_093.U140c5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_093.U140c5Column), value, dt760_093.U140c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U140c5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U140c5Column), dt760_093.U140c5Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

#End Region

End Class
