' Exposes the columns of one data row as typed properties, each of which passes the cell (found by
' its column object on dt760_355) and that column's name to a helper inherited from DataRowBase.
' Codes are handled as String, amounts as 64-bit Long, and the Sys_ bookkeeping fields as Int32.
' Every read/write Long amount shown also has a read-only overload that takes a Boolean and
' forwards it unchanged to GetFieldlong. The plain getter fixes that flag at False. With Option
' Strict Off, late binding and implicit narrowing conversions are allowed throughout the file.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_355
    Inherits DataSetBase

#Region " Row "
    Partial Public Class _760_355Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read-only overload for F140_Valore_7. The caller's flag goes straight to GetFieldlong,
        ''' so the result for True versus False depends entirely on that helper. The
        ''' CLSCompliant(False) mark applies to this overload alone.
        ''' </summary>
        <CLSCompliant(False)> Public ReadOnly Property F140_Valore_7(ByVal bolNegative As Boolean) As Long
            Get
                ' The column object selects the cell, and its ColumnName travels alongside, so the
                ' helper gets both the raw content and a name to work with.
                Return GetFieldlong(Me(dt760_355.F140_Valore_7Column), dt760_355.F140_Valore_7Column.ColumnName, bolNegative)
            End Get
        End Property

        ' *** F140_Anno_8 ***
        ' *** F140_Anno_8 (WriteProperty) ***
        Public Property F140_Anno_8() As String
            Get
                ' Code fields are read as String through GetFieldString. Unlike the Long getters,
                ' this takes no extra flag.
                Return GetFieldString(Me(dt760_355.F140_Anno_8Column), dt760_355.F140_Anno_8Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The write goes through SetField rather than assigning the cell directly.
                ' SetField receives the current cell content, the new value and the column name,
                ' in that order.
                SetField(Me(dt760_355.F140_Anno_8Column), Value, dt760_355.F140_Anno_8Column.ColumnName)
            End Set
        End Property

        ' *** F140_Valore_8 ***
        ' *** F140_Valore_8 (WriteProperty) ***
        Public Property F140_Valore_8() As Long
            Get
                ' The flag is hard-coded False here, so F140_Valore_8 and F140_Valore_8(False)
                ' make the same GetFieldlong call and return the same number.
                Return GetFieldlong(Me(dt760_355.F140_Valore_8Column), dt760_355.F140_Valore_8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value is a 64-bit Long. Any Long passes into SetField from this setter without
                ' range checks in this code.
                SetField(Me(dt760_355.F140_Valore_8Column), Value, dt760_355.F140_Valore_8Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overloaded by parameter, this read-only form lives beside the read/write F140_Valore_8
        ''' of the same name. Callers choose the form by passing a Boolean, for example
        ''' F140_Valore_8(True), and that choice is the only difference from the plain getter.
        ''' </summary>
        <CLSCompliant(False)> Public ReadOnly Property F140_Valore_8(ByVal bolNegative As Boolean) As Long
            Get
                ' Identical to the plain getter except that bolNegative replaces the fixed False.
                Return GetFieldlong(Me(dt760_355.F140_Valore_8Column), dt760_355.F140_Valore_8Column.ColumnName, bolNegative)
            End Get
        End Property

        ' *** F31_VarAumCod69 ***
        ' *** F31_VarAumCod69 (WriteProperty) ***
        Public Property F31_VarAumCod69() As String
            Get
                ' The code half of a code/value pair: F31_VarAumCod69 is the String partner of the
                ' Long F31_VarAumVal69 below. The two are stored in separate columns and neither
                ' accessor touches the other.
                Return GetFieldString(Me(dt760_355.F31_VarAumCod69Column), dt760_355.F31_VarAumCod69Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Setting the code leaves F31_VarAumVal69 unchanged. Each column has to be written
                ' separately.
                SetField(Me(dt760_355.F31_VarAumCod69Column), Value, dt760_355.F31_VarAumCod69Column.ColumnName)
            End Set
        End Property

        ' *** F31_VarAumVal69 ***
        ' *** F31_VarAumVal69 (WriteProperty) ***
        Public Property F31_VarAumVal69() As Long
            Get
                ' Same pattern as the other Long getters: False is passed as the flag, matching
                ' F31_VarAumVal69(False).
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal69Column), dt760_355.F31_VarAumVal69Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_355.F31_VarAumVal69Column), Value, dt760_355.F31_VarAumVal69Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload. Passing True or False here is the only way through this class to
        ''' send a flag other than False to GetFieldlong for this column.
        ''' </summary>
        <CLSCompliant(False)> Public ReadOnly Property F31_VarAumVal69(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal69Column), dt760_355.F31_VarAumVal69Column.ColumnName, bolNegative)
            End Get
        End Property

        ' *** F55_VarDimCod86 ***
        ' *** F55_VarDimCod86 (WriteProperty) ***
        Public Property F55_VarDimCod86() As String
            Get
                ' Read through the same String helper as the F31 codes. Only the column object and
                ' name change from one property to the next.
                Return GetFieldString(Me(dt760_355.F55_VarDimCod86Column), dt760_355.F55_VarDimCod86Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_355.F55_VarDimCod86Column), Value, dt760_355.F55_VarDimCod86Column.ColumnName)
            End Set
        End Property

        ' *** F55_VarDimVal86 ***
        ' *** F55_VarDimVal86 (WriteProperty) ***
        Public Property F55_VarDimVal86() As Long
            Get
                ' Reads F55_VarDimVal86 with the flag fixed at False.
                Return GetFieldlong(Me(dt760_355.F55_VarDimVal86Column), dt760_355.F55_VarDimVal86Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_355.F55_VarDimVal86Column), Value, dt760_355.F55_VarDimVal86Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag is forwarded as given. F55_VarDimVal86(False) repeats the call made by the
        ''' plain getter.
        ''' </summary>
        <CLSCompliant(False)> Public ReadOnly Property F55_VarDimVal86(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F55_VarDimVal86Column), dt760_355.F55_VarDimVal86Column.ColumnName, bolNegative)
            End Get
        End Property

        ' *** F55_VarDimCod88 ***
        ' *** F55_VarDimCod88 (WriteProperty) ***
        Public Property F55_VarDimCod88() As String
            Get
                ' String code for slot 88. Note that the F55 slot numbers shown here (86, 88, 89,
                ' 91, 92, 93) are not consecutive, so a column is reached only through its own
                ' property.
                Return GetFieldString(Me(dt760_355.F55_VarDimCod88Column), dt760_355.F55_VarDimCod88Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_355.F55_VarDimCod88Column), Value, dt760_355.F55_VarDimCod88Column.ColumnName)
            End Set
        End Property

        ' *** F55_VarDimVal88 ***
        ' *** F55_VarDimVal88 (WriteProperty) ***
        Public Property F55_VarDimVal88() As Long
            Get
                ' Reads F55_VarDimVal88 with the flag False.
                Return GetFieldlong(Me(dt760_355.F55_VarDimVal88Column), dt760_355.F55_VarDimVal88Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_355.F55_VarDimVal88Column), Value, dt760_355.F55_VarDimVal88Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload that forwards bolNegative for F55_VarDimVal88.
        ''' </summary>
        <CLSCompliant(False)> Public ReadOnly Property F55_VarDimVal88(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F55_VarDimVal88Column), dt760_355.F55_VarDimVal88Column.ColumnName, bolNegative)
            End Get
        End Property

        ' *** F55_VarDimCod89 ***
        ' *** F55_VarDimCod89 (WriteProperty) ***
        Public Property F55_VarDimCod89() As String
            Get
                ' String code paired with F55_VarDimVal89.
                Return GetFieldString(Me(dt760_355.F55_VarDimCod89Column), dt760_355.F55_VarDimCod89Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_355.F55_VarDimCod89Column), Value, dt760_355.F55_VarDimCod89Column.ColumnName)
            End Set
        End Property

        ' *** F55_VarDimVal89 ***
        ' *** F55_VarDimVal89 (WriteProperty) ***
        Public Property F55_VarDimVal89() As Long
            Get
                ' Reads F55_VarDimVal89 with the flag False.
                Return GetFieldlong(Me(dt760_355.F55_VarDimVal89Column), dt760_355.F55_VarDimVal89Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_355.F55_VarDimVal89Column), Value, dt760_355.F55_VarDimVal89Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload that forwards bolNegative for F55_VarDimVal89.
        ''' </summary>
        <CLSCompliant(False)> Public ReadOnly Property F55_VarDimVal89(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F55_VarDimVal89Column), dt760_355.F55_VarDimVal89Column.ColumnName, bolNegative)
            End Get
        End Property

        ' *** Sys_Identity ***
        ' *** Sys_Identity (WriteProperty) ***
        Public Property Sys_Identity() As Int32
            Get
                ' Int32 fields use GetFieldInt. It takes no sign flag, and none of the Sys_
                ' properties has a Boolean overload.
                Return GetFieldInt(Me(dt760_355.Sys_IdentityColumn), dt760_355.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                ' Sys_Identity is writable like any other column here. This class puts no guard on
                ' assigning it.
                SetField(Me(dt760_355.Sys_IdentityColumn), Value, dt760_355.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ' *** Sys_ProcessId ***
        ' *** Sys_ProcessId (WriteProperty) ***
        Public Property Sys_ProcessId() As Int32
            Get
                ' Same Int32 read path as Sys_Identity, using this column's object and name.
                Return GetFieldInt(Me(dt760_355.Sys_ProcessIdColumn), dt760_355.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt760_355.Sys_ProcessIdColumn), Value, dt760_355.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        ' *** Sys_UserNumber ***
        ' *** Sys_UserNumber (WriteProperty) ***
        Public Property Sys_UserNumber() As Int32
            Get
                ' Same Int32 read path, using the Sys_UserNumber column.
                Return GetFieldInt(Me(dt760_355.Sys_UserNumberColumn), dt760_355.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt760_355.Sys_UserNumberColumn), Value, dt760_355.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

        ' *** F31_VarAumCod70 ***
        ' *** F31_VarAumCod70 (WriteProperty) ***
        Public Property F31_VarAumCod70() As String
            Get
                ' String code paired with F31_VarAumVal70.
                Return GetFieldString(Me(dt760_355.F31_VarAumCod70Column), dt760_355.F31_VarAumCod70Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_355.F31_VarAumCod70Column), Value, dt760_355.F31_VarAumCod70Column.ColumnName)
            End Set
        End Property

        ' *** F31_VarAumVal70 ***
        ' *** F31_VarAumVal70 (WriteProperty) ***
        Public Property F31_VarAumVal70() As Long
            Get
                ' Reads F31_VarAumVal70 with the flag False.
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal70Column), dt760_355.F31_VarAumVal70Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_355.F31_VarAumVal70Column), Value, dt760_355.F31_VarAumVal70Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload that forwards bolNegative for F31_VarAumVal70.
        ''' </summary>
        <CLSCompliant(False)> Public ReadOnly Property F31_VarAumVal70(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal70Column), dt760_355.F31_VarAumVal70Column.ColumnName, bolNegative)
            End Get
        End Property

        ' *** F31_VarAumCod71 ***
        ' *** F31_VarAumCod71 (WriteProperty) ***
        Public Property F31_VarAumCod71() As String
            Get
                ' String code paired with F31_VarAumVal71.
                Return GetFieldString(Me(dt760_355.F31_VarAumCod71Column), dt760_355.F31_VarAumCod71Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_355.F31_VarAumCod71Column), Value, dt760_355.F31_VarAumCod71Column.ColumnName)
            End Set
        End Property

        ' *** F31_VarAumVal71 ***
        ' *** F31_VarAumVal71 (WriteProperty) ***
        Public Property F31_VarAumVal71() As Long
            Get
                ' Reads F31_VarAumVal71 with the flag False.
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal71Column), dt760_355.F31_VarAumVal71Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_355.F31_VarAumVal71Column), Value, dt760_355.F31_VarAumVal71Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload that forwards bolNegative for F31_VarAumVal71.
        ''' </summary>
        <CLSCompliant(False)> Public ReadOnly Property F31_VarAumVal71(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal71Column), dt760_355.F31_VarAumVal71Column.ColumnName, bolNegative)
            End Get
        End Property

        ' *** F55_VarDimCod91 ***
        ' *** F55_VarDimCod91 (WriteProperty) ***
        Public Property F55_VarDimCod91() As String
            Get
                ' String code paired with F55_VarDimVal91.
                Return GetFieldString(Me(dt760_355.F55_VarDimCod91Column), dt760_355.F55_VarDimCod91Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_355.F55_VarDimCod91Column), Value, dt760_355.F55_VarDimCod91Column.ColumnName)
            End Set
        End Property

        ' *** F55_VarDimVal91 ***
        ' *** F55_VarDimVal91 (WriteProperty) ***
        Public Property F55_VarDimVal91() As Long
            Get
                ' Reads F55_VarDimVal91 with the flag False.
                Return GetFieldlong(Me(dt760_355.F55_VarDimVal91Column), dt760_355.F55_VarDimVal91Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_355.F55_VarDimVal91Column), Value, dt760_355.F55_VarDimVal91Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload that forwards bolNegative for F55_VarDimVal91.
        ''' </summary>
        <CLSCompliant(False)> Public ReadOnly Property F55_VarDimVal91(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F55_VarDimVal91Column), dt760_355.F55_VarDimVal91Column.ColumnName, bolNegative)
            End Get
        End Property

        ' *** F55_VarDimCod92 ***
        ' *** F55_VarDimCod92 (WriteProperty) ***
        Public Property F55_VarDimCod92() As String
            Get
                ' String code paired with F55_VarDimVal92.
                Return GetFieldString(Me(dt760_355.F55_VarDimCod92Column), dt760_355.F55_VarDimCod92Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_355.F55_VarDimCod92Column), Value, dt760_355.F55_VarDimCod92Column.ColumnName)
            End Set
        End Property

        ' *** F55_VarDimVal92 ***
        ' *** F55_VarDimVal92 (WriteProperty) ***
        Public Property F55_VarDimVal92() As Long
            Get
                ' Reads F55_VarDimVal92 with the flag False.
                Return GetFieldlong(Me(dt760_355.F55_VarDimVal92Column), dt760_355.F55_VarDimVal92Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_355.F55_VarDimVal92Column), Value, dt760_355.F55_VarDimVal92Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload that forwards bolNegative for F55_VarDimVal92.
        ''' </summary>
        <CLSCompliant(False)> Public ReadOnly Property F55_VarDimVal92(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F55_VarDimVal92Column), dt760_355.F55_VarDimVal92Column.ColumnName, bolNegative)
            End Get
        End Property

        ' *** F55_VarDimCod93 ***
        ' *** F55_VarDimCod93 (WriteProperty) ***
        Public Property F55_VarDimCod93() As String
            Get
                ' String code paired with F55_VarDimVal93.
                Return GetFieldString(Me(dt760_355.F55_VarDimCod93Column), dt760_355.F55_VarDimCod93Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_355.F55_VarDimCod93Column), Value, dt760_355.F55_VarDimCod93Column.ColumnName)
            End Set
        End Property

        ' *** F55_VarDimVal93 ***
        ' *** F55_VarDimVal93 (WriteProperty) ***
        Public Property F55_VarDimVal93() As Long
            Get
                ' Reads F55_VarDimVal93 with the flag False. To add another slot, copy this trio
                ' of String code, Long value and Boolean overload, and point every reference at
                ' the new column.
                Return GetFieldlong(Me(dt760_355.F55_VarDimVal93Column), dt760_355.F55_VarDimVal93Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_355.F55_VarDimVal93Column), Value, dt760_355.F55_VarDimVal93Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the last Boolean overload in the row class. Like the others, it differs from its
        ''' plain getter only in the flag passed.
        ''' </summary>
        <CLSCompliant(False)> Public ReadOnly Property F55_VarDimVal93(ByVal bolNegative As Boolean) As Long
            Get
                ' F55_VarDimVal93(False) and F55_VarDimVal93 make the same GetFieldlong call.
                Return GetFieldlong(Me(dt760_355.F55_VarDimVal93Column), dt760_355.F55_VarDimVal93Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class
#End Region

End Class
