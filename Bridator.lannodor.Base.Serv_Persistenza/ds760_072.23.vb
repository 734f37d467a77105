' Exposes each column of one row of the 760_072 table as a typed property on a DataSetBase-derived
' dataset. Each Long column gets a read/write property and a read-only overload. The read/write
' getter calls GetFieldlong with bolNegative fixed at False, and its setter calls SetField. The
' read-only overload passes a caller-chosen bolNegative to the same GetFieldlong call. Every
' accessor finds its column through the dt760_072 member's column objects and indexes the row with
' that DataColumn, so row and table share one set of column definitions. No property reads or
' writes any column other than its own.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_072
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Reads and writes only the PerdScomC2 column. The getter gives GetFieldlong two things:
        ''' the row's current value, found by indexing Me with the DataColumn, and the column's
        ''' name.
        ''' </summary>
        Public Property PerdScomC2() As Long
            Get
                ' Passing False makes this getter the same call as PerdScomC2(False) on the
                ' overload below, so row.PerdScomC2 and row.PerdScomC2(False) send identical
                ' arguments to GetFieldlong and return the same number.
                Return Me.GetFieldlong(Me(Me.dt760_072.PerdScomC2Column), Me.dt760_072.PerdScomC2Column.ColumnName, False)
            End Get
            Set
                ' The current value is read before the write, so SetField gets the old value first
                ' and the new Long second. For a null cell, that first argument is DBNull.Value,
                ' as the DataRow indexer returns it, not Nothing.
                Me.SetField(Me(Me.dt760_072.PerdScomC2Column), value, Me.dt760_072.PerdScomC2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VB picks the overload by argument list: row.PerdScomC2 with no argument picks the
        ''' read/write property above, and row.PerdScomC2(True) picks this one. This one has no
        ''' setter, so assigning through the one-argument form does not compile.
        ''' </summary>
        Public ReadOnly Property PerdScomC2(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded unchanged; this class never negates or checks the sign
                ' itself, so its effect is only what GetFieldlong does with it.
                Return Me.GetFieldlong(Me(Me.dt760_072.PerdScomC2Column), Me.dt760_072.PerdScomC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' ReddImpC1 and ReddImpC2 live in separate columns, and neither setter touches the other,
        ''' so a caller that changes one must update any related value itself.
        ''' </summary>
        Public Property ReddImpC1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ReddImpC1Column), Me.dt760_072.ReddImpC1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.ReddImpC1Column), value, Me.dt760_072.ReddImpC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddImpC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ReddImpC1Column), Me.dt760_072.ReddImpC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddImpC2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ReddImpC2Column), Me.dt760_072.ReddImpC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.ReddImpC2Column), value, Me.dt760_072.ReddImpC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddImpC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ReddImpC2Column), Me.dt760_072.ReddImpC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' SommaAlg_Rid is read and written on its own column only, and SommaAlgIres further down
        ''' is a separate column with its own accessors.
        ''' </summary>
        Public Property SommaAlg_Rid() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.SommaAlg_RidColumn), Me.dt760_072.SommaAlg_RidColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.SommaAlg_RidColumn), value, Me.dt760_072.SommaAlg_RidColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SommaAlg_Rid(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.SommaAlg_RidColumn), Me.dt760_072.SommaAlg_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The _Ires variation columns keep the same shape. Their no-argument getter always passes
        ''' False, so code that needs the other GetFieldlong behaviour must call the one-argument
        ''' overload.
        ''' </summary>
        Public Property VarDim28_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDim28_IresColumn), Me.dt760_072.VarDim28_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDim28_IresColumn), value, Me.dt760_072.VarDim28_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDim28_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDim28_IresColumn), Me.dt760_072.VarDim28_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumVal29_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal29_IresColumn), Me.dt760_072.VarAumVal29_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarAumVal29_IresColumn), value, Me.dt760_072.VarAumVal29_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal29_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal29_IresColumn), Me.dt760_072.VarAumVal29_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' ProvNoComp_Ires and PerditeNoCompIres are distinct columns, and writing one leaves the
        ''' other as it was.
        ''' </summary>
        Public Property ProvNoComp_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ProvNoComp_IresColumn), Me.dt760_072.ProvNoComp_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.ProvNoComp_IresColumn), value, Me.dt760_072.ProvNoComp_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ProvNoComp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ProvNoComp_IresColumn), Me.dt760_072.ProvNoComp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimVal53_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal53_IresColumn), Me.dt760_072.VarDimVal53_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimVal53_IresColumn), value, Me.dt760_072.VarDimVal53_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal53_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal53_IresColumn), Me.dt760_072.VarDimVal53_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This Short flag goes through GetFieldShort, which takes no bolNegative argument, so this
        ''' is the only column here without a one-argument read-only form.
        ''' </summary>
        Public Property FlagSommaAlgIres() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_072.FlagSommaAlgIresColumn), Me.dt760_072.FlagSommaAlgIresColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.FlagSommaAlgIresColumn), value, Me.dt760_072.FlagSommaAlgIresColumn.ColumnName)
            End Set
        End Property
        
        Public Property SommaAlgIres() As Long
            Get
                ' This is a separate stored column. Nothing in this class ties bridator value to
                ' FlagSommaAlgIres or to SommaAlg_Rid.
                Return Me.GetFieldlong(Me(Me.dt760_072.SommaAlgIresColumn), Me.dt760_072.SommaAlgIresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.SommaAlgIresColumn), value, Me.dt760_072.SommaAlgIresColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same overload rule as the Long columns above. row.SommaAlgIres(True) reaches
        ''' GetFieldlong with True, and row.SommaAlgIres reaches it with False.
        ''' </summary>
        Public ReadOnly Property SommaAlgIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.SommaAlgIresColumn), Me.dt760_072.SommaAlgIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' ReddPart_c1Ires, ReddPart_c2Ires and ReddPart_c3Ires are independent of
        ''' ReddPart_TOTIres. For example, setting the parts to 100, 200 and 300 does not make
        ''' ReddPart_TOTIres read 600 unless that column is also set.
        ''' </summary>
        Public Property ReddPart_c1Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ReddPart_c1IresColumn), Me.dt760_072.ReddPart_c1IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.ReddPart_c1IresColumn), value, Me.dt760_072.ReddPart_c1IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddPart_c1Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ReddPart_c1IresColumn), Me.dt760_072.ReddPart_c1IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddPart_c2Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ReddPart_c2IresColumn), Me.dt760_072.ReddPart_c2IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.ReddPart_c2IresColumn), value, Me.dt760_072.ReddPart_c2IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddPart_c2Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ReddPart_c2IresColumn), Me.dt760_072.ReddPart_c2IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddPart_c3Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ReddPart_c3IresColumn), Me.dt760_072.ReddPart_c3IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.ReddPart_c3IresColumn), value, Me.dt760_072.ReddPart_c3IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddPart_c3Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ReddPart_c3IresColumn), Me.dt760_072.ReddPart_c3IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' ReddPart_TOTIres changes only through its own setter; nothing here checks it against the
        ''' three part columns.
        ''' </summary>
        Public Property ReddPart_TOTIres() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ReddPart_TOTIresColumn), Me.dt760_072.ReddPart_TOTIresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.ReddPart_TOTIresColumn), value, Me.dt760_072.ReddPart_TOTIresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddPart_TOTIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ReddPart_TOTIresColumn), Me.dt760_072.ReddPart_TOTIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' PerdPart_c1Ires and PerdPart_c2Ires likewise do not feed PerdPart_TOTIres; each setter
        ''' writes exactly one column.
        ''' </summary>
        Public Property PerdPart_c1Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.PerdPart_c1IresColumn), Me.dt760_072.PerdPart_c1IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.PerdPart_c1IresColumn), value, Me.dt760_072.PerdPart_c1IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdPart_c1Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.PerdPart_c1IresColumn), Me.dt760_072.PerdPart_c1IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdPart_c2Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.PerdPart_c2IresColumn), Me.dt760_072.PerdPart_c2IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.PerdPart_c2IresColumn), value, Me.dt760_072.PerdPart_c2IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdPart_c2Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.PerdPart_c2IresColumn), Me.dt760_072.PerdPart_c2IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' PerdPart_TOTIres is stored as given, so parts of 50 and 70 leave the total at whatever
        ''' was last written to it rather than 120.
        ''' </summary>
        Public Property PerdPart_TOTIres() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.PerdPart_TOTIresColumn), Me.dt760_072.PerdPart_TOTIresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.PerdPart_TOTIresColumn), value, Me.dt760_072.PerdPart_TOTIresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdPart_TOTIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.PerdPart_TOTIresColumn), Me.dt760_072.PerdPart_TOTIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerditeNoCompIres() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.PerditeNoCompIresColumn), Me.dt760_072.PerditeNoCompIresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.PerditeNoCompIresColumn), value, Me.dt760_072.PerditeNoCompIresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerditeNoCompIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.PerditeNoCompIresColumn), Me.dt760_072.PerditeNoCompIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Adding a column means adding a matching ...Column member to dt760_072 and repeating this
        ''' read/write and read-only pair, since every accessor here reaches its cell only through
        ''' that member.
        ''' </summary>
        Public Property ReddLordo_c2Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ReddLordo_c2IresColumn), Me.dt760_072.ReddLordo_c2IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.ReddLordo_c2IresColumn), value, Me.dt760_072.ReddLordo_c2IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddLordo_c2Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ReddLordo_c2IresColumn), Me.dt760_072.ReddLordo_c2IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
