Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_199
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


#Region " Tabella 760_199Row "

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_199Row
        Inherits DataRowBase

#Region "Campo S106c3"
        ' Quadro Preliminare	N. record C3
        ''' <summary>
        ''' Campo Quadro Preliminare	N. record C3 (numerico)
        ''' </summary>
        Public ReadOnly Property S106c3(ByVal bolNegative As Boolean) As Long
            Get
                ' This read-only property forwards the caller's flag unchanged to
                ' GetFieldlong, the same helper and column pattern the paired amount
                ' properties use.
                Return Me.GetFieldlong(Me(Me.dt760_199.S106c3Column), Me.dt760_199.S106c3Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Campo Quadro Preliminare	Totale ritenute effettuate"
        ''' <summary>
        ''' Campo Quadro Preliminare	Totale ritenute effettuate (numerico) 
        ''' </summary>
        Public Property S106c4() As Long
            Get
                ' The parameterless getter always passes False. S106c4 therefore returns the
                ' same as S106c4(False), and a caller that wants the negative reading must use
                ' the flagged overload.
                Return Me.GetFieldlong(Me(Me.dt760_199.S106c4Column), Me.dt760_199.S106c4Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' The cell's current value goes first, then the new value and the column name.
                ' The Long is handed over as it is, and this setter does no sign or range
                ' check.
                Me.SetField(Me(Me.dt760_199.S106c4Column), value, Me.dt760_199.S106c4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is read-only. Bridator only difference is that it forwards the caller's
        ''' flag to GetFieldlong, so writes go through the parameterless S106c4.
        ''' </summary>
        Public ReadOnly Property S106c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S106c4Column), Me.dt760_199.S106c4Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Campo Codice Fiscale"
        ''' <summary>
        ''' Campo Codice Fiscale (alfanumerico)
        ''' </summary>
        Public Property S107NoRic As String
            Get
                ' String fields take no negative flag. GetFieldString receives only the cell
                ' and bridator column name.
                Return Me.GetFieldString(Me(Me.dt760_199.S107NoRicColumn), Me.dt760_199.S107NoRicColumn.ColumnName)
            End Get
            Set(value As String)
                ' The tax code is passed through unchanged. This setter does no length, case
                ' or format check on it.
                Me.SetField(Me(Me.dt760_199.S107NoRicColumn), value, Me.dt760_199.S107NoRicColumn.ColumnName)
            End Set
        End Property
#End Region

#Region "Campo 107.	TOTALE DEL PERCEPITO (barrare se non risultano ritenute  e al punto 4 è indicata la causale ""A"")"
        ''' <summary>
        ''' Campo 107.	TOTALE DEL PERCEPITO (barrare se non risultano ritenute  e al punto 4 è indicata la causale "A") (numerico)
        ''' </summary>
        Public Property S107() As Long
            Get
                ' S107 follows the same pattern as S106c4. The parameterless getter is the
                ' False case of S107(bolNegative), and only this form can be assigned.
                Return Me.GetFieldlong(Me(Me.dt760_199.S107Column), Me.dt760_199.S107Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_199.S107Column), value, Me.dt760_199.S107Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S107(ByVal bolNegative As Boolean) As Long
            Get
                ' Same column as the parameterless S107. Only the flag differs, so both read
                ' the same stored value.
                Return Me.GetFieldlong(Me(Me.dt760_199.S107Column), Me.dt760_199.S107Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Campo C.F. del sostituto d'imposta"
        ''' <summary>
        ''' Campo C.F. del sostituto d'imposta (alfanumerico)
        ''' </summary>
        Public Property S108CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S108CodFisColumn), Me.dt760_199.S108CodFisColumn.ColumnName)
            End Get
            Set(value As String)
                ' The substitute's tax code is stored as text. The setter does no format
                ' check.
                Me.SetField(Me(Me.dt760_199.S108CodFisColumn), value, Me.dt760_199.S108CodFisColumn.ColumnName)
            End Set
        End Property

#End Region

#Region "Campo 1.TOTALE RITENUTE EFFETTUATE"
        ''' <summary>
        ''' Campo 1.TOTALE RITENUTE EFFETTUATE (numerico)
        ''' </summary>
        Public Property S108Ritenute() As Long
            Get
                ' The parameterless getter is the False case of S108Ritenute(bolNegative).
                ' Assignments go through this form only.
                Return Me.GetFieldlong(Me(Me.dt760_199.S108RitenuteColumn), Me.dt760_199.S108RitenuteColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_199.S108RitenuteColumn), value, Me.dt760_199.S108RitenuteColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S108Ritenute(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S108RitenuteColumn), Me.dt760_199.S108RitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Campo C.F. del coniuge non inlcuso nella dichiarazione congiunta"
        ''' <summary>
        ''' Campo C.F. del coniuge non inlcuso nella dichiarazione congiunta(alfanumerico)
        ''' </summary>
        Public Property S109CodFisC1() As String
            Get
                ' S109CodFisC1 and S109CodFisC3 both hold a spouse's tax code, but in separate
                ' columns. Writing one leaves the other unchanged.
                Return Me.GetFieldString(Me(Me.dt760_199.S109CodFisC1Column), Me.dt760_199.S109CodFisC1Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_199.S109CodFisC1Column), value, Me.dt760_199.S109CodFisC1Column.ColumnName)
            End Set
        End Property

#End Region

#Region "Campo 2.RITENUTE EFFETTUATE(allegare prospetto se sono presenti), compresa la maggiorazione del 10 % di cui all'art. 3, comma 101, della L. 28 dicembre 1995, n. 549"

        ''' <summary>
        ''' The summary for this field is on the flagged overload below. This parameterless form
        ''' passes False to GetFieldlong and is the only writable form of S109RitenuteC2.
        ''' </summary>
        Public Property S109RitenuteC2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S109RitenuteC2Column), Me.dt760_199.S109RitenuteC2Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' The C suffix follows the numbered field in the region labels: C2 is field 2,
                ' C4 field 4, C5 field 5, C6 field 6. Amounts sit on even numbers and tax
                ' codes on odd ones, so keep that pairing when reading or adding columns.
                Me.SetField(Me(Me.dt760_199.S109RitenuteC2Column), value, Me.dt760_199.S109RitenuteC2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Campo 2.RITENUTE EFFETTUATE(allegare prospetto se sono presenti), compresa la maggiorazione del 10 % di cui all'art. 3, comma 101, della L. 28 dicembre 1995, n. 549(numerico)
        ''' </summary>
        Public ReadOnly Property S109RitenuteC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S109RitenuteC2Column), Me.dt760_199.S109RitenuteC2Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Campo 3.C.F. del coniuge"
        ''' <summary>
        ''' Campo 3.C.F. del coniuge(alfanumerico)
        ''' </summary>
        Public Property S109CodFisC3() As String
            Get
                ' Separate column from S109CodFisC1. It is read and written through bridator own
                ' column object.
                Return Me.GetFieldString(Me(Me.dt760_199.S109CodFisC3Column), Me.dt760_199.S109CodFisC3Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_199.S109CodFisC3Column), value, Me.dt760_199.S109CodFisC3Column.ColumnName)
            End Set
        End Property

#End Region

#Region "Campo 4.RITENUTE EFFETTUATE al coniuge (allegare prospetto se sono presenti), compresa la maggiorazione del 10 % di cui all'art. 3, comma 101, della L. 28 dicembre 1995, n. 549"
        ''' <summary>
        ''' Campo 4.RITENUTE EFFETTUATE al coniuge (allegare prospetto se sono presenti), compresa la maggiorazione del 10 % di cui all'art. 3, comma 101, della L. 28 dicembre 1995, n. 549(numerico)
        ''' </summary>
        Public Property S109RitenuteC4() As Long
            Get
                ' Same pattern: False is passed here. The flagged overload reads the same
                ' column with the caller's choice of flag.
                Return Me.GetFieldlong(Me(Me.dt760_199.S109RitenuteC4Column), Me.dt760_199.S109RitenuteC4Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_199.S109RitenuteC4Column), value, Me.dt760_199.S109RitenuteC4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S109RitenuteC4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S109RitenuteC4Column), Me.dt760_199.S109RitenuteC4Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Campo 5.C.F. dell'eventuale sostituto del coniuge che ha prestato assistenza in loro favore nell'assolvimento degli obblighi fiscali"
        ''' <summary>
        ''' Campo 5.C.F. dell'eventuale sostituto del coniuge che ha prestato assistenza in loro favore nell'assolvimento degli obblighi fiscali(alfanumerico)
        ''' </summary>
        Public Property S109CodFisC5() As String
            Get
                ' The substitute's tax code is kept apart from the spouse codes in C1 and C3.
                ' Bridator amount is S109RitenuteC6.
                Return Me.GetFieldString(Me(Me.dt760_199.S109CodFisC5Column), Me.dt760_199.S109CodFisC5Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_199.S109CodFisC5Column), value, Me.dt760_199.S109CodFisC5Column.ColumnName)
            End Set
        End Property

#End Region

#Region "Campo 6.RITENUTE EFFETTUATE DALL'EVENTUALE SOSTITUTO, compresa la maggiorazione del 10% di cui all'art. 3, comma 101, della L. 28 dicembre 1995, n. 549"
        ''' <summary>
        ''' Campo 6.RITENUTE EFFETTUATE DALL'EVENTUALE SOSTITUTO, compresa la maggiorazione del 10% di cui all'art. 3, comma 101, della L. 28 dicembre 1995, n. 549(numerico)
        ''' </summary>
        Public Property S109RitenuteC6() As Long
            Get
                ' Same pattern: False is passed here. The flagged overload reads the same
                ' column with the caller's choice of flag.
                Return Me.GetFieldlong(Me(Me.dt760_199.S109RitenuteC6Column), Me.dt760_199.S109RitenuteC6Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_199.S109RitenuteC6Column), value, Me.dt760_199.S109RitenuteC6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S109RitenuteC6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S109RitenuteC6Column), Me.dt760_199.S109RitenuteC6Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Campo C.F. dell'erede del dichiarante"
        ''' <summary>
        ''' Campo C.F. dell'erede del dichiarante(alfanumerico)
        ''' </summary>
        Public Property S110CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S110CodFisColumn), Me.dt760_199.S110CodFisColumn.ColumnName)
            End Get
            Set(value As String)
                ' The heir's tax code goes through the same string helper as the other codes.
                ' No format check happens in this setter.
                Me.SetField(Me(Me.dt760_199.S110CodFisColumn), value, Me.dt760_199.S110CodFisColumn.ColumnName)
            End Set
        End Property

#End Region

#Region "Campo Fisc Est"
        ''' <summary>
        ''' Campo Fisc Est (alfanumerico)
        ''' </summary>
        Public Property S110FisEst() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S110FisEstColumn), Me.dt760_199.S110FisEstColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_199.S110FisEstColumn), value, Me.dt760_199.S110FisEstColumn.ColumnName)
            End Set
        End Property
