Option Strict Off
Option Explicit On

Imports System

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_006Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Maps the columns of one row of the dtBIL_006 table to typed properties: Long for the
        ''' amounts and String for the two text fields. Every getter hands the cell's current
        ''' contents and its column's name to the helper GetFieldlong or GetFieldString. Every
        ''' setter passes the cell, the new value and the column name to SetField, so any conversion
        ''' happens in those helpers rather than here. Each amount has a read-write property that
        ''' reads with the sign flag False and a read-only overload that takes the flag. The
        ''' properties share no state except the row itself, so they may be called in any order.
        ''' </summary>
        Public Property RiepAltreAX() As Long
            Get
                ' The field name comes from the column itself rather than a literal. If a column
                ' is renamed in the table, the name passed here follows it.
                Return GetFieldlong(Me(dtBIL_006.RiepAltreAXColumn), dtBIL_006.RiepAltreAXColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter takes no sign flag. The value is stored exactly as given, whichever
                ' form later reads it.
                SetField(Me(dtBIL_006.RiepAltreAXColumn), Value, dtBIL_006.RiepAltreAXColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload forwards bolNegative to GetFieldlong unchanged. The parameterless getter
        ''' always passes False, so RiepAltreAX and RiepAltreAX(False) read the same value. The
        ''' overload has no setter, so writes always go through the parameterless form. The same
        ''' holds for every amount pair below.
        ''' </summary>
        Public ReadOnly Property RiepAltreAX(ByVal bolNegative As Boolean) As Long
            Get
                ' The cell is found by the column object, and its name is passed as a separate
                ' string argument. Both therefore stay tied to the same dtBIL_006 column
                ' definition.
                Return GetFieldlong(Me(dtBIL_006.RiepAltreAXColumn), dtBIL_006.RiepAltreAXColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RiepAltreIAX() As Long
            Get
                ' RiepAltreAX, RiepAltreIAX, RiepAltreIIAX and RiepAltreIIIAX each read only their
                ' own column. None of these getters looks at a sibling, so a change to one column
                ' never shows up in another property's value.
                Return GetFieldlong(Me(dtBIL_006.RiepAltreIAXColumn), dtBIL_006.RiepAltreIAXColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Me(...) is evaluated before SetField runs, so SetField receives the cell's old
                ' contents along with the new value and the column name.
                SetField(Me(dtBIL_006.RiepAltreIAXColumn), Value, dtBIL_006.RiepAltreIAXColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RiepAltreIAX(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.RiepAltreIAXColumn), dtBIL_006.RiepAltreIAXColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RiepAltreIIAX() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.RiepAltreIIAXColumn), dtBIL_006.RiepAltreIIAXColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_006.RiepAltreIIAXColumn), Value, dtBIL_006.RiepAltreIIAXColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RiepAltreIIAX(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.RiepAltreIIAXColumn), dtBIL_006.RiepAltreIIAXColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RiepAltreIIIAX() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.RiepAltreIIIAXColumn), dtBIL_006.RiepAltreIIIAXColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing RiepAltreIIIAX touches only its own column. Nothing in this row class
                ' adds it into RiepAltreTotale or any other total.
                SetField(Me(dtBIL_006.RiepAltreIIIAXColumn), Value, dtBIL_006.RiepAltreIIIAXColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RiepAltreIIIAX(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.RiepAltreIIIAXColumn), dtBIL_006.RiepAltreIIIAXColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotaleADisp() As Long
            Get
                ' TotaleADisp is a stored column, not a computed total. The getter reads only its
                ' own cell, so it returns whatever was last written to it, whatever the other
                ' amounts hold.
                Return GetFieldlong(Me(dtBIL_006.TotaleADispColumn), dtBIL_006.TotaleADispColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_006.TotaleADispColumn), Value, dtBIL_006.TotaleADispColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotaleADisp(ByVal bolNegative As Boolean) As Long
            Get
                ' TotaleADisp and TotaleADisp(True) read the same cell, and only the flag handed
                ' to GetFieldlong differs. Any difference between their results therefore comes
                ' from that helper.
                Return GetFieldlong(Me(dtBIL_006.TotaleADispColumn), dtBIL_006.TotaleADispColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuotaTotale() As Long
            Get
                ' QuotaTotale is also held in its own column. For example, after setting
                ' QuotaNoDist to 500 and ResQuotaDist to 200, QuotaTotale still returns its
                ' previously stored value rather than 700, unless it is set as well.
                Return GetFieldlong(Me(dtBIL_006.QuotaTotaleColumn), dtBIL_006.QuotaTotaleColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_006.QuotaTotaleColumn), Value, dtBIL_006.QuotaTotaleColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuotaTotale(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.QuotaTotaleColumn), dtBIL_006.QuotaTotaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RiepCopPerdTotale() As Long
            Get
                ' RiepCopPerdTotale reads only its own cell, and no code in this class derives it
                ' from another column.
                Return GetFieldlong(Me(dtBIL_006.RiepCopPerdTotaleColumn), dtBIL_006.RiepCopPerdTotaleColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_006.RiepCopPerdTotaleColumn), Value, dtBIL_006.RiepCopPerdTotaleColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RiepCopPerdTotale(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.RiepCopPerdTotaleColumn), dtBIL_006.RiepCopPerdTotaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RiepAltreTotale() As Long
            Get
                ' RiepAltreTotale is not summed from RiepAltreAX through RiepAltreIIIAX here. If
                ' those four are set to 100, 200, 300 and 400, this property keeps returning its
                ' earlier value until 1000 is written to it.
                Return GetFieldlong(Me(dtBIL_006.RiepAltreTotaleColumn), dtBIL_006.RiepAltreTotaleColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_006.RiepAltreTotaleColumn), Value, dtBIL_006.RiepAltreTotaleColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RiepAltreTotale(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.RiepAltreTotaleColumn), dtBIL_006.RiepAltreTotaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuotaNoDist() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.QuotaNoDistColumn), dtBIL_006.QuotaNoDistColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_006.QuotaNoDistColumn), Value, dtBIL_006.QuotaNoDistColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuotaNoDist(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.QuotaNoDistColumn), dtBIL_006.QuotaNoDistColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ResQuotaDist() As Long
            Get
                ' The getter does nothing beyond the read, so any limit on the range of
                ' ResQuotaDist comes from GetFieldlong, SetField or the column definition.
                Return GetFieldlong(Me(dtBIL_006.ResQuotaDistColumn), dtBIL_006.ResQuotaDistColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_006.ResQuotaDistColumn), Value, dtBIL_006.ResQuotaDistColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ResQuotaDist(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.ResQuotaDistColumn), dtBIL_006.ResQuotaDistColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The text fields are read through GetFieldString and have no bolNegative overload. Only
        ''' the Long amounts offer the sign option.
        ''' </summary>
        Public Property CommentoADisp() As String
            Get
                ' SetField is called here with a String and elsewhere with Long amounts, so the
                ' same name accepts either type. What the getter returns for an empty cell is
                ' decided by GetFieldString, not by this property.
                Return GetFieldString(Me(dtBIL_006.CommentoADispColumn), dtBIL_006.CommentoADispColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_006.CommentoADispColumn), Value, dtBIL_006.CommentoADispColumn.ColumnName)
            End Set
        End Property

        Public Property IntroFlussiFin() As String
            Get
                ' As with CommentoADisp, this property stores and returns the text with no
                ' trimming or formatting of its own.
                Return GetFieldString(Me(dtBIL_006.IntroFlussiFinColumn), dtBIL_006.IntroFlussiFinColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_006.IntroFlussiFinColumn), Value, dtBIL_006.IntroFlussiFinColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' IncrFairValue and DecrFairValue are separate columns, each with bridator own sign option.
        ''' Reading one never involves the other.
        ''' </summary>
        Public Property IncrFairValue() As Long
            Get
                ' No code here nets IncrFairValue against DecrFairValue. A caller that needs the
                ' difference has to read both and compute it.
                Return GetFieldlong(Me(dtBIL_006.IncrFairValueColumn), dtBIL_006.IncrFairValueColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_006.IncrFairValueColumn), Value, dtBIL_006.IncrFairValueColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IncrFairValue(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.IncrFairValueColumn), dtBIL_006.IncrFairValueColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q_CoperturaFlussi() As Long
            Get
                ' Q_CoperturaFlussi is declared between the two fair-value properties, but it
                ' reads its own column and has no link to either. Declaration order in this class
                ' carries no meaning.
                Return GetFieldlong(Me(dtBIL_006.Q_CoperturaFlussiColumn), dtBIL_006.Q_CoperturaFlussiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_006.Q_CoperturaFlussiColumn), Value, dtBIL_006.Q_CoperturaFlussiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_CoperturaFlussi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.Q_CoperturaFlussiColumn), dtBIL_006.Q_CoperturaFlussiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DecrFairValue() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.DecrFairValueColumn), dtBIL_006.DecrFairValueColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_006.DecrFairValueColumn), Value, dtBIL_006.DecrFairValueColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DecrFairValue(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.DecrFairValueColumn), dtBIL_006.DecrFairValueColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RilascioCE() As Long
            Get
                ' RilascioCE and RilascioAttPass are separate columns, and setting one leaves the
                ' other unchanged. Any split between the two has to be kept by the caller.
                Return GetFieldlong(Me(dtBIL_006.RilascioCEColumn), dtBIL_006.RilascioCEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_006.RilascioCEColumn), Value, dtBIL_006.RilascioCEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RilascioCE(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.RilascioCEColumn), dtBIL_006.RilascioCEColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RilascioAttPass() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.RilascioAttPassColumn), dtBIL_006.RilascioAttPassColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_006.RilascioAttPassColumn), Value, dtBIL_006.RilascioAttPassColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RilascioAttPass(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative has no default value, so a caller of this overload must always
                ' supply it. A call without the argument resolves to the read-write
                ' RilascioAttPass instead.
                Return GetFieldlong(Me(dtBIL_006.RilascioAttPassColumn), dtBIL_006.RilascioAttPassColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
