' Exposes the columns of a dt760_097 row as typed properties on the nested _760_097Row class,
' which extends DataRowBase inside the partial DataSetBase-derived ds760_097. Each column gets a
' read/write property and a read-only overload taking a Boolean bolNegative. Both read the raw
' cell through the row indexer Me(column) and convert it with the base helper GetFieldlong or
' GetFieldDec, while writes go through SetField. Every helper call receives the column object and
' its ColumnName string from dt760_097, so those column members must exist before any property is
' used. Reading a property without an argument gives the same result as passing False to its
' overload.
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_097
    Inherits DataSetBase
    Partial Public Class _760_097Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read/write view of the U17DiCuic4 cell as a Long. The getter fixes bolNegative at False,
        ''' so U17DiCuic4 and U17DiCuic4(False) return the same value. Only this parameterless form
        ''' can assign.
        ''' </summary>
        Public Property U17DiCuic4 As Long
            Get
                ' Me(...) is the DataRow indexer, so GetFieldlong receives the stored Object
                ' rather than a typed value and does the conversion itself. The column name is
                ' passed separately from the column object, so both arguments must name the same
                ' dt760_097 column.
                Return GetFieldlong(Me(dt760_097.U17DiCuic4Column), dt760_097.U17DiCuic4Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' The new value goes to SetField together with the column and its name. How the
                ' cell is changed is decided by that base helper, not here.
                SetField(Me(dt760_097.U17DiCuic4Column), value, dt760_097.U17DiCuic4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload differs from the read/write property only by its Boolean parameter. VB
        ''' binds U17DiCuic4 with no argument to the form above and U17DiCuic4(True) to this one. It
        ''' has no setter, so any assignment must use the parameterless form.
        ''' </summary>
        Public ReadOnly Property U17DiCuic4(bolNegative As Boolean) As Long
            Get
                ' bolNegative is handed to GetFieldlong unchanged; this property does no sign
                ' handling of bridator own.
                Return GetFieldlong(Me(dt760_097.U17DiCuic4Column), dt760_097.U17DiCuic4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' U17DiCuic5 repeats the U17DiCuic4 pair for the next column: a Long getter that passes
        ''' False, and a setter through SetField.
        ''' </summary>
        Public Property U17DiCuic5 As Long
            Get
                Return GetFieldlong(Me(dt760_097.U17DiCuic5Column), dt760_097.U17DiCuic5Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_097.U17DiCuic5Column), value, dt760_097.U17DiCuic5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U17DiCuic5(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_097.U17DiCuic5Column), dt760_097.U17DiCuic5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' U17DiCuic6 through U17DiCuic11 repeat this pair unchanged, and only the dt760_097 column
        ''' reference differs. To add a column, copy a pair and point every reference in the getter,
        ''' the setter and the overload at the new column.
        ''' </summary>
        Public Property U17DiCuic6 As Long
            Get
                Return GetFieldlong(Me(dt760_097.U17DiCuic6Column), dt760_097.U17DiCuic6Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' The setter and the getter each name the column twice. If a copied pair points at
                ' different columns, it still compiles but reads one cell and writes another, so
                ' keep all four references in step.
                SetField(Me(dt760_097.U17DiCuic6Column), value, dt760_097.U17DiCuic6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U17DiCuic6(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_097.U17DiCuic6Column), dt760_097.U17DiCuic6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U17DiCuic7 As Long
            Get
                Return GetFieldlong(Me(dt760_097.U17DiCuic7Column), dt760_097.U17DiCuic7Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_097.U17DiCuic7Column), value, dt760_097.U17DiCuic7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U17DiCuic7(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_097.U17DiCuic7Column), dt760_097.U17DiCuic7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U17DiCuic8 As Long
            Get
                Return GetFieldlong(Me(dt760_097.U17DiCuic8Column), dt760_097.U17DiCuic8Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_097.U17DiCuic8Column), value, dt760_097.U17DiCuic8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U17DiCuic8(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_097.U17DiCuic8Column), dt760_097.U17DiCuic8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U17DiCuic9 As Long
            Get
                Return GetFieldlong(Me(dt760_097.U17DiCuic9Column), dt760_097.U17DiCuic9Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_097.U17DiCuic9Column), value, dt760_097.U17DiCuic9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U17DiCuic9(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_097.U17DiCuic9Column), dt760_097.U17DiCuic9Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' U17DiCuic10 and U17DiCuic11 follow U17DiCuic9 in the same series. Nothing in these
        ''' accessors depends on the numeric suffix, so their order here has no effect on behaviour.
        ''' </summary>
        Public Property U17DiCuic10 As Long
            Get
                Return GetFieldlong(Me(dt760_097.U17DiCuic10Column), dt760_097.U17DiCuic10Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_097.U17DiCuic10Column), value, dt760_097.U17DiCuic10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U17DiCuic10(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_097.U17DiCuic10Column), dt760_097.U17DiCuic10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U17DiCuic11 As Long
            Get
                Return GetFieldlong(Me(dt760_097.U17DiCuic11Column), dt760_097.U17DiCuic11Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_097.U17DiCuic11Column), value, dt760_097.U17DiCuic11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U17DiCuic11(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_097.U17DiCuic11Column), dt760_097.U17DiCuic11Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S10_1_Int is a Decimal, so it uses GetFieldDec instead of GetFieldlong. If the column
        ''' type changes, the property type and the helper must change together.
        ''' </summary>
        Public Property S10_1_Int As Decimal
            Get
                Return GetFieldDec(Me(dt760_097.S10_1_IntColumn), dt760_097.S10_1_IntColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                ' Here SetField receives a Decimal, and elsewhere it receives a Long, so the base
                ' helper accepts both value types through the same three-argument call.
                SetField(Me(dt760_097.S10_1_IntColumn), value, dt760_097.S10_1_IntColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Decimal counterpart of the bolNegative overload, which forwards the flag to GetFieldDec
        ''' exactly as the Long overloads forward it to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property S10_1_Int(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_097.S10_1_IntColumn), dt760_097.S10_1_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S10_1_CrRivInt is the second Decimal column. Like S10_1_Int, it pairs GetFieldDec for
        ''' reads with SetField for writes.
        ''' </summary>
        Public Property S10_1_CrRivInt As Decimal
            Get
                Return GetFieldDec(Me(dt760_097.S10_1_CrRivIntColumn), dt760_097.S10_1_CrRivIntColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt760_097.S10_1_CrRivIntColumn), value, dt760_097.S10_1_CrRivIntColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S10_1_CrRivInt(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_097.S10_1_CrRivIntColumn), dt760_097.S10_1_CrRivIntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S10_1_ResF24 shares the S10_1 prefix with the two Decimal columns but is read as a Long
        ''' through GetFieldlong, so the prefix tells nothing about the type.
        ''' </summary>
        Public Property S10_1_ResF24 As Long
            Get
                Return GetFieldlong(Me(dt760_097.S10_1_ResF24Column), dt760_097.S10_1_ResF24Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_097.S10_1_ResF24Column), value, dt760_097.S10_1_ResF24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S10_1_ResF24(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_097.S10_1_ResF24Column), dt760_097.S10_1_ResF24Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S11DiCuiIres returns to the plain Long pattern: False by default, with the caller's flag
        ''' passed through in the overload.
        ''' </summary>
        Public Property S11DiCuiIres As Long
            Get
                Return GetFieldlong(Me(dt760_097.S11DiCuiIresColumn), dt760_097.S11DiCuiIresColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_097.S11DiCuiIresColumn), value, dt760_097.S11DiCuiIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S11DiCuiIres(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_097.S11DiCuiIresColumn), dt760_097.S11DiCuiIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TrasfF24_1 to TrasfF24_3 are three Long columns whose accessors are identical apart from
        ''' the dt760_097 column they reference.
        ''' </summary>
        Public Property TrasfF24_1 As Long
            Get
                Return GetFieldlong(Me(dt760_097.TrasfF24_1Column), dt760_097.TrasfF24_1Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_097.TrasfF24_1Column), value, dt760_097.TrasfF24_1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TrasfF24_1(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_097.TrasfF24_1Column), dt760_097.TrasfF24_1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TrasfF24_2 As Long
            Get
                Return GetFieldlong(Me(dt760_097.TrasfF24_2Column), dt760_097.TrasfF24_2Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_097.TrasfF24_2Column), value, dt760_097.TrasfF24_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TrasfF24_2(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_097.TrasfF24_2Column), dt760_097.TrasfF24_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TrasfF24_3 As Long
            Get
                Return GetFieldlong(Me(dt760_097.TrasfF24_3Column), dt760_097.TrasfF24_3Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_097.TrasfF24_3Column), value, dt760_097.TrasfF24_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TrasfF24_3(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_097.TrasfF24_3Column), dt760_097.TrasfF24_3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' DiCuiRegIst is another Long column read through GetFieldlong, with the same default of
        ''' False for bolNegative.
        ''' </summary>
        Public Property DiCuiRegIst As Long
            Get
                Return GetFieldlong(Me(dt760_097.DiCuiRegIstColumn), dt760_097.DiCuiRegIstColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_097.DiCuiRegIstColumn), value, dt760_097.DiCuiRegIstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DiCuiRegIst(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_097.DiCuiRegIstColumn), dt760_097.DiCuiRegIstColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' DiCui2007Aut and DiCui2007Ist form a Long pair. Each has its own column reference, and
        ''' the two share no state beyond the row they belong to.
        ''' </summary>
        Public Property DiCui2007Aut As Long
            Get
                Return GetFieldlong(Me(dt760_097.DiCui2007AutColumn), dt760_097.DiCui2007AutColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_097.DiCui2007AutColumn), value, dt760_097.DiCui2007AutColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DiCui2007Aut(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_097.DiCui2007AutColumn), dt760_097.DiCui2007AutColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DiCui2007Ist As Long
            Get
                Return GetFieldlong(Me(dt760_097.DiCui2007IstColumn), dt760_097.DiCui2007IstColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_097.DiCui2007IstColumn), value, dt760_097.DiCui2007IstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DiCui2007Ist(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_097.DiCui2007IstColumn), dt760_097.DiCui2007IstColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ContrCO2_50 is the last column handled in this class and keeps the same Long read/write
        ''' pattern.
        ''' </summary>
        Public Property ContrCO2_50 As Long
            Get
                Return GetFieldlong(Me(dt760_097.ContrCO2_50Column), dt760_097.ContrCO2_50Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_097.ContrCO2_50Column), value, dt760_097.ContrCO2_50Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every other overload in the row, this read-only form only forwards the flag. Any
        ''' change to how bolNegative affects the result belongs in GetFieldlong or GetFieldDec, not
        ''' in these properties.
        ''' </summary>
        Public ReadOnly Property ContrCO2_50(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_097.ContrCO2_50Column), dt760_097.ContrCO2_50Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
