' Typed row class for table 760_100, giving each column a strongly typed property plus navigation
' to its parent row in table 760_001. Every getter passes the base-class helper (GetFieldShort,
' GetFieldString, GetFieldInt or GetFieldlong) two things: the raw cell value read through the
' DataRow indexer with the column object from dt760_100, and that column's name. Every setter
' hands the value and the column name to SetField. The properties share no state beyond the row
' itself, so they can be read or written in any order. Option Strict Off lets the compiler accept
' implicit narrowing conversions and late-bound calls anywhere in this partial class.
Option Strict Off
Option Explicit On


Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica760
    Inherits DataSetBase
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_100Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each Short counter follows the same pattern: the getter reads the cell by DataColumn
        ''' object, not by name or ordinal, and both directions name the column explicitly, so any
        ''' conversion or null handling is left entirely to the DataRowBase helpers.
        ''' </summary>
        Public Property E_NumRighiRBCont() As Short
            Get
                ' Me(column) returns the cell as Object in its current row version, so the typed
                ' Short result comes from GetFieldShort, not from a cast here.
                Return Me.GetFieldShort(Me(dt760_100.E_NumRighiRBContColumn), dt760_100.E_NumRighiRBContColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' No range or sign check is done here. The Short parameter type alone limits
                ' callers to -32768..32767 before SetField is reached.
                Me.SetField(Me(dt760_100.E_NumRighiRBContColumn), Value, dt760_100.E_NumRighiRBContColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumE_MSezI is an independent column; writing it does not touch E_NumRighiRBCont or any
        ''' other counter in the row.
        ''' </summary>
        Public Property NumE_MSezI() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_MSezIColumn), dt760_100.NumE_MSezIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_100.NumE_MSezIColumn), Value, dt760_100.NumE_MSezIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Unlike the Short counters, this one is Long, and bridator getter passes an extra False to
        ''' GetFieldlong. Use the indexed overload below when the caller must choose that
        ''' argument.
        ''' </summary>
        Public Property E_NumRM_I_4() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_100.E_NumRM_I_4Column), dt760_100.E_NumRM_I_4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Only this parameterless form has a setter, so writes to E_NumRM_I_4 always go
                ' through here whichever getter overload is later used to read it back.
                Me.SetField(Me(dt760_100.E_NumRM_I_4Column), Value, dt760_100.E_NumRM_I_4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB permits overloading a property by parameter list. Reading E_NumRM_I_4(False) yields
        ''' the same call as the parameterless getter above, and True is the only way to pass a
        ''' different third argument.
        ''' </summary>
        Public ReadOnly Property E_NumRM_I_4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_100.E_NumRM_I_4Column), dt760_100.E_NumRM_I_4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The NumS_ and NumE_ properties for a given suffix (S401, S402, S420, S421, S462, S490,
        ''' S521, S530) are separate columns. Setting one never updates its counterpart, so callers
        ''' must keep any relation between them themselves.
        ''' </summary>
        Public Property NumS_S401() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumS_S401Column), dt760_100.NumS_S401Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_100.NumS_S401Column), Value, dt760_100.NumS_S401Column.ColumnName)
            End Set
        End Property

        Public Property NumE_S401() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_S401Column), dt760_100.NumE_S401Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_100.NumE_S401Column), Value, dt760_100.NumE_S401Column.ColumnName)
            End Set
        End Property

        Public Property NumS_S402() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumS_S402Column), dt760_100.NumS_S402Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_100.NumS_S402Column), Value, dt760_100.NumS_S402Column.ColumnName)
            End Set
        End Property

        Public Property NumE_S402() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_S402Column), dt760_100.NumE_S402Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_100.NumE_S402Column), Value, dt760_100.NumE_S402Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Date and time of this change are kept as two String columns rather than one DateTime.
        ''' Nothing here parses or validates them, so the stored text is exactly what the caller
        ''' supplies.
        ''' </summary>
        Public Property DatVarRXdaF24() As String
            Get
                Return Me.GetFieldString(Me(dt760_100.DatVarRXdaF24Column), dt760_100.DatVarRXdaF24Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_100.DatVarRXdaF24Column), Value, dt760_100.DatVarRXdaF24Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Pairs with DatVarRXdaF24; the two are written by separate setter calls, so a row can
        ''' hold one updated and the other not.
        ''' </summary>
        Public Property OraVarRXdaF24() As String
            Get
                Return Me.GetFieldString(Me(dt760_100.OraVarRXdaF24Column), dt760_100.OraVarRXdaF24Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_100.OraVarRXdaF24Column), Value, dt760_100.OraVarRXdaF24Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same Short getter/setter pattern as the counters above; the S420 and S421 columns are
        ''' declared in S, S, E, E order here, which has no effect on behaviour.
        ''' </summary>
        Public Property NumS_S420() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumS_S420Column), dt760_100.NumS_S420Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_100.NumS_S420Column), Value, dt760_100.NumS_S420Column.ColumnName)
            End Set
        End Property

        Public Property NumS_S421() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumS_S421Column), dt760_100.NumS_S421Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_100.NumS_S421Column), Value, dt760_100.NumS_S421Column.ColumnName)
            End Set
        End Property

        Public Property NumE_S420() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_S420Column), dt760_100.NumE_S420Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_100.NumE_S420Column), Value, dt760_100.NumE_S420Column.ColumnName)
            End Set
        End Property

        Public Property NumE_S421() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_S421Column), dt760_100.NumE_S421Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_100.NumE_S421Column), Value, dt760_100.NumE_S421Column.ColumnName)
            End Set
        End Property

        Public Property NumM_CS26() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumM_CS26Column), dt760_100.NumM_CS26Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_100.NumM_CS26Column), Value, dt760_100.NumM_CS26Column.ColumnName)
            End Set
        End Property

        Public Property NumS_S462() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumS_S462Column), dt760_100.NumS_S462Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_100.NumS_S462Column), Value, dt760_100.NumS_S462Column.ColumnName)
            End Set
        End Property

        Public Property NumE_S462() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_S462Column), dt760_100.NumE_S462Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_100.NumE_S462Column), Value, dt760_100.NumE_S462Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like DatVarRXdaF24, this date is plain text, with its time in OraVarAccRidPrev as a
        ''' separate String column.
        ''' </summary>
        Public Property DatVarAccRidPrev() As String
            Get
                Return Me.GetFieldString(Me(dt760_100.DatVarAccRidPrevColumn), dt760_100.DatVarAccRidPrevColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_100.DatVarAccRidPrevColumn), Value, dt760_100.DatVarAccRidPrevColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarAccRidPrev() As String
            Get
                Return Me.GetFieldString(Me(dt760_100.OraVarAccRidPrevColumn), dt760_100.OraVarAccRidPrevColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_100.OraVarAccRidPrevColumn), Value, dt760_100.OraVarAccRidPrevColumn.ColumnName)
            End Set
        End Property

        Public Property NumS_S490() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumS_S490Column), dt760_100.NumS_S490Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_100.NumS_S490Column), Value, dt760_100.NumS_S490Column.ColumnName)
            End Set
        End Property

        Public Property NumE_S490() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_S490Column), dt760_100.NumE_S490Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_100.NumE_S490Column), Value, dt760_100.NumE_S490Column.ColumnName)
            End Set
        End Property

        Public Property NumS_S521() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumS_S521Column), dt760_100.NumS_S521Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_100.NumS_S521Column), Value, dt760_100.NumS_S521Column.ColumnName)
            End Set
        End Property

        Public Property NumS_S530() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumS_S530Column), dt760_100.NumS_S530Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_100.NumS_S530Column), Value, dt760_100.NumS_S530Column.ColumnName)
            End Set
        End Property

        Public Property NumE_S521() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_S521Column), dt760_100.NumE_S521Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_100.NumE_S521Column), Value, dt760_100.NumE_S521Column.ColumnName)
            End Set
        End Property

        Public Property NumE_S530() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_S530Column), dt760_100.NumE_S530Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_100.NumE_S530Column), Value, dt760_100.NumE_S530Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumArc is read as a String through GetFieldString, unlike Sys_NumDic below, which is
        ''' read as Int32 through GetFieldInt.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dt760_100.Sys_NumArcColumn), dt760_100.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_100.Sys_NumArcColumn), Value, dt760_100.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read as Int32 through GetFieldInt. The setter still goes through SetField, so any
        ''' restriction on writing this column comes from the DataColumn or DataRowBase, not from
        ''' this property.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return Me.GetFieldInt(Me(dt760_100.Sys_IdentityColumn), dt760_100.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me(dt760_100.Sys_IdentityColumn), Value, dt760_100.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same Int32 pattern as Sys_Identity; the value is stored per row and nothing here links
        ''' it to Sys_NumArc.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return Me.GetFieldInt(Me(dt760_100.Sys_NumDicColumn), dt760_100.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me(dt760_100.Sys_NumDicColumn), Value, dt760_100.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The relation is looked up by its name, "760_001760_100", in this table's ParentRelations
        ''' on every get and set, so renaming the relation in the dataset breaks both accessors.
        ''' GetParentRow returns Nothing when no parent row matches the child's key values, and
        ''' CType then yields Nothing.
        ''' </summary>
        Public Property _760_001RowParent() As _760_001Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("760_001760_100")), _760_001Row)
            End Get
            Set(ByVal Value As _760_001Row)
                ' SetParentRow copies the parent row's key values into this row's foreign-key
                ' columns for that relation, so assigning a parent changes the child's column
                ' values rather than storing a reference.
                Me.SetParentRow(Value, Me.Table.ParentRelations("760_001760_100"))
            End Set
        End Property

    End Class

End Class
