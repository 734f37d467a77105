Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data


Partial Public Class ds760_178
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_178Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' This is the only accessor for the S510 column in this class, and it is read-only. The
        ''' caller chooses bolNegative, which is passed to GetFieldlong unchanged.
        ''' </summary>
        Public ReadOnly Property S510ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                ' The cell is read through the row indexer before GetFieldlong runs, so a null
                ' cell arrives as DBNull.Value. On a row that has been deleted, the indexer throws
                ' DeletedRowInaccessibleException before GetFieldlong is reached. The column
                ' object and its name come from the same column, and ColumnName is read on each
                ' call, so both arguments always refer to the same column.
                Return Me.GetFieldlong(Me(Me.dt760_178.S510ImpRataColumn), Me.dt760_178.S510ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The year is typed as String here, unlike the period and instalment fields, which are
        ''' Short.
        ''' </summary>
        Public Property S511Anno As String
            Get
                ' Under Option Strict Off a caller may assign a number here, and VB converts it to
                ' its string form before the setter runs. For example, assigning 123 hands "123"
                ' to SetField.
                Return Me.GetFieldString(Me(Me.dt760_178.S511AnnoColumn), Me.dt760_178.S511AnnoColumn.ColumnName)
            End Get
            Set
                ' Setters give SetField the current cell value, then the new value, then the
                ' column name. Reading the current value goes through the row indexer, which
                ' throws ArgumentException if the column does not belong to this row's table.
                Me.SetField(Me(Me.dt760_178.S511AnnoColumn), value, Me.dt760_178.S511AnnoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Short fields are read only through GetFieldShort and have no bolNegative overload.
        ''' </summary>
        Public Property S511Periodo As Short
            Get
                ' The getter passes only the indexer value and the column name, because
                ' GetFieldShort takes no sign flag.
                Return Me.GetFieldShort(Me(Me.dt760_178.S511PeriodoColumn), Me.dt760_178.S511PeriodoColumn.ColumnName)
            End Get
            Set
                ' With Option Strict Off, an Integer assigned here is narrowed to Short before the
                ' setter body runs. A value of 40000 is above 32767, so the caller gets an
                ' OverflowException and SetField is never called.
                Me.SetField(Me(Me.dt760_178.S511PeriodoColumn), value, Me.dt760_178.S511PeriodoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Each Long amount has two readers over the same column. This parameterless one always
        ''' passes False as bolNegative, and the overload below lets the caller choose. A change to
        ''' how one reads the column should be made in the other too.
        ''' </summary>
        Public Property S511TotSpesa() As Long
            Get
                ' Because of the hard-coded False, row.S511TotSpesa reads the same as
                ' row.S511TotSpesa(False). VB picks between the two properties by argument count,
                ' so adding or dropping the argument at a call site switches readers without any
                ' compile error.
                Return Me.GetFieldlong(Me(Me.dt760_178.S511TotSpesaColumn), Me.dt760_178.S511TotSpesaColumn.ColumnName, False)
            End Get
            Set
                ' Under Option Strict Off, assigning a Double or Decimal here rounds to even
                ' before the setter runs: 2.5 becomes 2 and 3.5 becomes 4. Any fraction is gone
                ' before SetField sees the value.
                Me.SetField(Me(Me.dt760_178.S511TotSpesaColumn), value, Me.dt760_178.S511TotSpesaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload has no setter, so writes to this column go only through the parameterless
        ''' property.
        ''' </summary>
        Public ReadOnly Property S511TotSpesa(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing True reads the same cell as the parameterless getter. Any difference in
                ' the result comes only from how GetFieldlong treats the flag.
                Return Me.GetFieldlong(Me(Me.dt760_178.S511TotSpesaColumn), Me.dt760_178.S511TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' SpesaMan repeats the TotSpesa pair. The read/write form always reads with False, and the
        ''' read-only overload below takes the flag. Both are bound to S511SpesaManColumn.
        ''' </summary>
        Public Property S511SpesaMan() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S511SpesaManColumn), Me.dt760_178.S511SpesaManColumn.ColumnName, False)
            End Get
            Set
                ' Writing this column leaves S511TotSpesa and S511Detraz untouched, and no total
                ' is recomputed here. Callers that need the amounts to agree must set each one
                ' themselves.
                Me.SetField(Me(Me.dt760_178.S511SpesaManColumn), value, Me.dt760_178.S511SpesaManColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This property shares its name with the one above but has no setter. A line such as
        ''' row.S511SpesaMan(True) = 5 does not compile, because only the parameterless form is
        ''' writable.
        ''' </summary>
        Public ReadOnly Property S511SpesaMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S511SpesaManColumn), Me.dt760_178.S511SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Detraz is the third Long amount of the S511 group and uses the same pair of readers.
        ''' </summary>
        Public Property S511Detraz() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S511DetrazColumn), Me.dt760_178.S511DetrazColumn.ColumnName, False)
            End Get
            Set
                ' The current value and the new value both come from S511DetrazColumn, so SetField
                ' receives the before and after values of a single cell.
                Me.SetField(Me(Me.dt760_178.S511DetrazColumn), value, Me.dt760_178.S511DetrazColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S511Detraz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S511DetrazColumn), Me.dt760_178.S511DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The instalment count and the instalment number are separate Short columns. Nothing in
        ''' this row ties one to the other, so no range check is applied when either is set.
        ''' </summary>
        Public Property S511RateAnn As Short
            Get
                ' The getter passes no flag, since GetFieldShort takes only the value and the
                ' column name.
                Return Me.GetFieldShort(Me(Me.dt760_178.S511RateAnnColumn), Me.dt760_178.S511RateAnnColumn.ColumnName)
            End Get
            Set
                ' Zero and negative counts are not rejected here. For example, setting -1 reaches
                ' SetField unchanged.
                Me.SetField(Me(Me.dt760_178.S511RateAnnColumn), value, Me.dt760_178.S511RateAnnColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' RataN is read and written independently of RateAnn. Setting RataN to 5 while RateAnn
        ''' holds 3 is accepted by both setters.
        ''' </summary>
        Public Property S511RataN As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S511RataNColumn), Me.dt760_178.S511RataNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S511RataNColumn), value, Me.dt760_178.S511RataNColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This pair belongs to the S511 group. S510ImpRata, earlier in the class, reads
        ''' S510ImpRataColumn instead and has no writable form.
        ''' </summary>
        Public Property S511ImpRata() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S511ImpRataColumn), Me.dt760_178.S511ImpRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S511ImpRataColumn), value, Me.dt760_178.S511ImpRataColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' As with the other Long overloads, the flag changes only what is read. Writes go through
        ''' S511ImpRata().
        ''' </summary>
        Public ReadOnly Property S511ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S511ImpRataColumn), Me.dt760_178.S511ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The S512 group repeats the S511 fields and accessor pattern, except that it has no
        ''' Periodo column.
        ''' </summary>
        Public Property S512Anno As String
            Get
                ' S512Anno is a String like S511Anno, and numbers assigned to it are converted to
                ' text in the same way.
                Return Me.GetFieldString(Me(Me.dt760_178.S512AnnoColumn), Me.dt760_178.S512AnnoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S512AnnoColumn), value, Me.dt760_178.S512AnnoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The S512 amounts are bound only to S512 columns. To copy a value across, assign it
        ''' explicitly, for example row.S512TotSpesa = row.S511TotSpesa, and note that the
        ''' right-hand side reads with bolNegative False.
        ''' </summary>
        Public Property S512TotSpesa() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S512TotSpesaColumn), Me.dt760_178.S512TotSpesaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S512TotSpesaColumn), value, Me.dt760_178.S512TotSpesaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Like its S511 counterpart, this overload passes the caller's flag straight through and
        ''' has no setter.
        ''' </summary>
        Public ReadOnly Property S512TotSpesa(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S512TotSpesaColumn), Me.dt760_178.S512TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' SpesaMan in S512 keeps the same two-form layout, bound to S512SpesaManColumn.
        ''' </summary>
        Public Property S512SpesaMan() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S512SpesaManColumn), Me.dt760_178.S512SpesaManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S512SpesaManColumn), value, Me.dt760_178.S512SpesaManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S512SpesaMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S512SpesaManColumn), Me.dt760_178.S512SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Changing Detraz here does not update any S512 total, just as in the S511 group.
        ''' </summary>
        Public Property S512Detraz() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S512DetrazColumn), Me.dt760_178.S512DetrazColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S512DetrazColumn), value, Me.dt760_178.S512DetrazColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S512Detraz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S512DetrazColumn), Me.dt760_178.S512DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' As in S511, RateAnn and RataN here are unrelated Short columns. Values above 32767 fail
        ''' to convert before the setter runs.
        ''' </summary>
        Public Property S512RateAnn As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S512RateAnnColumn), Me.dt760_178.S512RateAnnColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S512RateAnnColumn), value, Me.dt760_178.S512RateAnnColumn.ColumnName)
            End Set
        End Property
        
        Public Property S512RataN As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S512RataNColumn), Me.dt760_178.S512RataNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S512RataNColumn), value, Me.dt760_178.S512RataNColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' ImpRata closes the S512 group. It mirrors S511ImpRata but is bound to its own column.
        ''' </summary>
        Public Property S512ImpRata() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S512ImpRataColumn), Me.dt760_178.S512ImpRataColumn.ColumnName, False)
            End Get
            Set
                ' The setter follows the common pattern: it passes the current cell value, then
                ' the new value, then the column name.
                Me.SetField(Me(Me.dt760_178.S512ImpRataColumn), value, Me.dt760_178.S512ImpRataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S512ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S512ImpRataColumn), Me.dt760_178.S512ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' S129 and the S142 and S143 fields use the same Long pattern: a read/write property that
        ''' reads with bolNegative False, plus a read-only overload that takes the flag.
        ''' </summary>
        Public Property S129() As Long
            Get
                ' S129 stands alone, outside the S511 and S512 groups, and still uses the Long
                ' reader with False.
                Return Me.GetFieldlong(Me(Me.dt760_178.S129Column), Me.dt760_178.S129Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S129Column), value, Me.dt760_178.S129Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Passing True or False selects only the flag given to GetFieldlong. The column is always
        ''' S129Column.
        ''' </summary>
        Public ReadOnly Property S129(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S129Column), Me.dt760_178.S129Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The S142 columns are read with the same Long helper as the amounts, so the property type
        ''' alone does not separate c1Num from c2Imp.
        ''' </summary>
        Public Property S142_c1Num() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S142_c1NumColumn), Me.dt760_178.S142_c1NumColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S142_c1NumColumn), value, Me.dt760_178.S142_c1NumColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S142_c1Num(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S142_c1NumColumn), Me.dt760_178.S142_c1NumColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' c2Imp is the second column of S142. It has its own cell in the row and is written
        ''' independently of c1Num.
        ''' </summary>
        Public Property S142_c2Imp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S142_c2ImpColumn), Me.dt760_178.S142_c2ImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S142_c2ImpColumn), value, Me.dt760_178.S142_c2ImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S142_c2Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S142_c2ImpColumn), Me.dt760_178.S142_c2ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' S143 repeats the S142 c1Num and c2Imp pair with its own columns, then adds c3Num below.
        ''' </summary>
        Public Property S143_c1Num() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S143_c1NumColumn), Me.dt760_178.S143_c1NumColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S143_c1NumColumn), value, Me.dt760_178.S143_c1NumColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S143_c1Num(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S143_c1NumColumn), Me.dt760_178.S143_c1NumColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Setting c2Imp here leaves the S142 columns as they are. The two groups share no cells.
        ''' </summary>
        Public Property S143_c2Imp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S143_c2ImpColumn), Me.dt760_178.S143_c2ImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S143_c2ImpColumn), value, Me.dt760_178.S143_c2ImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S143_c2Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S143_c2ImpColumn), Me.dt760_178.S143_c2ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' S143 has a third column, c3Num, which S142 lacks.
        ''' </summary>
        Public Property S143_c3Num() As Long
            Get
                ' Like every parameterless Long getter in this class, this one reads with False.
                Return Me.GetFieldlong(Me(Me.dt760_178.S143_c3NumColumn), Me.dt760_178.S143_c3NumColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S143_c3NumColumn), value, Me.dt760_178.S143_c3NumColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last overload in the row class. As elsewhere, it has no setter, so its flag
        ''' affects only reads.
        ''' </summary>
        Public ReadOnly Property S143_c3Num(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S143_c3NumColumn), Me.dt760_178.S143_c3NumColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
