' Exposes the fields of a _BIL_006 data row as typed properties, reading through GetFieldlong or
' GetFieldString and writing through SetField, all called on the row itself. Every accessor takes
' its DataColumn from dtBIL_006, indexes the row with that column object, and passes the column's
' ColumnName as a separate argument. Each numeric column except C has two overloads: a
' parameterless read-write property that always passes False for bolNegative, and a read-only one
' that forwards the caller's bolNegative. The text columns have only the read-write form, with no
' flag. No accessor keeps state of its own, so every value lives in the row.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase


    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _BIL_006Row
        Inherits DataRowBase


#Region "Members"
#End Region

        ''' <summary>
        ''' C alone has only this flagged, read-only overload. Unlike Q_C and the columns after it,
        ''' no parameterless getter or setter for it sits beside it, so every read of C must choose
        ''' a bolNegative value.
        ''' </summary>
        Public ReadOnly Property C(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) indexes the row by the DataColumn object itself, not by bridator name. The
                ' name is passed separately, for GetFieldlong's own use.
                Return Me.GetFieldlong(Me(dtBIL_006.CColumn), dtBIL_006.CColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q_C() As Long
            Get
                ' The parameterless getter fixes bolNegative at False, so Q_C and Q_C(False) make
                ' the same GetFieldlong call and return the same value. Any difference from
                ' Q_C(True) comes only from how GetFieldlong treats that flag.
                Return Me.GetFieldlong(Me(dtBIL_006.Q_CColumn), dtBIL_006.Q_CColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writing has no flagged form. The Long goes to SetField as passed, together with
                ' the column name, and only the getters vary by bolNegative.
                Me.SetField(Me(dtBIL_006.Q_CColumn), value, dtBIL_006.Q_CColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic tells this property from the one above by bridator parameter list. Callers that
        ''' pass a Boolean get this read-only form and cannot assign through it.
        ''' </summary>
        Public ReadOnly Property Q_C(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.Q_CColumn), dtBIL_006.Q_CColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AccaC() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.AccaCColumn), dtBIL_006.AccaCColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField receives the field's current value first, read through the DataColumn
                ' indexer just before the write, then the new value and then the column name.
                Me.SetField(Me(dtBIL_006.AccaCColumn), value, dtBIL_006.AccaCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AccaC(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.AccaCColumn), dtBIL_006.AccaCColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property UtiC() As Long
            Get
                ' Me(column) yields the raw Object stored in the row, which is DBNull.Value when
                ' the field is null. Turning that into a Long is left entirely to GetFieldlong.
                Return Me.GetFieldlong(Me(dtBIL_006.UtiCColumn), dtBIL_006.UtiCColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.UtiCColumn), value, dtBIL_006.UtiCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property UtiC(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.UtiCColumn), dtBIL_006.UtiCColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AltreVarC() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.AltreVarCColumn), dtBIL_006.AltreVarCColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.AltreVarCColumn), value, dtBIL_006.AltreVarCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltreVarC(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.AltreVarCColumn), dtBIL_006.AltreVarCColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotVarC is kept in bridator own column with bridator own setter. None of the properties here
        ''' compute it from C, AccaC, UtiC or AltreVarC.
        ''' </summary>
        Public Property TotVarC() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.TotVarCColumn), dtBIL_006.TotVarCColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.TotVarCColumn), value, dtBIL_006.TotVarCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotVarC(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.TotVarCColumn), dtBIL_006.TotVarCColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Text columns go through GetFieldString, which takes no bolNegative. That is why
        ''' CommentoC, IntroD and IntroVarD each have a single read-write property and no read-only
        ''' overload.
        ''' </summary>
        Public Property CommentoC() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_006.CommentoCColumn), dtBIL_006.CommentoCColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtBIL_006.CommentoCColumn), value, dtBIL_006.CommentoCColumn.ColumnName)
            End Set
        End Property

        Public Property IntroD() As String
            Get
                ' GetFieldString gets the raw field object and then the column name, the same
                ' argument order GetFieldlong uses but without the flag.
                Return Me.GetFieldString(Me(dtBIL_006.IntroDColumn), dtBIL_006.IntroDColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtBIL_006.IntroDColumn), value, dtBIL_006.IntroDColumn.ColumnName)
            End Set
        End Property

        Public Property IntroVarD() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_006.IntroVarDColumn), dtBIL_006.IntroVarDColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtBIL_006.IntroVarDColumn), value, dtBIL_006.IntroVarDColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' D1 opens a group of five Long columns: D1, VarD1, EntroD1, OltreD1 and Oltre5D1. Each
        ''' has its own column and setter, and none reads another, so keeping them consistent with
        ''' one another is left to the caller.
        ''' </summary>
        Public Property D1() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.D1Column), dtBIL_006.D1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.D1Column), value, dtBIL_006.D1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D1(ByVal bolNegative As Boolean) As Long
            Get
                ' For example, D1(True) and D1(False) read the same D1Column value. The only input
                ' that differs between the two calls is the flag given to GetFieldlong.
                Return Me.GetFieldlong(Me(dtBIL_006.D1Column), dtBIL_006.D1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarD1() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.VarD1Column), dtBIL_006.VarD1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.VarD1Column), value, dtBIL_006.VarD1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarD1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.VarD1Column), dtBIL_006.VarD1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EntroD1() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.EntroD1Column), dtBIL_006.EntroD1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.EntroD1Column), value, dtBIL_006.EntroD1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EntroD1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.EntroD1Column), dtBIL_006.EntroD1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property OltreD1() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.OltreD1Column), dtBIL_006.OltreD1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.OltreD1Column), value, dtBIL_006.OltreD1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property OltreD1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.OltreD1Column), dtBIL_006.OltreD1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Oltre5D1 is a separate stored column and is not derived from OltreD1. Setting one leaves
        ''' the other as it was.
        ''' </summary>
        Public Property Oltre5D1() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.Oltre5D1Column), dtBIL_006.Oltre5D1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.Oltre5D1Column), value, dtBIL_006.Oltre5D1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Oltre5D1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.Oltre5D1Column), dtBIL_006.Oltre5D1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The D2 group repeats the D1 layout column for column, with each property reading a D2
        ''' column of dtBIL_006. When adding or copying an accessor, the column object and the
        ''' ColumnName argument must name the same column. Otherwise one column's value would reach
        ''' GetFieldlong or SetField under another column's name.
        ''' </summary>
        Public Property D2() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.D2Column), dtBIL_006.D2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.D2Column), value, dtBIL_006.D2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.D2Column), dtBIL_006.D2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarD2() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.VarD2Column), dtBIL_006.VarD2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.VarD2Column), value, dtBIL_006.VarD2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarD2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.VarD2Column), dtBIL_006.VarD2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EntroD2 reads and writes EntroD2Column only, so it shares no storage with EntroD1 even
        ''' though both groups use the same accessor pattern.
        ''' </summary>
        Public Property EntroD2() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.EntroD2Column), dtBIL_006.EntroD2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.EntroD2Column), value, dtBIL_006.EntroD2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EntroD2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.EntroD2Column), dtBIL_006.EntroD2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property OltreD2() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.OltreD2Column), dtBIL_006.OltreD2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.OltreD2Column), value, dtBIL_006.OltreD2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property OltreD2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.OltreD2Column), dtBIL_006.OltreD2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The parameterless Oltre5D2 getter passes False, just like every other read-write Long
        ''' property in the row.
        ''' </summary>
        Public Property Oltre5D2() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.Oltre5D2Column), dtBIL_006.Oltre5D2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.Oltre5D2Column), value, dtBIL_006.Oltre5D2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The last flagged overload matches the rest. It is read-only, forwards bolNegative
        ''' unchanged, and reads Oltre5D2Column both by column object and by name.
        ''' </summary>
        Public ReadOnly Property Oltre5D2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.Oltre5D2Column), dtBIL_006.Oltre5D2Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
