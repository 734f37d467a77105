' Gives typed access to the cells of one row: one String column and nineteen Long columns, each
' exposed as a property named after its column. The row keeps no state of its own. Every getter
' reads the cell through Me.Item, using the column object taken from dt760_103, and hands that
' value and the column's name to a base-class helper. Every setter hands the new value and the
' name to SetField. Each Long column has two members: a read-write property that passes False as
' the last argument of GetFieldlong, and a ReadOnly overload that forwards the caller's
' bolNegative flag.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Microsoft.VisualBasic




Partial Public Class ds760_103
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_103Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' CodFisBranch is the only String column here. It goes through GetFieldString, which takes
        ''' no sign flag, so it has no bolNegative overload.
        ''' </summary>
        Public Property CodFisBranch() As String
            Get
                ' Me.Item fetches the stored cell by its column object, and the column's name is
                ' passed separately, so the helper receives both the raw value and the name.
                Return Me.GetFieldString(Me.Item(Me.dt760_103.CodFisBranchColumn), Me.dt760_103.CodFisBranchColumn.ColumnName)
            End Get
            Set
                ' The setter goes through SetField with the same cell and name rather than
                ' assigning Me.Item directly, so whatever SetField does on a write also applies to
                ' this column.
                Me.SetField(Me.Item(Me.dt760_103.CodFisBranchColumn), value, Me.dt760_103.CodFisBranchColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' FC2 shows the pattern every Long column repeats: the parameterless property reads and
        ''' writes, and a ReadOnly overload of the same name adds a flag for reading.
        ''' </summary>
        Public Property FC2() As Long
            Get
                ' The third argument is fixed to False, so a plain read such as row.FC2 always
                ' calls GetFieldlong with bolNegative False. A caller who needs the other
                ' behaviour must use FC2(True).
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC2Column), Me.dt760_103.FC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_103.FC2Column), value, Me.dt760_103.FC2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload has no Set, so an assignment like row.FC2(True) = x does not compile.
        ''' Writes to this column go only through the parameterless FC2.
        ''' </summary>
        Public ReadOnly Property FC2(ByVal bolNegative As Boolean) As Long
            Get
                ' The call uses the same cell and column name as the plain getter. With
                ' bolNegative False, the result is identical to row.FC2.
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC2Column), Me.dt760_103.FC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' FC3 through FC5 follow FC2 exactly, each bound to its own column object from dt760_103.
        ''' </summary>
        Public Property FC3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC3Column), Me.dt760_103.FC3Column.ColumnName, False)
            End Get
            Set
                ' A setter writes one column only. Setting FC3 leaves FC2 and FC4 untouched,
                ' because no setter here reads or updates another field.
                Me.SetField(Me.Item(Me.dt760_103.FC3Column), value, Me.dt760_103.FC3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC3Column), Me.dt760_103.FC3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' To copy a pair for a new column, change the column reference in all six places: the
        ''' three Item lookups and the three ColumnName uses. If they don't match, a member reads
        ''' one cell but passes another column's name.
        ''' </summary>
        Public Property FC4() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC4Column), Me.dt760_103.FC4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_103.FC4Column), value, Me.dt760_103.FC4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC4Column), Me.dt760_103.FC4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC5() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC5Column), Me.dt760_103.FC5Column.ColumnName, False)
            End Get
            Set
                ' The Long value is passed on as given. This class does no range or sign check
                ' before SetField.
                Me.SetField(Me.Item(Me.dt760_103.FC5Column), value, Me.dt760_103.FC5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC5Column), Me.dt760_103.FC5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' FC6Diversi, FC6c1 and FC6c2 are separate columns, each with bridator own cell. This row
        ''' class computes no sum or check across them.
        ''' </summary>
        Public Property FC6Diversi() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC6DiversiColumn), Me.dt760_103.FC6DiversiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_103.FC6DiversiColumn), value, Me.dt760_103.FC6DiversiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC6Diversi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC6DiversiColumn), Me.dt760_103.FC6DiversiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC6c1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC6c1Column), Me.dt760_103.FC6c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_103.FC6c1Column), value, Me.dt760_103.FC6c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC6c1(ByVal bolNegative As Boolean) As Long
            Get
                ' FC6c1(bolNegative) and FC6c2(bolNegative) read only their own cells; the flag is
                ' not applied to FC6Diversi.
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC6c1Column), Me.dt760_103.FC6c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC6c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC6c2Column), Me.dt760_103.FC6c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_103.FC6c2Column), value, Me.dt760_103.FC6c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC6c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC6c2Column), Me.dt760_103.FC6c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' FC7, FC8 and FC9 keep the same two-member shape with no extra logic.
        ''' </summary>
        Public Property FC7() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC7Column), Me.dt760_103.FC7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_103.FC7Column), value, Me.dt760_103.FC7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC7Column), Me.dt760_103.FC7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC8() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC8Column), Me.dt760_103.FC8Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_103.FC8Column), value, Me.dt760_103.FC8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC8Column), Me.dt760_103.FC8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC9() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC9Column), Me.dt760_103.FC9Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_103.FC9Column), value, Me.dt760_103.FC9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC9Column), Me.dt760_103.FC9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC10Neg() As Long
            Get
                ' Despite the name, this getter passes False like every other parameterless
                ' getter. Only FC10Neg(bolNegative) can pass True.
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC10NegColumn), Me.dt760_103.FC10NegColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_103.FC10NegColumn), value, Me.dt760_103.FC10NegColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' FC10Neg(True) and FC10(True) read two distinct cells, so the same flag value does not
        ''' tie the two results together.
        ''' </summary>
        Public ReadOnly Property FC10Neg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC10NegColumn), Me.dt760_103.FC10NegColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' FC10 is a different column from FC10Neg. Each property reads and writes only bridator own
        ''' cell.
        ''' </summary>
        Public Property FC10() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC10Column), Me.dt760_103.FC10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_103.FC10Column), value, Me.dt760_103.FC10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC10(ByVal bolNegative As Boolean) As Long
            Get
                ' FC10(False) makes exactly the same call as the plain FC10, so either form may be
                ' used when the flag is not needed.
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC10Column), Me.dt760_103.FC10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC11() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC11Column), Me.dt760_103.FC11Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_103.FC11Column), value, Me.dt760_103.FC11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC11(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC11Column), Me.dt760_103.FC11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' FC12AltriAmm and FC12c1 to FC12c3 are four independent columns. No total or cross-check
        ''' among them is computed in this class.
        ''' </summary>
        Public Property FC12AltriAmm() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC12AltriAmmColumn), Me.dt760_103.FC12AltriAmmColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_103.FC12AltriAmmColumn), value, Me.dt760_103.FC12AltriAmmColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC12AltriAmm(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC12AltriAmmColumn), Me.dt760_103.FC12AltriAmmColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC12c1() As Long
            Get
                ' Like every Long getter here, this one returns the GetFieldlong result directly,
                ' with no further conversion, so its behaviour on an empty or unusual cell is
                ' whatever that helper does.
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC12c1Column), Me.dt760_103.FC12c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_103.FC12c1Column), value, Me.dt760_103.FC12c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC12c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC12c1Column), Me.dt760_103.FC12c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC12c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC12c2Column), Me.dt760_103.FC12c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_103.FC12c2Column), value, Me.dt760_103.FC12c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC12c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC12c2Column), Me.dt760_103.FC12c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC12c3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC12c3Column), Me.dt760_103.FC12c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_103.FC12c3Column), value, Me.dt760_103.FC12c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC12c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC12c3Column), Me.dt760_103.FC12c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC13() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC13Column), Me.dt760_103.FC13Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_103.FC13Column), value, Me.dt760_103.FC13Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The value from GetFieldlong is returned unchanged. Any effect of bolNegative lies
        ''' entirely in that helper.
        ''' </summary>
        Public ReadOnly Property FC13(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC13Column), Me.dt760_103.FC13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' FC14AltreSva is the last column of the row class. Each property here is bound to a named
        ''' column by hand, so a column added to dt760_103 needs its own pair of members written
        ''' here.
        ''' </summary>
        Public Property FC14AltreSva() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC14AltreSvaColumn), Me.dt760_103.FC14AltreSvaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_103.FC14AltreSvaColumn), value, Me.dt760_103.FC14AltreSvaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC14AltreSva(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_103.FC14AltreSvaColumn), Me.dt760_103.FC14AltreSvaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
