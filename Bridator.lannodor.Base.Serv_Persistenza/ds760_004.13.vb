' Gives calling code typed, named access to the columns of one table row, so callers read and
' write Long, String and Short values instead of raw cell objects. Each property gets its cell
' through the row's default indexer, using a column object from dt760_004, and passes that cell
' and the column's name to the base-class helper for its type. Every setter goes through SetField.
' Numeric value columns also get a read-only overload whose Boolean is passed as a third argument
' to GetFieldlong. The properties keep no fields of their own, and Option Strict Off lets implicit
' narrowing conversions between helper results and property types compile.
Option Strict Off
Option Explicit On

Imports System
Imports Microsoft.VisualBasic
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_004
    Inherits DataSetBase


    Partial Public Class _760_004Row
        Inherits DataRowBase


        ''' <summary>
        ''' DebuggerNonUserCode sits on the whole property here, so the debugger steps over both Get
        ''' and Set. The Boolean overloads below put it on their Get instead, which covers the only
        ''' accessor they have.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VarDimVal22() As Long
            Get
                ' Hands over both the cell and the column's name. Converting the stored value to
                ' Long, and handling a cell with no value, are left to GetFieldlong, because the
                ' getter adds no check of its own.
                Return GetFieldlong(Me(dt760_004.VarDimVal22Column), dt760_004.VarDimVal22Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Writes only this one column. Value reaches SetField as a Long with no range or
                ' sign check here, so a negative number is passed on as given.
                SetField(Me(dt760_004.VarDimVal22Column), Value, dt760_004.VarDimVal22Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload of VarDimVal22 differs only by bridator Boolean parameter. It has no setter, so
        ''' writes always go through the parameterless property. The flag is passed unchanged to
        ''' GetFieldlong, which alone decides how it affects the sign.
        ''' </summary>
        Public ReadOnly Property VarDimVal22(ByVal bolNegative As Boolean) As Long
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Get
                ' A call with an argument, such as VarDimVal22(True), binds to this overload by
                ' argument count, while a bare VarDimVal22 binds to the read/write one. Both read
                ' the same column, so their results can differ only through what GetFieldlong does
                ' with the third argument.
                Return GetFieldlong(Me(dt760_004.VarDimVal22Column), dt760_004.VarDimVal22Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This code column is read and written as a String. It follows the same accessor shape as
        ''' the Long properties, but reads go through GetFieldString.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VarDimCod23() As String
            Get
                ' How a cell without a value comes back is decided by GetFieldString, so callers
                ' must look there rather than assume a result.
                Return GetFieldString(Me(dt760_004.VarDimCod23Column), dt760_004.VarDimCod23Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' A Nothing Value is passed straight to SetField; this setter neither trims nor
                ' checks length.
                SetField(Me(dt760_004.VarDimCod23Column), Value, dt760_004.VarDimCod23Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VarDimCod26 and VarDimVal26 share the number 26 only in their names. They read and write
        ''' separate columns, and nothing here keeps them in step.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VarDimCod26() As String
            Get
                ' Uses the same GetFieldString path as VarDimCod23, with the VarDimCod26 column
                ' object supplying both the cell and the name.
                Return GetFieldString(Me(dt760_004.VarDimCod26Column), dt760_004.VarDimCod26Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Setting the code leaves VarDimVal26 untouched, so a caller that changes both
                ' must assign each property.
                SetField(Me(dt760_004.VarDimCod26Column), Value, dt760_004.VarDimCod26Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This Long column has the same accessor shape as VarDimVal22.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VarDimVal26() As Long
            Get
                ' The same column object is used twice, once to index the cell and once for its
                ' name, so pointing the property at another column means changing both uses
                ' together.
                Return GetFieldlong(Me(dt760_004.VarDimVal26Column), dt760_004.VarDimVal26Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Long Value goes to SetField unchanged; zero and negative values get no special
                ' treatment in this setter.
                SetField(Me(dt760_004.VarDimVal26Column), Value, dt760_004.VarDimVal26Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only Boolean overload for VarDimVal26, resolved by argument count in the same way
        ''' as for VarDimVal22.
        ''' </summary>
        Public ReadOnly Property VarDimVal26(ByVal bolNegative As Boolean) As Long
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Get
                ' The flag travels as the third argument, while the cell and name are the same
                ' ones the parameterless getter uses.
                Return GetFieldlong(Me(dt760_004.VarDimVal26Column), dt760_004.VarDimVal26Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VarDimCod99 and VarDimVal99 are separate columns that happen to share a number in their
        ''' names.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VarDimCod99() As String
            Get
                ' Reads through GetFieldString exactly as the other code properties do.
                Return GetFieldString(Me(dt760_004.VarDimCod99Column), dt760_004.VarDimCod99Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writes only the VarDimCod99 column.
                SetField(Me(dt760_004.VarDimCod99Column), Value, dt760_004.VarDimCod99Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long accessor for VarDimVal99, paired by name with VarDimCod99 above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VarDimVal99() As Long
            Get
                ' Two reads with no write in between go to the same cell, because the getter
                ' caches nothing.
                Return GetFieldlong(Me(dt760_004.VarDimVal99Column), dt760_004.VarDimVal99Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Each assignment calls SetField again, even when Value equals the current
                ' content; there is no comparison here.
                SetField(Me(dt760_004.VarDimVal99Column), Value, dt760_004.VarDimVal99Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Boolean overload here, like the others, has no setter of its own.
        ''' </summary>
        Public ReadOnly Property VarDimVal99(ByVal bolNegative As Boolean) As Long
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Get
                ' The cell and name match the getter above, and only the extra flag differs.
                Return GetFieldlong(Me(dt760_004.VarDimVal99Column), dt760_004.VarDimVal99Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The flag is held as a Short, not a Boolean. The setter accepts any Short value and adds
        ''' no range check of bridator own.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VarAumFlag01() As Short
            Get
                ' Read through GetFieldShort, so it comes back as a 16-bit number, not a Boolean.
                ' If the stored value is 2, VarAumFlag01 = 1 is False but VarAumFlag01 <> 0 is
                ' True.
                Return GetFieldShort(Me(dt760_004.VarAumFlag01Column), dt760_004.VarAumFlag01Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Passed as Short to SetField. Assigning True relies on Option Strict Off to
                ' convert it, and in VB that conversion gives -1, not 1.
                SetField(Me(dt760_004.VarAumFlag01Column), Value, dt760_004.VarAumFlag01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' First of the VarAum code columns. Its String read and write go through the same helpers
        ''' as the VarDim codes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VarAumCod01() As String
            Get
                ' Whatever GetFieldString returns for this cell is passed straight back.
                Return GetFieldString(Me(dt760_004.VarAumCod01Column), dt760_004.VarAumCod01Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The change is limited to VarAumCod01; VarAumVal01 and VarAumFlag01 are left as
                ' they are.
                SetField(Me(dt760_004.VarAumCod01Column), Value, dt760_004.VarAumCod01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long value column paired by name with VarAumCod01.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VarAumVal01() As Long
            Get
                ' A read goes straight to the cell, so it reflects whatever was last stored there
                ' by any writer of this row.
                Return GetFieldlong(Me(dt760_004.VarAumVal01Column), dt760_004.VarAumVal01Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Value passes unchanged into SetField for this column alone.
                SetField(Me(dt760_004.VarAumVal01Column), Value, dt760_004.VarAumVal01Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Boolean overload of VarAumVal01; it needs an argument at the call site, so a bare
        ''' VarAumVal01 still reaches the read/write property.
        ''' </summary>
        Public ReadOnly Property VarAumVal01(ByVal bolNegative As Boolean) As Long
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Get
                ' Same three-argument call shape as every other Boolean overload in this class.
                Return GetFieldlong(Me(dt760_004.VarAumVal01Column), dt760_004.VarAumVal01Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String code column with the usual GetFieldString and SetField routing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VarAumCod02() As String
            Get
                Return GetFieldString(Me(dt760_004.VarAumCod02Column), dt760_004.VarAumCod02Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_004.VarAumCod02Column), Value, dt760_004.VarAumCod02Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long value column with the same getter, setter and flagged overload as VarAumVal01.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VarAumVal02() As Long
            Get
                Return GetFieldlong(Me(dt760_004.VarAumVal02Column), dt760_004.VarAumVal02Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_004.VarAumVal02Column), Value, dt760_004.VarAumVal02Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged read for VarAumVal02; it can differ from the plain getter only through
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property VarAumVal02(ByVal bolNegative As Boolean) As Long
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Get
                Return GetFieldlong(Me(dt760_004.VarAumVal02Column), dt760_004.VarAumVal02Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VarAumCod03 and VarAumCod04 are separate String columns, each with its own column
        ''' object.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VarAumCod03() As String
            Get
                Return GetFieldString(Me(dt760_004.VarAumCod03Column), dt760_004.VarAumCod03Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_004.VarAumCod03Column), Value, dt760_004.VarAumCod03Column.ColumnName)
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VarAumCod04() As String
            Get
                Return GetFieldString(Me(dt760_004.VarAumCod04Column), dt760_004.VarAumCod04Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_004.VarAumCod04Column), Value, dt760_004.VarAumCod04Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long column read through GetFieldlong with the VarAumVal04 column object for both cell
        ''' and name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VarAumVal04() As Long
            Get
                Return GetFieldlong(Me(dt760_004.VarAumVal04Column), dt760_004.VarAumVal04Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_004.VarAumVal04Column), Value, dt760_004.VarAumVal04Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A read-only overload, selected whenever an argument is supplied.
        ''' </summary>
        Public ReadOnly Property VarAumVal04(ByVal bolNegative As Boolean) As Long
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Get
                Return GetFieldlong(Me(dt760_004.VarAumVal04Column), dt760_004.VarAumVal04Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String code column read and written through the shared helpers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VarAumCod06() As String
            Get
                Return GetFieldString(Me(dt760_004.VarAumCod06Column), dt760_004.VarAumCod06Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_004.VarAumCod06Column), Value, dt760_004.VarAumCod06Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long accessor, named to pair with VarAumCod06.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VarAumVal06() As Long
            Get
                Return GetFieldlong(Me(dt760_004.VarAumVal06Column), dt760_004.VarAumVal06Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_004.VarAumVal06Column), Value, dt760_004.VarAumVal06Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag is passed through to GetFieldlong, not interpreted by this property.
        ''' </summary>
        Public ReadOnly Property VarAumVal06(ByVal bolNegative As Boolean) As Long
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Get
                Return GetFieldlong(Me(dt760_004.VarAumVal06Column), dt760_004.VarAumVal06Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VarAumCod08 through VarAumCod11 are four String columns with identical accessor bodies
        ''' apart from their column objects.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VarAumCod08() As String
            Get
                Return GetFieldString(Me(dt760_004.VarAumCod08Column), dt760_004.VarAumCod08Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_004.VarAumCod08Column), Value, dt760_004.VarAumCod08Column.ColumnName)
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VarAumCod09() As String
            Get
                Return GetFieldString(Me(dt760_004.VarAumCod09Column), dt760_004.VarAumCod09Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_004.VarAumCod09Column), Value, dt760_004.VarAumCod09Column.ColumnName)
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VarAumCod10() As String
            Get
                ' The VarAumCod10 column object supplies both the cell and the name.
                Return GetFieldString(Me(dt760_004.VarAumCod10Column), dt760_004.VarAumCod10Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_004.VarAumCod10Column), Value, dt760_004.VarAumCod10Column.ColumnName)
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VarAumCod11() As String
            Get
                Return GetFieldString(Me(dt760_004.VarAumCod11Column), dt760_004.VarAumCod11Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_004.VarAumCod11Column), Value, dt760_004.VarAumCod11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String code column, named to pair with VarAumVal12.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VarAumCod12() As String
            Get
                Return GetFieldString(Me(dt760_004.VarAumCod12Column), dt760_004.VarAumCod12Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_004.VarAumCod12Column), Value, dt760_004.VarAumCod12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long accessor; the getter and setter each touch only the VarAumVal12 column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VarAumVal12() As Long
            Get
                Return GetFieldlong(Me(dt760_004.VarAumVal12Column), dt760_004.VarAumVal12Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_004.VarAumVal12Column), Value, dt760_004.VarAumVal12Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Boolean overload for VarAumVal12, resolved by argument count.
        ''' </summary>
        Public ReadOnly Property VarAumVal12(ByVal bolNegative As Boolean) As Long
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Get
                Return GetFieldlong(Me(dt760_004.VarAumVal12Column), dt760_004.VarAumVal12Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String code column paired by name with VarAumVal13.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VarAumCod13() As String
            Get
                Return GetFieldString(Me(dt760_004.VarAumCod13Column), dt760_004.VarAumCod13Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_004.VarAumCod13Column), Value, dt760_004.VarAumCod13Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long accessor for VarAumVal13 with the standard read and write path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VarAumVal13() As Long
            Get
                Return GetFieldlong(Me(dt760_004.VarAumVal13Column), dt760_004.VarAumVal13Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_004.VarAumVal13Column), Value, dt760_004.VarAumVal13Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged read for VarAumVal13 uses the same cell as the plain getter.
        ''' </summary>
        Public ReadOnly Property VarAumVal13(ByVal bolNegative As Boolean) As Long
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Get
                Return GetFieldlong(Me(dt760_004.VarAumVal13Column), dt760_004.VarAumVal13Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last String code column; it follows the same GetFieldString and SetField pattern as
        ''' every other code property here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VarAumCod15() As String
            Get
                Return GetFieldString(Me(dt760_004.VarAumCod15Column), dt760_004.VarAumCod15Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writes only VarAumCod15; Value is passed as given, including Nothing.
                SetField(Me(dt760_004.VarAumCod15Column), Value, dt760_004.VarAumCod15Column.ColumnName)
            End Set
        End Property

    End Class

End Class
