' Exposes the Long-valued columns of a row in the 760_029 table as typed properties on the row
' class nested in the dataset. Every field except N1DaRS184c6 has a read/write property whose
' getter calls GetFieldlong with the cell Me(column), the column's name and False, and whose
' setter passes the new value and the name to SetField. Every field also has a read-only overload
' that takes bolNegative and makes the same GetFieldlong call but forwards the caller's flag. All
' column objects come from dt760_029, and indexing a DataRow with a column from another table
' throws, so the row must belong to that table. No property reads another, so fields can be read
' or written in any order.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_029
    Inherits DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_029Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' N1DaRS184c6 is exposed in this class only through this read-only form, so its value can
        ''' be read with a caller-chosen bolNegative but cannot be assigned through any property
        ''' here.
        ''' </summary>
        Public ReadOnly Property N1DaRS184c6(bolNegative As Boolean) As Long
            Get
                ' Me(column) indexes the row by the DataColumn object and returns the raw cell as
                ' Object. The same column object supplies the name passed next, so the value and
                ' the name handed to GetFieldlong always describe one column.
                Return GetFieldlong(Me(dt760_029.N1DaRS184c6Column), dt760_029.N1DaRS184c6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The parameterless form fixes bolNegative to False, so N1DivSuccMan and
        ''' N1DivSuccMan(False) make the identical GetFieldlong call and produce the same result.
        ''' </summary>
        Public Property N1DivSuccMan() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N1DivSuccManColumn), dt760_029.N1DivSuccManColumn.ColumnName, False)
            End Get
            Set
                ' Value is the Long the caller assigned. It goes to SetField with the current cell
                ' and the column name, and this property does no range check of its own, so what
                ' gets stored is whatever SetField accepts.
                SetField(Me(dt760_029.N1DivSuccManColumn), Value, dt760_029.N1DivSuccManColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VB picks the overload by argument count: row.N1DivSuccMan(True) reaches this getter.
        ''' Because this overload is ReadOnly, an assignment such as row.N1DivSuccMan(True) = 5 does
        ''' not compile, and writes must use the parameterless form.
        ''' </summary>
        Public ReadOnly Property N1DivSuccMan(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N1DivSuccManColumn), dt760_029.N1DivSuccManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1DivSucc() As Long
            Get
                ' Each getter reads the cell at call time and the row object caches nothing, so
                ' the next read after an assignment passes the newly stored cell to GetFieldlong.
                Return GetFieldlong(Me(dt760_029.N1DivSuccColumn), dt760_029.N1DivSuccColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_029.N1DivSuccColumn), Value, dt760_029.N1DivSuccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1DivSucc(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N1DivSuccColumn), dt760_029.N1DivSuccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1Legge112Man() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N1Legge112ManColumn), dt760_029.N1Legge112ManColumn.ColumnName, False)
            End Get
            Set
                ' Arguments are evaluated left to right, so SetField receives the cell's content
                ' before the assignment, then the new Value, then the column name.
                SetField(Me(dt760_029.N1Legge112ManColumn), Value, dt760_029.N1Legge112ManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1Legge112Man(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N1Legge112ManColumn), dt760_029.N1Legge112ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1Legge112() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N1Legge112Column), dt760_029.N1Legge112Column.ColumnName, False)
            End Get
            Set
                ' A setter touches only its own column. Setting N1Legge112 leaves N1Legge112Man as
                ' it was, so callers that want both to agree must assign each one.
                SetField(Me(dt760_029.N1Legge112Column), Value, dt760_029.N1Legge112Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1Legge112(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N1Legge112Column), dt760_029.N1Legge112Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1Lib() As Long
            Get
                ' The False literal is the only difference from the overload below. Changing it
                ' here would change every plain read of N1Lib, but not callers that pass the flag
                ' explicitly.
                Return GetFieldlong(Me(dt760_029.N1LibColumn), dt760_029.N1LibColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_029.N1LibColumn), Value, dt760_029.N1LibColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1Lib(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N1LibColumn), dt760_029.N1LibColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' N1 shares the N1 prefix with the fields above, but bridator column and accessors are
        ''' independent. Nothing here sums or checks the N1 fields against one another.
        ''' </summary>
        Public Property N1() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N1Column), dt760_029.N1Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_029.N1Column), Value, dt760_029.N1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The flag is an argument, not row state. A call with True leaves no trace on the row, so
        ''' a later parameterless read still passes False.
        ''' </summary>
        Public ReadOnly Property N1(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N1Column), dt760_029.N1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The N2 fields keep the same shape. Renaming a column in the table requires matching
        ''' edits to both the property and bridator overload, since each names the column twice.
        ''' </summary>
        Public Property N2DaRF66() As Long
            Get
                ' Each property is bound to its column through an explicit dt760_029 column
                ' reference, not by a string lookup. N2DaRF66 and N2DaRF are therefore separate
                ' cells even though one name extends the other.
                Return GetFieldlong(Me(dt760_029.N2DaRF66Column), dt760_029.N2DaRF66Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_029.N2DaRF66Column), Value, dt760_029.N2DaRF66Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' For example, if the N2DaRF66 cell holds 40, both row.N2DaRF66 and row.N2DaRF66(False)
        ''' call GetFieldlong with that cell, the name N2DaRF66Column.ColumnName and False, so they
        ''' return the same Long.
        ''' </summary>
        Public ReadOnly Property N2DaRF66(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N2DaRF66Column), dt760_029.N2DaRF66Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2DaRF() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N2DaRFColumn), dt760_029.N2DaRFColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_029.N2DaRFColumn), Value, dt760_029.N2DaRFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N2DaRF(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N2DaRFColumn), dt760_029.N2DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2DaRJ() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N2DaRJColumn), dt760_029.N2DaRJColumn.ColumnName, False)
            End Get
            Set
                ' No property validates or changes other fields on assignment. Writing N2DaRJ does
                ' nothing to N2, N2DaRF or N2DaRF66.
                SetField(Me(dt760_029.N2DaRJColumn), Value, dt760_029.N2DaRJColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N2DaRJ(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N2DaRJColumn), dt760_029.N2DaRJColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N2Column), dt760_029.N2Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_029.N2Column), Value, dt760_029.N2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N2(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N2Column), dt760_029.N2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N3DiCuiTrasp() As Long
            Get
                ' The N3 properties repeat the same two-member shape. Underscores and digit
                ' suffixes in names like N3_H18c1 are part of the column identifiers on dt760_029
                ' and are used as they stand.
                Return GetFieldlong(Me(dt760_029.N3DiCuiTraspColumn), dt760_029.N3DiCuiTraspColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_029.N3DiCuiTraspColumn), Value, dt760_029.N3DiCuiTraspColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3DiCuiTrasp(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N3DiCuiTraspColumn), dt760_029.N3DiCuiTraspColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N3_H18c1() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N3_H18c1Column), dt760_029.N3_H18c1Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_029.N3_H18c1Column), Value, dt760_029.N3_H18c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_H18c1(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N3_H18c1Column), dt760_029.N3_H18c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N3_L4c3() As Long
            Get
                ' N3_L4c3 and N3_L4c9 reference different column objects, so each reads and writes
                ' its own cell despite the shared prefix.
                Return GetFieldlong(Me(dt760_029.N3_L4c3Column), dt760_029.N3_L4c3Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_029.N3_L4c3Column), Value, dt760_029.N3_L4c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_L4c3(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N3_L4c3Column), dt760_029.N3_L4c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N3FondiCom() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N3FondiComColumn), dt760_029.N3FondiComColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_029.N3FondiComColumn), Value, dt760_029.N3FondiComColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3FondiCom(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N3FondiComColumn), dt760_029.N3FondiComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N3_F68c8() As Long
            Get
                ' The getter returns GetFieldlong's result directly, with no default of its own.
                ' How an empty or DBNull cell comes back as a Long is entirely up to GetFieldlong.
                Return GetFieldlong(Me(dt760_029.N3_F68c8Column), dt760_029.N3_F68c8Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_029.N3_F68c8Column), Value, dt760_029.N3_F68c8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_F68c8(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N3_F68c8Column), dt760_029.N3_F68c8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N3_H23() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N3_H23Column), dt760_029.N3_H23Column.ColumnName, False)
            End Get
            Set
                ' The setter returns nothing and does not read the value back, so any adjustment
                ' SetField makes shows up only on the next get.
                SetField(Me(dt760_029.N3_H23Column), Value, dt760_029.N3_H23Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_H23(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N3_H23Column), dt760_029.N3_H23Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N3_L4c9() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N3_L4c9Column), dt760_029.N3_L4c9Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_029.N3_L4c9Column), Value, dt760_029.N3_L4c9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_L4c9(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N3_L4c9Column), dt760_029.N3_L4c9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N3_AltreImp() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N3_AltreImpColumn), dt760_029.N3_AltreImpColumn.ColumnName, False)
            End Get
            Set
                ' Option Strict Off at the top of the file allows implicit conversions, so Value
                ' is passed to SetField here without an explicit cast, whatever parameter type
                ' SetField declares.
                SetField(Me(dt760_029.N3_AltreImpColumn), Value, dt760_029.N3_AltreImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_AltreImp(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N3_AltreImpColumn), dt760_029.N3_AltreImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Despite bridator name, nothing in this accessor caps N3Limit or compares it with other
        ''' fields. It reads and writes the stored value like every other field.
        ''' </summary>
        Public Property N3Limit() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N3LimitColumn), dt760_029.N3LimitColumn.ColumnName, False)
            End Get
            Set
                ' The assigned Long is forwarded to SetField unchanged, like every other setter in
                ' this class.
                SetField(Me(dt760_029.N3LimitColumn), Value, dt760_029.N3LimitColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' A new column added to this row would follow the same pattern: a read/write property
        ''' passing False, plus a read-only bolNegative overload, both referencing one dt760_029
        ''' column object for the cell and the name.
        ''' </summary>
        Public ReadOnly Property N3Limit(bolNegative As Boolean) As Long
            Get
                ' Because this overload is read-only, N3Limit can be changed only through the
                ' parameterless property above.
                Return GetFieldlong(Me(dt760_029.N3LimitColumn), dt760_029.N3LimitColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
