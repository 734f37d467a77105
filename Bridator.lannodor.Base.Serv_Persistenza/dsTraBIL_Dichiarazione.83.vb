' Gives typed access to the cells of one row in the dsTraBIL_Dichiarazione dataset. Each numeric
' column gets a read-write Long property, and every one except TotDettAV also gets a read-only
' overload that takes bolNegative. The two text columns get String properties. Every getter passes
' the cell's present value and the column's name to a shared reader, GetFieldlong or
' GetFieldString. Every setter sends the same pair, plus the new value, through SetField, so
' conversion happens in those helpers rather than here. Each accessor looks its DataColumn up on
' dtBIL_006 at every call, so the row caches no column objects.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_006Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each numeric column is exposed as two properties with the same name: this read-write one
        ''' and a read-only one that takes bolNegative. VB chooses between them by argument count,
        ''' so row.AXAltreDest can be read or assigned, while row.AXAltreDest(True) can only be
        ''' read.
        ''' </summary>
        Public Property AXAltreDest() As Long
            Get
                ' Me(column) is the DataRow indexer and returns the cell's current value as
                ' Object, so on a row whose RowState is Deleted it throws before GetFieldlong
                ' runs. MyBase binds the call to DataRowBase's GetFieldlong even if this class
                ' declares its own, unlike the unqualified GetFieldString and SetField used
                ' further down.
                Return MyBase.GetFieldlong(Me(dtBIL_006.AXAltreDestColumn), dtBIL_006.AXAltreDestColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The cell and bridator ColumnName are passed together. When adding a field, take both
                ' from the same DataColumn so the two arguments always name one column.
                SetField(Me(dtBIL_006.AXAltreDestColumn), value, dtBIL_006.AXAltreDestColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AXAltreDest(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is passed through unchanged. The plain getter above is this overload
                ' with False fixed, so row.AXAltreDest and row.AXAltreDest(False) return the same
                ' Long.
                Return MyBase.GetFieldlong(Me(dtBIL_006.AXAltreDestColumn), dtBIL_006.AXAltreDestColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AXIncre() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.AXIncreColumn), dtBIL_006.AXIncreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter reads the old cell value with Me(column) before SetField runs, so
                ' writing fails on a Deleted row just as reading does. Because value is declared
                ' Long, any conversion from a wider numeric type happens at the caller's
                ' assignment, not inside SetField.
                SetField(Me(dtBIL_006.AXIncreColumn), value, dtBIL_006.AXIncreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AXIncre(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.AXIncreColumn), dtBIL_006.AXIncreColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AXDecre() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.AXDecreColumn), dtBIL_006.AXDecreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.AXDecreColumn), value, dtBIL_006.AXDecreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AXDecre(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.AXDecreColumn), dtBIL_006.AXDecreColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' AXRicla closes the AX group of four columns (AltreDest, Incre, Decre, Ricla). Nothing in
        ''' this class ties their values to each other, so assigning one never changes another.
        ''' </summary>
        Public Property AXRicla() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.AXRiclaColumn), dtBIL_006.AXRiclaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.AXRiclaColumn), value, dtBIL_006.AXRiclaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AXRicla(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.AXRiclaColumn), dtBIL_006.AXRiclaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The A group that starts here repeats the AX layout column for column, but each property
        ''' is bound to its own DataColumn. For example, writing A leaves AXAltreDest and the other
        ''' AX columns untouched.
        ''' </summary>
        Public Property A() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.AColumn), dtBIL_006.AColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.AColumn), value, dtBIL_006.AColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.AColumn), dtBIL_006.AColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q_A is a separate column from A. Setting either one in this class never updates the
        ''' other, so any relation between them has to be kept by the code that assigns them.
        ''' </summary>
        Public Property Q_A() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.Q_AColumn), dtBIL_006.Q_AColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.Q_AColumn), value, dtBIL_006.Q_AColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_A(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.Q_AColumn), dtBIL_006.Q_AColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' AAttr follows the same getter, overload and setter shape as A. It reads and writes only
        ''' its own cell.
        ''' </summary>
        Public Property AAttr() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.AAttrColumn), dtBIL_006.AAttrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.AAttrColumn), value, dtBIL_006.AAttrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AAttr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.AAttrColumn), dtBIL_006.AAttrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AAltreDest() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.AAltreDestColumn), dtBIL_006.AAltreDestColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.AAltreDestColumn), value, dtBIL_006.AAltreDestColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AAltreDest(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.AAltreDestColumn), dtBIL_006.AAltreDestColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each accessor touches a single cell, so the order in which these properties are read or
        ''' assigned does not change the values they return.
        ''' </summary>
        Public Property AIncre() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.AIncreColumn), dtBIL_006.AIncreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.AIncreColumn), value, dtBIL_006.AIncreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AIncre(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.AIncreColumn), dtBIL_006.AIncreColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ADecre() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.ADecreColumn), dtBIL_006.ADecreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.ADecreColumn), value, dtBIL_006.ADecreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ADecre(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.ADecreColumn), dtBIL_006.ADecreColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ARicla() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.ARiclaColumn), dtBIL_006.ARiclaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.ARiclaColumn), value, dtBIL_006.ARiclaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ARicla(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.ARiclaColumn), dtBIL_006.ARiclaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Despite its name, this getter returns the stored cell and adds up no other property. The
        ''' value therefore changes only when TotDettAltreRis itself is assigned.
        ''' </summary>
        Public Property TotDettAltreRis() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.TotDettAltreRisColumn), dtBIL_006.TotDettAltreRisColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.TotDettAltreRisColumn), value, dtBIL_006.TotDettAltreRisColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotDettAltreRis(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.TotDettAltreRisColumn), dtBIL_006.TotDettAltreRisColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q_TotDettAltreRis pairs with TotDettAltreRis the same way Q_A pairs with A: two
        ''' independent stored columns.
        ''' </summary>
        Public Property Q_TotDettAltreRis() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.Q_TotDettAltreRisColumn), dtBIL_006.Q_TotDettAltreRisColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.Q_TotDettAltreRisColumn), value, dtBIL_006.Q_TotDettAltreRisColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_TotDettAltreRis(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.Q_TotDettAltreRisColumn), dtBIL_006.Q_TotDettAltreRisColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is a text flag, not an amount. It is read through GetFieldString, so it has no
        ''' bolNegative overload, and this class puts no check on bridator content.
        ''' </summary>
        Public Property IncludiDettAIII() As String
            Get
                ' This getter passes no third argument and, unlike the Long getters, has no MyBase
                ' qualifier. A GetFieldString declared in this class would therefore be used ahead
                ' of the base one.
                Return GetFieldString(Me(dtBIL_006.IncludiDettAIIIColumn), dtBIL_006.IncludiDettAIIIColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Because value is declared String, this call resolves SetField with a String
                ' second argument, while the Long properties resolve the same name with a Long.
                SetField(Me(dtBIL_006.IncludiDettAIIIColumn), value, dtBIL_006.IncludiDettAIIIColumn.ColumnName)
            End Set
        End Property
        Public Property TotDettAIII() As Long
            Get
                ' TotDettAIII is not recomputed from IncludiDettAIII. Changing the flag leaves
                ' this stored total as it was until it is assigned directly.
                Return MyBase.GetFieldlong(Me(dtBIL_006.TotDettAIIIColumn), dtBIL_006.TotDettAIIIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.TotDettAIIIColumn), value, dtBIL_006.TotDettAIIIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotDettAIII(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.TotDettAIIIColumn), dtBIL_006.TotDettAIIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q_TotDettAIII stands beside TotDettAIII as its own column, read and written the same
        ''' way.
        ''' </summary>
        Public Property Q_TotDettAIII() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.Q_TotDettAIIIColumn), dtBIL_006.Q_TotDettAIIIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.Q_TotDettAIIIColumn), value, dtBIL_006.Q_TotDettAIIIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_TotDettAIII(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.Q_TotDettAIIIColumn), dtBIL_006.Q_TotDettAIIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This text flag is read and written like IncludiDettAIII, on bridator own column.
        ''' </summary>
        Public Property IncludiDettAV() As String
            Get
                ' Like the other flag, this read uses no MyBase qualifier, so it resolves
                ' GetFieldString in this class first.
                Return GetFieldString(Me(dtBIL_006.IncludiDettAVColumn), dtBIL_006.IncludiDettAVColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_006.IncludiDettAVColumn), value, dtBIL_006.IncludiDettAVColumn.ColumnName)
            End Set
        End Property
        Public Property TotDettAV() As Long
            Get
                ' TotDettAV has only this parameterless form, so every read of it passes False to
                ' GetFieldlong.
                Return MyBase.GetFieldlong(Me(dtBIL_006.TotDettAVColumn), dtBIL_006.TotDettAVColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Assigning TotDettAV does not touch IncludiDettAV; the flag and the total are
                ' written through separate SetField calls.
                SetField(Me(dtBIL_006.TotDettAVColumn), value, dtBIL_006.TotDettAVColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
