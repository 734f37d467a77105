' Exposes the cells of one row of table dt760_003 as typed properties: string columns VarDimCod03
' through VarDimCod13 and Long columns VarDimVal02 through VarDimVal13. Every getter fetches the
' raw cell through the row's default indexer, using the column object from dt760_003, and hands it
' with that column's name to a conversion helper inherited from DataRowBase. Every setter passes
' the current cell, the new value and the column name to SetField. Each Long column also has a
' read-only overload taking bolNegative, which differs from the plain getter only in the flag it
' forwards. The row holds no state here beyond its own cells.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_003
    Inherits DataSetBase

    Partial Public Class _760_003Row
        Inherits DataRowBase

        ''' <summary>
        ''' The column is looked up twice per access, once to index the row and once for its
        ''' ColumnName, so both arguments name the same column; keep them matched when editing,
        ''' since a mismatch would convert one column's value while reporting another column's name.
        ''' </summary>
        Public Property VarDimVal02() As Long
            Get
                ' The plain getter always forwards False, so VarDimVal02 and VarDimVal02(False)
                ' return the same value; only the overload below can send True.
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal02Column), Me.dt760_003.VarDimVal02Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField receives the cell's current content alongside the new value and the
                ' column name; the property itself does no range or null check, so any such rule
                ' lives in SetField.
                Me.SetField(Me(Me.dt760_003.VarDimVal02Column), value, Me.dt760_003.VarDimVal02Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overloaded on the Boolean parameter: VB resolves VarDimVal02 with no argument to the
        ''' read-write property above and VarDimVal02(x) to this one, which is read-only and so
        ''' cannot be the target of an assignment.
        ''' </summary>
        Public ReadOnly Property VarDimVal02(ByVal bolNegative As Boolean) As Long
            Get
                ' Identical to the plain getter except that the caller's flag replaces the fixed
                ' False.
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal02Column), Me.dt760_003.VarDimVal02Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code columns are read through GetFieldString, which takes no flag, so they have no
        ''' bolNegative overload.
        ''' </summary>
        Public Property VarDimCod03() As String
            Get
                ' Same lookup pattern as the Long getters: the raw cell plus the column name, with
                ' conversion left to GetFieldString.
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod03Column), Me.dt760_003.VarDimCod03Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Uses the same SetField as the Long setters, so string and Long writes go through
                ' one path in DataRowBase.
                Me.SetField(Me(Me.dt760_003.VarDimCod03Column), value, Me.dt760_003.VarDimCod03Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same shape as VarDimVal02: a plain getter fixed to False, a setter through SetField, and
        ''' a flagged read-only overload after it.
        ''' </summary>
        Public Property VarDimVal03() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal03Column), Me.dt760_003.VarDimVal03Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_003.VarDimVal03Column), value, Me.dt760_003.VarDimVal03Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calling VarDimVal03(True) and VarDimVal03(False) reads the same cell; any difference
        ''' between the two results comes only from how GetFieldlong treats the flag.
        ''' </summary>
        Public ReadOnly Property VarDimVal03(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal03Column), Me.dt760_003.VarDimVal03Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each code column is declared just before the value column with the same suffix, here
        ''' VarDimCod04 then VarDimVal04.
        ''' </summary>
        Public Property VarDimCod04() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod04Column), Me.dt760_003.VarDimCod04Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_003.VarDimCod04Column), value, Me.dt760_003.VarDimCod04Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter depends on dt760_003.VarDimVal04Column; if that column property were removed
        ''' from the table class, this accessor and its overload would stop compiling together.
        ''' </summary>
        Public Property VarDimVal04() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal04Column), Me.dt760_003.VarDimVal04Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_003.VarDimVal04Column), value, Me.dt760_003.VarDimVal04Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only like every flagged overload in this class; writes always go through the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property VarDimVal04(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal04Column), Me.dt760_003.VarDimVal04Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Suffix 05 follows the same three-member pattern as every other Long column: code getter
        ''' and setter, value getter and setter, flagged value reader.
        ''' </summary>
        Public Property VarDimCod05() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod05Column), Me.dt760_003.VarDimCod05Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_003.VarDimCod05Column), value, Me.dt760_003.VarDimCod05Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A new Long column added to the table needs both the read-write property and the flagged
        ''' overload to match the rest of this class.
        ''' </summary>
        Public Property VarDimVal05() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal05Column), Me.dt760_003.VarDimVal05Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_003.VarDimVal05Column), value, Me.dt760_003.VarDimVal05Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative unchanged; no default is applied here, so the caller always chooses
        ''' the flag.
        ''' </summary>
        Public ReadOnly Property VarDimVal05(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal05Column), Me.dt760_003.VarDimVal05Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Setter writes whatever string it is given, including Nothing; how that is stored is
        ''' decided inside SetField.
        ''' </summary>
        Public Property VarDimCod06() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod06Column), Me.dt760_003.VarDimCod06Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_003.VarDimCod06Column), value, Me.dt760_003.VarDimCod06Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Uses the same GetFieldlong call as every other value column, so the conversion rules for
        ''' all value columns live in one inherited place.
        ''' </summary>
        Public Property VarDimVal06() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal06Column), Me.dt760_003.VarDimVal06Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_003.VarDimVal06Column), value, Me.dt760_003.VarDimVal06Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged reader for suffix 06; it shares both the cell and the column name with the
        ''' parameterless getter above.
        ''' </summary>
        Public ReadOnly Property VarDimVal06(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal06Column), Me.dt760_003.VarDimVal06Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Suffixes 07 through 13 continue the identical pattern; the only thing that varies
        ''' between blocks is the column object taken from dt760_003.
        ''' </summary>
        Public Property VarDimCod07() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod07Column), Me.dt760_003.VarDimCod07Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_003.VarDimCod07Column), value, Me.dt760_003.VarDimCod07Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Value column 07; False is passed explicitly rather than omitted, matching every plain
        ''' Long getter.
        ''' </summary>
        Public Property VarDimVal07() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal07Column), Me.dt760_003.VarDimVal07Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_003.VarDimVal07Column), value, Me.dt760_003.VarDimVal07Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A caller wanting the flagged behaviour must use this form; assigning to it is a compile
        ''' error because it has no setter.
        ''' </summary>
        Public ReadOnly Property VarDimVal07(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal07Column), Me.dt760_003.VarDimVal07Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod08() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod08Column), Me.dt760_003.VarDimCod08Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_003.VarDimCod08Column), value, Me.dt760_003.VarDimCod08Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like the others, this getter performs two property reads on dt760_003 per call, one for
        ''' the cell and one for the name.
        ''' </summary>
        Public Property VarDimVal08() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal08Column), Me.dt760_003.VarDimVal08Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_003.VarDimVal08Column), value, Me.dt760_003.VarDimVal08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal08(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal08Column), Me.dt760_003.VarDimVal08Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code column 09; its getter returns whatever GetFieldString yields for the cell, with no
        ''' trimming done here.
        ''' </summary>
        Public Property VarDimCod09() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod09Column), Me.dt760_003.VarDimCod09Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_003.VarDimCod09Column), value, Me.dt760_003.VarDimCod09Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Value column 09 follows the standard block: GetFieldlong with False on read and SetField
        ''' on write.
        ''' </summary>
        Public Property VarDimVal09() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal09Column), Me.dt760_003.VarDimVal09Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_003.VarDimVal09Column), value, Me.dt760_003.VarDimVal09Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal09(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal09Column), Me.dt760_003.VarDimVal09Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code column 10; any rename must be made in both the getter and the setter, since each
        ''' names the column object separately.
        ''' </summary>
        Public Property VarDimCod10() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod10Column), Me.dt760_003.VarDimCod10Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_003.VarDimCod10Column), value, Me.dt760_003.VarDimCod10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Value column 10; the same column object appears in four places across this property and
        ''' its overload, and all four must stay identical.
        ''' </summary>
        Public Property VarDimVal10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal10Column), Me.dt760_003.VarDimVal10Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_003.VarDimVal10Column), value, Me.dt760_003.VarDimVal10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal10Column), Me.dt760_003.VarDimVal10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code column 11 is stored and read exactly like the other code columns.
        ''' </summary>
        Public Property VarDimCod11() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod11Column), Me.dt760_003.VarDimCod11Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_003.VarDimCod11Column), value, Me.dt760_003.VarDimCod11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Value column 11; the setter's Long argument goes to SetField unchanged.
        ''' </summary>
        Public Property VarDimVal11() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal11Column), Me.dt760_003.VarDimVal11Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_003.VarDimVal11Column), value, Me.dt760_003.VarDimVal11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal11(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal11Column), Me.dt760_003.VarDimVal11Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code column 12 uses the same getter and setter pair as codes 03 through 11.
        ''' </summary>
        Public Property VarDimCod12() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod12Column), Me.dt760_003.VarDimCod12Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_003.VarDimCod12Column), value, Me.dt760_003.VarDimCod12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Value column 12; reading it never changes the row, since the getter only calls
        ''' GetFieldlong.
        ''' </summary>
        Public Property VarDimVal12() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal12Column), Me.dt760_003.VarDimVal12Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_003.VarDimVal12Column), value, Me.dt760_003.VarDimVal12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal12Column), Me.dt760_003.VarDimVal12Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code column 13 is the last code column in this class.
        ''' </summary>
        Public Property VarDimCod13() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod13Column), Me.dt760_003.VarDimCod13Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_003.VarDimCod13Column), value, Me.dt760_003.VarDimCod13Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Value column 13 is the last value column; the summary on its overload below covers the
        ''' flagged form.
        ''' </summary>
        Public Property VarDimVal13() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal13Column), Me.dt760_003.VarDimVal13Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Like every setter here, the current cell is read again at the moment of writing,
                ' so SetField always sees the value present just before the change.
                Me.SetField(Me(Me.dt760_003.VarDimVal13Column), value, Me.dt760_003.VarDimVal13Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last flagged reader. Like the others, it only forwards bolNegative and holds no
        ''' state of bridator own, so reading it any number of times leaves the row unchanged.
        ''' </summary>
        Public ReadOnly Property VarDimVal13(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal13Column), Me.dt760_003.VarDimVal13Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
