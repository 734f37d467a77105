' Gives typed, named access to the columns of a _760_040Row by sending every read and write
' through helper methods inherited from DataRowBase. Each getter fetches the cell with Me.Item,
' using a column object from dt760_040, and passes it with that column's name to GetFieldlong,
' GetFieldString or GetFieldShort, depending on the property type. Each setter hands the same
' cell, the new value and the name to SetField. Most Int64 columns come as a pair: a read-write
' property that always passes False as the third GetFieldlong argument, and a read-only overload
' that forwards a caller's bolNegative instead. No state is kept here beyond the row itself, so
' the properties can be used in any order. With Option Strict Off, implicit narrowing and late
' binding compile, so a type mismatch between a helper's result and a property's type shows up at
' run time rather than at build time.
Option Strict Off
Option Explicit On

Partial Public Class ds760_040
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_040Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The getter fixes the third GetFieldlong argument to False, so reading
        ''' TotCostiTrasVarDim2 gives the same value as TotCostiTrasVarDim2(False), as long as
        ''' GetFieldlong is not overridden or shadowed in this row class.
        ''' </summary>
        Public Property TotCostiTrasVarDim2() As Global.System.Int64
            Get
                ' MyBase forces the DataRowBase implementation of GetFieldlong even if this row
                ' type overrides it. The bolNegative overload below calls GetFieldlong unqualified
                ' and would pick up such an override, so keep both paths in step when changing
                ' either.
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_040.TotCostiTrasVarDim2Column), Me.dt760_040.TotCostiTrasVarDim2Column.ColumnName, False)
            End Get
            Set(ByVal value As Global.System.Int64)
                ' The first argument is the cell's current content, not the column. SetField
                ' therefore gets the old value, the new value and the column name together, and
                ' any comparison or conversion is decided inside the base class.
                MyBase.SetField(Me.Item(Me.dt760_040.TotCostiTrasVarDim2Column), value, Me.dt760_040.TotCostiTrasVarDim2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB tells this overload apart from the parameterless property by its argument list. A
        ''' call with no argument binds to the read-write form, and a call with one Boolean binds
        ''' here. There is no setter, so writes must go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property TotCostiTrasVarDim2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_040.TotCostiTrasVarDim2Column), dt760_040.TotCostiTrasVarDim2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pattern as the Dim2 pair, bound to TotCostiTrasVarDim3Column. When editing any of
        ''' these blocks, the Item lookup and the ColumnName must name the same column, or the
        ''' helper gets one column's value with another column's name.
        ''' </summary>
        Public Property TotCostiTrasVarDim3() As Global.System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_040.TotCostiTrasVarDim3Column), Me.dt760_040.TotCostiTrasVarDim3Column.ColumnName, False)
            End Get
            Set(ByVal value As Global.System.Int64)
                MyBase.SetField(Me.Item(Me.dt760_040.TotCostiTrasVarDim3Column), value, Me.dt760_040.TotCostiTrasVarDim3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The only difference from the parameterless getter is the Boolean passed on. What True
        ''' changes is decided entirely by GetFieldlong.
        ''' </summary>
        Public ReadOnly Property TotCostiTrasVarDim3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_040.TotCostiTrasVarDim3Column), dt760_040.TotCostiTrasVarDim3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' DedTrasferteVarDim1 to 3 repeat the pair layout of the TotCostiTrasVarDim properties,
        ''' each bound to its own column object.
        ''' </summary>
        Public Property DedTrasferteVarDim1() As Global.System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_040.DedTrasferteVarDim1Column), Me.dt760_040.DedTrasferteVarDim1Column.ColumnName, False)
            End Get
            Set(ByVal value As Global.System.Int64)
                MyBase.SetField(Me.Item(Me.dt760_040.DedTrasferteVarDim1Column), value, Me.dt760_040.DedTrasferteVarDim1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The read-only form reads the same cell as DedTrasferteVarDim1 above, so the two can
        ''' differ only through the flag given to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property DedTrasferteVarDim1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_040.DedTrasferteVarDim1Column), dt760_040.DedTrasferteVarDim1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property DedTrasferteVarDim2() As Global.System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_040.DedTrasferteVarDim2Column), Me.dt760_040.DedTrasferteVarDim2Column.ColumnName, False)
            End Get
            Set(ByVal value As Global.System.Int64)
                MyBase.SetField(Me.Item(Me.dt760_040.DedTrasferteVarDim2Column), value, Me.dt760_040.DedTrasferteVarDim2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Being ReadOnly, this form cannot be assigned. An assignment to DedTrasferteVarDim2(True)
        ''' is rejected at compile time, and the value must be written through the parameterless
        ''' property.
        ''' </summary>
        Public ReadOnly Property DedTrasferteVarDim2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_040.DedTrasferteVarDim2Column), dt760_040.DedTrasferteVarDim2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property DedTrasferteVarDim3() As Global.System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_040.DedTrasferteVarDim3Column), Me.dt760_040.DedTrasferteVarDim3Column.ColumnName, False)
            End Get
            Set(ByVal value As Global.System.Int64)
                MyBase.SetField(Me.Item(Me.dt760_040.DedTrasferteVarDim3Column), value, Me.dt760_040.DedTrasferteVarDim3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DedTrasferteVarDim3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_040.DedTrasferteVarDim3Column), dt760_040.DedTrasferteVarDim3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' String columns are read through GetFieldString, which takes only the cell and the name.
        ''' None of the Cod...AltVarDim properties has a bolNegative overload.
        ''' </summary>
        Public Property Cod2AltVarDim() As Global.System.String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt760_040.Cod2AltVarDimColumn), Me.dt760_040.Cod2AltVarDimColumn.ColumnName)
            End Get
            Set(ByVal value As Global.System.String)
                ' The same SetField call shape serves String, Int64 and Int16 properties. Only the
                ' type of value differs between them.
                MyBase.SetField(Me.Item(Me.dt760_040.Cod2AltVarDimColumn), value, Me.dt760_040.Cod2AltVarDimColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Imp2AltVarDim and Cod2AltVarDim are separate columns with separate accessors, and
        ''' nothing here updates one when the other is set. Code that treats them as a pair must
        ''' write both itself.
        ''' </summary>
        Public Property Imp2AltVarDim() As Global.System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_040.Imp2AltVarDimColumn), Me.dt760_040.Imp2AltVarDimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Global.System.Int64)
                MyBase.SetField(Me.Item(Me.dt760_040.Imp2AltVarDimColumn), value, Me.dt760_040.Imp2AltVarDimColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Imp2AltVarDim(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_040.Imp2AltVarDimColumn), dt760_040.Imp2AltVarDimColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Cod3AltVarDim to Cod9AltVarDim follow the Cod2AltVarDim layout exactly, each on its own
        ''' column.
        ''' </summary>
        Public Property Cod3AltVarDim() As Global.System.String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt760_040.Cod3AltVarDimColumn), Me.dt760_040.Cod3AltVarDimColumn.ColumnName)
            End Get
            Set(ByVal value As Global.System.String)
                MyBase.SetField(Me.Item(Me.dt760_040.Cod3AltVarDimColumn), value, Me.dt760_040.Cod3AltVarDimColumn.ColumnName)
            End Set
        End Property
        Public Property Imp3AltVarDim() As Global.System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_040.Imp3AltVarDimColumn), Me.dt760_040.Imp3AltVarDimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Global.System.Int64)
                MyBase.SetField(Me.Item(Me.dt760_040.Imp3AltVarDimColumn), value, Me.dt760_040.Imp3AltVarDimColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' As with every Imp...AltVarDim overload, reads use the unqualified GetFieldlong, while
        ''' the parameterless getter uses MyBase.
        ''' </summary>
        Public ReadOnly Property Imp3AltVarDim(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_040.Imp3AltVarDimColumn), dt760_040.Imp3AltVarDimColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Cod4AltVarDim() As Global.System.String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt760_040.Cod4AltVarDimColumn), Me.dt760_040.Cod4AltVarDimColumn.ColumnName)
            End Get
            Set(ByVal value As Global.System.String)
                MyBase.SetField(Me.Item(Me.dt760_040.Cod4AltVarDimColumn), value, Me.dt760_040.Cod4AltVarDimColumn.ColumnName)
            End Set
        End Property
        Public Property Imp4AltVarDim() As Global.System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_040.Imp4AltVarDimColumn), Me.dt760_040.Imp4AltVarDimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Global.System.Int64)
                MyBase.SetField(Me.Item(Me.dt760_040.Imp4AltVarDimColumn), value, Me.dt760_040.Imp4AltVarDimColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Imp4AltVarDim(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_040.Imp4AltVarDimColumn), dt760_040.Imp4AltVarDimColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Cod5AltVarDim() As Global.System.String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt760_040.Cod5AltVarDimColumn), Me.dt760_040.Cod5AltVarDimColumn.ColumnName)
            End Get
            Set(ByVal value As Global.System.String)
                MyBase.SetField(Me.Item(Me.dt760_040.Cod5AltVarDimColumn), value, Me.dt760_040.Cod5AltVarDimColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' FlagImp5VarDim is the only Int16 column here and is read with GetFieldShort, which takes
        ''' no bolNegative argument. The Int16 range is -32768 to 32767. Because Option Strict Off
        ''' allows implicit narrowing, assigning a Long such as 40000 compiles but raises an
        ''' OverflowException at run time under default overflow checking.
        ''' </summary>
        Public Property FlagImp5VarDim() As Global.System.Int16
            Get
                Return MyBase.GetFieldShort(Me.Item(Me.dt760_040.FlagImp5VarDimColumn), Me.dt760_040.FlagImp5VarDimColumn.ColumnName)
            End Get
            Set(ByVal value As Global.System.Int16)
                MyBase.SetField(Me.Item(Me.dt760_040.FlagImp5VarDimColumn), value, Me.dt760_040.FlagImp5VarDimColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Imp5AltVarDim keeps the standard Int64 pair even though a flag column sits before it.
        ''' Neither accessor consults FlagImp5VarDim.
        ''' </summary>
        Public Property Imp5AltVarDim() As Global.System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_040.Imp5AltVarDimColumn), Me.dt760_040.Imp5AltVarDimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Global.System.Int64)
                MyBase.SetField(Me.Item(Me.dt760_040.Imp5AltVarDimColumn), value, Me.dt760_040.Imp5AltVarDimColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Imp5AltVarDim(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_040.Imp5AltVarDimColumn), dt760_040.Imp5AltVarDimColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Cod6AltVarDim() As Global.System.String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt760_040.Cod6AltVarDimColumn), Me.dt760_040.Cod6AltVarDimColumn.ColumnName)
            End Get
            Set(ByVal value As Global.System.String)
                MyBase.SetField(Me.Item(Me.dt760_040.Cod6AltVarDimColumn), value, Me.dt760_040.Cod6AltVarDimColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Int64 getter and setter always work on the same Imp6AltVarDimColumn object, so
        ''' renaming the column means changing all five references in this pair.
        ''' </summary>
        Public Property Imp6AltVarDim() As Global.System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_040.Imp6AltVarDimColumn), Me.dt760_040.Imp6AltVarDimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Global.System.Int64)
                MyBase.SetField(Me.Item(Me.dt760_040.Imp6AltVarDimColumn), value, Me.dt760_040.Imp6AltVarDimColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Imp6AltVarDim(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_040.Imp6AltVarDimColumn), dt760_040.Imp6AltVarDimColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Cod7AltVarDim() As Global.System.String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt760_040.Cod7AltVarDimColumn), Me.dt760_040.Cod7AltVarDimColumn.ColumnName)
            End Get
            Set(ByVal value As Global.System.String)
                MyBase.SetField(Me.Item(Me.dt760_040.Cod7AltVarDimColumn), value, Me.dt760_040.Cod7AltVarDimColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Imp7AltVarDim and Imp8AltVarDim keep the standard read-write property plus read-only
        ''' bolNegative overload.
        ''' </summary>
        Public Property Imp7AltVarDim() As Global.System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_040.Imp7AltVarDimColumn), Me.dt760_040.Imp7AltVarDimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Global.System.Int64)
                MyBase.SetField(Me.Item(Me.dt760_040.Imp7AltVarDimColumn), value, Me.dt760_040.Imp7AltVarDimColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Imp7AltVarDim(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_040.Imp7AltVarDimColumn), dt760_040.Imp7AltVarDimColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Cod8AltVarDim() As Global.System.String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt760_040.Cod8AltVarDimColumn), Me.dt760_040.Cod8AltVarDimColumn.ColumnName)
            End Get
            Set(ByVal value As Global.System.String)
                MyBase.SetField(Me.Item(Me.dt760_040.Cod8AltVarDimColumn), value, Me.dt760_040.Cod8AltVarDimColumn.ColumnName)
            End Set
        End Property
        Public Property Imp8AltVarDim() As Global.System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_040.Imp8AltVarDimColumn), Me.dt760_040.Imp8AltVarDimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Global.System.Int64)
                MyBase.SetField(Me.Item(Me.dt760_040.Imp8AltVarDimColumn), value, Me.dt760_040.Imp8AltVarDimColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Imp8AltVarDim(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_040.Imp8AltVarDimColumn), dt760_040.Imp8AltVarDimColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Cod9AltVarDim is the last string column, read and written like Cod2 to Cod8.
        ''' </summary>
        Public Property Cod9AltVarDim() As Global.System.String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt760_040.Cod9AltVarDimColumn), Me.dt760_040.Cod9AltVarDimColumn.ColumnName)
            End Get
            Set(ByVal value As Global.System.String)
                MyBase.SetField(Me.Item(Me.dt760_040.Cod9AltVarDimColumn), value, Me.dt760_040.Cod9AltVarDimColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Imp9AltVarDim is the last column and, unlike Imp2 to Imp8, has only the parameterless
        ''' form, so every read of it passes False to GetFieldlong.
        ''' </summary>
        Public Property Imp9AltVarDim() As Global.System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_040.Imp9AltVarDimColumn), Me.dt760_040.Imp9AltVarDimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Global.System.Int64)
                ' Like the other setters, this one writes through SetField. Reading the property
                ' back returns GetFieldlong's result for False, not necessarily the exact value
                ' assigned.
                MyBase.SetField(Me.Item(Me.dt760_040.Imp9AltVarDimColumn), value, Me.dt760_040.Imp9AltVarDimColumn.ColumnName)
            End Set
        End Property

    End Class
End Class
