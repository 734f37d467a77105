' Exposes one typed data row of the ds760_178 dataset as named properties, each bound to one
' column of the table object reached through dt760_178. Every getter reads the raw cell with the
' DataRow indexer Me(column) and hands it, with the column's name, to a base helper: GetFieldlong
' for Long fields, GetFieldString for String fields. Every setter passes the current cell, the new
' value and the column name to SetField. Each Long field also has a read-only overload that
' forwards a bolNegative flag, where the plain getter always passes False. Option Strict Off
' leaves implicit conversions and late binding unchecked across these calls.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data


Partial Public Class ds760_178
    Inherits DataSetBase

    Partial Public Class _760_178Row
        Inherits DataRowBase

        ''' <summary>
        ''' Plain Long accessor. Reading it makes exactly the same call as S166(False), so callers
        ''' get the same result either way.
        ''' </summary>
        Public Property S166() As Long
            Get
                ' The cell and the column name both come from the same column object, so renaming
                ' the column in the table keeps the two arguments in step.
                Return Me.GetFieldlong(Me(Me.dt760_178.S166Column), Me.dt760_178.S166Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The value goes unchanged to SetField together with the cell's current content.
                ' No conversion or range check is done in the row itself; whatever checks apply
                ' happen inside SetField.
                Me.SetField(Me(Me.dt760_178.S166Column), value, Me.dt760_178.S166Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overloading by parameter list lets one name serve as both a read-write and a read-only
        ''' property. This form has no setter, so an assignment such as S166(True) = 5 does not
        ''' compile.
        ''' </summary>
        Public ReadOnly Property S166(ByVal bolNegative As Boolean) As Long
            Get
                ' The only difference from the plain getter is that bolNegative is forwarded to
                ' GetFieldlong instead of the fixed False.
                Return Me.GetFieldlong(Me(Me.dt760_178.S166Column), Me.dt760_178.S166Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The three PerPrec columns are separate fields. Each one is read and written only through
        ''' bridator own column, and no value is carried from one to another here.
        ''' </summary>
        Public Property S167TerzoPerPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S167TerzoPerPrecColumn), Me.dt760_178.S167TerzoPerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_178.S167TerzoPerPrecColumn), value, Me.dt760_178.S167TerzoPerPrecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Every Long field in this class has a bolNegative overload like this one. Only the two
        ''' String fields lack it.
        ''' </summary>
        Public ReadOnly Property S167TerzoPerPrec(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded unchanged; the row class never inspects or alters it.
                Return Me.GetFieldlong(Me(Me.dt760_178.S167TerzoPerPrecColumn), Me.dt760_178.S167TerzoPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The class declares the PerPrec fields in the order Terzo, Sec, Primo. That order has no
        ''' effect on reads or writes, because each accessor names its column directly.
        ''' </summary>
        Public Property S167SecPerPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S167SecPerPrecColumn), Me.dt760_178.S167SecPerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_178.S167SecPerPrecColumn), value, Me.dt760_178.S167SecPerPrecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every flagged overload here, this one reads the same cell as the plain property.
        ''' S167SecPerPrec and S167SecPerPrec(False) make an identical call.
        ''' </summary>
        Public ReadOnly Property S167SecPerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S167SecPerPrecColumn), Me.dt760_178.S167SecPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter and the setter must name the same column object. If a block is copied for a
        ''' new field and only one of them is changed, the property will read one column and write
        ''' another.
        ''' </summary>
        Public Property S167PrimoPerPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S167PrimoPerPrecColumn), Me.dt760_178.S167PrimoPerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_178.S167PrimoPerPrecColumn), value, Me.dt760_178.S167PrimoPerPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S167PrimoPerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S167PrimoPerPrecColumn), Me.dt760_178.S167PrimoPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S168IIPer and S168IPer sit next to S168, but neither is computed from it; each is stored
        ''' and read on its own.
        ''' </summary>
        Public Property S168IIPer() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S168IIPerColumn), Me.dt760_178.S168IIPerColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_178.S168IIPerColumn), value, Me.dt760_178.S168IIPerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S168IIPer(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S168IIPerColumn), Me.dt760_178.S168IIPerColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S168IPer() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S168IPerColumn), Me.dt760_178.S168IPerColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_178.S168IPerColumn), value, Me.dt760_178.S168IPerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S168IPer(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S168IPerColumn), Me.dt760_178.S168IPerColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S168 is a stored field too. Nothing in this class keeps it in step with S168IPer or
        ''' S168IIPer, so no sum or cross-check between them happens here.
        ''' </summary>
        Public Property S168() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S168Column), Me.dt760_178.S168Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_178.S168Column), value, Me.dt760_178.S168Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S168(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S168Column), Me.dt760_178.S168Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is a String field read through GetFieldString, which takes no flag. For that reason
        ''' it has no bolNegative overload, only this read-write form.
        ''' </summary>
        Public Property S171CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S171CodFisColumn), Me.dt760_178.S171CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The same SetField name serves both String and Long fields; only the type of
                ' value differs between the calls.
                Me.SetField(Me(Me.dt760_178.S171CodFisColumn), value, Me.dt760_178.S171CodFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S171Detrazione sits between two String fields but is numeric, so it has the usual plain
        ''' and flagged getters.
        ''' </summary>
        Public Property S171Detrazione() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S171DetrazioneColumn), Me.dt760_178.S171DetrazioneColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_178.S171DetrazioneColumn), value, Me.dt760_178.S171DetrazioneColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S171Detrazione(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S171DetrazioneColumn), Me.dt760_178.S171DetrazioneColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the second and last String field. Like S171CodFis, it has only the read-write
        ''' form and passes no flag when read.
        ''' </summary>
        Public Property S172CasiPart() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S172CasiPartColumn), Me.dt760_178.S172CasiPartColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_178.S172CasiPartColumn), value, Me.dt760_178.S172CasiPartColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The S172 PerPrec triple mirrors the S167 triple with bridator own columns. A change to one
        ''' group's accessors does not carry over to the other.
        ''' </summary>
        Public Property S172TerzoPerPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S172TerzoPerPrecColumn), Me.dt760_178.S172TerzoPerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_178.S172TerzoPerPrecColumn), value, Me.dt760_178.S172TerzoPerPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S172TerzoPerPrec(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag reaches GetFieldlong exactly as the caller gave it, in the same way as
                ' the S167 overloads.
                Return Me.GetFieldlong(Me(Me.dt760_178.S172TerzoPerPrecColumn), Me.dt760_178.S172TerzoPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S172SecPerPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S172SecPerPrecColumn), Me.dt760_178.S172SecPerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_178.S172SecPerPrecColumn), value, Me.dt760_178.S172SecPerPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S172SecPerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S172SecPerPrecColumn), Me.dt760_178.S172SecPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S172PrimoPerPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S172PrimoPerPrecColumn), Me.dt760_178.S172PrimoPerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_178.S172PrimoPerPrecColumn), value, Me.dt760_178.S172PrimoPerPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S172PrimoPerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S172PrimoPerPrecColumn), Me.dt760_178.S172PrimoPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S173IIPer, S173IPer and S173 repeat the S168 layout with their own columns. Here too, no
        ''' total is derived within the row.
        ''' </summary>
        Public Property S173IIPer() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S173IIPerColumn), Me.dt760_178.S173IIPerColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_178.S173IIPerColumn), value, Me.dt760_178.S173IIPerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S173IIPer(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S173IIPerColumn), Me.dt760_178.S173IIPerColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S173IPer() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S173IPerColumn), Me.dt760_178.S173IPerColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_178.S173IPerColumn), value, Me.dt760_178.S173IPerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S173IPer(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S173IPerColumn), Me.dt760_178.S173IPerColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S173() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S173Column), Me.dt760_178.S173Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_178.S173Column), value, Me.dt760_178.S173Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Because no read-only overload is paired with a setter, any code that writes S173 has to
        ''' use the parameterless form.
        ''' </summary>
        Public ReadOnly Property S173(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S173Column), Me.dt760_178.S173Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S174 group holds four numeric columns, from DiCui_c1 through _c4. Each one is read
        ''' and written independently, like the rest of the row.
        ''' </summary>
        Public Property S174DiCui_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S174DiCui_c1Column), Me.dt760_178.S174DiCui_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_178.S174DiCui_c1Column), value, Me.dt760_178.S174DiCui_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S174DiCui_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S174DiCui_c1Column), Me.dt760_178.S174DiCui_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S174_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S174_c2Column), Me.dt760_178.S174_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_178.S174_c2Column), value, Me.dt760_178.S174_c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag overloads in the S174 group differ from one another only in the column they
        ''' pass.
        ''' </summary>
        Public ReadOnly Property S174_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S174_c2Column), Me.dt760_178.S174_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S174_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S174_c3Column), Me.dt760_178.S174_c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_178.S174_c3Column), value, Me.dt760_178.S174_c3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with every other Long field, the row does no arithmetic of its own on this value
        ''' before or after it is read.
        ''' </summary>
        Public ReadOnly Property S174_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S174_c3Column), Me.dt760_178.S174_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The last numeric field in the row. Any new column needs bridator own plain property and, if
        ''' numeric, a matching bolNegative overload to keep the pattern used by callers.
        ''' </summary>
        Public Property S174_c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S174_c4Column), Me.dt760_178.S174_c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_178.S174_c4Column), value, Me.dt760_178.S174_c4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The last field's flagged overload follows the same form as the others, so every Long in
        ''' the row can be read with or without a flag.
        ''' </summary>
        Public ReadOnly Property S174_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S174_c4Column), Me.dt760_178.S174_c4Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
