Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_032Row
        Inherits DataRowBase

        ''' <summary>
        ''' SEZ.I (E-I) RIGO 2.1.2.A2
        ''' Fons:   3 Car.:   9 Dec.:  2 Iniz.:  60 Fine:  70 Lung:  11 Segno Ass.
        ''' 760_032 in ACOSS0024_contab_obblig_conto_econom_DB_ELIMINABILE
        ''' </summary>
        ''' <value>Decimal</value>
        ''' <returns>Decimal</returns>
        Public ReadOnly Property TotIIIRata_23_2(ByVal bolNegative As Boolean) As Decimal
            Get
                ' bolNegative is passed straight to GetFieldDec. This amount has only this
                ' read-only accessor, so this class offers no way to write it.
                Return Me.GetFieldDec(Me(dt760_032.TotIIIRata_23_2Column), dt760_032.TotIIIRata_23_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SEZ.I (E-I) RIGO 2.1.2.A2
        ''' Fons:   3 Car.:   9 Dec.:  2 Iniz.:  60 Fine:  70 Lung:  11 Segno Ass.
        ''' 760_032 in ACOSS0024_contab_obblig_conto_econom_DB_ELIMINABILE
        ''' </summary>
        ''' <value>Decimal</value>
        ''' <returns>Decimal</returns>
        Public Property Filler02 As Decimal
            Get
                ' The plain form always reads with bolNegative False. Use the overload below to
                ' pass True. Both forms read the same column.
                Return Me.GetFieldDec(Me(dt760_032.Filler02Column), dt760_032.Filler02Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_032.Filler02Column), Value, dt760_032.Filler02Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same column as the read-write Filler02. Only the bolNegative
        ''' flag passed to GetFieldDec differs.
        ''' </summary>
        Public ReadOnly Property Filler02(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.Filler02Column), dt760_032.Filler02Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Tot_II_Rata_107_2_2
        ''' SEZ.II ULT.COLONNA (rigo 2.3.1, 2.5.1 e 3) RIGO 2.3.1
        ''' Fons:   3 Car.:   9 Dec.:  2 Iniz.:  60 Fine:  70 Lung:  11 Segno Ass.
        ''' 760_032 in ACOSS0024_contab_obblig_conto_econom_DB_ELIMINABILE
        ''' </summary>
        ''' <value>Decimal</value>
        ''' <returns>Decimal</returns>
        Public Property TotIIRata107_23_2_2 As Decimal
            Get
                ' The same pairing applies to each amount column below: the read-write form always
                ' passes False, and the read-only overload passes the caller's flag.
                Return Me.GetFieldDec(Me(dt760_032.TotIIRata107_23_2_2Column), dt760_032.TotIIRata107_23_2_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_032.TotIIRata107_23_2_2Column), Value, dt760_032.TotIIRata107_23_2_2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same column as the read-write TotIIRata107_23_2_2 and cannot
        ''' write it.
        ''' </summary>
        Public ReadOnly Property TotIIRata107_23_2_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.TotIIRata107_23_2_2Column), dt760_032.TotIIRata107_23_2_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Tot_III_Rata_107_2_2
        ''' SEZ.II ULT.COLONNA (rigo 2.3.1, 2.5.1 e 3) RIGO 2.5.1
        ''' Fons:   3 Car.:   9 Dec.:  2 Iniz.:  60 Fine:  70 Lung:  11 Segno Ass.
        ''' 760_032 in ACOSS0024_contab_obblig_conto_econom_DB_ELIMINABILE
        ''' </summary>
        ''' <value>Decimal</value>
        ''' <returns>Decimal</returns>
        Public Property TotIIIRata107_23_2 As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.TotIIIRata107_23_2Column), dt760_032.TotIIIRata107_23_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_032.TotIIIRata107_23_2Column), Value, dt760_032.TotIIIRata107_23_2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same column as the read-write TotIIIRata107_23_2 and cannot
        ''' write it.
        ''' </summary>
        Public ReadOnly Property TotIIIRata107_23_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.TotIIIRata107_23_2Column), dt760_032.TotIIIRata107_23_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Imp_Sos_Residua
        ''' DATI AZIENDA RIGO 2.12.1
        ''' Fons:   3 Car.:   9 Dec.:  2 Iniz.:  60 Fine:  70 Lung:  11 Segno Ass.
        ''' 760_032 in ACOSS0024_contab_obblig_conto_econom_DB_ELIMINABILE
        ''' </summary>
        ''' <value>Decimal</value>
        ''' <returns>Decimal</returns>
        Public Property ImpSosResidua As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSosResiduaColumn), dt760_032.ImpSosResiduaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_032.ImpSosResiduaColumn), Value, dt760_032.ImpSosResiduaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same column as the read-write ImpSosResidua and cannot write it.
        ''' </summary>
        Public ReadOnly Property ImpSosResidua(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.ImpSosResiduaColumn), dt760_032.ImpSosResiduaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Calc_Cam
        ''' FASE:   4 Car.:   1 Dec.:  0 Iniz.:  67 Fine:  67 Lung:   1 Segno Negativo non Ammesso
        ''' 760_032 in ACOSS0024_contab_obblig_conto_econom_DB_ELIMINABILE
        ''' </summary>
        ''' <value>Short</value>
        ''' <returns>Short</returns>
        Public Property Calc_Cam As Short
            Get
                ' GetFieldShort takes no sign flag, so the coded Short columns have no bolNegative
                ' overload.
                Return Me.GetFieldShort(Me(dt760_032.Calc_CamColumn), dt760_032.Calc_CamColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Const strAmmessi As String = "0|1"
                ' Contains tests for a substring of the pipe-separated list, not for a whole
                ' entry. It still accepts exactly 0 and 1. The text of a Short never contains "|",
                ' and a multi-digit or negative value such as 10 or -1 is not a substring of
                ' "0|1". Adding a multi-digit code would break this: with "0|1|12", the value 2
                ' would also pass because "2" occurs inside "12".
                If Not strAmmessi.Contains(Value.ToString) Then
                    ' When a value is rejected, the setter shows a modal message and returns
                    ' normally. No exception is raised and SetField is not called, so the column
                    ' keeps what it held before. The caller cannot tell from the call that the
                    ' write was refused.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_Cam della tabella 760_032", Value.ToString))
                Else

                    ' Reached only for a listed code. The getter applies no such check, so
                    ' whatever the column already holds is returned unchanged.
                    Me.SetField(Me(dt760_032.Calc_CamColumn), Value, dt760_032.Calc_CamColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' TipoSez
        ''' TIPO SEZIONE:   5 Car.:   1 Dec.:  0 Iniz.:  68 Fine:  68 Lung:   1 Segno Negativo non Ammesso
        ''' 760_032 in ACOSS0024_contab_obblig_conto_econom_DB_ELIMINABILE
        ''' </summary>
        ''' <value>Short</value>
        ''' <returns>Short</returns>
        Public Property TipoSez As Short
            Get
                Return Me.GetFieldShort(Me(dt760_032.TipoSezColumn), dt760_032.TipoSezColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Allowed codes for TipoSez are 0 and 1.
                Const strAmmessi As String = "0|1"
                ' This is the same substring test as Calc_Cam. It is exact only because every
                ' listed code is a single digit.
                If Not strAmmessi.Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSez della tabella 760_032", Value.ToString))
                Else

                    Me.SetField(Me(dt760_032.TipoSezColumn), Value, dt760_032.TipoSezColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' StartUp
        ''' 760_032 in ACOSS0024_contab_obblig_conto_econom_DB_ELIMINABILE
        ''' </summary>
        ''' <value>Stringa (senza punti)</value>
        ''' <returns>Stringa (senza punti)</returns>
        Public Property StartUp As String
            Get
                Return Me.GetFieldString(Me(dt760_032.StartUpColumn), dt760_032.StartUpColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' No allowed-list or length check is made here, unlike in the coded Short setters.
                Me.SetField(Me(dt760_032.StartUpColumn), Value, dt760_032.StartUpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Data_Reg_Imprese
        ''' Fons:   3 Car.:   9 Dec.:  0 Iniz.:   2 Fine:  10 Lung:  10 a Blank
        ''' 760_032 in ACOSS0024_contab_obblig_conto_econom_DB_ELIMINABILE
        ''' </summary>
        ''' <value>Stringa (senza punti)</value>
        ''' <returns>Stringa (senza punti)</returns>
        Public Property DataRegImprese As String
            Get
                Return Me.GetFieldString(Me(dt760_032.DataRegImpreseColumn), dt760_032.DataRegImpreseColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The summary gives length 10, but this setter does not enforce it. Any string is
                ' handed to SetField.
                Me.SetField(Me(dt760_032.DataRegImpreseColumn), Value, dt760_032.DataRegImpreseColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Iscritto
        ''' Fons:   3 Car.:   9 Dec.:  0 Iniz.:  17 Fine:  25 Lung:   9 a Blank
        ''' 760_032 in ACOSS0024_contab_obblig_conto_econom_DB_ELIMINABILE
        ''' </summary>
        ''' <value>Stringa (senza punti)</value>
        ''' <returns>Stringa (senza punti)</returns>
        Public Property Iscritto As String
            Get
                Return Me.GetFieldString(Me(dt760_032.IscrittoColumn), dt760_032.IscrittoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_032.IscrittoColumn), Value, dt760_032.IscrittoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Iscritto_REA
        ''' Fons:   3 Car.:   9 Dec.:  0 Iniz.:  26 Fine:  34 Lung:   9 a Blank
        ''' 760_032 in ACOSS0024_contab_obblig_conto_econom_DB_ELIMINABILE
        ''' </summary>
        ''' <value>Stringa (senza punti)</value>
        ''' <returns>Stringa (senza punti)</returns>
        Public Property IscrittoREA As String
            Get
                Return Me.GetFieldString(Me(dt760_032.IscrittoREAColumn), dt760_032.IscrittoREAColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_032.IscrittoREAColumn), Value, dt760_032.IscrittoREAColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Tipo_Impresa
        ''' TIPO IMPRESA:   5 Car.:   1 Dec.:  0 Iniz.:  62 Fine:  62 Lung:   1 Segno Negativo non Ammesso
        ''' 760_032 in ACOSS0024_contab_obblig_conto_econom_DB_ELIMINABILE
        ''' </summary>
        ''' <value>Short</value>
        ''' <returns>Short</returns>
        Public Property TipoImpresa As Short
            Get
                Return Me.GetFieldShort(Me(dt760_032.TipoImpresaColumn), dt760_032.TipoImpresaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Allowed codes are 0 to 5, all single digits, so the substring test accepts
                ' exactly these six values.
                Const strAmmessi As String = "0|1|2|3|4|5"
                ' A rejected value only produces a message, and the previous TipoImpresa value
                ' stays in the column.
                If Not strAmmessi.Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoImpresa della tabella 760_032", Value.ToString))
                Else

                    Me.SetField(Me(dt760_032.TipoImpresaColumn), Value, dt760_032.TipoImpresaColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Cod_Ente_Loc
        ''' Fons:   3 Car.:   1 Dec.:  0 Iniz.:  63 Fine:  63 Lung:   1 Segno Negativo non Ammesso
        ''' 760_032 in ACOSS0024_contab_obblig_conto_econom_DB_ELIMINABILE
        ''' </summary>
        ''' <value>Stringa (senza punti)</value>
        ''' <returns>Stringa (senza punti)</returns>
        Public Property CodEnteLoc As String
            Get
                Return Me.GetFieldString(Me(dt760_032.CodEnteLocColumn), dt760_032.CodEnteLocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The summary describes a one-character field, but the setter checks neither
                ' length nor content.
                Me.SetField(Me(dt760_032.CodEnteLocColumn), Value, dt760_032.CodEnteLocColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TipoCateg
        ''' FASE:   4 Car.:   1 Dec.:  0 Iniz.:  64 Fine:  64 Lung:   1 Segno Negativo non Ammesso
        ''' 760_032 in ACOSS0024_contab_obblig_conto_econom_DB_ELIMINABILE
        ''' </summary>
        ''' <value>Short</value>
        ''' <returns>Short</returns>
        Public Property TipoCateg As Short
            Get
                Return Me.GetFieldShort(Me(dt760_032.TipoCategColumn), dt760_032.TipoCategColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The list is the same as TipoImpresa's: 0 to 5, each a single digit.
                Const strAmmessi As String = "0|1|2|3|4|5"
                ' The substring test accepts exactly the listed digits. On rejection it shows the
                ' message and leaves TipoCateg unchanged.
                If Not strAmmessi.Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoCateg della tabella 760_032", Value.ToString))
                Else

                    Me.SetField(Me(dt760_032.TipoCategColumn), Value, dt760_032.TipoCategColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' TipoSogg
        ''' FASE:   4 Car.:   1 Dec.:  0 Iniz.:  65 Fine:  65 Lung:   1 Segno Negativo non Ammesso
        ''' 760_032 in ACOSS0024_contab_obblig_conto_econom_DB_ELIMINABILE
        ''' </summary>
        ''' <value>Short</value>
        ''' <returns>Short</returns>
        Public Property TipoSogg As Short
            Get
                Return Me.GetFieldShort(Me(dt760_032.TipoSoggColumn), dt760_032.TipoSoggColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Allowed codes are 0 to 4. The value 5, accepted by TipoImpresa and TipoCateg, is
                ' refused here.
                Const strAmmessi As String = "0|1|2|3|4"
                ' The substring test accepts exactly the listed digits. On rejection it shows the
                ' message and leaves TipoSogg unchanged.
                If Not strAmmessi.Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSogg della tabella 760_032", Value.ToString))
                Else

                    Me.SetField(Me(dt760_032.TipoSoggColumn), Value, dt760_032.TipoSoggColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Conf_Fatt
        ''' Fons:   3 Car.:   9 Dec.:  0 Iniz.:  43 Fine:  51 Lung:   9 a Blank
        ''' 760_032 in ACOSS0024_contab_obblig_conto_econom_DB_ELIMINABILE
        ''' </summary>
        ''' <value>Stringa (senza punti)</value>
        ''' <returns>Stringa (senza punti)</returns>
        Public Property ConfFatt As String
            Get
                Return Me.GetFieldString(Me(dt760_032.ConfFattColumn), dt760_032.ConfFattColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_032.ConfFattColumn), Value, dt760_032.ConfFattColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calc_Fatt
        ''' 760_032 in ACOSS0024_contab_obblig_conto_econom_DB_ELIMINABILE
        ''' </summary>
        ''' <value>Short</value>
        ''' <returns>Short</returns>
        Public Property Calc_Fatt As Short
            Get
                Return Me.GetFieldShort(Me(dt760_032.Calc_FattColumn), dt760_032.Calc_FattColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Calc_Fatt has no allowed-list check, unlike Calc_Cam. Any Short value is handed
                ' to SetField.
                Me.SetField(Me(dt760_032.Calc_FattColumn), Value, dt760_032.Calc_FattColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' E_Fatturato
        ''' 760_032 in ACOSS0024_contab_obblig_conto_econom_DB_ELIMINABILE
        ''' </summary>
        ''' <value>Long</value>
        ''' <returns>Long</returns>
        Public Property E_Fatturato As Long
            Get
                ' This Long column is read through GetFieldlong with bolNegative False. The
                ' overload below passes the caller's flag instead.
                Return Me.GetFieldlong(Me(dt760_032.E_FatturatoColumn), dt760_032.E_FatturatoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_032.E_FatturatoColumn), Value, dt760_032.E_FatturatoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same column as the read-write E_Fatturato and cannot write it.
        ''' </summary>
        Public ReadOnly Property E_Fatturato(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_032.E_FatturatoColumn), dt760_032.E_FatturatoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Dir_CamDovuto
        ''' SEZ.II ULT.COLONNA (rigo 2.3.1, 2.5.1 e 3) RIGO 3.6
        ''' Fons:   3 Car.:   9 Dec.:  2 Iniz.:  60 Fine:  70 Lung:  11 Segno Ass.
        ''' 760_032 in ACOSS0024_contab_obblig_conto_econom_DB_ELIMINABILE
        ''' </summary>
        ''' <value>Decimal</value>
        ''' <returns>Decimal</returns>
        Public Property DirCamDovuto As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.DirCamDovutoColumn), dt760_032.DirCamDovutoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_032.DirCamDovutoColumn), Value, dt760_032.DirCamDovutoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same column as the read-write DirCamDovuto and cannot write it.
        ''' </summary>
        Public ReadOnly Property DirCamDovuto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.DirCamDovutoColumn), dt760_032.DirCamDovutoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Pagato
        ''' Fons:   3 Car.:   1 Dec.:  0 Iniz.:  61 Fine:  61 Lung:   1 a Blank
        ''' 760_032 in ACOSS0024_contab_obblig_conto_econom_DB_ELIMINABILE
        ''' </summary>
        ''' <value>Stringa (senza punti)</value>
        ''' <returns>Stringa (senza punti)</returns>
        Public Property Pagato As String
            Get
                Return Me.GetFieldString(Me(dt760_032.PagatoColumn), dt760_032.PagatoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The summary gives length 1, but the setter does not enforce it.
                Me.SetField(Me(dt760_032.PagatoColumn), Value, dt760_032.PagatoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Dir_CamVers
        ''' SEZ.II ULT.COLONNA (rigo 2.3.1, 2.5.1 e 3) RIGO 3.10
        ''' Fons:   3 Car.:   9 Dec.:  2 Iniz.:  60 Fine:  70 Lung:  11 
        ''' 760_032 in ACOSS0024_contab_obblig_conto_econom_DB_ELIMINABILE
        ''' </summary>
        ''' <value>Decimal</value>
        ''' <returns>Decimal</returns>
        Public Property DirCamVers As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.DirCamVersColumn), dt760_032.DirCamVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_032.DirCamVersColumn), Value, dt760_032.DirCamVersColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same column as the read-write DirCamVers and cannot write it.
        ''' </summary>
        Public ReadOnly Property DirCamVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.DirCamVersColumn), dt760_032.DirCamVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Dir_Annuo
        ''' SEZ.II ULT.COLONNA (rigi 2.3.1, 2.5.1 e 3) RIGO 2.2
        ''' Fons:   3 Car.:   9 Dec.:  2 Iniz.:  60 Fine:  70 Lung:  11 Segno Ass.
        ''' 760_032 in ACOSS0024_contab_obblig_conto_econom_DB_ELIMINABILE
        ''' </summary>
        ''' <value>Decimal</value>
        ''' <returns>Decimal</returns>
        Public Property DirAnnuo As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.DirAnnuoColumn), dt760_032.DirAnnuoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_032.DirAnnuoColumn), Value, dt760_032.DirAnnuoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same column as the read-write DirAnnuo and cannot write it.
        ''' </summary>
        Public ReadOnly Property DirAnnuo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_032.DirAnnuoColumn), dt760_032.DirAnnuoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Dir_Annuo_Tot
        ''' SEZ.II ULT.COLONNA (rigi 2.3.1, 2.5.1 e 3) RIGO 0
        ''' Fons:   3 Car.:   9 Dec.:  2 Iniz.:  60 Fine:  70 Lung:  11 Segno Ass.
        ''' 760_032 in ACOSS0024_contab_obblig_conto_econom_DB_ELIMINABILE
        ''' </summary>
        ''' <value>Decimal</value>
        ''' <returns>Decimal</returns>
        Public Property DirAnnuoTot As Decimal
            Get
                ' DirAnnuoTot has no bolNegative overload, so this class always reads it with
                ' False.
                Return Me.GetFieldDec(Me(dt760_032.DirAnnuoTotColumn), dt760_032.DirAnnuoTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_032.DirAnnuoTotColumn), Value, dt760_032.DirAnnuoTotColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
