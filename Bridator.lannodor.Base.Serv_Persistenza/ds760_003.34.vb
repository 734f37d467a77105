Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_003
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_003Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Each amount column gets two properties: this read-write one and a read-only overload
        ''' taking bolNegative. Both read the same cell, so whatever is stored here is what the
        ''' overload starts from.
        ''' </summary>
        Public Property Sinistri_c2() As Long
            Get
                ' GetFieldlong receives both the raw cell and the column name. How DBNull or
                ' unconvertible cell contents come back as a Long is decided by that helper, not
                ' by this row class.
                Return Me.GetFieldlong(Me(Me.dt760_003.Sinistri_c2Column), Me.dt760_003.Sinistri_c2Column.ColumnName)
            End Get
            Set
                ' The value goes to SetField exactly as given, because writes have no bolNegative
                ' path. With Option Strict Off, a Double assigned here is converted to Long with
                ' banker's rounding, so 2.5 is stored as 2 and 3.5 as 4.
                Me.SetField(Me(Me.dt760_003.Sinistri_c2Column), value, Me.dt760_003.Sinistri_c2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload is read-only. The parameterless Sinistri_c2 is the only way to write this
        ''' column. The overload only passes bolNegative through to GetFieldlong, which decides how
        ''' the result changes.
        ''' </summary>
        Public ReadOnly Property Sinistri_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.Sinistri_c2Column), Me.dt760_003.Sinistri_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' RisTecniche_c3 repeats the pairing used for Sinistri_c2. VB picks an overload by
        ''' argument count, so row.RisTecniche_c3 = x binds to this read-write version and
        ''' row.RisTecniche_c3(True) binds to the read-only one below.
        ''' </summary>
        Public Property RisTecniche_c3() As Long
            Get
                ' The cell is fetched through the row's default indexer on every call, and nothing
                ' is cached. Two reads can differ if the cell was set between them.
                Return Me.GetFieldlong(Me(Me.dt760_003.RisTecniche_c3Column), Me.dt760_003.RisTecniche_c3Column.ColumnName)
            End Get
            Set
                ' Because the property type is Long, the caller's value is converted before this
                ' setter runs. Under Option Strict Off the String "1200" becomes 1200, while "abc"
                ' raises InvalidCastException at the call site, so SetField is never reached.
                Me.SetField(Me(Me.dt760_003.RisTecniche_c3Column), value, Me.dt760_003.RisTecniche_c3Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The flag is forwarded unchanged. Any difference between RisTecniche_c3(False) and
        ''' RisTecniche_c3(True) therefore comes entirely from GetFieldlong, not from this property.
        ''' </summary>
        Public ReadOnly Property RisTecniche_c3(ByVal bolNegative As Boolean) As Long
            Get
                ' Both overloads and the setter name the same column object and column name. A
                ' change to the column mapping must be made in all three places to keep them on
                ' one cell.
                Return Me.GetFieldlong(Me(Me.dt760_003.RisTecniche_c3Column), Me.dt760_003.RisTecniche_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Codes are held as String and have no bolNegative overload. A code and bridator amount (here
        ''' VarDimVal53) are separate columns, so setting either one never clears or checks the
        ''' other.
        ''' </summary>
        Public Property VarDimCod53() As String
            Get
                ' Code getters go through GetFieldString instead of GetFieldlong. An empty or
                ' DBNull cell is therefore turned into a String by that helper, not by the Long
                ' path used for amounts.
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod53Column), Me.dt760_003.VarDimCod53Column.ColumnName)
            End Get
            Set
                ' With Option Strict Off, a number assigned to a code property is converted to its
                ' String form first, so VarDimCod53 = 53 stores "53". No format or length check is
                ' made on this path.
                Me.SetField(Me(Me.dt760_003.VarDimCod53Column), value, Me.dt760_003.VarDimCod53Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VarDimVal53 pairs with VarDimCod53 only by name. Nothing in this class requires the code
        ''' to be filled when the amount is nonzero, or the reverse.
        ''' </summary>
        Public Property VarDimVal53() As Long
            Get
                ' The getter only reads the cell, so calling it leaves the row's stored values
                ' unchanged.
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal53Column), Me.dt760_003.VarDimVal53Column.ColumnName)
            End Get
            Set
                ' A Double beyond the Long range, about 9.22e18, cannot be converted and raises
                ' OverflowException before this setter body runs. The cell then keeps its previous
                ' value.
                Me.SetField(Me(Me.dt760_003.VarDimVal53Column), value, Me.dt760_003.VarDimVal53Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Like every bolNegative overload here, this property has no Set block. An assignment such
        ''' as row.VarDimVal53(True) = 5 is rejected by the compiler.
        ''' </summary>
        Public ReadOnly Property VarDimVal53(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal53Column), Me.dt760_003.VarDimVal53Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' VarDimCod55 and VarDimVal55 form the second decrease pair. They use the same helpers,
        ''' with the cell and the column name as arguments, as the 53 pair.
        ''' </summary>
        Public Property VarDimCod55() As String
            Get
                ' The column name is passed as its own argument even though the column object was
                ' already used to index the cell. The helper receives the cell value and the name,
                ' not the column object itself.
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod55Column), Me.dt760_003.VarDimCod55Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.VarDimCod55Column), value, Me.dt760_003.VarDimCod55Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Setting VarDimVal55 writes only its own cell. No other property in this class reads
        ''' VarDimVal55Column.
        ''' </summary>
        Public Property VarDimVal55() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal55Column), Me.dt760_003.VarDimVal55Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.VarDimVal55Column), value, Me.dt760_003.VarDimVal55Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Callers reading the 55 decrease with a sign flag use this overload. The stored value,
        ''' not the flag, is what the setter above controls.
        ''' </summary>
        Public ReadOnly Property VarDimVal55(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal55Column), Me.dt760_003.VarDimVal55Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The number 56 appears in both VarDimCod56 and VarAumCod56, so code that looks up a 56
        ''' code must choose the column by direction, not by number.
        ''' </summary>
        Public Property VarDimCod56() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod56Column), Me.dt760_003.VarDimCod56Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.VarDimCod56Column), value, Me.dt760_003.VarDimCod56Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VarDimVal56 is the last decrease amount with a code column. Its getter and setter touch
        ''' only VarDimVal56Column.
        ''' </summary>
        Public Property VarDimVal56() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal56Column), Me.dt760_003.VarDimVal56Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.VarDimVal56Column), value, Me.dt760_003.VarDimVal56Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' As with every amount overload, the sign handling for VarDimVal56(True) lives in
        ''' GetFieldlong, reached with bolNegative as the third argument.
        ''' </summary>
        Public ReadOnly Property VarDimVal56(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal56Column), Me.dt760_003.VarDimVal56Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This amount is read and written in bridator own column. It is not computed here from
        ''' VarDimVal55 and VarDimVal56, so changing those leaves this value as it was until
        ''' something sets it directly.
        ''' </summary>
        Public Property VarDimVal55_56_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal55_56_IresColumn), Me.dt760_003.VarDimVal55_56_IresColumn.ColumnName)
            End Get
            Set
                ' Assigning VarDimVal55_56_Ires does no check against the two amounts it is named
                ' after. With 300 and 200 in those columns, storing 450 is accepted as given.
                Me.SetField(Me(Me.dt760_003.VarDimVal55_56_IresColumn), value, Me.dt760_003.VarDimVal55_56_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal55_56_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal55_56_IresColumn), Me.dt760_003.VarDimVal55_56_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Increase codes run 56 to 60, and decrease codes are 53, 55 and 56. VarAumCod56 and
        ''' VarDimCod56 are separate columns despite the shared number, and writing one never
        ''' touches the other.
        ''' </summary>
        Public Property VarAumCod56() As String
            Get
                ' Reading VarAumCod56 when VarDimCod56 was meant returns the code from the other
                ' direction, with no error, because both are plain String columns.
                Return Me.GetFieldString(Me(Me.dt760_003.VarAumCod56Column), Me.dt760_003.VarAumCod56Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.VarAumCod56Column), value, Me.dt760_003.VarAumCod56Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Increase amounts are stored as Long like the decrease amounts. No sign is enforced on
        ''' write, so a cell holds whatever sign the caller assigned.
        ''' </summary>
        Public Property VarAumVal56() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarAumVal56Column), Me.dt760_003.VarAumVal56Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.VarAumVal56Column), value, Me.dt760_003.VarAumVal56Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal56(ByVal bolNegative As Boolean) As Long
            Get
                ' The parameterless getter calls the two-argument form of GetFieldlong, and this
                ' overload calls the three-argument form. That call is the only point where the
                ' two reads of this cell differ.
                Return Me.GetFieldlong(Me(Me.dt760_003.VarAumVal56Column), Me.dt760_003.VarAumVal56Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The 57, 58, 59 and 60 increase pairs repeat the 56 layout exactly. Each pair reads and
        ''' writes only its own two columns.
        ''' </summary>
        Public Property VarAumCod57() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarAumCod57Column), Me.dt760_003.VarAumCod57Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.VarAumCod57Column), value, Me.dt760_003.VarAumCod57Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal57() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarAumVal57Column), Me.dt760_003.VarAumVal57Column.ColumnName)
            End Get
            Set
                ' As with the other Long setters, assigning Nothing under Option Strict Off
                ' converts to 0 before SetField runs, so a zero is stored rather than DBNull.
                Me.SetField(Me(Me.dt760_003.VarAumVal57Column), value, Me.dt760_003.VarAumVal57Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal57(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarAumVal57Column), Me.dt760_003.VarAumVal57Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod58() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarAumCod58Column), Me.dt760_003.VarAumCod58Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.VarAumCod58Column), value, Me.dt760_003.VarAumCod58Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal58() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarAumVal58Column), Me.dt760_003.VarAumVal58Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.VarAumVal58Column), value, Me.dt760_003.VarAumVal58Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal58(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarAumVal58Column), Me.dt760_003.VarAumVal58Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' VarAumCod59 follows the same String conversion on write as the other codes. An assigned
        ''' Integer 59 is stored as "59".
        ''' </summary>
        Public Property VarAumCod59() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarAumCod59Column), Me.dt760_003.VarAumCod59Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.VarAumCod59Column), value, Me.dt760_003.VarAumCod59Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal59() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarAumVal59Column), Me.dt760_003.VarAumVal59Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.VarAumVal59Column), value, Me.dt760_003.VarAumVal59Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal59(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarAumVal59Column), Me.dt760_003.VarAumVal59Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' VarAumCod60 is the last increase code. Nothing here loops over codes 56 to 60, so code
        ''' that totals the increases must name each property.
        ''' </summary>
        Public Property VarAumCod60() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarAumCod60Column), Me.dt760_003.VarAumCod60Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.VarAumCod60Column), value, Me.dt760_003.VarAumCod60Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal60() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarAumVal60Column), Me.dt760_003.VarAumVal60Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.VarAumVal60Column), value, Me.dt760_003.VarAumVal60Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal60(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarAumVal60Column), Me.dt760_003.VarAumVal60Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The exempt amounts have no code column. Each has only bridator value and the bolNegative
        ''' read.
        ''' </summary>
        Public Property EsenteImpSocC3() As Long
            Get
                ' EsenteImpSocC3 and EsenteImpSocC4 are separate cells, and neither getter
                ' combines or compares them.
                Return Me.GetFieldlong(Me(Me.dt760_003.EsenteImpSocC3Column), Me.dt760_003.EsenteImpSocC3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.EsenteImpSocC3Column), value, Me.dt760_003.EsenteImpSocC3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EsenteImpSocC3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.EsenteImpSocC3Column), Me.dt760_003.EsenteImpSocC3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' EsenteImpSocC4 repeats the C3 pattern on its own column, so setting one exempt amount
        ''' leaves the other unchanged.
        ''' </summary>
        Public Property EsenteImpSocC4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.EsenteImpSocC4Column), Me.dt760_003.EsenteImpSocC4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.EsenteImpSocC4Column), value, Me.dt760_003.EsenteImpSocC4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EsenteImpSocC4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.EsenteImpSocC4Column), Me.dt760_003.EsenteImpSocC4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' EsNaviPescaC5 follows the amount-only pattern of the two exempt amounts above: a
        ''' read-write property and a read-only bolNegative overload on one column.
        ''' </summary>
        Public Property EsNaviPescaC5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.EsNaviPescaC5Column), Me.dt760_003.EsNaviPescaC5Column.ColumnName)
            End Get
            Set
                ' Like every setter in this class, this one makes a single SetField call and
                ' writes no other column of the row.
                Me.SetField(Me(Me.dt760_003.EsNaviPescaC5Column), value, Me.dt760_003.EsNaviPescaC5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EsNaviPescaC5(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the last bolNegative overload. As with the others, it forwards the flag
                ' unchanged, so its result depends only on the stored cell and GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_003.EsNaviPescaC5Column), Me.dt760_003.EsNaviPescaC5Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