#End Region
#Region "Campo Denominaz.1"
        ''' <summary>
        ''' Campo Denominaz.1
        ''' </summary>
        Public Property S110Denom1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S110Denom1Column), Me.dt760_199.S110Denom1Column.ColumnName)
            End Get
            Set(value As String)
                ' Denom1 is stored as free text. The setter passes the value through
                ' unchanged.
                Me.SetField(Me(Me.dt760_199.S110Denom1Column), value, Me.dt760_199.S110Denom1Column.ColumnName)
            End Set
        End Property
#End Region

#Region "Campo 1.Cod.rapport."
        ''' <summary>
        ''' Campo 1.Cod.rapport.
        ''' </summary>
        Public Property S110CodRapp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S110CodRappColumn), Me.dt760_199.S110CodRappColumn.ColumnName)
            End Get
            Set(value As String)
                ' CodRapp is a string column even though the label numbers it as field 1. No
                ' conversion to a number takes place here.
                Me.SetField(Me(Me.dt760_199.S110CodRappColumn), value, Me.dt760_199.S110CodRappColumn.ColumnName)
            End Set
        End Property

#End Region

#Region "Campo Intestazione"
        ''' <summary>
        ''' Campo Intestazione (alfanumerico)
        ''' </summary>
        Public Property S111Intestazione() As String
            Get
                ' Same region label as S112Intestazione, but this property uses
                ' S111IntestazioneColumn. The S111 and S112 headings are read and written
                ' independently.
                Return Me.GetFieldString(Me(Me.dt760_199.S111IntestazioneColumn), Me.dt760_199.S111IntestazioneColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_199.S111IntestazioneColumn), value, Me.dt760_199.S111IntestazioneColumn.ColumnName)
            End Set
        End Property

#End Region

#Region "Campo NumAbb"
        ''' <summary>
        ''' Campo NumAbb (alfanumerico)
        ''' </summary>
        Public Property S111NumAbb() As String
            Get
                ' Shares bridator region label with S112NumAbb but reads S111NumAbbColumn. The two
                ' values are independent.
                Return Me.GetFieldString(Me(Me.dt760_199.S111NumAbbColumn), Me.dt760_199.S111NumAbbColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_199.S111NumAbbColumn), value, Me.dt760_199.S111NumAbbColumn.ColumnName)
            End Set
        End Property
