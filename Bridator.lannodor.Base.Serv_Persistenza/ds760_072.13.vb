' Maps each column of a 760_072 data row to a typed property. Each property indexes the row by a
' column object taken from dt760_072 and hands the stored value and that column's name to a helper
' inherited from DataRowBase. Getters call GetFieldlong, GetFieldString or GetFieldShort according
' to the property type. Every setter calls SetField with the current stored value, the new value
' and the column name, in that order. Every Long column also has a read-only overload taking
' bolNegative, which differs from the plain getter only in the third argument it passes. No
' property here reads or writes any column but its own, so setters can be called in any order.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_072
    Inherits DataSetBase
    
    Partial Public Class _760_072Row
        Inherits DataRowBase
        
        '''<summary>
        ''' VarAumVal68
        '''</summary>
        Public Property VarAumVal68() As Long
            Get
                ' The parameterless getter always passes False as the third argument, so it makes
                ' exactly the call that VarAumVal68(False) makes through the overload below.
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal68Column), Me.dt760_072.VarAumVal68Column.ColumnName, False)
            End Get
            Set
                ' Me(column) reads the value already stored in the row, so SetField receives the
                ' old value, the new value and the column name together. Every setter in this
                ' class uses the same three-argument order, always with the same column object for
                ' both the lookup and the name.
                Me.SetField(Me(Me.dt760_072.VarAumVal68Column), value, Me.dt760_072.VarAumVal68Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic tells this overload apart from the writable VarAumVal68 by its parameter.
        ''' row.VarAumVal68(True) reaches this getter, while row.VarAumVal68 = 5 reaches the setter
        ''' above. It has no setter, so assigning through the parameterized form does not compile.
        ''' </summary>
        Public ReadOnly Property VarAumVal68(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag goes straight through as the third argument; nothing here
                ' inspects or changes it.
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal68Column), Me.dt760_072.VarAumVal68Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        ''' VarAumCod69
        '''</summary>
        Public Property VarAumCod69() As String
            Get
                ' Text columns go through GetFieldString with only two arguments. Of the
                ' properties here, only the Long ones get a bolNegative overload.
                Return Me.GetFieldString(Me(Me.dt760_072.VarAumCod69Column), Me.dt760_072.VarAumCod69Column.ColumnName)
            End Get
            Set
                ' A code and bridator amount are paired only by the numeric suffix in their names.
                ' Setting VarAumCod69 leaves VarAumVal69 unchanged, and the reverse holds too.
                Me.SetField(Me(Me.dt760_072.VarAumCod69Column), value, Me.dt760_072.VarAumCod69Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' VarAumVal69
        '''</summary>
        Public Property VarAumVal69() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal69Column), Me.dt760_072.VarAumVal69Column.ColumnName, False)
            End Get
            Set
                ' Under Option Strict Off, a Double assigned here is narrowed to Long at the call
                ' site with round-half-to-even before SetField runs, with no compile error. For
                ' example, 2.5 becomes 2 and 3.5 becomes 4, so fractional amounts are silently
                ' rounded.
                Me.SetField(Me(Me.dt760_072.VarAumVal69Column), value, Me.dt760_072.VarAumVal69Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal69(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal69Column), Me.dt760_072.VarAumVal69Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        ''' VarAumCod70
        '''</summary>
        Public Property VarAumCod70() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarAumCod70Column), Me.dt760_072.VarAumCod70Column.ColumnName)
            End Get
            Set
                ' A Nothing value is handed to SetField as it is. This setter does no trimming,
                ' length check or null test of its own.
                Me.SetField(Me(Me.dt760_072.VarAumCod70Column), value, Me.dt760_072.VarAumCod70Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' VarAumVal70
        '''</summary>
        Public Property VarAumVal70() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal70Column), Me.dt760_072.VarAumVal70Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarAumVal70Column), value, Me.dt760_072.VarAumVal70Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal70(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal70Column), Me.dt760_072.VarAumVal70Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        ''' VarAumCod71
        '''</summary>
        Public Property VarAumCod71() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarAumCod71Column), Me.dt760_072.VarAumCod71Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarAumCod71Column), value, Me.dt760_072.VarAumCod71Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' VarAumVal71
        '''</summary>
        Public Property VarAumVal71() As Long
            Get
                ' The property type allows the full signed 64-bit range, up to
                ' 9,223,372,036,854,775,807. Both getters for VarAumVal71 read the same column and
                ' differ only in the flag they pass.
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal71Column), Me.dt760_072.VarAumVal71Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarAumVal71Column), value, Me.dt760_072.VarAumVal71Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal71(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal71Column), Me.dt760_072.VarAumVal71Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        ''' VarAumCod99
        '''</summary>
        Public Property VarAumCod99() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarAumCod99Column), Me.dt760_072.VarAumCod99Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarAumCod99Column), value, Me.dt760_072.VarAumCod99Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' VarAumVal99
        '''</summary>
        Public Property VarAumVal99() As Long
            Get
                ' The 99 pair follows the same read and write pattern as the 68 to 71 pairs.
                ' Nothing here treats suffix 99 differently or relates it to the others.
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal99Column), Me.dt760_072.VarAumVal99Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarAumVal99Column), value, Me.dt760_072.VarAumVal99Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal99(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal99Column), Me.dt760_072.VarAumVal99Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        ''' AltreVarAumTOT
        '''</summary>
        Public Property AltreVarAumTOT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.AltreVarAumTOTColumn), Me.dt760_072.AltreVarAumTOTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.AltreVarAumTOTColumn), value, Me.dt760_072.AltreVarAumTOTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltreVarAumTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.AltreVarAumTOTColumn), Me.dt760_072.AltreVarAumTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        ''' VarAumTOT
        '''</summary>
        Public Property VarAumTOT() As Long
            Get
                ' VarAumTOT is a stored column of bridator own. Nothing in this row adds up the
                ' VarAumVal amounts or AltreVarAumTOT, so the caller must write the total too. For
                ' example, after VarAumVal69 is set to 100, this still returns whatever was stored
                ' before, such as 0.
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumTOTColumn), Me.dt760_072.VarAumTOTColumn.ColumnName, False)
            End Get
            Set
                ' Writing the total does not spread anything back to the individual amounts. For
                ' example, a stored VarAumTOT of 300 can sit beside amounts that add up to 250,
                ' and nothing in this row reconciles them.
                Me.SetField(Me(Me.dt760_072.VarAumTOTColumn), value, Me.dt760_072.VarAumTOTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumTOTColumn), Me.dt760_072.VarAumTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        ''' PlusvDim_c1
        '''</summary>
        Public Property PlusvDim_c1() As Long
            Get
                ' PlusvDim_c1 and PlusvDim are separate columns, each with its own getter pair.
                ' Neither is computed from the other, so a caller that changes one must set the
                ' other itself.
                Return Me.GetFieldlong(Me(Me.dt760_072.PlusvDim_c1Column), Me.dt760_072.PlusvDim_c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.PlusvDim_c1Column), value, Me.dt760_072.PlusvDim_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PlusvDim_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.PlusvDim_c1Column), Me.dt760_072.PlusvDim_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        ''' PlusvDim
        '''</summary>
        Public Property PlusvDim() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.PlusvDimColumn), Me.dt760_072.PlusvDimColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.PlusvDimColumn), value, Me.dt760_072.PlusvDimColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PlusvDim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.PlusvDimColumn), Me.dt760_072.PlusvDimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        ''' ContrDim
        '''</summary>
        Public Property ContrDim() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ContrDimColumn), Me.dt760_072.ContrDimColumn.ColumnName, False)
            End Get
            Set
                ' Like every setter here, this writes only ContrDim. Callers that treat ContrDim
                ' as linked to PlusvDim or UtiPar must write those columns separately.
                Me.SetField(Me(Me.dt760_072.ContrDimColumn), value, Me.dt760_072.ContrDimColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ContrDim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ContrDimColumn), Me.dt760_072.ContrDimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        ''' UtiPar
        '''</summary>
        Public Property UtiPar() As Long
            Get
                ' UtiPar is read the same way as the other Long amounts. Its plain getter passes
                ' False, and the overload below forwards the caller's flag unchanged.
                Return Me.GetFieldlong(Me(Me.dt760_072.UtiParColumn), Me.dt760_072.UtiParColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.UtiParColumn), value, Me.dt760_072.UtiParColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property UtiPar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.UtiParColumn), Me.dt760_072.UtiParColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        ''' PMarittime_flag
        '''</summary>
        Public Property PMarittime_flag() As Short
            Get
                ' The Short column is read through GetFieldShort with no flag argument, so this
                ' property has no bolNegative overload.
                Return Me.GetFieldShort(Me(Me.dt760_072.PMarittime_flagColumn), Me.dt760_072.PMarittime_flagColumn.ColumnName)
            End Get
            Set
                ' Under Option Strict Off, an Integer variable holding 40000 can be assigned here
                ' and compiles. Narrowing it to Short then fails at run time with an
                ' OverflowException, because Short stops at 32767. A constant 40000 is rejected by
                ' the compiler instead.
                Me.SetField(Me(Me.dt760_072.PMarittime_flagColumn), value, Me.dt760_072.PMarittime_flagColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' PerdMarittUnico
        '''</summary>
        Public Property PerdMarittUnico() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.PerdMarittUnicoColumn), Me.dt760_072.PerdMarittUnicoColumn.ColumnName, False)
            End Get
            Set
                ' PerdMarittUnico has its own Long column. PMarittime_flag above is a separate
                ' Short column, and neither setter writes the other.
                Me.SetField(Me(Me.dt760_072.PerdMarittUnicoColumn), value, Me.dt760_072.PerdMarittUnicoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdMarittUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.PerdMarittUnicoColumn), Me.dt760_072.PerdMarittUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        ''' UtiTraspUnico
        '''</summary>
        Public Property UtiTraspUnico() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.UtiTraspUnicoColumn), Me.dt760_072.UtiTraspUnicoColumn.ColumnName, False)
            End Get
            Set
                ' Setting UtiTraspUnico leaves every other column of the row unchanged, in line
                ' with the one-column-per-property rule that all setters here keep.
                Me.SetField(Me(Me.dt760_072.UtiTraspUnicoColumn), value, Me.dt760_072.UtiTraspUnicoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property UtiTraspUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.UtiTraspUnicoColumn), Me.dt760_072.UtiTraspUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        ''' ProvImmNoStrum
        '''</summary>
        Public Property ProvImmNoStrum() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ProvImmNoStrumColumn), Me.dt760_072.ProvImmNoStrumColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.ProvImmNoStrumColumn), value, Me.dt760_072.ProvImmNoStrumColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ProvImmNoStrum(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ProvImmNoStrumColumn), Me.dt760_072.ProvImmNoStrumColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        ''' Comp95c5
        '''</summary>
        Public Property Comp95c5() As Long
            Get
                ' Comp95c5 and Comp95c5_NoSoc are independent columns. Reading or writing one
                ' never touches the other, so callers keep any relation between them.
                Return Me.GetFieldlong(Me(Me.dt760_072.Comp95c5Column), Me.dt760_072.Comp95c5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.Comp95c5Column), value, Me.dt760_072.Comp95c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Comp95c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.Comp95c5Column), Me.dt760_072.Comp95c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        ''' Comp95c5_NoSoc
        '''</summary>
        Public Property Comp95c5_NoSoc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.Comp95c5_NoSocColumn), Me.dt760_072.Comp95c5_NoSocColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.Comp95c5_NoSocColumn), value, Me.dt760_072.Comp95c5_NoSocColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Comp95c5_NoSoc(ByVal bolNegative As Boolean) As Long
            Get
                ' A new Long column added to this row follows the same shape. It needs a
                ' read-write property whose getter passes False, plus a read-only overload that
                ' forwards bolNegative, both pointing at the same column object.
                Return Me.GetFieldlong(Me(Me.dt760_072.Comp95c5_NoSocColumn), Me.dt760_072.Comp95c5_NoSocColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
