' Gives typed access to the columns of the 760_044 row: three parcels of land data, a stored total
' and the amounts tagged S24 to S47. Each getter takes its column object from dt760_044, reads the
' current cell through the row indexer and converts it with GetFieldString or GetFieldlong. Each
' setter passes the current cell, the new value and the column name to SetField. Long columns also
' have a read-only overload that forwards a bolNegative flag to GetFieldlong. The type and status
' setters of parcels 2 and 3 check the value against a fixed list before they call SetField.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_044
    Inherits DataSetBase
    
    Partial Public Class _760_044Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' This string column has no check in its setter, unlike the type and status columns of
        ''' parcels 2 and 3, so any text, including an empty string, goes straight to SetField.
        ''' </summary>
        Public Property AgevTerrPr_1() As String
            Get
                ' The cell and the name both come from the same AgevTerrPr_1Column object. When
                ' this line is copied for another column, both references must be changed
                ' together, or the value of one column would be reported under the name of
                ' another.
                Return Me.GetFieldString(Me(Me.dt760_044.AgevTerrPr_1Column), Me.dt760_044.AgevTerrPr_1Column.ColumnName)
            End Get
            Set
                ' The first argument is the cell content before the write, read through the row
                ' indexer, so SetField receives the old value and the new value together with the
                ' column name.
                Me.SetField(Me(Me.dt760_044.AgevTerrPr_1Column), Value, Me.dt760_044.AgevTerrPr_1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' A Long column exposed in two forms: this read-write form, and a read-only overload that
        ''' takes the bolNegative flag.
        ''' </summary>
        Public Property AvegTerrReddito_1() As Long
            Get
                ' The trailing False is the fixed bolNegative argument, so reading the property
                ' without an argument gives the same result as AvegTerrReddito_1(False).
                Return Me.GetFieldlong(Me(Me.dt760_044.AvegTerrReddito_1Column), Me.dt760_044.AvegTerrReddito_1Column.ColumnName, False)
            End Get
            Set
                ' Value is typed Long, so assigning Nothing in Visual Basic arrives here as 0, and
                ' this property can never pass a null to SetField.
                Me.SetField(Me(Me.dt760_044.AvegTerrReddito_1Column), Value, Me.dt760_044.AvegTerrReddito_1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic picks the overload by argument count. AvegTerrReddito_1 with no argument
        ''' resolves to the read-write form, and AvegTerrReddito_1(True) resolves to this read-only
        ''' form, which differs only in the flag it forwards.
        ''' </summary>
        Public ReadOnly Property AvegTerrReddito_1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.AvegTerrReddito_1Column), Me.dt760_044.AvegTerrReddito_1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The setter skips the check when Value is Nothing, so assigning Nothing clears the
        ''' column instead of showing the message.
        ''' </summary>
        Public Property AgevTerrTipo_2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_044.AgevTerrTipo_2Column), Me.dt760_044.AgevTerrTipo_2Column.ColumnName)
            End Get
            Set
                'Verifica della validita' di Value rispetto ai vincoli impostati per la colonna
                If Value IsNot Nothing AndAlso (Not ("  |60".Split("|"c).Contains(Value.ToString))) Then
                    ' A rejected value raises no exception. The setter shows a modal message
                    ' box and returns, so the column keeps bridator previous value. Callers cannot
                    ' detect the rejection in code, and this path blocks until the box is
                    ' dismissed.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna AgevTerrTipo_2 della tabella 760_044", Value.ToString))
                Else
                    ' This line is reached when Value is Nothing or exactly matches one of the two
                    ' entries produced by splitting "  |60": a two-space string and "60". The
                    ' comparison is exact and case-sensitive, so "60 ", a single space or an empty
                    ' string takes the message branch instead.
                    Me.SetField(Me(Me.dt760_044.AgevTerrTipo_2Column), Value, Me.dt760_044.AgevTerrTipo_2Column.ColumnName)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This follows the same pattern as AgevTerrTipo_2, with the list " |A|B|C|D|E|F".
        ''' Nothing skips the check and clears the column, and a rejected code leaves the
        ''' stored value unchanged.
        ''' </summary>
        Public Property AgevTerrStato_2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_044.AgevTerrStato_2Column), Me.dt760_044.AgevTerrStato_2Column.ColumnName)
            End Get
            Set
                'Verifica della validita' di Value rispetto ai vincoli impostati per la colonna
                If Value IsNot Nothing AndAlso (Not (" |A|B|C|D|E|F".Split("|"c).Contains(Value.ToString))) Then
                    ' Value.ToString runs only after the Nothing test above has passed, so
                    ' building the message cannot fail on a null value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna AgevTerrStato_2 della tabella 760_044", Value.ToString))
                Else
                    ' Splitting " |A|B|C|D|E|F" gives seven entries: one space and the uppercase
                    ' letters A to F. Lowercase "a", two spaces and an empty string are all
                    ' rejected. The blank entry here is one space, while the type columns accept
                    ' two spaces.
                    Me.SetField(Me(Me.dt760_044.AgevTerrStato_2Column), Value, Me.dt760_044.AgevTerrStato_2Column.ColumnName)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The setter stores this column as plain text and applies no format or range check, so any
        ''' text reaches SetField.
        ''' </summary>
        Public Property AgevTerrAnnDecor_2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_044.AgevTerrAnnDecor_2Column), Me.dt760_044.AgevTerrAnnDecor_2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_044.AgevTerrAnnDecor_2Column), Value, Me.dt760_044.AgevTerrAnnDecor_2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This setter also has no validation. Consistency with AgevTerrAnnDecor_2 is not enforced
        ''' here.
        ''' </summary>
        Public Property AgevTerrAnnRich_2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_044.AgevTerrAnnRich_2Column), Me.dt760_044.AgevTerrAnnRich_2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_044.AgevTerrAnnRich_2Column), Value, Me.dt760_044.AgevTerrAnnRich_2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same unchecked string access as AgevTerrPr_1, applied to the parcel 2 column.
        ''' </summary>
        Public Property AgevTerrPr_2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_044.AgevTerrPr_2Column), Me.dt760_044.AgevTerrPr_2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_044.AgevTerrPr_2Column), Value, Me.dt760_044.AgevTerrPr_2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same Long pattern as AvegTerrReddito_1: the getter passes False as the flag, and the
        ''' setter forwards the value without a check.
        ''' </summary>
        Public Property AvegTerrReddito_2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.AvegTerrReddito_2Column), Me.dt760_044.AvegTerrReddito_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_044.AvegTerrReddito_2Column), Value, Me.dt760_044.AvegTerrReddito_2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The only difference from the read-write form above is that the caller's bolNegative flag
        ''' is forwarded to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property AvegTerrReddito_2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.AvegTerrReddito_2Column), Me.dt760_044.AvegTerrReddito_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Parcel 3 repeats the parcel 2 rules. If an allowed list changes, both parcels must
        ''' be edited, because each setter holds bridator own literal.
        ''' </summary>
        Public Property AgevTerrTipo_3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_044.AgevTerrTipo_3Column), Me.dt760_044.AgevTerrTipo_3Column.ColumnName)
            End Get
            Set
                'Verifica della validita' di Value rispetto ai vincoli impostati per la colonna
                If Value IsNot Nothing AndAlso (Not ("  |60".Split("|"c).Contains(Value.ToString))) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna AgevTerrTipo_3 della tabella 760_044", Value.ToString))
                Else
                    ' The allowed list and the exact match are the same as in AgevTerrTipo_2, so
                    ' only Nothing, the two-space string or "60" reach this call.
                    Me.SetField(Me(Me.dt760_044.AgevTerrTipo_3Column), Value, Me.dt760_044.AgevTerrTipo_3Column.ColumnName)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This uses the same allowed list as AgevTerrStato_2. Nothing skips the check and
        ''' clears the column.
        ''' </summary>
        Public Property AgevTerrStato_3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_044.AgevTerrStato_3Column), Me.dt760_044.AgevTerrStato_3Column.ColumnName)
            End Get
            Set
                'Verifica della validita' di Value rispetto ai vincoli impostati per la colonna
                If Value IsNot Nothing AndAlso (Not (" |A|B|C|D|E|F".Split("|"c).Contains(Value.ToString))) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna AgevTerrStato_3 della tabella 760_044", Value.ToString))
                Else
                    ' Only Nothing, a single space or an uppercase letter from A to F reaches this
                    ' call. Any other value leaves the parcel 3 status unchanged.
                    Me.SetField(Me(Me.dt760_044.AgevTerrStato_3Column), Value, Me.dt760_044.AgevTerrStato_3Column.ColumnName)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Like the parcel 2 counterpart, this column is stored as unchecked text.
        ''' </summary>
        Public Property AgevTerrAnnDecor_3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_044.AgevTerrAnnDecor_3Column), Me.dt760_044.AgevTerrAnnDecor_3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_044.AgevTerrAnnDecor_3Column), Value, Me.dt760_044.AgevTerrAnnDecor_3Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' No validation happens here, so any string the caller supplies is written.
        ''' </summary>
        Public Property AgevTerrAnnRich_3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_044.AgevTerrAnnRich_3Column), Me.dt760_044.AgevTerrAnnRich_3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_044.AgevTerrAnnRich_3Column), Value, Me.dt760_044.AgevTerrAnnRich_3Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Unchecked string access for the parcel 3 column, matching AgevTerrPr_1 and AgevTerrPr_2.
        ''' </summary>
        Public Property AgevTerrPr_3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_044.AgevTerrPr_3Column), Me.dt760_044.AgevTerrPr_3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_044.AgevTerrPr_3Column), Value, Me.dt760_044.AgevTerrPr_3Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The third parcel income uses the same Long access. The setter has no link to
        ''' AgevTerrTotReddito.
        ''' </summary>
        Public Property AvegTerrReddito_3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.AvegTerrReddito_3Column), Me.dt760_044.AvegTerrReddito_3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_044.AvegTerrReddito_3Column), Value, Me.dt760_044.AvegTerrReddito_3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AvegTerrReddito_3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.AvegTerrReddito_3Column), Me.dt760_044.AvegTerrReddito_3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The total is stored as bridator own column. Nothing in this row recomputes it from
        ''' AvegTerrReddito_1 to _3, so whoever changes a parcel income must also set this
        ''' total.
        ''' </summary>
        Public Property AgevTerrTotReddito() As Long
            Get
                ' The getter returns whatever was last stored. For example, if the parcel incomes
                ' are set to 100, 200 and 300, this getter still returns the old total until 600
                ' is written through the setter below.
                Return Me.GetFieldlong(Me(Me.dt760_044.AgevTerrTotRedditoColumn), Me.dt760_044.AgevTerrTotRedditoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_044.AgevTerrTotRedditoColumn), Value, Me.dt760_044.AgevTerrTotRedditoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload forwards the caller's bolNegative flag for the total, just as the parcel
        ''' income overloads do.
        ''' </summary>
        Public ReadOnly Property AgevTerrTotReddito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.AgevTerrTotRedditoColumn), Me.dt760_044.AgevTerrTotRedditoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' From here on, the S-tagged amounts all follow the same Long pattern: the setter has no
        ''' check, the parameterless getter passes False, and a read-only overload forwards
        ''' bolNegative.
        ''' </summary>
        Public Property RicProv_S24() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.RicProv_S24Column), Me.dt760_044.RicProv_S24Column.ColumnName, False)
            End Get
            Set
                ' Assigning Nothing from Visual Basic stores 0 here, because Value is typed Long.
                Me.SetField(Me(Me.dt760_044.RicProv_S24Column), Value, Me.dt760_044.RicProv_S24Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RicProv_S24(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.RicProv_S24Column), Me.dt760_044.RicProv_S24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same Long access pattern as RicProv_S24, with no relation enforced between the two
        ''' amounts.
        ''' </summary>
        Public Property RicProvAttIst_S25() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.RicProvAttIst_S25Column), Me.dt760_044.RicProvAttIst_S25Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_044.RicProvAttIst_S25Column), Value, Me.dt760_044.RicProvAttIst_S25Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RicProvAttIst_S25(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.RicProvAttIst_S25Column), Me.dt760_044.RicProvAttIst_S25Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Read and written like the other S-tagged amounts. Nothing in this row ties it to the
        ''' revenue columns above it.
        ''' </summary>
        Public Property SpeseCompNeg_S26() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.SpeseCompNeg_S26Column), Me.dt760_044.SpeseCompNeg_S26Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_044.SpeseCompNeg_S26Column), Value, Me.dt760_044.SpeseCompNeg_S26Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpeseCompNeg_S26(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.SpeseCompNeg_S26Column), Me.dt760_044.SpeseCompNeg_S26Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same Long access pattern. The setter hands the value to SetField without any range
        ''' check.
        ''' </summary>
        Public Property RisAnteTrasf_S44() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.RisAnteTrasf_S44Column), Me.dt760_044.RisAnteTrasf_S44Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_044.RisAnteTrasf_S44Column), Value, Me.dt760_044.RisAnteTrasf_S44Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RisAnteTrasf_S44(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.RisAnteTrasf_S44Column), Me.dt760_044.RisAnteTrasf_S44Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same Long access pattern, with the getter fixed to the False flag.
        ''' </summary>
        Public Property RisDivCopPerd_S45() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.RisDivCopPerd_S45Column), Me.dt760_044.RisDivCopPerd_S45Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_044.RisDivCopPerd_S45Column), Value, Me.dt760_044.RisDivCopPerd_S45Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RisDivCopPerd_S45(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.RisDivCopPerd_S45Column), Me.dt760_044.RisDivCopPerd_S45Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same Long access pattern, with no relation to RisConOrigine_S47 enforced in this row.
        ''' </summary>
        Public Property RisSenzaOrigine_S46() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.RisSenzaOrigine_S46Column), Me.dt760_044.RisSenzaOrigine_S46Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_044.RisSenzaOrigine_S46Column), Value, Me.dt760_044.RisSenzaOrigine_S46Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RisSenzaOrigine_S46(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.RisSenzaOrigine_S46Column), Me.dt760_044.RisSenzaOrigine_S46Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Like every other Long getter in this row, this one passes False as the bolNegative
        ''' argument to GetFieldlong.
        ''' </summary>
        Public Property RisConOrigine_S47() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.RisConOrigine_S47Column), Me.dt760_044.RisConOrigine_S47Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_044.RisConOrigine_S47Column), Value, Me.dt760_044.RisConOrigine_S47Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
