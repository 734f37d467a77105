Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.Data


Imports Bridator.Framework.Base.Serv_DefBase


    
Partial Public Class ds760_087
    Inherits DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_087Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' The parameterless getter passes False. D_RL and D_RL(False) therefore always return the
        ''' same value, and the same holds for every field pair below.
        ''' </summary>
        Public Property D_RL() As Decimal
            Get
                ' The row indexer reads the current value before GetFieldDec runs. On a deleted
                ' row this read throws before any conversion takes place. The helper gets only the
                ' value, not the column, so the column name is passed on bridator own.
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RLColumn), Me.dt760_087.D_RLColumn.ColumnName, False)
            End Get
            Set
                ' The first argument is the value already in the column, read before the
                ' assignment. SetField therefore receives the old value, the new value and the
                ' column name together. This read also fails on a deleted row, so the setter
                ' throws there as well.
                Me.SetField(Me(Me.dt760_087.D_RLColumn), value, Me.dt760_087.D_RLColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This read-only overload passes the flag unchanged to GetFieldDec, which decides how
        ''' negative values are returned. Writes go only through the parameterless property above,
        ''' because Visual Basic cannot assign to this overload.
        ''' </summary>
        Public ReadOnly Property D_RL(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The name comes from the column object and is not a literal. Renaming the column
                ' in the table changes what the helpers receive without any edit here.
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RLColumn), Me.dt760_087.D_RLColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Each field below repeats the same pair of properties. A new decimal field needs bridator
        ''' column on the table, a read-write property that defaults the flag to False, and a
        ''' read-only overload that forwards the flag. Keep both getters on the same column so the
        ''' two overloads cannot disagree.
        ''' </summary>
        Public Property D_RM() As Decimal
            Get
                ' While the row is inside BeginEdit, the indexer returns the proposed value, not
                ' the committed one. This getter therefore sees an unfinished edit as soon as it
                ' is assigned, before EndEdit or CancelEdit runs.
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RMColumn), Me.dt760_087.D_RMColumn.ColumnName, False)
            End Get
            Set
                ' With Option Strict Off, an assignment such as row.D_RM = "12.5" compiles and is
                ' converted to Decimal at run time using the current culture. Text that cannot be
                ' parsed throws InvalidCastException before this setter body runs, so SetField
                ' never sees it.
                Me.SetField(Me(Me.dt760_087.D_RMColumn), value, Me.dt760_087.D_RMColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic picks an overload by argument count, so D_RM and D_RM() reach the
        ''' read-write property and any single argument reaches this one. Under Option Strict Off an
        ''' integer argument is converted to Boolean: D_RM(0) passes False, while D_RM(-1) or
        ''' D_RM(5) passes True.
        ''' </summary>
        Public ReadOnly Property D_RM(ByVal bolNegative As Boolean) As Decimal
            Get
                ' A database null in this column comes out of the indexer as DBNull.Value, not
                ' Nothing. Any handling of a missing value therefore happens in GetFieldDec or in
                ' the conversion of its result, never in this property.
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RMColumn), Me.dt760_087.D_RMColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_PN() As Decimal
            Get
                ' Arguments are evaluated left to right, so the column value is read first. If the
                ' table reference is Nothing, NullReferenceException is raised while that first
                ' argument is built, before GetFieldDec is entered.
                Return Me.GetFieldDec(Me(Me.dt760_087.D_PNColumn), Me.dt760_087.D_PNColumn.ColumnName, False)
            End Get
            Set
                ' Passing D_PN ByRef to a method makes Visual Basic copy the value in and write it
                ' back through this setter when the call returns. Such a call reaches SetField
                ' even if the method leaves the number unchanged.
                Me.SetField(Me(Me.dt760_087.D_PNColumn), value, Me.dt760_087.D_PNColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload has no setter, so passing D_PN(True) ByRef gives the method a temporary
        ''' copy. Changes made there are discarded and the row is not written.
        ''' </summary>
        Public ReadOnly Property D_PN(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_PNColumn), Me.dt760_087.D_PNColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RO() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_ROColumn), Me.dt760_087.D_ROColumn.ColumnName, False)
            End Get
            Set
                ' Assigning a Double outside the Decimal range, for example row.D_RO = 1E+30,
                ' throws OverflowException during the implicit conversion. The setter body never
                ' runs, so the column keeps its previous value.
                Me.SetField(Me(Me.dt760_087.D_ROColumn), value, Me.dt760_087.D_ROColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing passed for a Boolean parameter becomes False, so row.D_RO(Nothing) returns the
        ''' same result as row.D_RO.
        ''' </summary>
        Public ReadOnly Property D_RO(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_ROColumn), Me.dt760_087.D_ROColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RQ() As Decimal
            Get
                ' Nothing is cached in the row. Each call fetches the column object and its name
                ' again, so repeated reads in a loop repeat both lookups and the indexer access.
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RQColumn), Me.dt760_087.D_RQColumn.ColumnName, False)
            End Get
            Set
                ' A Double argument is converted to Decimal before SetField receives it, and that
                ' conversion keeps about 15 significant digits. For example, row.D_RQ = 1.0 / 3.0
                ' stores 0.333333333333333, not a 28-digit value.
                Me.SetField(Me(Me.dt760_087.D_RQColumn), value, Me.dt760_087.D_RQColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RQ(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RQColumn), Me.dt760_087.D_RQColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RT() As Decimal
            Get
                ' On a row whose RowState is Deleted this property fails, but the old value can
                ' still be read through the indexer with DataRowVersion.Original. None of these
                ' properties request that version.
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RTColumn), Me.dt760_087.D_RTColumn.ColumnName, False)
            End Get
            Set
                ' A compound assignment such as row.D_RT += 1 runs the getter with the flag False,
                ' adds 1, then calls this setter. If the getter returns 4, SetField receives 5 as
                ' the new value, so the result depends on what GetFieldDec returned and not only
                ' on the stored value.
                Me.SetField(Me(Me.dt760_087.D_RTColumn), value, Me.dt760_087.D_RTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RT(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RTColumn), Me.dt760_087.D_RTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RU() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RUColumn), Me.dt760_087.D_RUColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_087.D_RUColumn), value, Me.dt760_087.D_RUColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Under Option Strict Off a String argument is also converted at run time.
        ''' row.D_RU("True") passes True and row.D_RU("False") passes False, while text such as
        ''' "yes" throws InvalidCastException before the getter runs.
        ''' </summary>
        Public ReadOnly Property D_RU(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RUColumn), Me.dt760_087.D_RUColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RX() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RXColumn), Me.dt760_087.D_RXColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_087.D_RXColumn), value, Me.dt760_087.D_RXColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RX(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RXColumn), Me.dt760_087.D_RXColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RW() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RWColumn), Me.dt760_087.D_RWColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_087.D_RWColumn), value, Me.dt760_087.D_RWColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RW(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RWColumn), Me.dt760_087.D_RWColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RZ() As Decimal
            Get
                ' row.D_RZ = row.D_RZ reads with the flag False and writes that result back. If
                ' GetFieldDec returns something other than the raw stored value, that returned
                ' value is what ends up in the column.
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RZColumn), Me.dt760_087.D_RZColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_087.D_RZColumn), value, Me.dt760_087.D_RZColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RZ(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RZColumn), Me.dt760_087.D_RZColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_FC() As Decimal
            Get
                ' If the row is held in an Object variable, Option Strict Off still lets obj.D_FC
                ' and obj.D_FC(True) compile. The overload is then chosen at run time by the same
                ' argument-count rule.
                Return Me.GetFieldDec(Me(Me.dt760_087.D_FCColumn), Me.dt760_087.D_FCColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_087.D_FCColumn), value, Me.dt760_087.D_FCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_FC(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_FCColumn), Me.dt760_087.D_FCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_AC() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_ACColumn), Me.dt760_087.D_ACColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_087.D_ACColumn), value, Me.dt760_087.D_ACColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_AC(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_ACColumn), Me.dt760_087.D_ACColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_DI() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_DIColumn), Me.dt760_087.D_DIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_087.D_DIColumn), value, Me.dt760_087.D_DIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_DI(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_DIColumn), Me.dt760_087.D_DIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_VO() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_VOColumn), Me.dt760_087.D_VOColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_087.D_VOColumn), value, Me.dt760_087.D_VOColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_VO(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_VOColumn), Me.dt760_087.D_VOColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_IS() As Decimal
            Get
                ' Decimal equality ignores scale, so a value read here as 1.50 compares equal to
                ' 1.5D even though the two print differently with ToString.
                Return Me.GetFieldDec(Me(Me.dt760_087.D_ISColumn), Me.dt760_087.D_ISColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_087.D_ISColumn), value, Me.dt760_087.D_ISColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_IS(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_ISColumn), Me.dt760_087.D_ISColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_IR() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_IRColumn), Me.dt760_087.D_IRColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_087.D_IRColumn), value, Me.dt760_087.D_IRColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_IR(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_IRColumn), Me.dt760_087.D_IRColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RN() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RNColumn), Me.dt760_087.D_RNColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_087.D_RNColumn), value, Me.dt760_087.D_RNColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RN(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RNColumn), Me.dt760_087.D_RNColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_OP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_OPColumn), Me.dt760_087.D_OPColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_087.D_OPColumn), value, Me.dt760_087.D_OPColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_OP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_OPColumn), Me.dt760_087.D_OPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_Studi() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_StudiColumn), Me.dt760_087.D_StudiColumn.ColumnName, False)
            End Get
            Set
                ' Assigning Nothing, as in row.D_Studi = Nothing, is converted to 0D before the
                ' setter runs. Through this property a caller can only write a number, never
                ' DBNull.
                Me.SetField(Me(Me.dt760_087.D_StudiColumn), value, Me.dt760_087.D_StudiColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Callers that need the flag set to True must use this overload, because the parameterless
        ''' getter always passes False and the setter takes no flag at all.
        ''' </summary>
        Public ReadOnly Property D_Studi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_StudiColumn), Me.dt760_087.D_StudiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
