#Region " Imports "

Imports System
Imports System.Data
Imports System.ComponentModel
Imports System.Data.SqlTypes
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data.OleDb


#End Region

Partial Public Class ds760_029
    Inherits DataSetBase

#Region "   Row class"
    Partial Public Class _760_029Row
        Inherits DataRowBase

        ''' <summary>
        ''' 'proprietà della colonna
        ''' <para>Nome colonna: Q62Rip</para>
        ''' <para>Tipo di base: Int16</para>
        ''' <para>Tipo logico: campo</para>
        ''' <para>Obbligatoria: Obbligatoria</para>
        ''' <para>Lunghezza massima: 6</para>
        ''' <para>Numerica: NumericoSenzaZeriNonSignificativi con 0 decimali</para>
        ''' <para>Intervallo ammesso: min 0, max 9999999999 </para>
        ''' <para>Allinea a destra</para>
        ''' <para>Numero d'ordine: 52</para>
        ''' </summary>
        Public Property Q62Rip() As Int16
            Get
                ' This flag is read as a 16-bit value, and unlike the amount columns it has no
                ' overload that chooses how an empty value is converted.
                Return Me.GetFieldShort(Me(Me.dt760_029.Q62RipColumn), Me.dt760_029.Q62RipColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' The value's text must be a substring of "0|1". Int16 text never has leading
                ' zeros or a separator, so only 0 and 1 pass. For example, 2 gives "2", -1 gives
                ' "-1" and 10 gives "10", and all three are rejected.
                If Not "0|1".Contains(value.ToString) Then
                    ' A rejected value shows a modal message naming the value and column. No
                    ' exception is raised, so the caller cannot tell from the call that the write
                    ' was refused.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Q62Rip della tabella 760_029", value.ToString))
                    ' Leaving here skips SetField, so the column keeps whatever it held before and
                    ' no change is recorded on the row.
                    Return
                End If
                ' Only 0 or 1 reach this point. Any other allowed value must be added to the "0|1"
                ' list above, or it will be refused.
                Me.SetField(Me(Me.dt760_029.Q62RipColumn), value, Me.dt760_029.Q62RipColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' 'proprietà della colonna
        ''' <para>Nome colonna: Q62PerdLim</para>
        ''' <para>Tipo di base: Int64</para>
        ''' <para>Tipo logico: campo</para>
        ''' <para>Obbligatoria: Obbligatoria</para>
        ''' <para>Lunghezza massima: 15</para>
        ''' <para>Numerica: NumericoSenzaZeriNonSignificativi con 0 decimali</para>
        ''' <para>Intervallo ammesso: min -999999999999999, max 999999999999999, granularità 1</para>
        ''' <para>Allinea a destra</para>
        ''' <para>Numero d'ordine: 53</para>
        ''' </summary>
        Public Property Q62PerdLim() As Int64
            Get
                ' The plain getter always passes False, so it returns the same as
                ' Q62PerdLim(False). Callers that need the other conversion of an empty value must
                ' use the overload.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62PerdLimColumn), Me.dt760_029.Q62PerdLimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The value goes to SetField unchanged. This setter does no check of bridator own,
                ' unlike the flag setter above.
                Me.SetField(Me(Me.dt760_029.Q62PerdLimColumn), value, Me.dt760_029.Q62PerdLimColumn.ColumnName)
            End Set
        End Property

        ''' <overloads>
        ''' <summary> Legge il valore di Q62PerdLim specificando la modalita' di trattamento dei dati. </summary>
        ''' <param name="bolNegative"> Se Vero i valori nulli vengono convertiti in numeri negativi, se falso in positivi. </param>
        ''' </overloads>
        Public ReadOnly Property Q62PerdLim(ByVal bolNegative As Boolean) As Int64
            Get
                ' The overload shares the property name and is told apart only by bridator Boolean
                ' argument. It is read-only, so writes always go through the parameterless form.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62PerdLimColumn), Me.dt760_029.Q62PerdLimColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' 'proprietà della colonna
        ''' <para>Nome colonna: Q62PerdPiena</para>
        ''' <para>Tipo di base: Int64</para>
        ''' <para>Tipo logico: campo</para>
        ''' <para>Obbligatoria: Obbligatoria</para>
        ''' <para>Lunghezza massima: 15</para>
        ''' <para>Numerica: NumericoSenzaZeriNonSignificativi con 0 decimali</para>
        ''' <para>Intervallo ammesso: min -999999999999999, max 999999999999999, granularità 1</para>
        ''' <para>Allinea a destra</para>
        ''' <para>Numero d'ordine: 54</para>
        ''' </summary>
        Public Property Q62PerdPiena() As Int64
            Get
                ' Same as Q62PerdLim: False here means this equals Q62PerdPiena(False).
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62PerdPienaColumn), Me.dt760_029.Q62PerdPienaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Stored as given, with no check in this setter.
                Me.SetField(Me(Me.dt760_029.Q62PerdPienaColumn), value, Me.dt760_029.Q62PerdPienaColumn.ColumnName)
            End Set
        End Property

        ''' <overloads>
        ''' <summary> Legge il valore di Q62PerdPiena specificando la modalita' di trattamento dei dati. </summary>
        ''' <param name="bolNegative"> Se Vero i valori nulli vengono convertiti in numeri negativi, se falso in positivi. </param>
        ''' </overloads>
        Public ReadOnly Property Q62PerdPiena(ByVal bolNegative As Boolean) As Int64
            Get
                ' Pass True only where the caller wants the negative conversion for an empty
                ' value. The stored data is not affected by the choice.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62PerdPienaColumn), Me.dt760_029.Q62PerdPienaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' 'proprietà della colonna
        ''' <para>Nome colonna: Q62StartUp</para>
        ''' <para>Tipo di base: Int64</para>
        ''' <para>Tipo logico: campo</para>
        ''' <para>Obbligatoria: Obbligatoria</para>
        ''' <para>Lunghezza massima: 15</para>
        ''' <para>Numerica: NumericoSenzaZeriNonSignificativi con 0 decimali</para>
        ''' <para>Intervallo ammesso: min -999999999999999, max 999999999999999, granularità 1</para>
        ''' <para>Allinea a destra</para>
        ''' <para>Numero d'ordine: 55</para>
        ''' </summary>
        Public Property Q62StartUp() As Int64
            Get
                ' Reads with False, matching Q62StartUp(False).
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62StartUpColumn), Me.dt760_029.Q62StartUpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Stored as given, with no check in this setter.
                Me.SetField(Me(Me.dt760_029.Q62StartUpColumn), value, Me.dt760_029.Q62StartUpColumn.ColumnName)
            End Set
        End Property

        ''' <overloads>
        ''' <summary> Legge il valore di Q62StartUp specificando la modalita' di trattamento dei dati. </summary>
        ''' <param name="bolNegative"> Se Vero i valori nulli vengono convertiti in numeri negativi, se falso in positivi. </param>
        ''' </overloads>
        Public ReadOnly Property Q62StartUp(ByVal bolNegative As Boolean) As Int64
            Get
                ' Only the conversion of an empty value differs from the plain getter. A stored
                ' number is read the same way by both.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62StartUpColumn), Me.dt760_029.Q62StartUpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' 'proprietà della colonna
        ''' <para>Nome colonna: Q62ACE</para>
        ''' <para>Tipo di base: Int64</para>
        ''' <para>Tipo logico: campo</para>
        ''' <para>Obbligatoria: Obbligatoria</para>
        ''' <para>Lunghezza massima: 15</para>
        ''' <para>Numerica: NumericoSenzaZeriNonSignificativi con 0 decimali</para>
        ''' <para>Intervallo ammesso: min -999999999999999, max 999999999999999, granularità 1</para>
        ''' <para>Allinea a destra</para>
        ''' <para>Numero d'ordine: 56</para>
        ''' </summary>
        Public Property Q62ACE() As Int64
            Get
                ' Reads with False, matching Q62ACE(False).
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62ACEColumn), Me.dt760_029.Q62ACEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Stored as given, with no check in this setter.
                Me.SetField(Me(Me.dt760_029.Q62ACEColumn), value, Me.dt760_029.Q62ACEColumn.ColumnName)
            End Set
        End Property

        ''' <overloads>
        ''' <summary> Legge il valore di Q62ACE specificando la modalita' di trattamento dei dati. </summary>
        ''' <param name="bolNegative"> Se Vero i valori nulli vengono convertiti in numeri negativi, se falso in positivi. </param>
        ''' </overloads>
        Public ReadOnly Property Q62ACE(ByVal bolNegative As Boolean) As Int64
            Get
                ' The read-only overload for choosing the empty-value conversion, and the only way
                ' to get the True behavior for this column.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62ACEColumn), Me.dt760_029.Q62ACEColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' 'proprietà della colonna
        ''' <para>Nome colonna: Q62TerzoSettore</para>
        ''' <para>Tipo di base: Int64</para>
        ''' <para>Tipo logico: campo</para>
        ''' <para>Obbligatoria: Obbligatoria</para>
        ''' <para>Lunghezza massima: 15</para>
        ''' <para>Numerica: NumericoSenzaZeriNonSignificativi con 0 decimali</para>
        ''' <para>Intervallo ammesso: min -999999999999999, max 999999999999999, granularità 1</para>
        ''' <para>Allinea a destra</para>
        ''' <para>Numero d'ordine: 57</para>
        ''' </summary>
        Public Property Q62TerzoSettore() As Int64
            Get
                ' Reads with False, matching Q62TerzoSettore(False).
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62TerzoSettoreColumn), Me.dt760_029.Q62TerzoSettoreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Stored as given, with no check in this setter.
                Me.SetField(Me(Me.dt760_029.Q62TerzoSettoreColumn), value, Me.dt760_029.Q62TerzoSettoreColumn.ColumnName)
            End Set
        End Property

        ''' <overloads>
        ''' <summary> Legge il valore di Q62TerzoSettore specificando la modalita' di trattamento dei dati. </summary>
        ''' <param name="bolNegative"> Se Vero i valori nulli vengono convertiti in numeri negativi, se falso in positivi. </param>
        ''' </overloads>
        Public ReadOnly Property Q62TerzoSettore(ByVal bolNegative As Boolean) As Int64
            Get
                ' The read-only overload for choosing the empty-value conversion for this column.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62TerzoSettoreColumn), Me.dt760_029.Q62TerzoSettoreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' 'proprietà della colonna
        ''' <para>Nome colonna: Q62Imponibile</para>
        ''' <para>Tipo di base: Int64</para>
        ''' <para>Tipo logico: campo</para>
        ''' <para>Obbligatoria: Obbligatoria</para>
        ''' <para>Lunghezza massima: 15</para>
        ''' <para>Numerica: NumericoSenzaZeriNonSignificativi con 0 decimali</para>
        ''' <para>Intervallo ammesso: min -999999999999999, max 999999999999999, granularità 1</para>
        ''' <para>Allinea a destra</para>
        ''' <para>Numero d'ordine: 58</para>
        ''' </summary>
        Public Property Q62Imponibile() As Int64
            Get
                ' Reads with False, matching Q62Imponibile(False).
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62ImponibileColumn), Me.dt760_029.Q62ImponibileColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Stored as given, with no check in this setter.
                Me.SetField(Me(Me.dt760_029.Q62ImponibileColumn), value, Me.dt760_029.Q62ImponibileColumn.ColumnName)
            End Set
        End Property

        ''' <overloads>
        ''' <summary> Legge il valore di Q62Imponibile specificando la modalita' di trattamento dei dati. </summary>
        ''' <param name="bolNegative"> Se Vero i valori nulli vengono convertiti in numeri negativi, se falso in positivi. </param>
        ''' </overloads>
        Public ReadOnly Property Q62Imponibile(ByVal bolNegative As Boolean) As Int64
            Get
                ' The read-only overload for choosing the empty-value conversion for this column.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62ImponibileColumn), Me.dt760_029.Q62ImponibileColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' 'proprietà della colonna
        ''' <para>Nome colonna: Q62Imposta</para>
        ''' <para>Tipo di base: Int64</para>
        ''' <para>Tipo logico: campo</para>
        ''' <para>Obbligatoria: Obbligatoria</para>
        ''' <para>Lunghezza massima: 15</para>
        ''' <para>Numerica: NumericoSenzaZeriNonSignificativi con 0 decimali</para>
        ''' <para>Intervallo ammesso: min -999999999999999, max 999999999999999, granularità 1</para>
        ''' <para>Allinea a destra</para>
        ''' <para>Numero d'ordine: 59</para>
        ''' </summary>
        Public Property Q62Imposta() As Int64
            Get
                ' Reads with False, matching Q62Imposta(False).
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62ImpostaColumn), Me.dt760_029.Q62ImpostaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Stored as given, with no check in this setter.
                Me.SetField(Me(Me.dt760_029.Q62ImpostaColumn), value, Me.dt760_029.Q62ImpostaColumn.ColumnName)
            End Set
        End Property

        ''' <overloads>
        ''' <summary> Legge il valore di Q62Imposta specificando la modalita' di trattamento dei dati. </summary>
        ''' <param name="bolNegative"> Se Vero i valori nulli vengono convertiti in numeri negativi, se falso in positivi. </param>
        ''' </overloads>
        Public ReadOnly Property Q62Imposta(ByVal bolNegative As Boolean) As Int64
            Get
                ' The read-only overload for choosing the empty-value conversion for this column.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62ImpostaColumn), Me.dt760_029.Q62ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' 'proprietà della colonna
        ''' <para>Nome colonna: Q62Startup2</para>
        ''' <para>Tipo di base: Int64</para>
        ''' <para>Tipo logico: campo</para>
        ''' <para>Obbligatoria: Obbligatoria</para>
        ''' <para>Lunghezza massima: 15</para>
        ''' <para>Numerica: NumericoSenzaZeriNonSignificativi con 0 decimali</para>
        ''' <para>Intervallo ammesso: min -999999999999999, max 999999999999999, granularità 1</para>
        ''' <para>Allinea a destra</para>
        ''' <para>Numero d'ordine: 60</para>
        ''' </summary>
        Public Property Q62Startup2() As Int64
            Get
                ' Reads with False, matching Q62Startup2(False). This is a separate column from
                ' Q62StartUp, and the two names differ only in case and the trailing 2.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62Startup2Column), Me.dt760_029.Q62Startup2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Writes Q62Startup2Column, not Q62StartUpColumn. Keep the two apart when editing.
                Me.SetField(Me(Me.dt760_029.Q62Startup2Column), value, Me.dt760_029.Q62Startup2Column.ColumnName)
            End Set
        End Property

        ''' <overloads>
        ''' <summary> Legge il valore di Q62Startup2 specificando la modalita' di trattamento dei dati. </summary>
        ''' <param name="bolNegative"> Se Vero i valori nulli vengono convertiti in numeri negativi, se falso in positivi. </param>
        ''' </overloads>
        Public ReadOnly Property Q62Startup2(ByVal bolNegative As Boolean) As Int64
            Get
                ' The read-only overload for choosing the empty-value conversion for this column.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62Startup2Column), Me.dt760_029.Q62Startup2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' 'proprietà della colonna
        ''' <para>Nome colonna: Q62ErogLib</para>
        ''' <para>Tipo di base: Int64</para>
        ''' <para>Tipo logico: campo</para>
        ''' <para>Obbligatoria: Obbligatoria</para>
        ''' <para>Lunghezza massima: 15</para>
        ''' <para>Numerica: NumericoSenzaZeriNonSignificativi con 0 decimali</para>
        ''' <para>Intervallo ammesso: min -999999999999999, max 999999999999999, granularità 1</para>
        ''' <para>Allinea a destra</para>
        ''' <para>Numero d'ordine: 61</para>
        ''' </summary>
        Public Property Q62ErogLib() As Int64
            Get
                ' Reads with False, matching Q62ErogLib(False).
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62ErogLibColumn), Me.dt760_029.Q62ErogLibColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Stored as given, with no check in this setter.
                Me.SetField(Me(Me.dt760_029.Q62ErogLibColumn), value, Me.dt760_029.Q62ErogLibColumn.ColumnName)
            End Set
        End Property

        ''' <overloads>
        ''' <summary> Legge il valore di Q62ErogLib specificando la modalita' di trattamento dei dati. </summary>
        ''' <param name="bolNegative"> Se Vero i valori nulli vengono convertiti in numeri negativi, se falso in positivi. </param>
        ''' </overloads>
        Public ReadOnly Property Q62ErogLib(ByVal bolNegative As Boolean) As Int64
            Get
                ' The read-only overload for choosing the empty-value conversion for this column.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62ErogLibColumn), Me.dt760_029.Q62ErogLibColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' 'proprietà della colonna
        ''' <para>Nome colonna: Q62AltrDet</para>
        ''' <para>Tipo di base: Int64</para>
        ''' <para>Tipo logico: campo</para>
        ''' <para>Obbligatoria: Obbligatoria</para>
        ''' <para>Lunghezza massima: 15</para>
        ''' <para>Numerica: NumericoSenzaZeriNonSignificativi con 0 decimali</para>
        ''' <para>Intervallo ammesso: min -999999999999999, max 999999999999999, granularità 1</para>
        ''' <para>Allinea a destra</para>
        ''' <para>Numero d'ordine: 62</para>
        ''' </summary>
        Public Property Q62AltrDet() As Int64
            Get
                ' Reads with False, matching Q62AltrDet(False).
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62AltrDetColumn), Me.dt760_029.Q62AltrDetColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Stored as given, with no check in this setter.
                Me.SetField(Me(Me.dt760_029.Q62AltrDetColumn), value, Me.dt760_029.Q62AltrDetColumn.ColumnName)
            End Set
        End Property

        ''' <overloads>
        ''' <summary> Legge il valore di Q62AltrDet specificando la modalita' di trattamento dei dati. </summary>
        ''' <param name="bolNegative"> Se Vero i valori nulli vengono convertiti in numeri negativi, se falso in positivi. </param>
        ''' </overloads>
        Public ReadOnly Property Q62AltrDet(ByVal bolNegative As Boolean) As Int64
            Get
                ' The read-only overload for choosing the empty-value conversion for this column.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62AltrDetColumn), Me.dt760_029.Q62AltrDetColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' 'proprietà della colonna
        ''' <para>Nome colonna: Q62Detrazioni</para>
        ''' <para>Tipo di base: Int64</para>
        ''' <para>Tipo logico: campo</para>
        ''' <para>Obbligatoria: Obbligatoria</para>
        ''' <para>Lunghezza massima: 15</para>
        ''' <para>Numerica: NumericoSenzaZeriNonSignificativi con 0 decimali</para>
        ''' <para>Intervallo ammesso: min -999999999999999, max 999999999999999, granularità 1</para>
        ''' <para>Allinea a destra</para>
        ''' <para>Numero d'ordine: 63</para>
        ''' </summary>
        Public Property Q62Detrazioni() As Int64
            Get
                ' Reads with False, matching Q62Detrazioni(False).
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62DetrazioniColumn), Me.dt760_029.Q62DetrazioniColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Stored as given, with no check in this setter.
                Me.SetField(Me(Me.dt760_029.Q62DetrazioniColumn), value, Me.dt760_029.Q62DetrazioniColumn.ColumnName)
            End Set
        End Property

        ''' <overloads>
        ''' <summary> Legge il valore di Q62Detrazioni specificando la modalita' di trattamento dei dati. </summary>
        ''' <param name="bolNegative"> Se Vero i valori nulli vengono convertiti in numeri negativi, se falso in positivi. </param>
        ''' </overloads>
        Public ReadOnly Property Q62Detrazioni(ByVal bolNegative As Boolean) As Int64
            Get
                ' The read-only overload for choosing the empty-value conversion for this column.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62DetrazioniColumn), Me.dt760_029.Q62DetrazioniColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' 'proprietà della colonna
        ''' <para>Nome colonna: Q62ImpNetta</para>
        ''' <para>Tipo di base: Int64</para>
        ''' <para>Tipo logico: campo</para>
        ''' <para>Obbligatoria: Obbligatoria</para>
        ''' <para>Lunghezza massima: 15</para>
        ''' <para>Numerica: NumericoSenzaZeriNonSignificativi con 0 decimali</para>
        ''' <para>Intervallo ammesso: min -999999999999999, max 999999999999999, granularità 1</para>
        ''' <para>Allinea a destra</para>
        ''' <para>Numero d'ordine: 64</para>
        ''' </summary>
        Public Property Q62ImpNetta() As Int64
            Get
                ' Reads with False, matching Q62ImpNetta(False).
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62ImpNettaColumn), Me.dt760_029.Q62ImpNettaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Stored as given, with no check in this setter. Nothing here derives this amount
                ' from the other columns.
                Me.SetField(Me(Me.dt760_029.Q62ImpNettaColumn), value, Me.dt760_029.Q62ImpNettaColumn.ColumnName)
            End Set
        End Property

        ''' <overloads>
        ''' <summary> Legge il valore di Q62ImpNetta specificando la modalita' di trattamento dei dati. </summary>
        ''' <param name="bolNegative"> Se Vero i valori nulli vengono convertiti in numeri negativi, se falso in positivi. </param>
        ''' </overloads>
        Public ReadOnly Property Q62ImpNetta(ByVal bolNegative As Boolean) As Int64
            Get
                ' The read-only overload for choosing the empty-value conversion for this column.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62ImpNettaColumn), Me.dt760_029.Q62ImpNettaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' 'proprietà della colonna
        ''' <para>Nome colonna: Q62CredImpRit</para>
        ''' <para>Tipo di base: Int64</para>
        ''' <para>Tipo logico: campo</para>
        ''' <para>Obbligatoria: Obbligatoria</para>
        ''' <para>Lunghezza massima: 15</para>
        ''' <para>Numerica: NumericoSenzaZeriNonSignificativi con 0 decimali</para>
        ''' <para>Intervallo ammesso: min -999999999999999, max 999999999999999, granularità 1</para>
        ''' <para>Allinea a destra</para>
        ''' <para>Numero d'ordine: 65</para>
        ''' </summary>
        Public Property Q62CredImpRit() As Int64
            Get
                ' Reads with False, matching Q62CredImpRit(False).
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62CredImpRitColumn), Me.dt760_029.Q62CredImpRitColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Stored as given, with no check in this setter.
                Me.SetField(Me(Me.dt760_029.Q62CredImpRitColumn), value, Me.dt760_029.Q62CredImpRitColumn.ColumnName)
            End Set
        End Property

        ''' <overloads>
        ''' <summary> Legge il valore di Q62CredImpRit specificando la modalita' di trattamento dei dati. </summary>
        ''' <param name="bolNegative"> Se Vero i valori nulli vengono convertiti in numeri negativi, se falso in positivi. </param>
        ''' </overloads>
        Public ReadOnly Property Q62CredImpRit(ByVal bolNegative As Boolean) As Int64
            Get
                ' The read-only overload for choosing the empty-value conversion for this column.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62CredImpRitColumn), Me.dt760_029.Q62CredImpRitColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' 'proprietà della colonna
        ''' <para>Nome colonna: Q62AlloggiSoc</para>
        ''' <para>Tipo di base: Int64</para>
        ''' <para>Tipo logico: campo</para>
        ''' <para>Obbligatoria: Obbligatoria</para>
        ''' <para>Lunghezza massima: 15</para>
        ''' <para>Numerica: NumericoSenzaZeriNonSignificativi con 0 decimali</para>
        ''' <para>Intervallo ammesso: min -999999999999999, max 999999999999999, granularità 1</para>
        ''' <para>Allinea a destra</para>
        ''' <para>Numero d'ordine: 66</para>
        ''' </summary>
        Public Property Q62AlloggiSoc() As Int64
            Get
                ' Reads with False, matching Q62AlloggiSoc(False).
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62AlloggiSocColumn), Me.dt760_029.Q62AlloggiSocColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Stored as given, with no check in this setter.
                Me.SetField(Me(Me.dt760_029.Q62AlloggiSocColumn), value, Me.dt760_029.Q62AlloggiSocColumn.ColumnName)
            End Set
        End Property

        ''' <overloads>
        ''' <summary> Legge il valore di Q62AlloggiSoc specificando la modalita' di trattamento dei dati. </summary>
        ''' <param name="bolNegative"> Se Vero i valori nulli vengono convertiti in numeri negativi, se falso in positivi. </param>
        ''' </overloads>
        Public ReadOnly Property Q62AlloggiSoc(ByVal bolNegative As Boolean) As Int64
            Get
                ' The read-only overload for choosing the empty-value conversion for this column.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62AlloggiSocColumn), Me.dt760_029.Q62AlloggiSocColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' 'proprietà della colonna
        ''' <para>Nome colonna: Q62AltriCre</para>
        ''' <para>Tipo di base: Int64</para>
        ''' <para>Tipo logico: campo</para>
        ''' <para>Obbligatoria: Obbligatoria</para>
        ''' <para>Lunghezza massima: 15</para>
        ''' <para>Numerica: NumericoSenzaZeriNonSignificativi con 0 decimali</para>
        ''' <para>Intervallo ammesso: min -999999999999999, max 999999999999999, granularità 1</para>
        ''' <para>Allinea a destra</para>
        ''' <para>Numero d'ordine: 67</para>
        ''' </summary>
        Public Property Q62AltriCre() As Int64
            Get
                ' Reads with False, matching Q62AltriCre(False).
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62AltriCreColumn), Me.dt760_029.Q62AltriCreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Stored as given, with no check in this setter.
                Me.SetField(Me(Me.dt760_029.Q62AltriCreColumn), value, Me.dt760_029.Q62AltriCreColumn.ColumnName)
            End Set
        End Property

        ''' <overloads>
        ''' <summary> Legge il valore di Q62AltriCre specificando la modalita' di trattamento dei dati. </summary>
        ''' <param name="bolNegative"> Se Vero i valori nulli vengono convertiti in numeri negativi, se falso in positivi. </param>
        ''' </overloads>
        Public ReadOnly Property Q62AltriCre(ByVal bolNegative As Boolean) As Int64
            Get
                ' The read-only overload for choosing the empty-value conversion for this column.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62AltriCreColumn), Me.dt760_029.Q62AltriCreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' 'proprietà della colonna
        ''' <para>Nome colonna: Q62CredImpImp</para>
        ''' <para>Tipo di base: Int64</para>
        ''' <para>Tipo logico: campo</para>
        ''' <para>Obbligatoria: Obbligatoria</para>
        ''' <para>Lunghezza massima: 15</para>
        ''' <para>Numerica: NumericoSenzaZeriNonSignificativi con 0 decimali</para>
        ''' <para>Intervallo ammesso: min -999999999999999, max 999999999999999, granularità 1</para>
        ''' <para>Allinea a destra</para>
        ''' <para>Numero d'ordine: 68</para>
        ''' </summary>
        Public Property Q62CredImpImp() As Int64
            Get
                ' Reads with False, matching Q62CredImpImp(False). This is a separate column from
                ' Q62CredImpRit.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62CredImpImpColumn), Me.dt760_029.Q62CredImpImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Writes Q62CredImpImpColumn, not Q62CredImpRitColumn. Keep the two apart when
                ' editing.
                Me.SetField(Me(Me.dt760_029.Q62CredImpImpColumn), value, Me.dt760_029.Q62CredImpImpColumn.ColumnName)
            End Set
        End Property

        ''' <overloads>
        ''' <summary> Legge il valore di Q62CredImpImp specificando la modalita' di trattamento dei dati. </summary>
        ''' <param name="bolNegative"> Se Vero i valori nulli vengono convertiti in numeri negativi, se falso in positivi. </param>
        ''' </overloads>
        Public ReadOnly Property Q62CredImpImp(ByVal bolNegative As Boolean) As Int64
            Get
                ' The read-only overload for choosing the empty-value conversion for this column.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62CredImpImpColumn), Me.dt760_029.Q62CredImpImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' 'proprietà della colonna
        ''' <para>Nome colonna: Q62UnicoPrec</para>
        ''' <para>Tipo di base: Int64</para>
        ''' <para>Tipo logico: campo</para>
        ''' <para>Obbligatoria: Obbligatoria</para>
        ''' <para>Lunghezza massima: 15</para>
        ''' <para>Numerica: NumericoSenzaZeriNonSignificativi con 0 decimali</para>
        ''' <para>Intervallo ammesso: min -999999999999999, max 999999999999999, granularità 1</para>
        ''' <para>Allinea a destra</para>
        ''' <para>Numero d'ordine: 69</para>
        ''' </summary>
        Public Property Q62UnicoPrec() As Int64
            Get
                ' Reads with False, matching Q62UnicoPrec(False).
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62UnicoPrecColumn), Me.dt760_029.Q62UnicoPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Stored as given, with no check in this setter.
                Me.SetField(Me(Me.dt760_029.Q62UnicoPrecColumn), value, Me.dt760_029.Q62UnicoPrecColumn.ColumnName)
            End Set
        End Property

        ''' <overloads>
        ''' <summary> Legge il valore di Q62UnicoPrec specificando la modalita' di trattamento dei dati. </summary>
        ''' <param name="bolNegative"> Se Vero i valori nulli vengono convertiti in numeri negativi, se falso in positivi. </param>
        ''' </overloads>
        Public ReadOnly Property Q62UnicoPrec(ByVal bolNegative As Boolean) As Int64
            Get
                ' The read-only overload for choosing the empty-value conversion for this column.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62UnicoPrecColumn), Me.dt760_029.Q62UnicoPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' 'proprietà della colonna
        ''' <para>Nome colonna: Q62DaRV</para>
        ''' <para>Tipo di base: Int64</para>
        ''' <para>Tipo logico: campo</para>
        ''' <para>Obbligatoria: Obbligatoria</para>
        ''' <para>Lunghezza massima: 15</para>
        ''' <para>Numerica: NumericoSenzaZeriNonSignificativi con 0 decimali</para>
        ''' <para>Intervallo ammesso: min -999999999999999, max 999999999999999, granularità 1</para>
        ''' <para>Allinea a destra</para>
        ''' <para>Numero d'ordine: 70</para>
        ''' </summary>
        Public Property Q62DaRV() As Int64
            Get
                ' Reads with False, matching Q62DaRV(False). It is the last column in this row,
                ' with order number 70.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62DaRVColumn), Me.dt760_029.Q62DaRVColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Stored as given, with no check in this setter.
                Me.SetField(Me(Me.dt760_029.Q62DaRVColumn), value, Me.dt760_029.Q62DaRVColumn.ColumnName)
            End Set
        End Property

        ''' <overloads>
        ''' <summary> Legge il valore di Q62DaRV specificando la modalita' di trattamento dei dati. </summary>
        ''' <param name="bolNegative"> Se Vero i valori nulli vengono convertiti in numeri negativi, se falso in positivi. </param>
        ''' </overloads>
        Public ReadOnly Property Q62DaRV(ByVal bolNegative As Boolean) As Int64
            Get
                ' The read-only overload for choosing the empty-value conversion for this column.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62DaRVColumn), Me.dt760_029.Q62DaRVColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

#End Region

End Class
