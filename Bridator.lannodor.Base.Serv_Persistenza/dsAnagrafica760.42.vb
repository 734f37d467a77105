' Exposes fourteen Long and six Short columns of a typed data row as strongly typed properties,
' each a thin pass-through to helpers inherited from DataRowBase. Reads call GetFieldlong or
' GetFieldShort with the row's current cell value and the column's name, and writes call SetField
' with the cell, the new value and the name. Every column object is reached through dt760_100, so
' each accessor depends on that member. Each Long column also has a read-only overload taking
' bolNegative, and the plain getter is that same read with the flag fixed to False.
Imports System

Partial Public Class dsAnagrafica760
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _760_100Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' Long column properties come in pairs, and this parameterless one reads with bolNegative
        ''' fixed to False, so row.S_NumRH_II and row.S_NumRH_II(False) give the same value. Keep
        ''' the column reference identical in this getter, this setter and the overload below, or
        ''' reads and writes will address different cells.
        ''' </summary>
        Public Property S_NumRH_II() As Long
            Get
                ' The column is looked up twice, once to index the row and once for bridator name. A
                ' mismatch between the two would not be caught at compile time.
                Return Me.GetFieldlong(Me(dt760_100.S_NumRH_IIColumn), dt760_100.S_NumRH_IIColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                ' The first argument is the row's indexer entry for the column, not a local copy.
                ' If SetField declares that parameter ByRef, Visual Basic writes the result back
                ' into the row's cell after the call, so the column named here is the one actually
                ' changed.
                Me.SetField(Me(dt760_100.S_NumRH_IIColumn), Value, dt760_100.S_NumRH_IIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic picks this read-only overload when the property is given a Boolean, as in
        ''' row.S_NumRH_II(True). It has no setter, so assignment must use the parameterless form.
        ''' The flag reaches GetFieldlong unchanged, and that is its only difference from the plain
        ''' getter.
        ''' </summary>
        Public ReadOnly Property S_NumRH_II(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_100.S_NumRH_IIColumn), dt760_100.S_NumRH_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as S_NumRH_II: the plain getter passes False, the setter goes through
        ''' SetField, and a Boolean overload forwards the caller's flag.
        ''' </summary>
        Public Property S_NumRL_II() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_100.S_NumRL_IIColumn), dt760_100.S_NumRL_IIColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_100.S_NumRL_IIColumn), Value, dt760_100.S_NumRL_IIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S_NumRL_II(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_100.S_NumRL_IIColumn), dt760_100.S_NumRL_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The I, II and III suffixes mark independent cells. Nothing in these accessors derives
        ''' one from another, so any total across them is computed outside this row class.
        ''' </summary>
        Public Property S_NumRM_I() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_100.S_NumRM_IColumn), dt760_100.S_NumRM_IColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_100.S_NumRM_IColumn), Value, dt760_100.S_NumRM_IColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S_NumRM_I(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_100.S_NumRM_IColumn), dt760_100.S_NumRM_IColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S_NumRM_III() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_100.S_NumRM_IIIColumn), dt760_100.S_NumRM_IIIColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_100.S_NumRM_IIIColumn), Value, dt760_100.S_NumRM_IIIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S_NumRM_III(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_100.S_NumRM_IIIColumn), dt760_100.S_NumRM_IIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S_NumRO() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_100.S_NumROColumn), dt760_100.S_NumROColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_100.S_NumROColumn), Value, dt760_100.S_NumROColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S_NumRO(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_100.S_NumROColumn), dt760_100.S_NumROColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S_NumSoci is stored as Long like the other counts in this row. The property adds no
        ''' range check of its own, so zero or negative values pass straight through to and from
        ''' SetField.
        ''' </summary>
        Public Property S_NumSoci() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_100.S_NumSociColumn), dt760_100.S_NumSociColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_100.S_NumSociColumn), Value, dt760_100.S_NumSociColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S_NumSoci(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_100.S_NumSociColumn), dt760_100.S_NumSociColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' NumE_X is the first Short column. It is read through GetFieldShort, which takes only the
        ''' cell and the column name, so neither this property nor any other Short property in this
        ''' row has a bolNegative overload.
        ''' </summary>
        Public Property NumE_X() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_XColumn), dt760_100.NumE_XColumn.ColumnName)
            End Get

            Set(ByVal Value As Short)
                ' Value is typed Short, so converting a Long such as 40000 to it raises an
                ' OverflowException under default overflow checking, before SetField is ever
                ' reached.
                Me.SetField(Me(dt760_100.NumE_XColumn), Value, dt760_100.NumE_XColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The E_ columns follow the same three-accessor pattern as the S_ columns, although the
        ''' set of columns differs: each has a getter, a setter and a Boolean overload built on one
        ''' dt760_100 column.
        ''' </summary>
        Public Property E_NumRH_I() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_100.E_NumRH_IColumn), dt760_100.E_NumRH_IColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_100.E_NumRH_IColumn), Value, dt760_100.E_NumRH_IColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_NumRH_I(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_100.E_NumRH_IColumn), dt760_100.E_NumRH_IColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_NumRH_II() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_100.E_NumRH_IIColumn), dt760_100.E_NumRH_IIColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_100.E_NumRH_IIColumn), Value, dt760_100.E_NumRH_IIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_NumRH_II(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_100.E_NumRH_IIColumn), dt760_100.E_NumRH_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _13 suffix is part of the column name as defined on dt760_100. The getter, the
        ''' setter and the overload must all use E_NumRM_I_13Column, so that the property name and
        ''' the cell stay matched.
        ''' </summary>
        Public Property E_NumRM_I_13() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_100.E_NumRM_I_13Column), dt760_100.E_NumRM_I_13Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_100.E_NumRM_I_13Column), Value, dt760_100.E_NumRM_I_13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_NumRM_I_13(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_100.E_NumRM_I_13Column), dt760_100.E_NumRM_I_13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_NumRM_II() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_100.E_NumRM_IIColumn), dt760_100.E_NumRM_IIColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_100.E_NumRM_IIColumn), Value, dt760_100.E_NumRM_IIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_NumRM_II(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_100.E_NumRM_IIColumn), dt760_100.E_NumRM_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_NumRM_III() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_100.E_NumRM_IIIColumn), dt760_100.E_NumRM_IIIColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_100.E_NumRM_IIIColumn), Value, dt760_100.E_NumRM_IIIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_NumRM_III(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_100.E_NumRM_IIIColumn), dt760_100.E_NumRM_IIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_NumRO() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_100.E_NumROColumn), dt760_100.E_NumROColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_100.E_NumROColumn), Value, dt760_100.E_NumROColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_NumRO(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_100.E_NumROColumn), dt760_100.E_NumROColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E_NumRW has no S_ counterpart among these properties. It still follows the same layout:
        ''' a getter that passes False by default and an overload that forwards the flag.
        ''' </summary>
        Public Property E_NumRW() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_100.E_NumRWColumn), dt760_100.E_NumRWColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_100.E_NumRWColumn), Value, dt760_100.E_NumRWColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_NumRW(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_100.E_NumRWColumn), dt760_100.E_NumRWColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_NumRL_II() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_100.E_NumRL_IIColumn), dt760_100.E_NumRL_IIColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_100.E_NumRL_IIColumn), Value, dt760_100.E_NumRL_IIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_NumRL_II(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_100.E_NumRL_IIColumn), dt760_100.E_NumRL_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The NumRighiXSez columns are Short, not Long, so they share the NumE_X shape: a
        ''' two-argument GetFieldShort in the getter and no Boolean overload.
        ''' </summary>
        Public Property S_NumRighiXSezII() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.S_NumRighiXSezIIColumn), dt760_100.S_NumRighiXSezIIColumn.ColumnName)
            End Get

            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_100.S_NumRighiXSezIIColumn), Value, dt760_100.S_NumRighiXSezIIColumn.ColumnName)
            End Set
        End Property

        Public Property E_NumRighiXSezII() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.E_NumRighiXSezIIColumn), dt760_100.E_NumRighiXSezIIColumn.ColumnName)
            End Get

            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_100.E_NumRighiXSezIIColumn), Value, dt760_100.E_NumRighiXSezIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The S_ and E_ variants for sections II and IV are separate cells. Each setter addresses
        ''' only its own column, so setting one leaves its pair untouched.
        ''' </summary>
        Public Property S_NumRighiXSezIV() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.S_NumRighiXSezIVColumn), dt760_100.S_NumRighiXSezIVColumn.ColumnName)
            End Get

            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_100.S_NumRighiXSezIVColumn), Value, dt760_100.S_NumRighiXSezIVColumn.ColumnName)
            End Set
        End Property

        Public Property E_NumRighiXSezIV() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.E_NumRighiXSezIVColumn), dt760_100.E_NumRighiXSezIVColumn.ColumnName)
            End Get

            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_100.E_NumRighiXSezIVColumn), Value, dt760_100.E_NumRighiXSezIVColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' E_NumRighiRACont is the last Short column and has no S_ twin. Like the others, it passes
        ''' whatever Short the caller gives, including zero or negative values, directly to
        ''' SetField.
        ''' </summary>
        Public Property E_NumRighiRACont() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.E_NumRighiRAContColumn), dt760_100.E_NumRighiRAContColumn.ColumnName)
            End Get

            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_100.E_NumRighiRAContColumn), Value, dt760_100.E_NumRighiRAContColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
