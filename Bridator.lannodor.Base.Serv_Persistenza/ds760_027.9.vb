' Each column of a row in the 760_027 table is exposed here as a Long property, inside the partial
' ds760_027 dataset class. Every field repeats one pattern: a read/write property that reads
' through GetFieldlong with the flag False and writes through SetField, plus a read-only overload
' that passes the caller's bolNegative flag on to GetFieldlong. Reads and writes both fetch the
' cell with the row indexer, using a column object from dt760_027, and pass that column's
' ColumnName along with it. The properties hold no state of their own; the row's cells are the
' only storage. With Option Strict Off, any narrowing conversion between the Object cell value and
' the helpers' parameters compiles without a cast and is checked only at run time.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_027
    Inherits DataSetBase
    
    Partial Public Class _760_027Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' The parameterless getter always passes False as the flag, so reading N24CFC_RF gives the
        ''' same result as reading N24CFC_RF(False).
        ''' </summary>
        Public Property N24CFC_RF() As Long
            Get
                ' The indexer Me(column) hands GetFieldlong the raw cell value as Object, so a
                ' DBNull cell reaches it unchanged. What Long comes back for such a cell is
                ' decided inside GetFieldlong, not here.
                Return Me.GetFieldlong(Me(Me.dt760_027.N24CFC_RFColumn), Me.dt760_027.N24CFC_RFColumn.ColumnName, False)
            End Get
            Set
                ' Writes go through SetField with the cell and bridator column name. Both come from the
                ' same column object, so when copying this block for a new field, change both
                ' references together, or the value lands in one column while the other name is
                ' reported.
                Me.SetField(Me(Me.dt760_027.N24CFC_RFColumn), value, Me.dt760_027.N24CFC_RFColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload has only a getter. Visual Basic picks between the two N24CFC_RF properties
        ''' by argument count, so an assignment like N24CFC_RF = x always goes to the setter above.
        ''' The flagged form can only be read.
        ''' </summary>
        Public ReadOnly Property N24CFC_RF(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is forwarded untouched. Its effect on the returned amount lies entirely
                ' in GetFieldlong, so callers of both overloads depend on that one helper.
                Return Me.GetFieldlong(Me(Me.dt760_027.N24CFC_RFColumn), Me.dt760_027.N24CFC_RFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' N24CFC_RG follows the same pattern as N24CFC_RF but on its own column. Nothing here
        ''' links the two, so setting one leaves the other as it was.
        ''' </summary>
        Public Property N24CFC_RG() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N24CFC_RGColumn), Me.dt760_027.N24CFC_RGColumn.ColumnName, False)
            End Get
            Set
                ' The column object is looked up on dt760_027 each time, not cached in the row, so
                ' every write targets whatever N24CFC_RGColumn the table exposes at that moment.
                Me.SetField(Me(Me.dt760_027.N24CFC_RGColumn), value, Me.dt760_027.N24CFC_RGColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N24CFC_RG(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N24CFC_RGColumn), Me.dt760_027.N24CFC_RGColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The name N24DiCui2 comes straight from the column accessor N24DiCui2Column. Renaming
        ''' either one means changing all four references in this pair of properties.
        ''' </summary>
        Public Property N24DiCui2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N24DiCui2Column), Me.dt760_027.N24DiCui2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N24DiCui2Column), value, Me.dt760_027.N24DiCui2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N24DiCui2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N24DiCui2Column), Me.dt760_027.N24DiCui2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' N24Esteri is a plain stored amount. No property here derives it from or checks it
        ''' against the other N24 fields.
        ''' </summary>
        Public Property N24Esteri() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N24EsteriColumn), Me.dt760_027.N24EsteriColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N24EsteriColumn), value, Me.dt760_027.N24EsteriColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N24Esteri(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N24EsteriColumn), Me.dt760_027.N24EsteriColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The N24DaRH, N24DaRF, N24DaRL and N24DaRG properties each map to a separate column, one
        ''' accessor per property, so each needs its own assignment when the row is filled.
        ''' </summary>
        Public Property N24DaRH() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N24DaRHColumn), Me.dt760_027.N24DaRHColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N24DaRHColumn), value, Me.dt760_027.N24DaRHColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N24DaRH(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N24DaRHColumn), Me.dt760_027.N24DaRHColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N24DaRF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N24DaRFColumn), Me.dt760_027.N24DaRFColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N24DaRFColumn), value, Me.dt760_027.N24DaRFColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The flagged read of N24DaRF uses the same column as its read/write form, so writing
        ''' N24DaRF = x and then reading N24DaRF(False) goes through the same cell.
        ''' </summary>
        Public ReadOnly Property N24DaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N24DaRFColumn), Me.dt760_027.N24DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N24DaRL() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N24DaRLColumn), Me.dt760_027.N24DaRLColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N24DaRLColumn), value, Me.dt760_027.N24DaRLColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N24DaRL(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N24DaRLColumn), Me.dt760_027.N24DaRLColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' N24DaRG closes the group of N24 amounts read before the N24 column itself. The order of
        ''' properties in this class has no effect at run time.
        ''' </summary>
        Public Property N24DaRG() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N24DaRGColumn), Me.dt760_027.N24DaRGColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N24DaRGColumn), value, Me.dt760_027.N24DaRGColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N24DaRG(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N24DaRGColumn), Me.dt760_027.N24DaRGColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' N24 is stored and read as bridator own column. This class does not add up the other N24
        ''' amounts into it, so any total has to be kept in step by the code that fills the row.
        ''' </summary>
        Public Property N24() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N24Column), Me.dt760_027.N24Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N24Column), value, Me.dt760_027.N24Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The flagged read of N24 sees only what was last stored in its own column, not a value
        ''' worked out from the other N24 properties.
        ''' </summary>
        Public ReadOnly Property N24(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N24Column), Me.dt760_027.N24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The N25 properties repeat the N24 pattern on their own columns. Nothing in this class
        ''' copies or adds values between the N24 and N25 groups.
        ''' </summary>
        Public Property N25DaRF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25DaRFColumn), Me.dt760_027.N25DaRFColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N25DaRFColumn), value, Me.dt760_027.N25DaRFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N25DaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25DaRFColumn), Me.dt760_027.N25DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Like every setter here, this one passes value to SetField as a Long, together with the
        ''' cell and the column name. Any check or change tracking on the write happens in SetField.
        ''' </summary>
        Public Property N25DaRG() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25DaRGColumn), Me.dt760_027.N25DaRGColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N25DaRGColumn), value, Me.dt760_027.N25DaRGColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N25DaRG(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25DaRGColumn), Me.dt760_027.N25DaRGColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N25DaRL() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25DaRLColumn), Me.dt760_027.N25DaRLColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N25DaRLColumn), value, Me.dt760_027.N25DaRLColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N25DaRL(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25DaRLColumn), Me.dt760_027.N25DaRLColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' N25DaRH sits after N25DaRL here, unlike the N24 order. Since each property names its
        ''' column explicitly, the order matters only to a reader.
        ''' </summary>
        Public Property N25DaRH() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25DaRHColumn), Me.dt760_027.N25DaRHColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N25DaRHColumn), value, Me.dt760_027.N25DaRHColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N25DaRH(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25DaRHColumn), Me.dt760_027.N25DaRHColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' N25AltriCre and N25AltriCrediti, declared further down, have separate columns. A value
        ''' written through one is never visible through the other, so pick the right property when
        ''' filling the row.
        ''' </summary>
        Public Property N25AltriCre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25AltriCreColumn), Me.dt760_027.N25AltriCreColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N25AltriCreColumn), value, Me.dt760_027.N25AltriCreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N25AltriCre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25AltriCreColumn), Me.dt760_027.N25AltriCreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' N25DiCuiAbruzzo is stored in its own column. This class does not tie it to, or limit it
        ''' by, any other N25 amount.
        ''' </summary>
        Public Property N25DiCuiAbruzzo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25DiCuiAbruzzoColumn), Me.dt760_027.N25DiCuiAbruzzoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N25DiCuiAbruzzoColumn), value, Me.dt760_027.N25DiCuiAbruzzoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N25DiCuiAbruzzo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25DiCuiAbruzzoColumn), Me.dt760_027.N25DiCuiAbruzzoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' N25ArtBonus works like the other fields: the parameterless getter reads with False, and
        ''' writes go to N25ArtBonusColumn.
        ''' </summary>
        Public Property N25ArtBonus() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25ArtBonusColumn), Me.dt760_027.N25ArtBonusColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N25ArtBonusColumn), value, Me.dt760_027.N25ArtBonusColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N25ArtBonus(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25ArtBonusColumn), Me.dt760_027.N25ArtBonusColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This property reads and writes N25AltriCreditiColumn, not N25AltriCreColumn. When
        ''' copying either block, check which accessor each of the four references uses.
        ''' </summary>
        Public Property N25AltriCrediti() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25AltriCreditiColumn), Me.dt760_027.N25AltriCreditiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N25AltriCreditiColumn), value, Me.dt760_027.N25AltriCreditiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N25AltriCrediti(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25AltriCreditiColumn), Me.dt760_027.N25AltriCreditiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' N25DaRS has no N24 counterpart in this class, so it is the only DaRS amount the row
        ''' exposes.
        ''' </summary>
        Public Property N25DaRS() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25DaRSColumn), Me.dt760_027.N25DaRSColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N25DaRSColumn), value, Me.dt760_027.N25DaRSColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N25DaRS(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25DaRSColumn), Me.dt760_027.N25DaRSColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The underscore belongs to the name itself and matches the accessor N25_S251c2Column, so
        ''' a rename must keep both spelled the same way.
        ''' </summary>
        Public Property N25_S251c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25_S251c2Column), Me.dt760_027.N25_S251c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N25_S251c2Column), value, Me.dt760_027.N25_S251c2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last flagged overload. As with the others, it exists only for reading, and
        ''' writes go through the parameterless N25_S251c2 above.
        ''' </summary>
        Public ReadOnly Property N25_S251c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25_S251c2Column), Me.dt760_027.N25_S251c2Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
