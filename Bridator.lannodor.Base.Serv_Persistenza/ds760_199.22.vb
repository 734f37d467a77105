Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_199
    Inherits DataSetBase
    
    Partial Public Class _760_199Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Parameterless form reads with bolNegative False, so it returns the same value as
        ''' S507ImpRata(False). Writes go only through this form, since the overload that takes
        ''' bolNegative is ReadOnly.
        ''' </summary>
        Public Property S507ImpRata() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S507ImpRataColumn), Me.dt760_199.S507ImpRataColumn.ColumnName, False)
            End Get
            Set
                ' SetField gets the cell's current content first, then the new Int64, then the
                ' column name. VB evaluates arguments left to right, so the old content is read
                ' before SetField runs.
                Me.SetField(Me(Me.dt760_199.S507ImpRataColumn), value, Me.dt760_199.S507ImpRataColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VB overloads properties by parameter list, so this read-only form is chosen whenever a
        ''' Boolean argument is given. How bolNegative changes the returned value is decided inside
        ''' GetFieldlong, not here.
        ''' </summary>
        Public ReadOnly Property S507ImpRata(ByVal bolNegative As Boolean) As Int64
            Get
                ' A call such as row.S507ImpRata(True) resolves here. Writing
                ' row.S507ImpRata(True) = 5 does not compile, because this overload has no setter.
                Return Me.GetFieldlong(Me(Me.dt760_199.S507ImpRataColumn), Me.dt760_199.S507ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The year is stored as a String, not a number, so it is read through GetFieldString and
        ''' written unchanged by this property.
        ''' </summary>
        Public Property S508Anno() As String
            Get
                ' The getter does no conversion; the cell content and the column name go straight
                ' to GetFieldString.
                Return Me.GetFieldString(Me(Me.dt760_199.S508AnnoColumn), Me.dt760_199.S508AnnoColumn.ColumnName)
            End Get
            Set
                ' The cell and the ColumnName both come from S508AnnoColumn. If this line is
                ' copied for a new field, both references must change, or SetField would see one
                ' column's content under another column's name.
                Me.SetField(Me(Me.dt760_199.S508AnnoColumn), value, Me.dt760_199.S508AnnoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Period, yearly installments and installment number are Short columns read by
        ''' GetFieldShort, which takes no negative-value option, so these fields have no bolNegative
        ''' overload.
        ''' </summary>
        Public Property S508Periodo() As Short
            Get
                ' Unlike the Int64 getters, GetFieldShort gets only the cell and the name, with no
                ' third flag.
                Return Me.GetFieldShort(Me(Me.dt760_199.S508PeriodoColumn), Me.dt760_199.S508PeriodoColumn.ColumnName)
            End Get
            Set
                ' The setter takes a Short, so only values from -32768 to 32767 can reach
                ' SetField. Converting an Integer variable holding 40000 raises OverflowException
                ' before this line runs.
                Me.SetField(Me(Me.dt760_199.S508PeriodoColumn), value, Me.dt760_199.S508PeriodoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This String field appears only in the S508 block; S509 and S510 go straight from Periodo
        ''' to TotSpesa.
        ''' </summary>
        Public Property S508_2A() As String
            Get
                ' S508_2A is another String passed through GetFieldString unchanged, like
                ' S508Anno.
                Return Me.GetFieldString(Me(Me.dt760_199.S508_2AColumn), Me.dt760_199.S508_2AColumn.ColumnName)
            End Get
            Set
                ' As with S508Anno, the old cell content and the new text are both handed to
                ' SetField with the column name.
                Me.SetField(Me(Me.dt760_199.S508_2AColumn), value, Me.dt760_199.S508_2AColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' All amount fields (TotSpesa, SpesaMan, Detraz, ImpRata) come as the same pair: a
        ''' read-write Int64 property that passes False, and a read-only overload that forwards the
        ''' caller's bolNegative. When a column is added or renamed, keep both members of the pair
        ''' pointing at it.
        ''' </summary>
        Public Property S508TotSpesa() As Int64
            Get
                ' Worked case: after row.S508TotSpesa = 1500, a plain read of row.S508TotSpesa
                ' comes through here with False. A read of row.S508TotSpesa(True) goes to the
                ' overload below with True instead.
                Return Me.GetFieldlong(Me(Me.dt760_199.S508TotSpesaColumn), Me.dt760_199.S508TotSpesaColumn.ColumnName, False)
            End Get
            Set
                ' The property type is Int64, so the setter accepts any Long without narrowing.
                Me.SetField(Me(Me.dt760_199.S508TotSpesaColumn), value, Me.dt760_199.S508TotSpesaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Because this overload is ReadOnly, any assignment to S508TotSpesa must use the form
        ''' without arguments.
        ''' </summary>
        Public ReadOnly Property S508TotSpesa(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S508TotSpesaColumn), Me.dt760_199.S508TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The SpesaMan pair follows the TotSpesa pair. Only the column reference differs.
        ''' </summary>
        Public Property S508SpesaMan() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S508SpesaManColumn), Me.dt760_199.S508SpesaManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S508SpesaManColumn), value, Me.dt760_199.S508SpesaManColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload has the same parameter list as the TotSpesa overload. Only the property
        ''' name chooses the column.
        ''' </summary>
        Public ReadOnly Property S508SpesaMan(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S508SpesaManColumn), Me.dt760_199.S508SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Detraz is the third Int64 pair in the S508 block and is read and written the same way as
        ''' TotSpesa.
        ''' </summary>
        Public Property S508Detraz() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S508DetrazColumn), Me.dt760_199.S508DetrazColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S508DetrazColumn), value, Me.dt760_199.S508DetrazColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The caller's bolNegative goes unchanged to GetFieldlong, so True and False reads of the
        ''' same cell can differ only by what that method does.
        ''' </summary>
        Public ReadOnly Property S508Detraz(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S508DetrazColumn), Me.dt760_199.S508DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Yearly installments and installment number are independent columns; nothing in this row
        ''' checks one against the other.
        ''' </summary>
        Public Property S508RateAnn() As Short
            Get
                ' This is a plain Short read with no flag. The cell content and the name come from
                ' S508RateAnnColumn.
                Return Me.GetFieldShort(Me(Me.dt760_199.S508RateAnnColumn), Me.dt760_199.S508RateAnnColumn.ColumnName)
            End Get
            Set
                ' Writing RateAnn does not touch RataN; each setter changes only its own column.
                Me.SetField(Me(Me.dt760_199.S508RateAnnColumn), value, Me.dt760_199.S508RateAnnColumn.ColumnName)
            End Set
        End Property
        
        Public Property S508RataN() As Short
            Get
                ' RataN reads its own column. Any relation to RateAnn must be enforced by callers.
                Return Me.GetFieldShort(Me(Me.dt760_199.S508RataNColumn), Me.dt760_199.S508RataNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S508RataNColumn), value, Me.dt760_199.S508RataNColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same accessors as S507ImpRata but on the S508 column; the two blocks share the property
        ''' shape, not the data.
        ''' </summary>
        Public Property S508ImpRata() As Int64
            Get
                ' This getter references S508ImpRataColumn, not S507ImpRataColumn. Mixing up the
                ' prefixes would read the other block's value without any error.
                Return Me.GetFieldlong(Me(Me.dt760_199.S508ImpRataColumn), Me.dt760_199.S508ImpRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S508ImpRataColumn), value, Me.dt760_199.S508ImpRataColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The forwarding overload for the S508 installment amount passes bolNegative through, as
        ''' in the S507 pair.
        ''' </summary>
        Public ReadOnly Property S508ImpRata(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S508ImpRataColumn), Me.dt760_199.S508ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The S509 block repeats the S508 layout: year, period, total spent, maintenance share,
        ''' deduction, yearly installments, installment number and installment amount.
        ''' </summary>
        Public Property S509Anno() As String
            Get
                ' Every S509 accessor reads an S509-prefixed column. A row can hold S508 and S509
                ' values side by side, and writing one block leaves the other unchanged.
                Return Me.GetFieldString(Me(Me.dt760_199.S509AnnoColumn), Me.dt760_199.S509AnnoColumn.ColumnName)
            End Get
            Set
                ' The String year is stored as given, like S508Anno.
                Me.SetField(Me(Me.dt760_199.S509AnnoColumn), value, Me.dt760_199.S509AnnoColumn.ColumnName)
            End Set
        End Property
        
        Public Property S509Periodo() As Short
            Get
                ' The S509 period is a Short read without a flag, like S508Periodo.
                Return Me.GetFieldShort(Me(Me.dt760_199.S509PeriodoColumn), Me.dt760_199.S509PeriodoColumn.ColumnName)
            End Get
            Set
                ' The Short range limit noted for S508Periodo applies here too.
                Me.SetField(Me(Me.dt760_199.S509PeriodoColumn), value, Me.dt760_199.S509PeriodoColumn.ColumnName)
            End Set
        End Property
        
        Public Property S509TotSpesa() As Int64
            Get
                ' The default read passes False, the same as the S508 amounts.
                Return Me.GetFieldlong(Me(Me.dt760_199.S509TotSpesaColumn), Me.dt760_199.S509TotSpesaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S509TotSpesaColumn), value, Me.dt760_199.S509TotSpesaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The overload for the S509 total passes the caller's flag; only the parameterless form
        ''' can be assigned.
        ''' </summary>
        Public ReadOnly Property S509TotSpesa(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S509TotSpesaColumn), Me.dt760_199.S509TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S509SpesaMan() As Int64
            Get
                ' SpesaMan for S509 reads from S509SpesaManColumn and nowhere else.
                Return Me.GetFieldlong(Me(Me.dt760_199.S509SpesaManColumn), Me.dt760_199.S509SpesaManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S509SpesaManColumn), value, Me.dt760_199.S509SpesaManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S509SpesaMan(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S509SpesaManColumn), Me.dt760_199.S509SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The S509 deduction keeps the same pair shape. Its setter at the next Set uses the same
        ''' column object for both the cell and the name.
        ''' </summary>
        Public Property S509Detraz() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S509DetrazColumn), Me.dt760_199.S509DetrazColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S509DetrazColumn), value, Me.dt760_199.S509DetrazColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S509Detraz(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S509DetrazColumn), Me.dt760_199.S509DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S509RateAnn() As Short
            Get
                ' The S509 installment count is a Short, so it is subject to the same conversion
                ' bounds as the other Short fields.
                Return Me.GetFieldShort(Me(Me.dt760_199.S509RateAnnColumn), Me.dt760_199.S509RateAnnColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S509RateAnnColumn), value, Me.dt760_199.S509RateAnnColumn.ColumnName)
            End Set
        End Property
        
        Public Property S509RataN() As Short
            Get
                ' The S509 installment number is read on its own; nothing here compares it to
                ' S509RateAnn.
                Return Me.GetFieldShort(Me(Me.dt760_199.S509RataNColumn), Me.dt760_199.S509RataNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S509RataNColumn), value, Me.dt760_199.S509RataNColumn.ColumnName)
            End Set
        End Property
        
        Public Property S509ImpRata() As Int64
            Get
                ' The S509 installment amount is read with False by default, so S509ImpRata and
                ' S509ImpRata(False) return the same value.
                Return Me.GetFieldlong(Me(Me.dt760_199.S509ImpRataColumn), Me.dt760_199.S509ImpRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S509ImpRataColumn), value, Me.dt760_199.S509ImpRataColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Only this overload lets callers read the S509 installment amount with bolNegative set to
        ''' True.
        ''' </summary>
        Public ReadOnly Property S509ImpRata(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S509ImpRataColumn), Me.dt760_199.S509ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The S510 block uses the same accessor pattern, running from Anno through Detraz.
        ''' </summary>
        Public Property S510Anno() As String
            Get
                ' The S510 year, like the other Anno fields, is text and goes through
                ' GetFieldString.
                Return Me.GetFieldString(Me(Me.dt760_199.S510AnnoColumn), Me.dt760_199.S510AnnoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S510AnnoColumn), value, Me.dt760_199.S510AnnoColumn.ColumnName)
            End Set
        End Property
        
        Public Property S510Periodo() As Short
            Get
                ' The S510 period is a Short, read without a flag.
                Return Me.GetFieldShort(Me(Me.dt760_199.S510PeriodoColumn), Me.dt760_199.S510PeriodoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S510PeriodoColumn), value, Me.dt760_199.S510PeriodoColumn.ColumnName)
            End Set
        End Property
        
        Public Property S510TotSpesa() As Int64
            Get
                ' The S510 total is an Int64 read with False. Its flag-taking overload follows.
                Return Me.GetFieldlong(Me(Me.dt760_199.S510TotSpesaColumn), Me.dt760_199.S510TotSpesaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S510TotSpesaColumn), value, Me.dt760_199.S510TotSpesaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S510TotSpesa(ByVal bolNegative As Boolean) As Int64
            Get
                ' This passes the caller's bolNegative to GetFieldlong for the S510 total column.
                Return Me.GetFieldlong(Me(Me.dt760_199.S510TotSpesaColumn), Me.dt760_199.S510TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S510SpesaMan() As Int64
            Get
                ' The S510 maintenance share uses the same getter pattern as the S508 and S509
                ' blocks.
                Return Me.GetFieldlong(Me(Me.dt760_199.S510SpesaManColumn), Me.dt760_199.S510SpesaManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S510SpesaManColumn), value, Me.dt760_199.S510SpesaManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S510SpesaMan(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S510SpesaManColumn), Me.dt760_199.S510SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S510Detraz() As Int64
            Get
                ' This is the S510 deduction's default read with False. Assignments to it go
                ' through the setter just below.
                Return Me.GetFieldlong(Me(Me.dt760_199.S510DetrazColumn), Me.dt760_199.S510DetrazColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S510DetrazColumn), value, Me.dt760_199.S510DetrazColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S510Detraz(ByVal bolNegative As Boolean) As Int64
            Get
                ' This is the last flag-taking overload in the row. It reads S510DetrazColumn and
                ' is read-only like the rest.
                Return Me.GetFieldlong(Me(Me.dt760_199.S510DetrazColumn), Me.dt760_199.S510DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
