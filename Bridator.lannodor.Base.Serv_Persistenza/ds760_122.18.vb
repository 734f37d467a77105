' Gives typed read and write access to the fields of one ds760_122 row, built on helpers of the
' DataRowBase base class. Every property looks up its column through dt760_122 and reads the row's
' current value with Me(column). It then hands that value and the column name to GetFieldlong,
' GetFieldInt or GetFieldString, or, when writing, to SetField together with the new value. Each
' Long field comes as a pair: a read-write property that passes False as the sign flag, and a
' read-only overload that forwards the caller's bolNegative. The row class keeps no state of its
' own; every value lives in the underlying row.
Option Strict Off
Option Explicit On

Imports System

Partial Public Class ds760_122
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_122Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' First of the Long field pairs. The plain form is used for ordinary reads and all writes,
        ''' and the overload taking bolNegative is used when the caller decides the flag. Visual
        ''' Basic picks between them by argument count: Tot_S1_CodL8 binds here and
        ''' Tot_S1_CodL8(True) binds to the overload.
        ''' </summary>
        Public Property Tot_S1_CodL8() As Long
            Get
                ' The hard-coded False makes this getter return exactly what Tot_S1_CodL8(False)
                ' returns. Under Option Strict Off, a GetFieldlong result that is not already Long
                ' is converted implicitly, so a failed conversion shows up here at run time rather
                ' than at compile time.
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodL8Column), Me.dt760_122.Tot_S1_CodL8Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField receives the present value, the new Long and the column name. The
                ' property does no range or null checking itself, so any such handling belongs to
                ' SetField.
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodL8Column), value, Me.dt760_122.Tot_S1_CodL8Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only because the flag only shapes how the stored value is read; writes always go
        ''' through the parameterless property. The flag is passed to GetFieldlong unchanged.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodL8(ByVal bolNegative As Boolean) As Long
            Get
                ' Same call as the plain getter except for the third argument. With bolNegative =
                ' False the two forms give identical results for the same stored value.
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodL8Column), Me.dt760_122.Tot_S1_CodL8Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Follows the Tot_S1_CodL8 pattern exactly. When copying this block for a new field, all
        ''' four column references (two in the property and one in each half of the overload) must
        ''' name the same column, or reads and writes would touch different fields.
        ''' </summary>
        Public Property Tot_S1_CodL9() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodL9Column), Me.dt760_122.Tot_S1_CodL9Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Written through the same column the getters read, so a value set here is what
                ' Tot_S1_CodL9 and Tot_S1_CodL9(False) return next.
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodL9Column), value, Me.dt760_122.Tot_S1_CodL9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodL9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodL9Column), Me.dt760_122.Tot_S1_CodL9Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair layout as the L fields: a read-write property plus a read-only overload with
        ''' the sign flag, both bound to Tot_S1_CodM1Column.
        ''' </summary>
        Public Property Tot_S1_CodM1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodM1Column), Me.dt760_122.Tot_S1_CodM1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodM1Column), value, Me.dt760_122.Tot_S1_CodM1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodM1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodM1Column), Me.dt760_122.Tot_S1_CodM1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to Tot_S1_CodM2Column in the getter, setter and overload alike.
        ''' </summary>
        Public Property Tot_S1_CodM2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodM2Column), Me.dt760_122.Tot_S1_CodM2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodM2Column), value, Me.dt760_122.Tot_S1_CodM2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodM2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodM2Column), Me.dt760_122.Tot_S1_CodM2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to Tot_S1_CodM3Column; the plain getter is again the bolNegative = False case.
        ''' </summary>
        Public Property Tot_S1_CodM3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodM3Column), Me.dt760_122.Tot_S1_CodM3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodM3Column), value, Me.dt760_122.Tot_S1_CodM3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodM3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodM3Column), Me.dt760_122.Tot_S1_CodM3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern, bound to Tot_S1_CodM4Column.
        ''' </summary>
        Public Property Tot_S1_CodM4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodM4Column), Me.dt760_122.Tot_S1_CodM4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodM4Column), value, Me.dt760_122.Tot_S1_CodM4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodM4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodM4Column), Me.dt760_122.Tot_S1_CodM4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern, bound to Tot_S1_CodM5Column.
        ''' </summary>
        Public Property Tot_S1_CodM5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodM5Column), Me.dt760_122.Tot_S1_CodM5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodM5Column), value, Me.dt760_122.Tot_S1_CodM5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodM5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodM5Column), Me.dt760_122.Tot_S1_CodM5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern, bound to Tot_S1_CodM8Column.
        ''' </summary>
        Public Property Tot_S1_CodM8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodM8Column), Me.dt760_122.Tot_S1_CodM8Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodM8Column), value, Me.dt760_122.Tot_S1_CodM8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodM8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodM8Column), Me.dt760_122.Tot_S1_CodM8Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern, bound to Tot_S1_CodM9Column.
        ''' </summary>
        Public Property Tot_S1_CodM9() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodM9Column), Me.dt760_122.Tot_S1_CodM9Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodM9Column), value, Me.dt760_122.Tot_S1_CodM9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodM9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodM9Column), Me.dt760_122.Tot_S1_CodM9Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The N group repeats the same layout; each member reads and writes only its own
        ''' Tot_S1_CodN column.
        ''' </summary>
        Public Property Tot_S1_CodN1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodN1Column), Me.dt760_122.Tot_S1_CodN1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodN1Column), value, Me.dt760_122.Tot_S1_CodN1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodN1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodN1Column), Me.dt760_122.Tot_S1_CodN1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to Tot_S1_CodN2Column in every accessor of the pair.
        ''' </summary>
        Public Property Tot_S1_CodN2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodN2Column), Me.dt760_122.Tot_S1_CodN2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodN2Column), value, Me.dt760_122.Tot_S1_CodN2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodN2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodN2Column), Me.dt760_122.Tot_S1_CodN2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to Tot_S1_CodN3Column in every accessor of the pair.
        ''' </summary>
        Public Property Tot_S1_CodN3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodN3Column), Me.dt760_122.Tot_S1_CodN3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodN3Column), value, Me.dt760_122.Tot_S1_CodN3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodN3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodN3Column), Me.dt760_122.Tot_S1_CodN3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to Tot_S1_CodN4Column in every accessor of the pair.
        ''' </summary>
        Public Property Tot_S1_CodN4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodN4Column), Me.dt760_122.Tot_S1_CodN4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodN4Column), value, Me.dt760_122.Tot_S1_CodN4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodN4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodN4Column), Me.dt760_122.Tot_S1_CodN4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to Tot_S1_CodN5Column in every accessor of the pair.
        ''' </summary>
        Public Property Tot_S1_CodN5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodN5Column), Me.dt760_122.Tot_S1_CodN5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodN5Column), value, Me.dt760_122.Tot_S1_CodN5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodN5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodN5Column), Me.dt760_122.Tot_S1_CodN5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last of the Tot_S1 fields; bound to Tot_S1_CodN6Column.
        ''' </summary>
        Public Property Tot_S1_CodN6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodN6Column), Me.dt760_122.Tot_S1_CodN6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodN6Column), value, Me.dt760_122.Tot_S1_CodN6Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload for Tot_S1_CodN6; the flag goes straight through to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodN6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodN6Column), Me.dt760_122.Tot_S1_CodN6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This string field takes no sign flag. Conversion of bridator value, including DBNull, is left
        ''' to GetFieldString.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_122.Sys_NumArcColumn), Me.dt760_122.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Like the Long setters, this hands the old value, the new value and the column
                ' name to SetField. Whatever SetField does with a Nothing string is what the row
                ' stores.
                Me.SetField(Me(Me.dt760_122.Sys_NumArcColumn), value, Me.dt760_122.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Integer fields go through GetFieldInt, which takes no sign flag, so this property has no
        ''' bolNegative overload. Only the Long properties come in pairs.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                ' GetFieldInt receives the row's current value and the column name. With Option
                ' Strict Off, its result is converted implicitly to Integer if its type differs.
                Return Me.GetFieldInt(Me(Me.dt760_122.Sys_IdentityColumn), Me.dt760_122.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Me.SetField(Me(Me.dt760_122.Sys_IdentityColumn), value, Me.dt760_122.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Another Integer field read through GetFieldInt, with the same single read-write form and
        ''' no flag.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_122.Sys_NumDicColumn), Me.dt760_122.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                ' Writes the Integer through SetField, keyed by Sys_NumDicColumn like the getter.
                Me.SetField(Me(Me.dt760_122.Sys_NumDicColumn), value, Me.dt760_122.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A Long field outside the Tot_S1 group that still uses the same pair: a plain read-write
        ''' form that passes False, plus a read-only overload with the sign flag.
        ''' </summary>
        Public Property TN17RecACEInn() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN17RecACEInnColumn), Me.dt760_122.TN17RecACEInnColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Same SetField call as the other Long setters, keyed by TN17RecACEInnColumn.
                Me.SetField(Me(Me.dt760_122.TN17RecACEInnColumn), value, Me.dt760_122.TN17RecACEInnColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TN17RecACEInn(True) binds here; calling without arguments binds to the read-write
        ''' property above.
        ''' </summary>
        Public ReadOnly Property TN17RecACEInn(ByVal bolNegative As Boolean) As Long
            Get
                ' Same column and lookup as the plain getter; only the forwarded bolNegative
                ' differs.
                Return Me.GetFieldlong(Me(Me.dt760_122.TN17RecACEInnColumn), Me.dt760_122.TN17RecACEInnColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
