' Exposes the cells of one row of the 760_021 table as typed properties: Long amounts, two String
' columns and two Integer columns. Every getter finds its column object on dt760_021, indexes the
' row with it, and hands the cell value and the column's name to a DataRowBase helper chosen by
' type. Every setter hands the cell, the new value and the name to SetField. Each Long column
' except C8Trust_Ires comes as a pair of overloads sharing one name: a read-write form that passes
' False as the sign flag, and a read-only form that forwards the caller's flag.
Imports System.Xml.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_021
    Inherits DataSetBase
    Partial Public Class _760_021Row
        Inherits DataRowBase
        'Private Declarations

        ''' <summary>
        ''' Every accessor below reaches bridator cell through the column objects of dt760_021. That
        ''' field must be set before any property is used, or each call throws a
        ''' NullReferenceException. C8Trust_Ires exists here only in this read-only form, which
        ''' takes the caller's negative-sign flag.
        ''' </summary>
        Public ReadOnly Property C8Trust_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' The column name travels with the cell value, so the shared helper receives both.
                ' bolNegative is passed through unchanged, so any effect of True comes from
                ' GetFieldlong alone.
                Return GetFieldlong(Me(dt760_021.C8Trust_IresColumn), dt760_021.C8Trust_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Visual Basic chooses between this property and the overload below by whether an argument
        ''' is supplied. So C8_Ires and C8_Ires(False) reach GetFieldlong with identical arguments.
        ''' </summary>
        Public Property C8_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_021.C8_IresColumn), dt760_021.C8_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter takes no sign flag. A value read with the flag set to True and then
                ' written back is stored exactly as the caller passes it.
                SetField(Me(dt760_021.C8_IresColumn), Value, dt760_021.C8_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads the same cell as the read-write C8_Ires. Only the third argument to GetFieldlong
        ''' differs.
        ''' </summary>
        Public ReadOnly Property C8_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_021.C8_IresColumn), dt760_021.C8_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Follows the same pattern as C8_Ires. Each overload builds its own lookup through
        ''' dt760_021, so renaming or replacing a column object means updating both overloads.
        ''' </summary>
        Public Property C9Perdite_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_021.C9Perdite_IresColumn), dt760_021.C9Perdite_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_021.C9Perdite_IresColumn), Value, dt760_021.C9Perdite_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The read-only overload reads the same C9Perdite_Ires cell as the property above, and
        ''' nothing here keeps the two in step beyond that shared column.
        ''' </summary>
        Public ReadOnly Property C9Perdite_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_021.C9Perdite_IresColumn), dt760_021.C9Perdite_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C9DiCui_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_021.C9DiCui_IresColumn), dt760_021.C9DiCui_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_021.C9DiCui_IresColumn), Value, dt760_021.C9DiCui_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C9DiCui_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_021.C9DiCui_IresColumn), dt760_021.C9DiCui_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C9PerdPiena_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_021.C9PerdPiena_IresColumn), dt760_021.C9PerdPiena_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_021.C9PerdPiena_IresColumn), Value, dt760_021.C9PerdPiena_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C9PerdPiena_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_021.C9PerdPiena_IresColumn), dt760_021.C9PerdPiena_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C9_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_021.C9_IresColumn), dt760_021.C9_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_021.C9_IresColumn), Value, dt760_021.C9_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C9_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_021.C9_IresColumn), dt760_021.C9_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Unlike C8Trust_Ires, C10Trust_Ires has both the read-write and the read-only overload.
        ''' </summary>
        Public Property C10Trust_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_021.C10Trust_IresColumn), dt760_021.C10Trust_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_021.C10Trust_IresColumn), Value, dt760_021.C10Trust_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C10Trust_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_021.C10Trust_IresColumn), dt760_021.C10Trust_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C10_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_021.C10_IresColumn), dt760_021.C10_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_021.C10_IresColumn), Value, dt760_021.C10_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C10_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_021.C10_IresColumn), dt760_021.C10_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' String columns read through GetFieldString, which takes no sign flag, so each has a
        ''' single read-write property.
        ''' </summary>
        Public Property ForzaDati() As String
            Get
                Return GetFieldString(Me(dt760_021.ForzaDatiColumn), dt760_021.ForzaDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_021.ForzaDatiColumn), Value, dt760_021.ForzaDatiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Reads and writes the Sys_NumArc cell as text, in the same way as ForzaDati.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_021.Sys_NumArcColumn), dt760_021.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_021.Sys_NumArcColumn), Value, dt760_021.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Integer columns read through GetFieldInt, which takes no sign flag. They write through
        ''' the same SetField name as the Long and String properties, here with an Integer value.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_021.Sys_IdentityColumn), dt760_021.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_021.Sys_IdentityColumn), Value, dt760_021.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Shares the Integer pattern of Sys_Identity, with the Sys_NumDic column object used in
        ''' both the getter and the setter.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_021.Sys_NumDicColumn), dt760_021.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_021.Sys_NumDicColumn), Value, dt760_021.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