#End Region

#Region "Campo Com"
        ''' <summary>
        ''' Campo Com (alfanumerico)
        ''' </summary>
        Public Property S111Com() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S111ComColumn), Me.dt760_199.S111ComColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_199.S111ComColumn), value, Me.dt760_199.S111ComColumn.ColumnName)
            End Set
        End Property
#End Region

#Region "Campo Pro"
        ''' <summary>
        ''' Campo Pro (alfanumerico)
        ''' </summary>
        Public Property S111Pro() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S111ProColumn), Me.dt760_199.S111ProColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_199.S111ProColumn), value, Me.dt760_199.S111ProColumn.ColumnName)
            End Set
        End Property
#End Region

#Region "Campo CodCom"
        ''' <summary>
        ''' Campo CodCom (alfanumerico)
        ''' </summary>
        Public Property S111CodCom() As String
            Get
                ' CodCom is a separate column from S111Com. Each keeps bridator own value.
                Return Me.GetFieldString(Me(Me.dt760_199.S111CodComColumn), Me.dt760_199.S111CodComColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_199.S111CodComColumn), value, Me.dt760_199.S111CodComColumn.ColumnName)
            End Set
        End Property
#End Region

#Region "Campo Ind"
        ''' <summary>
        ''' Campo Ind (alfanumerico)
        ''' </summary>
        Public Property S111Ind() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S111IndColumn), Me.dt760_199.S111IndColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_199.S111IndColumn), value, Me.dt760_199.S111IndColumn.ColumnName)
            End Set
        End Property
