Option Strict Off
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_138
    Inherits DataSetBase
    
    
    Partial Public Class _760_138Row
        Inherits DataRowBase
        
        '''<summary>
        '''Rappresenta l'accesso al valore della colonna 'ImportoDetrazioniAnnuo138'.<br/>
        '''<b>Tipo SQL: </b> System.Decimal(System.Decimal).<br/>
        '''</summary>
        '''<param name="bolNegative">Se true ritorna il valore del campo invertito (utile per la gestione delle scritture contabili)</param>
        Public ReadOnly Property S505Detraz(ByVal bolNegative As Boolean) As Long
            Get
                ' This reads the same column as the parameterless S505Detraz. The flag is handed
                ' straight to GetFieldlong, so True requests the inverted value described above
                ' and False matches the plain read.
                Return Me.GetFieldlong(Me(Me.dt760_138.S505DetrazColumn), Me.dt760_138.S505DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The parameterless form always passes False. Both forms must name the same column, or the
        ''' signed and plain reads of this amount will refer to different data.
        ''' </summary>
        Public Property S505Detraz() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_138.S505DetrazColumn), Me.dt760_138.S505DetrazColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_138.S505DetrazColumn), value, Me.dt760_138.S505DetrazColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta l'accesso al valore della colonna '% Detrazione 138'.<br/>
        '''<b>Tipo SQL: </b> System.Decimal(System.Decimal).<br/>
        '''<b>Valori ammessi: </b>
        '''</summary>
        Public Property S505RateAnn() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_138.S505RateAnnColumn), Me.dt760_138.S505RateAnnColumn.ColumnName)
            End Get
            Set
                ' Unlike Periodo and Perc, no allowed-value check is made here, so any Short,
                ' including zero or a negative number, is stored.
                Me.SetField(Me(Me.dt760_138.S505RateAnnColumn), value, Me.dt760_138.S505RateAnnColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta l'accesso al valore della colonna 'Rata n.'.<br/>
        '''<b>Tipo SQL: </b> System.Int16(System.Int16).<br/>
        '''</summary>
        Public Property S505RataN() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_138.S505RataNColumn), Me.dt760_138.S505RataNColumn.ColumnName)
            End Get
            Set
                ' Any Short is stored as the instalment number, with no check against the
                ' instalment count or against zero.
                Me.SetField(Me(Me.dt760_138.S505RataNColumn), value, Me.dt760_138.S505RataNColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta l'accesso al valore della colonna 'Importo Detrazioni'.<br/>
        '''<b>Tipo SQL: </b> System.Decimal(System.Decimal).<br/>
        '''<param name="bolNegative">Se true ritorna il valore del campo invertito (utile per la gestione delle scritture contabili)</param>
        '''</summary>
        Public ReadOnly Property S505ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_138.S505ImpRataColumn), Me.dt760_138.S505ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S505ImpRata() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_138.S505ImpRataColumn), Me.dt760_138.S505ImpRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_138.S505ImpRataColumn), value, Me.dt760_138.S505ImpRataColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta l'accesso al valore della colonna 'Anno Fiscale'.<br/>
        '''<b>Tipo SQL: </b> System.String(System.Char(fixed)).<br/>
        '''</summary>
        Public Property S506Anno() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_138.S506AnnoColumn), Me.dt760_138.S506AnnoColumn.ColumnName)
            End Get
            Set
                ' The year goes into a fixed-length character column exactly as given. No length,
                ' digit or range check is made here, so an empty or non-numeric string is passed
                ' on unchanged.
                Me.SetField(Me(Me.dt760_138.S506AnnoColumn), value, Me.dt760_138.S506AnnoColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta l'accesso al valore della colonna 'Periodo'.<br/>
        '''<b>Tipo SQL: </b> System.Int16(System.Int16).<br/>
        '''<b>Valori ammessi: </b>
        '''</summary>
        Public Property S506Periodo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_138.S506PeriodoColumn), Me.dt760_138.S506PeriodoColumn.ColumnName)
            End Get
            Set
                ' The check is a substring test on the pipe-separated text, not a parse of the
                ' list. Every listed code is a single digit with a pipe between any two digits, so
                ' only 0, 2, 3, 5, 6 and 7 match. For example, 4 gives "4", which is absent, and
                ' 23 gives "23", which cannot occur. A negative value such as -2 also fails
                ' because of bridator minus sign.
                If ("0|2|3|5|6|7".Contains(value.ToString) = False) Then
                    ' A rejected value raises no exception. A message box is shown, the field
                    ' keeps bridator previous value, and execution continues after the assignment, so
                    ' the caller cannot tell from the setter alone whether the write took place.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S506Periodo della tabella 760_138", value.ToString))
                Else
                    ' This is only reached for an accepted code. The Short itself is stored, not
                    ' the string used for the check.
                    Me.SetField(Me(Me.dt760_138.S506PeriodoColumn), value, Me.dt760_138.S506PeriodoColumn.ColumnName)
                End If
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta l'accesso al valore della colonna 'Spesa Totale'.<br/>
        '''<b>Tipo SQL: </b> System.Decimal(System.Decimal).<br/>
        '''<param name="bolNegative">Se true ritorna il valore del campo invertito (utile per la gestione delle scritture contabili)</param>
        '''</summary>
        Public ReadOnly Property S506TotSpesa(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the signed read of the total spending for the S506 group. It reads the
                ' same column as the parameterless S506TotSpesa and differs only in the flag
                ' passed.
                Return Me.GetFieldlong(Me(Me.dt760_138.S506TotSpesaColumn), Me.dt760_138.S506TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S506TotSpesa() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_138.S506TotSpesaColumn), Me.dt760_138.S506TotSpesaColumn.ColumnName, False)
            End Get
            Set
                ' The setter takes a Long, so no fractional amount can be written through this
                ' property, whatever precision the column itself has.
                Me.SetField(Me(Me.dt760_138.S506TotSpesaColumn), value, Me.dt760_138.S506TotSpesaColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta l'accesso al valore della colonna 'Spesa Manutenzione'.<br/>
        '''<b>Tipo SQL: </b> System.Decimal(System.Decimal).<br/>
        '''<param name="bolNegative">Se true ritorna il valore del campo invertito (utile per la gestione delle scritture contabili)</param>
        '''</summary>
        Public ReadOnly Property S506SpesaMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_138.S506SpesaManColumn), Me.dt760_138.S506SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S506SpesaMan() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_138.S506SpesaManColumn), Me.dt760_138.S506SpesaManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_138.S506SpesaManColumn), value, Me.dt760_138.S506SpesaManColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta l'accesso al valore della colonna '% Spesa Manutenzione'.<br/>
        '''<b>Tipo SQL: </b> System.Int16(System.Int16).<br/>
        '''<b>Valori ammessi: </b>
        '''</summary>
        Public Property S506Perc() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_138.S506PercColumn), Me.dt760_138.S506PercColumn.ColumnName)
            End Get
            Set
                ' This is the same substring test with a different list, so exactly 0 through 5
                ' are accepted. For example, 6 fails, and 10 fails because "10" never appears in
                ' "0|1|2|3|4|5".
                If ("0|1|2|3|4|5".Contains(value.ToString) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S506Perc della tabella 760_138", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_138.S506PercColumn), value, Me.dt760_138.S506PercColumn.ColumnName)
                End If
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta l'accesso al valore della colonna 'Importo Detrazioni'.<br/>
        '''<b>Tipo SQL: </b> System.Decimal(System.Decimal).<br/>
        '''<param name="bolNegative">Se true ritorna il valore del campo invertito (utile per la gestione delle scritture contabili)</param>
        '''</summary>
        Public ReadOnly Property S506Detraz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_138.S506DetrazColumn), Me.dt760_138.S506DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S506Detraz() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_138.S506DetrazColumn), Me.dt760_138.S506DetrazColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_138.S506DetrazColumn), value, Me.dt760_138.S506DetrazColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta l'accesso al valore della colonna '% Detrazione 138'.<br/>
        '''<b>Tipo SQL: </b> System.Decimal(System.Decimal).<br/>
        '''<b>Valori ammessi: </b>
        '''</summary>
        Public Property S506RateAnn() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_138.S506RateAnnColumn), Me.dt760_138.S506RateAnnColumn.ColumnName)
            End Get
            Set
                ' As with S505RateAnn, any Short is stored without an allowed-value check.
                Me.SetField(Me(Me.dt760_138.S506RateAnnColumn), value, Me.dt760_138.S506RateAnnColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta l'accesso al valore della colonna 'Rata n.'.<br/>
        '''<b>Tipo SQL: </b> System.Int16(System.Int16).<br/>
        '''</summary>
        Public Property S506RataN() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_138.S506RataNColumn), Me.dt760_138.S506RataNColumn.ColumnName)
            End Get
            Set
                ' Any Short is stored as the instalment number; nothing ties it to S506RateAnn.
                Me.SetField(Me(Me.dt760_138.S506RataNColumn), value, Me.dt760_138.S506RataNColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta l'accesso al valore della colonna 'Importo Detrazioni'.<br/>
        '''<b>Tipo SQL: </b> System.Decimal(System.Decimal).<br/>
        '''<param name="bolNegative">Se true ritorna il valore del campo invertito (utile per la gestione delle scritture contabili)</param>
        '''</summary>
        Public ReadOnly Property S506ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_138.S506ImpRataColumn), Me.dt760_138.S506ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S506ImpRata() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_138.S506ImpRataColumn), Me.dt760_138.S506ImpRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_138.S506ImpRataColumn), value, Me.dt760_138.S506ImpRataColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta l'accesso al valore della colonna 'Anno Fiscale'.<br/>
        '''<b>Tipo SQL: </b> System.String(System.Char(fixed)).<br/>
        '''</summary>
        Public Property S507Anno() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_138.S507AnnoColumn), Me.dt760_138.S507AnnoColumn.ColumnName)
            End Get
            Set
                ' The S507 group repeats the S506 layout column for column. Each accessor names
                ' bridator own S507 column, so copying code between groups needs every column reference
                ' changed, or values land in the other year's fields.
                Me.SetField(Me(Me.dt760_138.S507AnnoColumn), value, Me.dt760_138.S507AnnoColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta l'accesso al valore della colonna 'Periodo'.<br/>
        '''<b>Tipo SQL: </b> System.Int16(System.Int16).<br/>
        '''<b>Valori ammessi: </b>
        '''</summary>
        Public Property S507Periodo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_138.S507PeriodoColumn), Me.dt760_138.S507PeriodoColumn.ColumnName)
            End Get
            Set
                ' This list is a separate copy of the one in S506Periodo, not a shared constant.
                ' Changing the allowed codes for one year group leaves the other group accepting
                ' the old codes.
                If ("0|2|3|5|6|7".Contains(value.ToString) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S507Periodo della tabella 760_138", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_138.S507PeriodoColumn), value, Me.dt760_138.S507PeriodoColumn.ColumnName)
                End If
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta l'accesso al valore della colonna 'Spesa Totale'.<br/>
        '''<b>Tipo SQL: </b> System.Decimal(System.Decimal).<br/>
        '''<param name="bolNegative">Se true ritorna il valore del campo invertito (utile per la gestione delle scritture contabili)</param>
        '''</summary>
        Public ReadOnly Property S507TotSpesa(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_138.S507TotSpesaColumn), Me.dt760_138.S507TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S507TotSpesa() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_138.S507TotSpesaColumn), Me.dt760_138.S507TotSpesaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_138.S507TotSpesaColumn), value, Me.dt760_138.S507TotSpesaColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta l'accesso al valore della colonna 'Spesa Manutenzione'.<br/>
        '''<b>Tipo SQL: </b> System.Decimal(System.Decimal).<br/>
        '''<param name="bolNegative">Se true ritorna il valore del campo invertito (utile per la gestione delle scritture contabili)</param>
        '''</summary>
        Public ReadOnly Property S507SpesaMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_138.S507SpesaManColumn), Me.dt760_138.S507SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S507SpesaMan() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_138.S507SpesaManColumn), Me.dt760_138.S507SpesaManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_138.S507SpesaManColumn), value, Me.dt760_138.S507SpesaManColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta l'accesso al valore della colonna '% Spesa Manutenzione'.<br/>
        '''<b>Tipo SQL: </b> System.Int16(System.Int16).<br/>
        '''<b>Valori ammessi: </b>
        '''</summary>
        Public Property S507Perc() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_138.S507PercColumn), Me.dt760_138.S507PercColumn.ColumnName)
            End Get
            Set
                ' This list is a separate copy of the one in S506Perc, so both must be edited
                ' together to keep the two groups accepting the same codes.
                If ("0|1|2|3|4|5".Contains(value.ToString) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S507Perc della tabella 760_138", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_138.S507PercColumn), value, Me.dt760_138.S507PercColumn.ColumnName)
                End If
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta l'accesso al valore della colonna 'Importo Detrazioni'.<br/>
        '''<b>Tipo SQL: </b> System.Decimal(System.Decimal).<br/>
        '''<param name="bolNegative">Se true ritorna il valore del campo invertito (utile per la gestione delle scritture contabili)</param>
        '''</summary>
        Public ReadOnly Property S507Detraz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_138.S507DetrazColumn), Me.dt760_138.S507DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S507Detraz() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_138.S507DetrazColumn), Me.dt760_138.S507DetrazColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_138.S507DetrazColumn), value, Me.dt760_138.S507DetrazColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta l'accesso al valore della colonna '% Detrazione 138'.<br/>
        '''<b>Tipo SQL: </b> System.Decimal(System.Decimal).<br/>
        '''<b>Valori ammessi: </b>
        '''</summary>
        Public Property S507RateAnn() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_138.S507RateAnnColumn), Me.dt760_138.S507RateAnnColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_138.S507RateAnnColumn), value, Me.dt760_138.S507RateAnnColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta l'accesso al valore della colonna 'Rata n.'.<br/>
        '''<b>Tipo SQL: </b> System.Int16(System.Int16).<br/>
        '''</summary>
        Public Property S507RataN() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_138.S507RataNColumn), Me.dt760_138.S507RataNColumn.ColumnName)
            End Get
            Set
                ' Any Short is stored as the instalment number; nothing ties it to S507RateAnn.
                Me.SetField(Me(Me.dt760_138.S507RataNColumn), value, Me.dt760_138.S507RataNColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta l'accesso al valore della colonna 'Importo Detrazioni'.<br/>
        '''<b>Tipo SQL: </b> System.Decimal(System.Decimal).<br/>
        '''<param name="bolNegative">Se true ritorna il valore del campo invertito (utile per la gestione delle scritture contabili)</param>
        '''</summary>
        Public ReadOnly Property S507ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_138.S507ImpRataColumn), Me.dt760_138.S507ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S507ImpRata() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_138.S507ImpRataColumn), Me.dt760_138.S507ImpRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_138.S507ImpRataColumn), value, Me.dt760_138.S507ImpRataColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta l'accesso al valore della colonna 'Anno Fiscale'.<br/>
        '''<b>Tipo SQL: </b> System.String(System.Char(fixed)).<br/>
        '''</summary>
        Public Property S508Anno() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_138.S508AnnoColumn), Me.dt760_138.S508AnnoColumn.ColumnName)
            End Get
            Set
                ' The year is stored exactly as given, with no check, as in the S506 and S507
                ' groups.
                Me.SetField(Me(Me.dt760_138.S508AnnoColumn), value, Me.dt760_138.S508AnnoColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
