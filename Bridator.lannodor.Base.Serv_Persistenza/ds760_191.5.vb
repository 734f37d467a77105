' Exposes the columns of one row of the 760_191 table as typed properties, each bound to a column
' object reached through dt760_191. Getters pass the row's current cell and the column name to the
' base row's GetFieldlong, GetFieldShort or GetFieldString helper, and setters pass the new value
' with the same cell and name to SetField. Each Int64 amount is exposed twice: a read-write
' property that reads with bolNegative set to False, and a read-only overload that passes the
' caller's flag. Most setters write without checks. The Periodo and Perc setters first test the
' value against a fixed code list and show a message box instead of writing when it fails.
Imports Bridator.Framework.Base
Imports Bridator.Framework.Base.Validator
Imports Bridator.Framework.Base.Exceptions
Imports Bridator.Framework.Base.Types
Imports Bridator.Framework.Base.Utility

Partial Public Class ds760_191
    Inherits Serv_DefBase.DataSetBase

    Partial Public Class _760_191Row

        Inherits Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Reads through GetFieldlong with bolNegative fixed at False, so this is the same read as
        ''' S505Detraz(False). The setter accepts any Int64 and writes it without a range check.
        ''' </summary>
        Public Property S505Detraz As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S505DetrazColumn), Me.dt760_191.S505DetrazColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt760_191.S505DetrazColumn), value, Me.dt760_191.S505DetrazColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload shares its name with the read-write property and differs only by the
        ''' Boolean parameter, so row.S505Detraz(True) selects it. It has no setter, so writes must
        ''' go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property S505Detraz(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S505DetrazColumn), Me.dt760_191.S505DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike the Periodo and Perc columns, any Int16 value reaches SetField here, including
        ''' zero and negatives.
        ''' </summary>
        Public Property S505RateAnn As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_191.S505RateAnnColumn), Me.dt760_191.S505RateAnnColumn.ColumnName)
            End Get
            Set(value As Int16)
                Me.SetField(Me(Me.dt760_191.S505RateAnnColumn), value, Me.dt760_191.S505RateAnnColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' No check ties this value to S505RateAnn. A value larger than the number of installments
        ''' is stored as given.
        ''' </summary>
        Public Property S505RataN As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_191.S505RataNColumn), Me.dt760_191.S505RataNColumn.ColumnName)
            End Get
            Set(value As Int16)
                Me.SetField(Me(Me.dt760_191.S505RataNColumn), value, Me.dt760_191.S505RataNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This follows the same pattern as S505Detraz: the getter passes False, and the overload
        ''' below passes the caller's flag to GetFieldlong.
        ''' </summary>
        Public Property S505ImpRata As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S505ImpRataColumn), Me.dt760_191.S505ImpRataColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt760_191.S505ImpRataColumn), value, Me.dt760_191.S505ImpRataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A read-only companion of S505ImpRata that forwards bolNegative unchanged.
        ''' </summary>
        Public ReadOnly Property S505ImpRata(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S505ImpRataColumn), Me.dt760_191.S505ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The year is kept as text and handed to SetField as given, with no check on bridator length or
        ''' digits.
        ''' </summary>
        Public Property S506Anno As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_191.S506AnnoColumn), Me.dt760_191.S506AnnoColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_191.S506AnnoColumn), value, Me.dt760_191.S506AnnoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter returns whatever short is stored, so a value written by a path that bypasses
        ''' this setter is not filtered on read.
        ''' </summary>
        Public Property S506Periodo As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_191.S506PeriodoColumn), Me.dt760_191.S506PeriodoColumn.ColumnName)
            End Get
            Set(value As Int16)
                'Controllo che il valore passato rientri tra quelli ammessi nella struttura del combo.
                'Se così non fosse mostro un msg di errore e esco senza prendere in carico
                'il valore passato (che, in sostanza, equivale all'aver impostato il vecchio valore)
                Dim strVal As String = String.Concat(value.ToString(Globalization.CultureInfo.CurrentCulture))
                ' The test is a substring search on the pipe-separated list, not a split. 4 gives
                ' "4", which is absent, so it is rejected. 12 gives "12", which can never match
                ' because every digit in the list is separated by a pipe, so all multi-digit
                ' values fail. -1 fails because the list has no minus sign. Only the single digits
                ' 0, 1, 2, 3, 5, 6 and 7 are written.
                If Not "0|1|2|3|5|6|7".Contains(strVal) Then
                    ' A rejected value raises no exception. The message box blocks until it is
                    ' dismissed, the column keeps bridator previous value, and the caller can only see
                    ' the refusal by reading the property back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S506Periodo della tabella 760_191", value.ToString))
                Else
                    ' SetField is reached only on the branch where the code passed the list test.
                    ' The column therefore changes only for an accepted code.
                    Me.SetField(Me(Me.dt760_191.S506PeriodoColumn), value, Me.dt760_191.S506PeriodoColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a plain Int64 amount with no link to the other S506 fields. No setter here
        ''' recomputes S506Detraz or S506ImpRata from this value.
        ''' </summary>
        Public Property S506TotSpesa As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S506TotSpesaColumn), Me.dt760_191.S506TotSpesaColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt760_191.S506TotSpesaColumn), value, Me.dt760_191.S506TotSpesaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This returns the same cell as S506TotSpesa but hands the caller's bolNegative to
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property S506TotSpesa(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S506TotSpesaColumn), Me.dt760_191.S506TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like S506TotSpesa, this stores any Int64 as given. The row does not compare it with the
        ''' total.
        ''' </summary>
        Public Property S506SpesaMan As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S506SpesaManColumn), Me.dt760_191.S506SpesaManColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt760_191.S506SpesaManColumn), value, Me.dt760_191.S506SpesaManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S506SpesaMan(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S506SpesaManColumn), Me.dt760_191.S506SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter applies no list check, so it returns the stored short even if that value lies
        ''' outside 0 to 5.
        ''' </summary>
        Public Property S506Perc As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_191.S506PercColumn), Me.dt760_191.S506PercColumn.ColumnName)
            End Get
            Set(value As Int16)
                'Controllo che il valore passato rientri tra quelli ammessi nella struttura del combo.
                'Se così non fosse mostro un msg di errore e esco senza prendere in carico
                'il valore passato (che, in sostanza, equivale all'aver impostato il vecchio valore)
                Dim strVal As String = String.Concat(value.ToString(Globalization.CultureInfo.CurrentCulture))
                ' This uses the same substring test as the period setters but with bridator own list. 0
                ' to 5 pass and 6 and up fail, so a percentage code and a period code cannot be
                ' used in place of each other.
                If Not "0|1|2|3|4|5".Contains(strVal) Then
                    ' The message text names both the column and the table. This lets the user
                    ' tell which of the several coded columns refused the value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S506Perc della tabella 760_191", value.ToString))
                Else
                    ' This write happens only for the six accepted single digits. For example, 10
                    ' is rejected for the same substring reason as in the period check.
                    Me.SetField(Me(Me.dt760_191.S506PercColumn), value, Me.dt760_191.S506PercColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is another unchecked Int64 amount. Reading it with a specific flag requires the
        ''' overload below.
        ''' </summary>
        Public Property S506Detraz As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S506DetrazColumn), Me.dt760_191.S506DetrazColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt760_191.S506DetrazColumn), value, Me.dt760_191.S506DetrazColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This forwards bolNegative to GetFieldlong for the S506Detraz column. Passing False
        ''' matches the read-write property.
        ''' </summary>
        Public ReadOnly Property S506Detraz(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S506DetrazColumn), Me.dt760_191.S506DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter has no allowed-values list, so it does not behave like S506Periodo even
        ''' though both are Int16 columns.
        ''' </summary>
        Public Property S506RateAnn As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_191.S506RateAnnColumn), Me.dt760_191.S506RateAnnColumn.ColumnName)
            End Get
            Set(value As Int16)
                Me.SetField(Me(Me.dt760_191.S506RateAnnColumn), value, Me.dt760_191.S506RateAnnColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Stored as given. Nothing checks this value against S506RateAnn.
        ''' </summary>
        Public Property S506RataN As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_191.S506RataNColumn), Me.dt760_191.S506RataNColumn.ColumnName)
            End Get
            Set(value As Int16)
                Me.SetField(Me(Me.dt760_191.S506RataNColumn), value, Me.dt760_191.S506RataNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same amount pattern as the other Int64 columns: the plain getter passes False to
        ''' GetFieldlong.
        ''' </summary>
        Public Property S506ImpRata As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S506ImpRataColumn), Me.dt760_191.S506ImpRataColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt760_191.S506ImpRataColumn), value, Me.dt760_191.S506ImpRataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A read-only overload that lets the caller choose the bolNegative flag for S506ImpRata.
        ''' </summary>
        Public ReadOnly Property S506ImpRata(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S506ImpRataColumn), Me.dt760_191.S506ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like S506Anno, this is free text passed straight to SetField. An empty or non-numeric
        ''' string is not rejected here.
        ''' </summary>
        Public Property S507Anno As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_191.S507AnnoColumn), Me.dt760_191.S507AnnoColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_191.S507AnnoColumn), value, Me.dt760_191.S507AnnoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter returns whatever short is stored in S507Periodo.
        ''' </summary>
        Public Property S507Periodo As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_191.S507PeriodoColumn), Me.dt760_191.S507PeriodoColumn.ColumnName)
            End Get
            Set(value As Int16)
                'Controllo che il valore passato rientri tra quelli ammessi nella struttura del combo.
                'Se così non fosse mostro un msg di errore e esco senza prendere in carico
                'il valore passato (che, in sostanza, equivale all'aver impostato il vecchio valore)
                Dim strVal As String = String.Concat(value.ToString(Globalization.CultureInfo.CurrentCulture))
                ' This uses the same seven-code list as S506Periodo. If the allowed codes change,
                ' both setters need the same edit or the two columns will accept different values.
                If Not "0|1|2|3|5|6|7".Contains(strVal) Then
                    ' As with S506Periodo, a refused value leaves the column unchanged and raises
                    ' no exception.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S507Periodo della tabella 760_191", value.ToString))
                Else
                    ' This is reached only when the code passed the list test.
                    Me.SetField(Me(Me.dt760_191.S507PeriodoColumn), value, Me.dt760_191.S507PeriodoColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an unchecked Int64 amount, read with bolNegative False.
        ''' </summary>
        Public Property S507TotSpesa As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S507TotSpesaColumn), Me.dt760_191.S507TotSpesaColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt760_191.S507TotSpesaColumn), value, Me.dt760_191.S507TotSpesaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This returns the S507TotSpesa cell with the caller's bolNegative flag.
        ''' </summary>
        Public ReadOnly Property S507TotSpesa(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S507TotSpesaColumn), Me.dt760_191.S507TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This stores any Int64 without relating it to S507TotSpesa.
        ''' </summary>
        Public Property S507SpesaMan As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S507SpesaManColumn), Me.dt760_191.S507SpesaManColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt760_191.S507SpesaManColumn), value, Me.dt760_191.S507SpesaManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S507SpesaMan(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S507SpesaManColumn), Me.dt760_191.S507SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This follows the same list pattern as S506Perc but checks the S507Perc column.
        ''' </summary>
        Public Property S507Perc As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_191.S507PercColumn), Me.dt760_191.S507PercColumn.ColumnName)
            End Get
            Set(value As Int16)
                'Controllo che il valore passato rientri tra quelli ammessi nella struttura del combo.
                'Se così non fosse mostro un msg di errore e esco senza prendere in carico
                'il valore passato (che, in sostanza, equivale all'aver impostato il vecchio valore)
                Dim strVal As String = String.Concat(value.ToString(Globalization.CultureInfo.CurrentCulture))
                ' The same "0|1|2|3|4|5" substring test applies here, so 4 is accepted, while 6
                ' and any multi-digit value are rejected.
                If Not "0|1|2|3|4|5".Contains(strVal) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S507Perc della tabella 760_191", value.ToString))
                Else
                    ' The column is written only after the list test succeeds.
                    Me.SetField(Me(Me.dt760_191.S507PercColumn), value, Me.dt760_191.S507PercColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The plain getter reads with False. Use the overload below to pass a different flag.
        ''' </summary>
        Public Property S507Detraz As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S507DetrazColumn), Me.dt760_191.S507DetrazColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt760_191.S507DetrazColumn), value, Me.dt760_191.S507DetrazColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A read-only overload for S507Detraz that forwards bolNegative.
        ''' </summary>
        Public ReadOnly Property S507Detraz(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S507DetrazColumn), Me.dt760_191.S507DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Any Int16 is accepted and written. There is no list check.
        ''' </summary>
        Public Property S507RateAnn As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_191.S507RateAnnColumn), Me.dt760_191.S507RateAnnColumn.ColumnName)
            End Get
            Set(value As Int16)
                Me.SetField(Me(Me.dt760_191.S507RateAnnColumn), value, Me.dt760_191.S507RateAnnColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is stored as given, with no comparison against S507RateAnn.
        ''' </summary>
        Public Property S507RataN As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_191.S507RataNColumn), Me.dt760_191.S507RataNColumn.ColumnName)
            End Get
            Set(value As Int16)
                Me.SetField(Me(Me.dt760_191.S507RataNColumn), value, Me.dt760_191.S507RataNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is an unchecked Int64 amount read with bolNegative False.
        ''' </summary>
        Public Property S507ImpRata As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S507ImpRataColumn), Me.dt760_191.S507ImpRataColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Me(Me.dt760_191.S507ImpRataColumn), value, Me.dt760_191.S507ImpRataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This returns the S507ImpRata cell through GetFieldlong using the caller's flag.
        ''' </summary>
        Public ReadOnly Property S507ImpRata(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S507ImpRataColumn), Me.dt760_191.S507ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like the other Anno columns, this is a string written through SetField without any
        ''' length or digit check.
        ''' </summary>
        Public Property S508Anno As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_191.S508AnnoColumn), Me.dt760_191.S508AnnoColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_191.S508AnnoColumn), value, Me.dt760_191.S508AnnoColumn.ColumnName)
            End Set
        End Property

    End Class


End Class
