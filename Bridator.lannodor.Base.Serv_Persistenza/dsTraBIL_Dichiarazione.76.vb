' Provides typed Long access to the columns of one row type of this dataset. Every getter takes
' the cell value through Me.Item and hands it, with the column's name, to the base helper
' GetFieldlong. Every setter hands the current cell value, the new Value and the column name to
' the base helper SetField. For each column, the plain accessor and its Boolean overload resolve
' the same column through dtBIL_006. The members shown keep no state of their own, so the
' accessors can be called in any order.
Imports System
Imports System.Data

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _BIL_006Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Each field has a pair of overloads. This read/write form always passes False as the
        ''' third argument of GetFieldlong. The read-only form below forwards bridator bolNegative flag
        ''' in that position instead. Both forms pass the column object and bridator ColumnName together,
        ''' so when a column is added or renamed, both must name the same column.
        ''' </summary>
        Public Property AIRicla() As Long
            Get
                ' Me.Item(column) looks the cell up by its DataColumn object, not by name, so the
                ' name passed next is only an argument to GetFieldlong. How an empty or DBNull
                ' cell becomes a Long is decided in that base helper.
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AIRiclaColumn), Me.dtBIL_006.AIRiclaColumn.ColumnName, False)
            End Get
            Set
                ' The current cell value goes first and the new Value second, so SetField gets the
                ' old and new values together with the column name. What it does with that pair is
                ' decided in the base class.
                Me.SetField(Me.Item(Me.dtBIL_006.AIRiclaColumn), Value, Me.dtBIL_006.AIRiclaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB accepts this overload because its parameter list differs from the property above. A
        ''' call like row.AIRicla(True) binds here, while row.AIRicla with no arguments binds to the
        ''' read/write form. Because this form is ReadOnly, assigning through row.AIRicla(True) does
        ''' not compile.
        ''' </summary>
        Public ReadOnly Property AIRicla(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AIRiclaColumn), Me.dtBIL_006.AIRiclaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' From here the fields follow a fixed order for each group: the base value, bridator Q_ field,
        ''' then Attr, AltreDest, Incre, Decre and Ricla. Each field has the same read/write plus
        ''' flagged-read pair. Keep a new field in this order and give it both overloads, so callers
        ''' that pass a bolNegative flag find it on every field.
        ''' </summary>
        Public Property AII() As Long
            Get
                ' Each getter evaluates Me.dtBIL_006 twice, once for the cell and once for the
                ' name. If that table reference were Nothing, the first access would throw
                ' NullReferenceException before GetFieldlong runs.
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AIIColumn), Me.dtBIL_006.AIIColumn.ColumnName, False)
            End Get
            Set
                ' Value is typed Long, so a caller assigning Nothing to AII stores 0, as VB
                ' converts Nothing for a value type. No range check happens in this setter.
                Me.SetField(Me.Item(Me.dtBIL_006.AIIColumn), Value, Me.dtBIL_006.AIIColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Called as AII(False), this returns whatever the read/write getter returns, because the
        ''' two calls are then identical. Only AII(True) can differ.
        ''' </summary>
        Public ReadOnly Property AII(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AIIColumn), Me.dtBIL_006.AIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q_AII has its own column and its own accessor pair. Nothing here derives it from AII, so
        ''' setting AII leaves Q_AII's cell untouched in these members.
        ''' </summary>
        Public Property Q_AII() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.Q_AIIColumn), Me.dtBIL_006.Q_AIIColumn.ColumnName, False)
            End Get
            Set
                ' If a block is copied for a new column, each of the three column references in
                ' the getter and setter must be changed. Otherwise the cell of one column would be
                ' read or written under another column's name.
                Me.SetField(Me.Item(Me.dtBIL_006.Q_AIIColumn), Value, Me.dtBIL_006.Q_AIIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_AII(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.Q_AIIColumn), Me.dtBIL_006.Q_AIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Attr starts the run of columns that sit after the base value and its Q_ field. Each is
        ''' an independent Long with no link to the others in this class.
        ''' </summary>
        Public Property AIIAttr() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AIIAttrColumn), Me.dtBIL_006.AIIAttrColumn.ColumnName, False)
            End Get
            Set
                ' Writing AIIAttr changes only the AIIAttrColumn cell. Any total across the Attr,
                ' AltreDest, Incre, Decre and Ricla columns is not maintained here.
                Me.SetField(Me.Item(Me.dtBIL_006.AIIAttrColumn), Value, Me.dtBIL_006.AIIAttrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AIIAttr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AIIAttrColumn), Me.dtBIL_006.AIIAttrColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The accessor name matches the column property name minus the Column suffix. Keeping that
        ''' pairing makes a mismatched copy easy to spot.
        ''' </summary>
        Public Property AIIAltreDest() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AIIAltreDestColumn), Me.dtBIL_006.AIIAltreDestColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtBIL_006.AIIAltreDestColumn), Value, Me.dtBIL_006.AIIAltreDestColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AIIAltreDest(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AIIAltreDestColumn), Me.dtBIL_006.AIIAltreDestColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Incre and Decre are stored in separate columns, not as one signed value. A caller
        ''' wanting their difference reads both and subtracts, for example 500 minus 200 giving 300.
        ''' </summary>
        Public Property AIIIncre() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AIIIncreColumn), Me.dtBIL_006.AIIIncreColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtBIL_006.AIIIncreColumn), Value, Me.dtBIL_006.AIIIncreColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag is passed through unchanged. AIIIncre(True) and AIIIncre(False) read the same
        ''' cell and differ only in the third argument GetFieldlong receives.
        ''' </summary>
        Public ReadOnly Property AIIIncre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AIIIncreColumn), Me.dtBIL_006.AIIIncreColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Decre is written as given, with no sign change in this setter. Assigning -200 or 200
        ''' stores exactly that Long.
        ''' </summary>
        Public Property AIIDecre() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AIIDecreColumn), Me.dtBIL_006.AIIDecreColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtBIL_006.AIIDecreColumn), Value, Me.dtBIL_006.AIIDecreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AIIDecre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AIIDecreColumn), Me.dtBIL_006.AIIDecreColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Ricla closes the AII group. After it the pattern restarts with AIII as the next base
        ''' value.
        ''' </summary>
        Public Property AIIRicla() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AIIRiclaColumn), Me.dtBIL_006.AIIRiclaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtBIL_006.AIIRiclaColumn), Value, Me.dtBIL_006.AIIRiclaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like every other flagged overload, this one has no setter. Writing AIIRicla always goes
        ''' through the parameterless form.
        ''' </summary>
        Public ReadOnly Property AIIRicla(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AIIRiclaColumn), Me.dtBIL_006.AIIRiclaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The AIII group repeats the AII group column for column. A change to how one group is
        ''' accessed has to be repeated for the other group to keep them alike.
        ''' </summary>
        Public Property AIII() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AIIIColumn), Me.dtBIL_006.AIIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtBIL_006.AIIIColumn), Value, Me.dtBIL_006.AIIIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AIII(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AIIIColumn), Me.dtBIL_006.AIIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q_AIII is read through GetFieldlong like the value columns, so it comes back as a Long
        ''' too, whatever the column's stored type.
        ''' </summary>
        Public Property Q_AIII() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.Q_AIIIColumn), Me.dtBIL_006.Q_AIIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtBIL_006.Q_AIIIColumn), Value, Me.dtBIL_006.Q_AIIIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_AIII(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.Q_AIIIColumn), Me.dtBIL_006.Q_AIIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' AIIIAttr pairs with AIIAttr in the group before. The names differ by one letter, so a
        ''' slip while editing can silently bind the wrong column.
        ''' </summary>
        Public Property AIIIAttr() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AIIIAttrColumn), Me.dtBIL_006.AIIIAttrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtBIL_006.AIIIAttrColumn), Value, Me.dtBIL_006.AIIIAttrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AIIIAttr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AIIIAttrColumn), Me.dtBIL_006.AIIIAttrColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The getter and setter must use the same column. Here both use AIIIAltreDestColumn, so a
        ''' value written is read back from the same cell.
        ''' </summary>
        Public Property AIIIAltreDest() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AIIIAltreDestColumn), Me.dtBIL_006.AIIIAltreDestColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtBIL_006.AIIIAltreDestColumn), Value, Me.dtBIL_006.AIIIAltreDestColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AIIIAltreDest(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AIIIAltreDestColumn), Me.dtBIL_006.AIIIAltreDestColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The same Incre/Decre split as in the AII group applies. This column holds only the
        ''' increase part.
        ''' </summary>
        Public Property AIIIIncre() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AIIIIncreColumn), Me.dtBIL_006.AIIIIncreColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtBIL_006.AIIIIncreColumn), Value, Me.dtBIL_006.AIIIIncreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AIIIIncre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AIIIIncreColumn), Me.dtBIL_006.AIIIIncreColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Decre for AIII is kept apart from AIIIIncre. Neither setter touches the other's cell.
        ''' </summary>
        Public Property AIIIDecre() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AIIIDecreColumn), Me.dtBIL_006.AIIIDecreColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtBIL_006.AIIIDecreColumn), Value, Me.dtBIL_006.AIIIDecreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AIIIDecre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AIIIDecreColumn), Me.dtBIL_006.AIIIDecreColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' AIIIRicla ends the AIII group. The file then continues with AIV, which so far has only
        ''' its base value and Q_ field.
        ''' </summary>
        Public Property AIIIRicla() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AIIIRiclaColumn), Me.dtBIL_006.AIIIRiclaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtBIL_006.AIIIRiclaColumn), Value, Me.dtBIL_006.AIIIRiclaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AIIIRicla(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AIIIRiclaColumn), Me.dtBIL_006.AIIIRiclaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' AIV follows the same accessor shape as the earlier groups. Any further AIV columns go
        ''' after Q_AIV in the fixed order.
        ''' </summary>
        Public Property AIV() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AIVColumn), Me.dtBIL_006.AIVColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtBIL_006.AIVColumn), Value, Me.dtBIL_006.AIVColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AIV(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AIVColumn), Me.dtBIL_006.AIVColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q_AIV uses the same pair of overloads as every Q_ field above. A caller that passes a
        ''' flag to Q_AII can therefore do the same here.
        ''' </summary>
        Public Property Q_AIV() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.Q_AIVColumn), Me.dtBIL_006.Q_AIVColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtBIL_006.Q_AIVColumn), Value, Me.dtBIL_006.Q_AIVColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_AIV(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the last accessor in the class. Its flagged form forwards bolNegative
                ' exactly as the earlier fields do.
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.Q_AIVColumn), Me.dtBIL_006.Q_AIVColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
