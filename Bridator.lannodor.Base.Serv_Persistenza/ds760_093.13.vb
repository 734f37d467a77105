' Adds Long-valued accessors to the typed row of the ds760_093 dataset, one pair per column. Each
' pair is a read/write property with no arguments plus a read-only overload taking bolNegative.
' Both getters pass the cell object from the row indexer and the column's name to GetFieldlong;
' the plain getter always passes False as the flag. Setters pass the new value and the column name
' to SetField(Of Long), and each writes only the one column its property names. Every access looks
' up the column object through the row's dt760_093 member again, so no column reference is cached
' in the row.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_093
    Inherits DataSetBase
    
    Partial Public Class _760_093Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' This overload is read-only and passes bolNegative to GetFieldlong unchanged, so what the
        ''' flag does to the returned value is decided there and not in this row class.
        ''' </summary>
        Public ReadOnly Property U405(ByVal bolNegative As Boolean) As Long
            Get
                ' Both the raw cell object from the Me(column) indexer and the column's name are
                ' handed to GetFieldlong, which produces the Long returned; no check for a null or
                ' missing cell happens here.
                Return Me.GetFieldlong(Me(Me.dt760_093.U405Column), Me.dt760_093.U405Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This is the writable half of a pair. row.U406TN with no arguments resolves here, and
        ''' row.U406TN(True) resolves to the read-only overload below.
        ''' </summary>
        Public Property U406TN() As Long
            Get
                ' Passing False here makes row.U406TN return the same value as row.U406TN(False),
                ' so the two forms stay consistent as long as this constant is kept.
                Return Me.GetFieldlong(Me(Me.dt760_093.U406TNColumn), Me.dt760_093.U406TNColumn.ColumnName, False)
            End Get
            Set
                ' The incoming Long goes to SetField(Of Long) together with the column name, and
                ' only the U406TN cell is touched; whatever happens with out-of-range or rejected
                ' values happens inside SetField.
                Me.SetField(Of Long)(Me(Me.dt760_093.U406TNColumn), value, Me.dt760_093.U406TNColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Being ReadOnly, an assignment such as row.U406TN(True) = 5 does not compile, so every
        ''' write has to go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property U406TN(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_093.U406TNColumn), Me.dt760_093.U406TNColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U406GNGC() As Long
            Get
                ' Same read path as U406TN, but against the U406GNGC column, with the flag fixed
                ' at False.
                Return Me.GetFieldlong(Me(Me.dt760_093.U406GNGCColumn), Me.dt760_093.U406GNGCColumn.ColumnName, False)
            End Get
            Set
                ' Writes the U406GNGC cell only; neither U406 nor the other U406 columns change.
                Me.SetField(Of Long)(Me(Me.dt760_093.U406GNGCColumn), value, Me.dt760_093.U406GNGCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U406GNGC(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_093.U406GNGCColumn), Me.dt760_093.U406GNGCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U406PN() As Long
            Get
                ' Reads the U406PN column with the flag fixed at False.
                Return Me.GetFieldlong(Me(Me.dt760_093.U406PNColumn), Me.dt760_093.U406PNColumn.ColumnName, False)
            End Get
            Set
                ' Writes only the U406PN cell. For example, setting U406TN, U406GNGC and U406PN to
                ' 120, 30 and 50 leaves U406 at its earlier value.
                Me.SetField(Of Long)(Me(Me.dt760_093.U406PNColumn), value, Me.dt760_093.U406PNColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U406PN(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_093.U406PNColumn), Me.dt760_093.U406PNColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' U406 reads and writes bridator own column only. Setting U406 leaves U406TN, U406GNGC and
        ''' U406PN unchanged, and setting those leaves U406 unchanged, so any relation between them
        ''' must be kept by the caller.
        ''' </summary>
        Public Property U406() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_093.U406Column), Me.dt760_093.U406Column.ColumnName, False)
            End Get
            Set
                ' Only the U406 cell is written, so a later read of U406TN still returns that
                ' column's own stored value.
                Me.SetField(Of Long)(Me(Me.dt760_093.U406Column), value, Me.dt760_093.U406Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U406(ByVal bolNegative As Boolean) As Long
            Get
                ' Passes bolNegative unchanged. With False it matches the parameterless U406
                ' getter above.
                Return Me.GetFieldlong(Me(Me.dt760_093.U406Column), Me.dt760_093.U406Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U407() As Long
            Get
                ' U407 and the two U407DiCui properties below map to three distinct columns, and
                ' no accessor here reads one to derive another.
                Return Me.GetFieldlong(Me(Me.dt760_093.U407Column), Me.dt760_093.U407Column.ColumnName, False)
            End Get
            Set
                ' Writes the U407 cell only, so U407DiCuiF24 and U407DiCuiIres keep their values
                ' after this setter runs.
                Me.SetField(Of Long)(Me(Me.dt760_093.U407Column), value, Me.dt760_093.U407Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U407(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_093.U407Column), Me.dt760_093.U407Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U407DiCuiF24() As Long
            Get
                ' Reads its own U407DiCuiF24Column, separate from U407Column, with the flag fixed
                ' at False.
                Return Me.GetFieldlong(Me(Me.dt760_093.U407DiCuiF24Column), Me.dt760_093.U407DiCuiF24Column.ColumnName, False)
            End Get
            Set
                ' Setting this cell leaves U407 unchanged. Any check that it fits within U407 is
                ' not made here.
                Me.SetField(Of Long)(Me(Me.dt760_093.U407DiCuiF24Column), value, Me.dt760_093.U407DiCuiF24Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U407DiCuiF24(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_093.U407DiCuiF24Column), Me.dt760_093.U407DiCuiF24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U407DiCuiIres() As Long
            Get
                ' Reads U407DiCuiIresColumn with the flag fixed at False, in the same way as the
                ' other plain getters.
                Return Me.GetFieldlong(Me(Me.dt760_093.U407DiCuiIresColumn), Me.dt760_093.U407DiCuiIresColumn.ColumnName, False)
            End Get
            Set
                ' Writes only the U407DiCuiIres cell, independently of U407 and U407DiCuiF24.
                Me.SetField(Of Long)(Me(Me.dt760_093.U407DiCuiIresColumn), value, Me.dt760_093.U407DiCuiIresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U407DiCuiIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_093.U407DiCuiIresColumn), Me.dt760_093.U407DiCuiIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U512ResRU() As Long
            Get
                ' U512ResRU, U512Man and U512c1 to U512c5 are seven separate columns. Each is read
                ' through the same GetFieldlong call shape, differing only in the column passed.
                Return Me.GetFieldlong(Me(Me.dt760_093.U512ResRUColumn), Me.dt760_093.U512ResRUColumn.ColumnName, False)
            End Get
            Set
                ' Writes the U512ResRU cell alone. No sibling U512 column is recalculated.
                Me.SetField(Of Long)(Me(Me.dt760_093.U512ResRUColumn), value, Me.dt760_093.U512ResRUColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U512ResRU(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_093.U512ResRUColumn), Me.dt760_093.U512ResRUColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U512Man() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_093.U512ManColumn), Me.dt760_093.U512ManColumn.ColumnName, False)
            End Get
            Set
                ' Writes only the U512Man cell.
                Me.SetField(Of Long)(Me(Me.dt760_093.U512ManColumn), value, Me.dt760_093.U512ManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U512Man(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_093.U512ManColumn), Me.dt760_093.U512ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U512c1() As Long
            Get
                ' The U512c1 to U512c5 getters differ only in the column object and name they
                ' pass.
                Return Me.GetFieldlong(Me(Me.dt760_093.U512c1Column), Me.dt760_093.U512c1Column.ColumnName, False)
            End Get
            Set
                ' Writes only U512c1. Changing c1 through c5 does not update U512ResRU or U512Man.
                Me.SetField(Of Long)(Me(Me.dt760_093.U512c1Column), value, Me.dt760_093.U512c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U512c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_093.U512c1Column), Me.dt760_093.U512c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U512c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_093.U512c2Column), Me.dt760_093.U512c2Column.ColumnName, False)
            End Get
            Set
                ' Writes only the U512c2 cell.
                Me.SetField(Of Long)(Me(Me.dt760_093.U512c2Column), value, Me.dt760_093.U512c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U512c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_093.U512c2Column), Me.dt760_093.U512c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U512c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_093.U512c3Column), Me.dt760_093.U512c3Column.ColumnName, False)
            End Get
            Set
                ' Writes only the U512c3 cell.
                Me.SetField(Of Long)(Me(Me.dt760_093.U512c3Column), value, Me.dt760_093.U512c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U512c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_093.U512c3Column), Me.dt760_093.U512c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U512c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_093.U512c4Column), Me.dt760_093.U512c4Column.ColumnName, False)
            End Get
            Set
                ' Writes only the U512c4 cell.
                Me.SetField(Of Long)(Me(Me.dt760_093.U512c4Column), value, Me.dt760_093.U512c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U512c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_093.U512c4Column), Me.dt760_093.U512c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U512c5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_093.U512c5Column), Me.dt760_093.U512c5Column.ColumnName, False)
            End Get
            Set
                ' Writes only the U512c5 cell.
                Me.SetField(Of Long)(Me(Me.dt760_093.U512c5Column), value, Me.dt760_093.U512c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U512c5(ByVal bolNegative As Boolean) As Long
            Get
                ' Read-only flagged overload for U512c5. The flag reaches GetFieldlong unchanged.
                Return Me.GetFieldlong(Me(Me.dt760_093.U512c5Column), Me.dt760_093.U512c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U513_DiCuiF24() As Long
            Get
                ' Reads U513_DiCuiF24Column, whose name has an underscore unlike
                ' U407DiCuiF24Column; it is still a column distinct from U513Column.
                Return Me.GetFieldlong(Me(Me.dt760_093.U513_DiCuiF24Column), Me.dt760_093.U513_DiCuiF24Column.ColumnName, False)
            End Get
            Set
                ' Writes only U513_DiCuiF24, so U513 keeps its stored value.
                Me.SetField(Of Long)(Me(Me.dt760_093.U513_DiCuiF24Column), value, Me.dt760_093.U513_DiCuiF24Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U513_DiCuiF24(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_093.U513_DiCuiF24Column), Me.dt760_093.U513_DiCuiF24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U513() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_093.U513Column), Me.dt760_093.U513Column.ColumnName, False)
            End Get
            Set
                ' Writes only the U513 cell, leaving U513_DiCuiF24 as it was.
                Me.SetField(Of Long)(Me(Me.dt760_093.U513Column), value, Me.dt760_093.U513Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U513(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_093.U513Column), Me.dt760_093.U513Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U514() As Long
            Get
                ' U514, U515 and U516 follow the same pair pattern, each bound to its own column
                ' with no cross-column logic.
                Return Me.GetFieldlong(Me(Me.dt760_093.U514Column), Me.dt760_093.U514Column.ColumnName, False)
            End Get
            Set
                ' Writes only the U514 cell.
                Me.SetField(Of Long)(Me(Me.dt760_093.U514Column), value, Me.dt760_093.U514Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U514(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_093.U514Column), Me.dt760_093.U514Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U515() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_093.U515Column), Me.dt760_093.U515Column.ColumnName, False)
            End Get
            Set
                ' Writes only the U515 cell.
                Me.SetField(Of Long)(Me(Me.dt760_093.U515Column), value, Me.dt760_093.U515Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U515(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_093.U515Column), Me.dt760_093.U515Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U516() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_093.U516Column), Me.dt760_093.U516Column.ColumnName, False)
            End Get
            Set
                ' Writes only the U516 cell through SetField(Of Long).
                Me.SetField(Of Long)(Me(Me.dt760_093.U516Column), value, Me.dt760_093.U516Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U516(ByVal bolNegative As Boolean) As Long
            Get
                ' Passes bolNegative unchanged for the U516 column. With False it matches the
                ' parameterless U516 getter.
                Return Me.GetFieldlong(Me(Me.dt760_093.U516Column), Me.dt760_093.U516Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
