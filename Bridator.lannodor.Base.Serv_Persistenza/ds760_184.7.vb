' Exposes the columns of a ds760_184 row as strongly typed properties: seven decimal columns (Z30
' and Z31c1 to Z31c6) and three integer Sys_ columns. Each getter indexes the row with a column
' object taken from dt760_184 and passes the raw cell, together with that column's name, to a
' DataRowBase helper: GetFieldDec for decimals, GetFieldInt for integers. Conversion is therefore
' decided in the base class, not here. Every setter hands the cell, the new value and the column
' name to the shared SetField helper. Each decimal column also gets a Boolean overload whose flag
' is forwarded unchanged to GetFieldDec.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_184
    Inherits DataSetBase

    Partial Public Class _760_184Row
        Inherits DataRowBase
        ' N.B.: riferimento al DataTable (Con nome della Pseudo Funzione)
        ''' <summary>
        ''' Every accessor reaches bridator column through dt760_184, so that field must reference
        ''' this row's table before any property is used. Z30 has two forms: this read-write one
        ''' and a read-only overload taking bolNegative.
        ''' </summary>
        Public Property Z30() As Decimal
            Get
                ' The parameterless getter hard-codes the flag as False, so reading Z30 gives the
                ' same result as reading Z30(False). Whatever the flag changes happens only inside
                ' GetFieldDec.
                Return MyBase.GetFieldDec(Me(dt760_184.Z30Column), dt760_184.Z30Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The column and bridator ColumnName are passed separately, so when copying this
                ' pattern both must come from the same column object.
                MyBase.SetField(Me(dt760_184.Z30Column), value, dt760_184.Z30Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z30(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This overload has no setter, so assignments must use the parameterless Z30. The
                ' compiler picks this form only when a Boolean argument is supplied, for example
                ' Z30(True).
                Return MyBase.GetFieldDec(Me(dt760_184.Z30Column), dt760_184.Z30Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Z31c1 through Z31c6 repeat the Z30 pattern exactly, each bound to bridator own column. A
        ''' new sub-column needs both the read-write property and the bolNegative overload, and
        ''' both must point at the same column.
        ''' </summary>
        Public Property Z31c1() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_184.Z31c1Column), dt760_184.Z31c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt760_184.Z31c1Column), value, dt760_184.Z31c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z31c1(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flag is forwarded without change, as in Z30(bolNegative). This row class
                ' applies no sign handling of its own to Z31c1.
                Return MyBase.GetFieldDec(Me(dt760_184.Z31c1Column), dt760_184.Z31c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z31c2() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_184.Z31c2Column), dt760_184.Z31c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt760_184.Z31c2Column), value, dt760_184.Z31c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z31c2(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Reading Z31c2(False) and reading Z31c2 both reach GetFieldDec with identical
                ' arguments and so return the same value.
                Return MyBase.GetFieldDec(Me(dt760_184.Z31c2Column), dt760_184.Z31c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z31c3() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_184.Z31c3Column), dt760_184.Z31c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt760_184.Z31c3Column), value, dt760_184.Z31c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z31c3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_184.Z31c3Column), dt760_184.Z31c3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z31c4() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_184.Z31c4Column), dt760_184.Z31c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt760_184.Z31c4Column), value, dt760_184.Z31c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z31c4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_184.Z31c4Column), dt760_184.Z31c4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z31c5() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_184.Z31c5Column), dt760_184.Z31c5Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt760_184.Z31c5Column), value, dt760_184.Z31c5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z31c5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_184.Z31c5Column), dt760_184.Z31c5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Z31c6 is the last decimal column. A new decimal column added after it needs its own
        ''' column object on dt760_184 before either accessor can compile.
        ''' </summary>
        Public Property Z31c6() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_184.Z31c6Column), dt760_184.Z31c6Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt760_184.Z31c6Column), value, dt760_184.Z31c6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z31c6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_184.Z31c6Column), dt760_184.Z31c6Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The integer columns have no bolNegative overload. GetFieldInt receives only the cell and
        ''' the column name, so there is no flag to choose.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me(dt760_184.Sys_IdentityColumn), dt760_184.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                ' The integer setters call the same SetField used by the decimal properties, with
                ' the cell, value and column name in the same order. Any type conversion on write
                ' happens inside that helper.
                MyBase.SetField(Me(dt760_184.Sys_IdentityColumn), value, dt760_184.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_ProcessId repeats the Sys_Identity pattern against its own column object. Both the
        ''' getter and the setter must name Sys_ProcessIdColumn in both arguments.
        ''' </summary>
        Public Property Sys_ProcessId() As Integer
            Get
                Return MyBase.GetFieldInt(Me(dt760_184.Sys_ProcessIdColumn), dt760_184.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                MyBase.SetField(Me(dt760_184.Sys_ProcessIdColumn), value, dt760_184.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_UserNumber is the last accessor in the row. It follows the integer pattern, so
        ''' adding a similar column means adding a matching column object and this getter and setter
        ''' pair.
        ''' </summary>
        Public Property Sys_UserNumber() As Integer
            Get
                Return MyBase.GetFieldInt(Me(dt760_184.Sys_UserNumberColumn), dt760_184.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                MyBase.SetField(Me(dt760_184.Sys_UserNumberColumn), value, dt760_184.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
