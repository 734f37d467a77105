' Gives typed access to the cells of one row of the ds760_178 data set, with one property for each
' column of the dt760_178 table. Each getter reads the cell through the row indexer, using the
' column object. It passes that cell and the column's name to a typed reader from DataRowBase:
' GetFieldString, GetFieldShort or GetFieldlong. Each setter hands the same cell, the new value
' and the column name to SetField, so no accessor touches the stored value directly. Every Long
' column also gets a read-only overload whose bolNegative flag is forwarded as a third argument to
' GetFieldlong.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data

Partial Public Class ds760_178
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_178Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' A caller selects this form only by passing the flag, for example
        ''' row.S160Investimento(True). The plain getter calls GetFieldlong with just the cell and
        ''' the name, so the extra argument is the only difference.
        ''' </summary>
        Public ReadOnly Property S160Investimento(bolNegative As Boolean) As Long
            Get
                ' This is read-only: bolNegative goes to GetFieldlong together with the cell and
                ' bridator column name, and no setter exists under this signature.
                Return Me.GetFieldlong(Me(Me.dt760_178.S160InvestimentoColumn), Me.dt760_178.S160InvestimentoColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''Represents field S160DedDetra: Long
        '''</summary>
        Public Property S160DedDetra() As Long
            Get
                ' The cell is looked up by the column object from dt760_178, not by ordinal, so
                ' reordering columns in the table does not change which cell is read.
                Return Me.GetFieldlong(Me(Me.dt760_178.S160DedDetraColumn), Me.dt760_178.S160DedDetraColumn.ColumnName)
            End Get
            Set
                ' The argument order here is used by every setter in this class: cell expression
                ' first, new value second, column name third.
                Me.SetField(Me(Me.dt760_178.S160DedDetraColumn), value, Me.dt760_178.S160DedDetraColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic allows this overload because bridator parameter list differs; row.S160DedDetra
        ''' with no argument binds to the writable form, and this form has no setter, so writes
        ''' never pass through the sign flag.
        ''' </summary>
        Public ReadOnly Property S160DedDetra(bolNegative As Boolean) As Long
            Get
                ' This reads the same column and name as the writable S160DedDetra getter, so with
                ' the flag omitted the two forms differ only in the arguments given to
                ' GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_178.S160DedDetraColumn), Me.dt760_178.S160DedDetraColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''Represents field S161CodFis: str
        '''</summary>
        Public Property S161CodFis() As String
            Get
                ' The raw cell goes to GetFieldString unchanged, so any handling of an empty or
                ' DBNull cell happens there.
                Return Me.GetFieldString(Me(Me.dt760_178.S161CodFisColumn), Me.dt760_178.S161CodFisColumn.ColumnName)
            End Get
            Set
                ' With Option Strict Off a number assigned here is converted to bridator String form
                ' before SetField receives it, so 123 arrives as "123".
                Me.SetField(Me(Me.dt760_178.S161CodFisColumn), value, Me.dt760_178.S161CodFisColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents field S161CodIdent: str
        '''</summary>
        Public Property S161CodIdent() As String
            Get
                ' S161CodIdent sits beside S161CodFis in the same S161 group but reads its own
                ' column, so the two strings are stored independently.
                Return Me.GetFieldString(Me(Me.dt760_178.S161CodIdentColumn), Me.dt760_178.S161CodIdentColumn.ColumnName)
            End Get
            Set
                ' Clearing this value does not affect S161CodFis, because each setter writes only
                ' the column it names.
                Me.SetField(Me(Me.dt760_178.S161CodIdentColumn), value, Me.dt760_178.S161CodIdentColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents field S161InvDiretto: Short
        '''</summary>
        Public Property S161InvDiretto() As Short
            Get
                ' Short columns go through GetFieldShort, so the getter returns a 16-bit value
                ' even if the cell holds a wider number.
                Return Me.GetFieldShort(Me(Me.dt760_178.S161InvDirettoColumn), Me.dt760_178.S161InvDirettoColumn.ColumnName)
            End Get
            Set
                ' Value is typed Short. A caller compiled with Option Strict Off that assigns
                ' 40000 fails with an OverflowException during the implicit conversion, before
                ' SetField is reached.
                Me.SetField(Me(Me.dt760_178.S161InvDirettoColumn), value, Me.dt760_178.S161InvDirettoColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents field S161TipoStartUp: Short
        '''</summary>
        Public Property S161TipoStartUp() As Short
            Get
                ' Like S161InvDiretto, this is a Short column read through GetFieldShort.
                Return Me.GetFieldShort(Me(Me.dt760_178.S161TipoStartUpColumn), Me.dt760_178.S161TipoStartUpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S161TipoStartUpColumn), value, Me.dt760_178.S161TipoStartUpColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' With no argument list, row.S161Investimento binds to this writable property. Supplying a
        ''' Boolean binds to the read-only overload below instead.
        ''' </summary>
        Public Property S161Investimento() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S161InvestimentoColumn), Me.dt760_178.S161InvestimentoColumn.ColumnName)
            End Get
            Set
                ' Assignment is possible only through this form, so every write to the S161
                ' investment cell goes through SetField without the sign flag.
                Me.SetField(Me(Me.dt760_178.S161InvestimentoColumn), value, Me.dt760_178.S161InvestimentoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S161Investimento(bolNegative As Boolean) As Long
            Get
                ' This reads the cell that the setter above writes, so a value stored with
                ' S161Investimento = 500 is what GetFieldlong receives here with the flag.
                Return Me.GetFieldlong(Me(Me.dt760_178.S161InvestimentoColumn), Me.dt760_178.S161InvestimentoColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''Represents field S161DedDetra: Long
        '''</summary>
        Public Property S161DedDetra() As Long
            Get
                ' For the S161 deduction, the plain getter passes two arguments, while the
                ' overload below adds the flag.
                Return Me.GetFieldlong(Me(Me.dt760_178.S161DedDetraColumn), Me.dt760_178.S161DedDetraColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S161DedDetraColumn), value, Me.dt760_178.S161DedDetraColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The overload pairs with S161DedDetra by name and column. Renaming the column in one form
        ''' without the other would make the two forms read different cells.
        ''' </summary>
        Public ReadOnly Property S161DedDetra(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S161DedDetraColumn), Me.dt760_178.S161DedDetraColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''Represents field S162CodFis: str
        '''</summary>
        Public Property S162CodFis() As String
            Get
                ' S162 repeats S161's fields in the same order: CodFis, CodIdent, InvDiretto,
                ' TipoStartUp, Investimento, DedDetra. Each accessor names only bridator own S162
                ' column, so code copied from the S161 block must have every column reference
                ' renamed.
                Return Me.GetFieldString(Me(Me.dt760_178.S162CodFisColumn), Me.dt760_178.S162CodFisColumn.ColumnName)
            End Get
            Set
                ' Writing here targets S162CodFisColumn only, so the matching S161CodFis cell
                ' keeps its value.
                Me.SetField(Me(Me.dt760_178.S162CodFisColumn), value, Me.dt760_178.S162CodFisColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents field S162CodIdent: str
        '''</summary>
        Public Property S162CodIdent() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S162CodIdentColumn), Me.dt760_178.S162CodIdentColumn.ColumnName)
            End Get
            Set
                ' The S162 identifier setter follows the same cell, value, name order as every
                ' other setter.
                Me.SetField(Me(Me.dt760_178.S162CodIdentColumn), value, Me.dt760_178.S162CodIdentColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents field S162InvDiretto: Short
        '''</summary>
        Public Property S162InvDiretto() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S162InvDirettoColumn), Me.dt760_178.S162InvDirettoColumn.ColumnName)
            End Get
            Set
                ' As with the S161 Short columns, a Long caller value is narrowed to Short before
                ' SetField receives it.
                Me.SetField(Me(Me.dt760_178.S162InvDirettoColumn), value, Me.dt760_178.S162InvDirettoColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents field S162TipoStartUp: Short
        '''</summary>
        Public Property S162TipoStartUp() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S162TipoStartUpColumn), Me.dt760_178.S162TipoStartUpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S162TipoStartUpColumn), value, Me.dt760_178.S162TipoStartUpColumn.ColumnName)
            End Set
        End Property
        
        Public Property S162Investimento() As Long
            Get
                ' The S162 investment getter reads only its own column. No value is copied across
                ' from the S161 investment.
                Return Me.GetFieldlong(Me(Me.dt760_178.S162InvestimentoColumn), Me.dt760_178.S162InvestimentoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S162InvestimentoColumn), value, Me.dt760_178.S162InvestimentoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Reads like S162Investimento above but forwards bolNegative to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property S162Investimento(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S162InvestimentoColumn), Me.dt760_178.S162InvestimentoColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''Represents field S162DedDetra: Long
        '''</summary>
        Public Property S162DedDetra() As Long
            Get
                ' The plain S162 deduction getter leaves out the flag, so it behaves like the
                ' other two-argument GetFieldlong calls.
                Return Me.GetFieldlong(Me(Me.dt760_178.S162DedDetraColumn), Me.dt760_178.S162DedDetraColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S162DedDetraColumn), value, Me.dt760_178.S162DedDetraColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S162DedDetra(bolNegative As Boolean) As Long
            Get
                ' This is the flagged read of the same S162DedDetraColumn that the setter above
                ' writes.
                Return Me.GetFieldlong(Me(Me.dt760_178.S162DedDetraColumn), Me.dt760_178.S162DedDetraColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''Represents field S163CodFis: str
        '''</summary>
        Public Property S163CodFis() As String
            Get
                ' The S163 group has only two columns, CodFis and Eccedenza, unlike the six-column
                ' S161 and S162 groups.
                Return Me.GetFieldString(Me(Me.dt760_178.S163CodFisColumn), Me.dt760_178.S163CodFisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S163CodFisColumn), value, Me.dt760_178.S163CodFisColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents field S163Eccedenza: Long
        '''</summary>
        Public Property S163Eccedenza() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S163EccedenzaColumn), Me.dt760_178.S163EccedenzaColumn.ColumnName)
            End Get
            Set
                ' Eccedenza is a Long, so the setter accepts the full 64-bit range before SetField
                ' sees it.
                Me.SetField(Me(Me.dt760_178.S163EccedenzaColumn), value, Me.dt760_178.S163EccedenzaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S163Eccedenza(bolNegative As Boolean) As Long
            Get
                ' The flagged read for S163Eccedenza passes the same column name as the plain
                ' getter.
                Return Me.GetFieldlong(Me(Me.dt760_178.S163EccedenzaColumn), Me.dt760_178.S163EccedenzaColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''Represents field S164TotDed: Long
        '''</summary>
        Public Property S164TotDed() As Long
            Get
                ' The total is read as stored. Nothing in this row class adds up the DedDetra
                ' columns, so changing one of them leaves S164TotDed as it was.
                Return Me.GetFieldlong(Me(Me.dt760_178.S164TotDedColumn), Me.dt760_178.S164TotDedColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S164TotDedColumn), value, Me.dt760_178.S164TotDedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S164TotDed(bolNegative As Boolean) As Long
            Get
                ' S164TotDed, like every Long column here, has a read-only flagged form with no
                ' setter.
                Return Me.GetFieldlong(Me(Me.dt760_178.S164TotDedColumn), Me.dt760_178.S164TotDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''Represents field S165CasiPart: str
        '''</summary>
        Public Property S165CasiPart() As String
            Get
                ' S165CasiPart is the only String column in the S165 group, and the group's other
                ' three columns are Long.
                Return Me.GetFieldString(Me(Me.dt760_178.S165CasiPartColumn), Me.dt760_178.S165CasiPartColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S165CasiPartColumn), value, Me.dt760_178.S165CasiPartColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents field S165TerzoPerPrec: Long
        '''</summary>
        Public Property S165TerzoPerPrec() As Long
            Get
                ' The S165 Long columns are declared third, second, then first. Their names follow
                ' that order, so position in this class says nothing about period order.
                Return Me.GetFieldlong(Me(Me.dt760_178.S165TerzoPerPrecColumn), Me.dt760_178.S165TerzoPerPrecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S165TerzoPerPrecColumn), value, Me.dt760_178.S165TerzoPerPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S165TerzoPerPrec(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S165TerzoPerPrecColumn), Me.dt760_178.S165TerzoPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''Represents field S165SecPerPrec: Long
        '''</summary>
        Public Property S165SecPerPrec() As Long
            Get
                ' SecPerPrec has its own column, so writing TerzoPerPrec or PrimoPerPrec leaves
                ' this cell unchanged.
                Return Me.GetFieldlong(Me(Me.dt760_178.S165SecPerPrecColumn), Me.dt760_178.S165SecPerPrecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S165SecPerPrecColumn), value, Me.dt760_178.S165SecPerPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S165SecPerPrec(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S165SecPerPrecColumn), Me.dt760_178.S165SecPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''Represents field S165PrimoPerPrec: Long
        '''</summary>
        Public Property S165PrimoPerPrec() As Long
            Get
                ' PrimoPerPrec closes the S165 group with the same getter, setter and
                ' flagged-overload pattern as its two siblings.
                Return Me.GetFieldlong(Me(Me.dt760_178.S165PrimoPerPrecColumn), Me.dt760_178.S165PrimoPerPrecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S165PrimoPerPrecColumn), value, Me.dt760_178.S165PrimoPerPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S165PrimoPerPrec(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S165PrimoPerPrecColumn), Me.dt760_178.S165PrimoPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''Represents field S166IIPer: Long
        '''</summary>
        Public Property S166IIPer() As Long
            Get
                ' In the S166 group, IIPer is declared before IPer, which mirrors the descending
                ' order used in S165.
                Return Me.GetFieldlong(Me(Me.dt760_178.S166IIPerColumn), Me.dt760_178.S166IIPerColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S166IIPerColumn), value, Me.dt760_178.S166IIPerColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S166IIPer(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S166IIPerColumn), Me.dt760_178.S166IIPerColumn.ColumnName, bolNegative)
            End Get
        End Property
        '''<summary>
        '''Represents field S166IPer: Long
        '''</summary>
        Public Property S166IPer() As Long
            Get
                ' S166IPer reads its own column. Its value is independent of S166IIPer despite the
                ' similar names.
                Return Me.GetFieldlong(Me(Me.dt760_178.S166IPerColumn), Me.dt760_178.S166IPerColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S166IPerColumn), value, Me.dt760_178.S166IPerColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S166IPer(bolNegative As Boolean) As Long
            Get
                ' The last flagged accessor forwards bolNegative exactly like the others, so any
                ' change to GetFieldlong's flag handling affects every Long column in this row at
                ' once.
                Return Me.GetFieldlong(Me(Me.dt760_178.S166IPerColumn), Me.dt760_178.S166IPerColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
