' Gives typed read and write access to the columns of one row of the ds760_241 data set, through
' properties on the nested _760_241Row class. Each getter fetches the cell with Me.Item(column)
' and hands it, with the column's name, to a typed read helper of DataRowBase: GetFieldlong for
' Long columns, GetFieldDec for Decimal columns and GetFieldShort for the one Short column. Each
' setter routes the new value through SetField in the same way. The column objects come from the
' row's dt760_241 member. No property reads or writes any column other than its own, so the row
' keeps no state between calls.
Imports System
Imports System.Data


Imports Bridator.Framework.Base.Serv_DefBase



Partial Public Class ds760_241
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_241Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' The first Long column sets the pattern for every Long and Decimal column below. A
        ''' read-write property reads with the flag fixed to False. A read-only overload of the same
        ''' name takes the flag from the caller. CN24Acc and CN24Acc(False) therefore go through the
        ''' same call and return the same result.
        ''' </summary>
        Public Property CN24Acc() As Long
            Get
                ' The cell is fetched by DataColumn rather than by name, while the name is passed
                ' as well. GetFieldlong, not this row, decides how the stored content, including
                ' an empty cell, becomes a Long.
                Return Me.GetFieldlong(Me.Item(Me.dt760_241.CN24AccColumn), Me.dt760_241.CN24AccColumn.ColumnName, False)
            End Get
            Set
                ' The write goes through SetField instead of assigning Me.Item directly, so
                ' whatever DataRowBase does on a write applies here too. SetField receives the
                ' cell's current content together with the new value and the column name.
                Me.SetField(Me.Item(Me.dt760_241.CN24AccColumn), value, Me.dt760_241.CN24AccColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VB lets a property take a parameter, so this overload is indexed by the Boolean. It has
        ''' no setter, because the flag only affects reading. Writing always uses the parameterless
        ''' form.
        ''' </summary>
        Public ReadOnly Property CN24Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_241.CN24AccColumn), Me.dt760_241.CN24AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' CN24_flag is the only Short column and the only property without a flag overload.
        ''' GetFieldShort is called with just the cell and the column name, so there is no flag to
        ''' forward.
        ''' </summary>
        Public Property CN24_flag() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_241.CN24_flagColumn), Me.dt760_241.CN24_flagColumn.ColumnName)
            End Get
            Set
                ' The setter takes a Short, so a caller holding an Integer or Long must convert it
                ' first. With Option Strict On, a narrowing assignment will not compile without an
                ' explicit conversion.
                Me.SetField(Me.Item(Me.dt760_241.CN24_flagColumn), value, Me.dt760_241.CN24_flagColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' CN24F24 repeats the CN24Acc pair exactly, only against CN24F24Column. If a column is
        ''' renamed or retyped, all three places that name it must change together: the getter, the
        ''' setter and the overload.
        ''' </summary>
        Public Property CN24F24() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_241.CN24F24Column), Me.dt760_241.CN24F24Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_241.CN24F24Column), value, Me.dt760_241.CN24F24Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The overload forwards bolNegative unchanged. Passing True is the only way to get a
        ''' reading that differs from the plain property.
        ''' </summary>
        Public ReadOnly Property CN24F24(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_241.CN24F24Column), Me.dt760_241.CN24F24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' S113c13 is another Long column with the same getter, setter and overload trio. None of
        ''' its accessors touches the CN24 columns.
        ''' </summary>
        Public Property S113c13() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_241.S113c13Column), Me.dt760_241.S113c13Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_241.S113c13Column), value, Me.dt760_241.S113c13Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S113c13(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_241.S113c13Column), Me.dt760_241.S113c13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The three CS34 Long columns that follow are PlusvRate, ImpRate and Rata. They are stored
        ''' and read independently. No accessor computes one from the others, so a caller that
        ''' relates them must keep them consistent itself.
        ''' </summary>
        Public Property CS34PlusvRate() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_241.CS34PlusvRateColumn), Me.dt760_241.CS34PlusvRateColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_241.CS34PlusvRateColumn), value, Me.dt760_241.CS34PlusvRateColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CS34PlusvRate(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_241.CS34PlusvRateColumn), Me.dt760_241.CS34PlusvRateColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CS34ImpRate() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_241.CS34ImpRateColumn), Me.dt760_241.CS34ImpRateColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_241.CS34ImpRateColumn), value, Me.dt760_241.CS34ImpRateColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CS34ImpRate(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_241.CS34ImpRateColumn), Me.dt760_241.CS34ImpRateColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' CS34Rata is the last Long column. From CS34IIRata on, every column is a Decimal and is
        ''' read through GetFieldDec, which takes the same three arguments as GetFieldlong.
        ''' </summary>
        Public Property CS34Rata() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_241.CS34RataColumn), Me.dt760_241.CS34RataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_241.CS34RataColumn), value, Me.dt760_241.CS34RataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CS34Rata(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_241.CS34RataColumn), Me.dt760_241.CS34RataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The second instalment starts the Decimal group. Reading goes through GetFieldDec with
        ''' False, mirroring the Long properties.
        ''' </summary>
        Public Property CS34IIRata() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_241.CS34IIRataColumn), Me.dt760_241.CS34IIRataColumn.ColumnName, False)
            End Get
            Set
                ' Value is typed Decimal here. A Long or Integer argument widens implicitly, but a
                ' Double needs an explicit conversion under Option Strict On.
                Me.SetField(Me.Item(Me.dt760_241.CS34IIRataColumn), value, Me.dt760_241.CS34IIRataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CS34IIRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_241.CS34IIRataColumn), Me.dt760_241.CS34IIRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The interest column for the second instalment has its own pair of accessors. Reading it
        ''' never reads CS34IIRata or the total.
        ''' </summary>
        Public Property CS34IIRataInt() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_241.CS34IIRataIntColumn), Me.dt760_241.CS34IIRataIntColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_241.CS34IIRataIntColumn), value, Me.dt760_241.CS34IIRataIntColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CS34IIRataInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_241.CS34IIRataIntColumn), Me.dt760_241.CS34IIRataIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The total has bridator own column. Writing CS34IIRata or CS34IIRataInt leaves this column as
        ''' it was, because nothing in this row derives it from them. Whoever changes either of
        ''' those must write this one separately.
        ''' </summary>
        Public Property CS34IIRataTot() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_241.CS34IIRataTotColumn), Me.dt760_241.CS34IIRataTotColumn.ColumnName, False)
            End Get
            Set
                ' The reverse also holds: writing the total changes only CS34IIRataTotColumn. The
                ' amount and interest keep their values, so a total set by hand can disagree with
                ' them.
                Me.SetField(Me.Item(Me.dt760_241.CS34IIRataTotColumn), value, Me.dt760_241.CS34IIRataTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CS34IIRataTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_241.CS34IIRataTotColumn), Me.dt760_241.CS34IIRataTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The third instalment repeats the layout of the second: an amount, bridator interest and a
        ''' separately stored total, each with a plain getter that passes False and an overload that
        ''' takes the flag.
        ''' </summary>
        Public Property CS34IIIRata() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_241.CS34IIIRataColumn), Me.dt760_241.CS34IIIRataColumn.ColumnName, False)
            End Get
            Set
                ' The setter hands only the new amount to SetField. The third instalment's
                ' interest and total columns stay as they were until they are written through
                ' their own properties.
                Me.SetField(Me.Item(Me.dt760_241.CS34IIIRataColumn), value, Me.dt760_241.CS34IIIRataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CS34IIIRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_241.CS34IIIRataColumn), Me.dt760_241.CS34IIIRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CS34IIIRataInt() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_241.CS34IIIRataIntColumn), Me.dt760_241.CS34IIIRataIntColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_241.CS34IIIRataIntColumn), value, Me.dt760_241.CS34IIIRataIntColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CS34IIIRataInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_241.CS34IIIRataIntColumn), Me.dt760_241.CS34IIIRataIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' As with the second instalment, the third instalment's total is read from its own column,
        ''' not summed on each read. For example, CS34IIIRata = 100 and CS34IIIRataInt = 5 still
        ''' leave CS34IIIRataTot at its stored value until it is assigned 105.
        ''' </summary>
        Public Property CS34IIIRataTot() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_241.CS34IIIRataTotColumn), Me.dt760_241.CS34IIIRataTotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_241.CS34IIIRataTotColumn), value, Me.dt760_241.CS34IIIRataTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CS34IIIRataTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_241.CS34IIIRataTotColumn), Me.dt760_241.CS34IIIRataTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The fourth instalment uses the same three-column layout: an amount, interest and a
        ''' stored total. Each column is addressed through its own IV-named column object.
        ''' </summary>
        Public Property CS34IVRata() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_241.CS34IVRataColumn), Me.dt760_241.CS34IVRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_241.CS34IVRataColumn), value, Me.dt760_241.CS34IVRataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CS34IVRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_241.CS34IVRataColumn), Me.dt760_241.CS34IVRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CS34IVRataInt() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_241.CS34IVRataIntColumn), Me.dt760_241.CS34IVRataIntColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_241.CS34IVRataIntColumn), value, Me.dt760_241.CS34IVRataIntColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CS34IVRataInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_241.CS34IVRataIntColumn), Me.dt760_241.CS34IVRataIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The fourth total is independent of CS34IVRata and CS34IVRataInt in the same way as the
        ''' earlier totals. Nothing here checks that it equals their sum.
        ''' </summary>
        Public Property CS34IVRataTot() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_241.CS34IVRataTotColumn), Me.dt760_241.CS34IVRataTotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_241.CS34IVRataTotColumn), value, Me.dt760_241.CS34IVRataTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CS34IVRataTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_241.CS34IVRataTotColumn), Me.dt760_241.CS34IVRataTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The fifth instalment is the last group in the row and follows the same layout as the
        ''' second to fourth.
        ''' </summary>
        Public Property CS34VRata() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_241.CS34VRataColumn), Me.dt760_241.CS34VRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_241.CS34VRataColumn), value, Me.dt760_241.CS34VRataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CS34VRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_241.CS34VRataColumn), Me.dt760_241.CS34VRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CS34VRataInt() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_241.CS34VRataIntColumn), Me.dt760_241.CS34VRataIntColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_241.CS34VRataIntColumn), value, Me.dt760_241.CS34VRataIntColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CS34VRataInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_241.CS34VRataIntColumn), Me.dt760_241.CS34VRataIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The final stored total behaves like the others: it is read and written only against
        ''' CS34VRataTotColumn.
        ''' </summary>
        Public Property CS34VRataTot() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_241.CS34VRataTotColumn), Me.dt760_241.CS34VRataTotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_241.CS34VRataTotColumn), value, Me.dt760_241.CS34VRataTotColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Like every other flag overload in this class, this one is read-only and differs from the
        ''' parameterless getter only in passing the caller's bolNegative instead of False.
        ''' </summary>
        Public ReadOnly Property CS34VRataTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_241.CS34VRataTotColumn), Me.dt760_241.CS34VRataTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
