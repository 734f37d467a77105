' Typed accessors for one row of a dataset table: each property reads or writes exactly one column
' of that row through helpers inherited from DataRowBase. Every Long column is exposed twice, as a
' read-write property that passes False to GetFieldlong and as a read-only overload that forwards
' a caller-chosen bolNegative flag. The two String columns use GetFieldString and have no flag.
' All accessors fetch their column objects from the dtBIL_006 member, so a row works only while
' that member refers to the table holding the row's columns. No property reads or writes any
' column but its own, so related amounts agree only if callers keep them in step.
Option Strict Off
Option Explicit On

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_006Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' GetFieldlong receives three arguments: the raw cell content from the row indexer, the
        ''' column's name, and a fixed False. Any conversion of that content to Long is left to the
        ''' helper. With Option Strict Off, the Object returned by the indexer is handed over with
        ''' no explicit conversion in this code.
        ''' </summary>
        Public Property Q_D10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_D10Column), Me.dtBIL_006.Q_D10Column.ColumnName, False)
            End Get
            Set
                ' The current cell content is read first and passed to SetField with the new value
                ' and the column name, so the helper sees both the old and the new value. Nothing
                ' here assigns the cell directly, and storing the value is left to SetField.
                Me.SetField(Me(Me.dtBIL_006.Q_D10Column), value, Me.dtBIL_006.Q_D10Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload is chosen by passing the Boolean, as in row.Q_D10(True). Because it is
        ''' ReadOnly, writes must use the parameterless form. It differs from the getter above only
        ''' in forwarding bolNegative instead of False, so Q_D10 and Q_D10(False) make the identical
        ''' GetFieldlong call.
        ''' </summary>
        Public ReadOnly Property Q_D10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_D10Column), Me.dtBIL_006.Q_D10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This follows the same pattern as Q_D10: the default getter passes False, and the
        ''' overload below forwards the caller's flag for the same column.
        ''' </summary>
        Public Property Q_D11() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_D11Column), Me.dtBIL_006.Q_D11Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.Q_D11Column), value, Me.dtBIL_006.Q_D11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q_D11(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_D11Column), Me.dtBIL_006.Q_D11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Q_D11b maps to its own column, Q_D11bColumn, not to Q_D11Column. Writing one of the two
        ''' leaves the other unchanged.
        ''' </summary>
        Public Property Q_D11b() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_D11bColumn), Me.dtBIL_006.Q_D11bColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.Q_D11bColumn), value, Me.dtBIL_006.Q_D11bColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q_D11b(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_D11bColumn), Me.dtBIL_006.Q_D11bColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This uses the same read-write and flag-overload pair as the other Q_ columns, and it
        ''' touches only Q_D12Column.
        ''' </summary>
        Public Property Q_D12() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_D12Column), Me.dtBIL_006.Q_D12Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.Q_D12Column), value, Me.dtBIL_006.Q_D12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q_D12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_D12Column), Me.dtBIL_006.Q_D12Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This also uses the same pair of accessors. Every Q_ getter with the flag forwards it to
        ''' GetFieldlong without changing it.
        ''' </summary>
        Public Property Q_D13() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_D13Column), Me.dtBIL_006.Q_D13Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.Q_D13Column), value, Me.dtBIL_006.Q_D13Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q_D13(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_D13Column), Me.dtBIL_006.Q_D13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Q_D14 is the last of the Q_ amounts. Like the others, it is independent of every other
        ''' column in the row.
        ''' </summary>
        Public Property Q_D14() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_D14Column), Me.dtBIL_006.Q_D14Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.Q_D14Column), value, Me.dtBIL_006.Q_D14Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q_D14(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_D14Column), Me.dtBIL_006.Q_D14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' String columns have no bolNegative overload, and GetFieldString receives only the cell
        ''' content and the column name. Whatever it returns for an empty or null cell is decided
        ''' inside that helper.
        ''' </summary>
        Public Property CommentoDAreaGeo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_006.CommentoDAreaGeoColumn), Me.dtBIL_006.CommentoDAreaGeoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.CommentoDAreaGeoColumn), value, Me.dtBIL_006.CommentoDAreaGeoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This has the same shape as CommentoDAreaGeo: one read-write String property, with no
        ''' flag and no read-only variant.
        ''' </summary>
        Public Property IntroDGaranzie() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_006.IntroDGaranzieColumn), Me.dtBIL_006.IntroDGaranzieColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.IntroDGaranzieColumn), value, Me.dtBIL_006.IntroDGaranzieColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The D1 amounts start here. IpotecheD1, PegniD1 and PrivilegiD1 mirror IpotecheD2,
        ''' PegniD2 and PrivilegiD2 column for column, and each has its own setter that writes only
        ''' its own cell.
        ''' </summary>
        Public Property IpotecheD1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.IpotecheD1Column), Me.dtBIL_006.IpotecheD1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.IpotecheD1Column), value, Me.dtBIL_006.IpotecheD1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IpotecheD1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.IpotecheD1Column), Me.dtBIL_006.IpotecheD1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' PegniD1 follows the same Long pattern. Its setter changes neither TotGaraD1 nor
        ''' NoGaraD1.
        ''' </summary>
        Public Property PegniD1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PegniD1Column), Me.dtBIL_006.PegniD1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.PegniD1Column), value, Me.dtBIL_006.PegniD1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PegniD1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PegniD1Column), Me.dtBIL_006.PegniD1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' PrivilegiD1 is the third D1 amount, and setting it leaves every other D1 column as it
        ''' was.
        ''' </summary>
        Public Property PrivilegiD1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PrivilegiD1Column), Me.dtBIL_006.PrivilegiD1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.PrivilegiD1Column), value, Me.dtBIL_006.PrivilegiD1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PrivilegiD1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PrivilegiD1Column), Me.dtBIL_006.PrivilegiD1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' TotGaraD1 is stored as bridator own column. Nothing in this row adds IpotecheD1, PegniD1 and
        ''' PrivilegiD1 together, so the total holds whatever the caller last set.
        ''' </summary>
        Public Property TotGaraD1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.TotGaraD1Column), Me.dtBIL_006.TotGaraD1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.TotGaraD1Column), value, Me.dtBIL_006.TotGaraD1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotGaraD1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.TotGaraD1Column), Me.dtBIL_006.TotGaraD1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' NoGaraD1 is an independent column as well. Bridator value is not derived from TotGaraD1 or
        ''' from the other D1 amounts.
        ''' </summary>
        Public Property NoGaraD1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.NoGaraD1Column), Me.dtBIL_006.NoGaraD1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.NoGaraD1Column), value, Me.dtBIL_006.NoGaraD1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NoGaraD1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.NoGaraD1Column), Me.dtBIL_006.NoGaraD1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The D2 group repeats the D1 layout with separate columns, so a D1 value is never copied
        ''' into or read from its D2 counterpart.
        ''' </summary>
        Public Property IpotecheD2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.IpotecheD2Column), Me.dtBIL_006.IpotecheD2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.IpotecheD2Column), value, Me.dtBIL_006.IpotecheD2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IpotecheD2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.IpotecheD2Column), Me.dtBIL_006.IpotecheD2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' PegniD2 reads and writes only PegniD2Column, through the same helpers as the D1 amounts.
        ''' </summary>
        Public Property PegniD2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PegniD2Column), Me.dtBIL_006.PegniD2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.PegniD2Column), value, Me.dtBIL_006.PegniD2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PegniD2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PegniD2Column), Me.dtBIL_006.PegniD2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' PrivilegiD2 has the same read-write property and flag overload as the other D2 amounts.
        ''' </summary>
        Public Property PrivilegiD2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PrivilegiD2Column), Me.dtBIL_006.PrivilegiD2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.PrivilegiD2Column), value, Me.dtBIL_006.PrivilegiD2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PrivilegiD2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PrivilegiD2Column), Me.dtBIL_006.PrivilegiD2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' As with TotGaraD1, no D2 setter adds anything into this column. For example, setting
        ''' IpotecheD2 = 100 and PegniD2 = 50 on a row whose TotGaraD2 is 0 still leaves TotGaraD2
        ''' at 0. A caller wanting 150 must assign it here.
        ''' </summary>
        Public Property TotGaraD2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.TotGaraD2Column), Me.dtBIL_006.TotGaraD2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.TotGaraD2Column), value, Me.dtBIL_006.TotGaraD2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotGaraD2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.TotGaraD2Column), Me.dtBIL_006.TotGaraD2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' NoGaraD2 is a stored column that TotGaraD2 and the D2 amounts never update. It keeps its
        ''' own value until it is set directly.
        ''' </summary>
        Public Property NoGaraD2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.NoGaraD2Column), Me.dtBIL_006.NoGaraD2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.NoGaraD2Column), value, Me.dtBIL_006.NoGaraD2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NoGaraD2(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag overload ends the pattern that every Long column in this row repeats:
                ' bolNegative reaches GetFieldlong unchanged, and the column is read through the
                ' same dtBIL_006 lookup as the parameterless getter.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.NoGaraD2Column), Me.dtBIL_006.NoGaraD2Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