#End Region

#Region "Campo Cap"
        ''' <summary>
        ''' Campo Cap (alfanumerico)
        ''' </summary>
        Public Property S111Cap() As String
            Get
                ' Cap is kept as text rather than a number. Whatever characters were stored
                ' are returned as they are, with no numeric conversion.
                Return Me.GetFieldString(Me(Me.dt760_199.S111CapColumn), Me.dt760_199.S111CapColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_199.S111CapColumn), value, Me.dt760_199.S111CapColumn.ColumnName)
            End Set
        End Property
#End Region

#Region "Campo Categ"
        ''' <summary>
        ''' Campo Categ (alfanumerico)
        ''' </summary>
        Public Property S111Categ() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S111CategColumn), Me.dt760_199.S111CategColumn.ColumnName)
            End Get
            Set(value As String)
                ' Categ is stored and returned as text through the string helper.
                Me.SetField(Me(Me.dt760_199.S111CategColumn), value, Me.dt760_199.S111CategColumn.ColumnName)
            End Set
        End Property
#End Region

#Region "Campo DataVer"
        ''' <summary>
        ''' Campo DataVer (alfanumerico)
        ''' </summary>
        Public Property S111DataVer() As String
            Get
                ' DataVer is stored and returned as a string. No date conversion happens in
                ' this property, so callers get the text in whatever form it was stored.
                Return Me.GetFieldString(Me(Me.dt760_199.S111DataVerColumn), Me.dt760_199.S111DataVerColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_199.S111DataVerColumn), value, Me.dt760_199.S111DataVerColumn.ColumnName)
            End Set
        End Property
#End Region

#Region "Campo Intestazione"
        ''' <summary>
        ''' Campo Intestazione (alfanumerico)
        ''' </summary>
        Public Property S112Intestazione() As String
            Get
                ' Counterpart of S111Intestazione. It uses S112IntestazioneColumn, so changing
                ' one heading leaves the other as it was.
                Return Me.GetFieldString(Me(Me.dt760_199.S112IntestazioneColumn), Me.dt760_199.S112IntestazioneColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_199.S112IntestazioneColumn), value, Me.dt760_199.S112IntestazioneColumn.ColumnName)
            End Set
        End Property

#End Region

#Region "Campo NumAbb"
        ''' <summary>
        ''' Campo NumAbb (alfanumerico)
        ''' </summary>
        Public Property S112NumAbb() As String
            Get
                ' Counterpart of S111NumAbb. It reads and writes S112NumAbbColumn only.
                Return Me.GetFieldString(Me(Me.dt760_199.S112NumAbbColumn), Me.dt760_199.S112NumAbbColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_199.S112NumAbbColumn), value, Me.dt760_199.S112NumAbbColumn.ColumnName)
            End Set
        End Property
#End Region

    End Class

#End Region

End Class
