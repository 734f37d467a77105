Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase

    ''' <summary>
    '''Represents strongly named DataRow class.
    ''' </summary>
    Partial Public Class _IVA_016Row
        Inherits DataRowBase

        ''' <summary>
        ''' The caller's flag is handed to GetFieldLong unchanged, so the same stored amount can
        ''' come back differently depending on how negatives are to be treated.
        ''' </summary>
        Public ReadOnly Property E23Ins(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) is the DataRow indexer, so GetFieldLong receives the cell value
                ' itself. A null cell arrives as DBNull.Value rather than raising
                ' StrongTypingException as generated typed rows do, and on a deleted row the
                ' indexer raises DeletedRowInaccessibleException before GetFieldLong runs.
                Return Me.GetFieldLong(Me(Me.dtIVA_016.E23InsColumn), dtIVA_016.E23InsColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The parameterless getter always passes False, so E23Rip and E23Rip(False) return the
        ''' same amount. The same pairing holds for every field in this class that has both forms.
        ''' </summary>
        Public Property E23Rip() As Long
            Get
                ' The column appears twice in each call: through the indexer for the cell value
                ' and through ColumnName for its name. Both must name the same column, or
                ' GetFieldLong receives one column's value under another column's name. When
                ' copying a block to add a field, change both references together.
                Return Me.GetFieldLong(Me(Me.dtIVA_016.E23RipColumn), dtIVA_016.E23RipColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField receives the cell's current value from the indexer, the new amount and
                ' the column name; the write itself is done by SetField, not by this setter.
                Me.SetField(Me(Me.dtIVA_016.E23RipColumn), value, dtIVA_016.E23RipColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic lets this read-only overload share bridator name with the read-write property
        ''' above because the parameter lists differ. Writes go only through the parameterless form,
        ''' and the flag affects reading only.
        ''' </summary>
        Public ReadOnly Property E23Rip(ByVal bolNegative As Boolean) As Long
            Get
                ' Because this overload is ReadOnly, an assignment such as E23Rip(True) = 5 does
                ' not compile. Callers that need to write must use E23Rip without arguments,
                ' whichever flag they read with.
                Return Me.GetFieldLong(Me(Me.dtIVA_016.E23RipColumn), dtIVA_016.E23RipColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E23Imp repeats the E23Rip layout over E23ImpColumn: a parameterless read-write form and
        ''' a flagged read-only overload.
        ''' </summary>
        Public Property E23Imp() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_016.E23ImpColumn), dtIVA_016.E23ImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The indexer reads the current cell before SetField runs. On a deleted row that
                ' read raises DeletedRowInaccessibleException, so the setter fails before SetField
                ' ever sees the new amount.
                Me.SetField(Me(Me.dtIVA_016.E23ImpColumn), value, dtIVA_016.E23ImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E23Imp(ByVal bolNegative As Boolean) As Long
            Get
                ' For one unchanged cell, E23Imp and E23Imp(True) pass identical value and
                ' column-name arguments. Any difference between their results comes only from how
                ' GetFieldLong handles the flag.
                Return Me.GetFieldLong(Me(Me.dtIVA_016.E23ImpColumn), dtIVA_016.E23ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each accessor touches only its own column. Nothing in this class derives E23Iva from
        ''' E23Imp or keeps the two in step, so callers that need them consistent must set both.
        ''' </summary>
        Public Property E23Iva() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_016.E23IvaColumn), dtIVA_016.E23IvaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter adds no range or sign check of its own. A negative Long is handed to
                ' SetField as it is, and any validation is left to SetField.
                Me.SetField(Me(Me.dtIVA_016.E23IvaColumn), value, dtIVA_016.E23IvaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E23Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_016.E23IvaColumn), dtIVA_016.E23IvaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E24TotImpT and E24TotIvaT are stored values read from their own columns. No getter here
        ''' totals the E23 fields, so they hold only what was last written to them.
        ''' </summary>
        Public Property E24TotImpT() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_016.E24TotImpTColumn), dtIVA_016.E24TotImpTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writing E24TotImpT does not refresh or recompute any other property. Each setter
                ' hands SetField exactly one column.
                Me.SetField(Me(Me.dtIVA_016.E24TotImpTColumn), value, dtIVA_016.E24TotImpTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E24TotImpT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_016.E24TotImpTColumn), dtIVA_016.E24TotImpTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E24TotIvaT follows the same paired layout over E24TotIvaTColumn.
        ''' </summary>
        Public Property E24TotIvaT() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_016.E24TotIvaTColumn), dtIVA_016.E24TotIvaTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtIVA_016.E24TotIvaTColumn), value, dtIVA_016.E24TotIvaTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E24TotIvaT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_016.E24TotIvaTColumn), dtIVA_016.E24TotIvaTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E25 and E25rip are backed by different columns, E25Column and E25ripColumn. Swapping
        ''' them in a copied block would silently exchange the two amounts.
        ''' </summary>
        Public Property E25() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_016.E25Column), dtIVA_016.E25Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtIVA_016.E25Column), value, dtIVA_016.E25Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E25(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_016.E25Column), dtIVA_016.E25Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Visual Basic identifiers are not case-sensitive, so calling code that writes E25Rip
        ''' binds to this property despite the lowercase spelling. Adding a member spelled E25Rip to
        ''' this class would clash with it.
        ''' </summary>
        Public Property E25rip() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_016.E25ripColumn), dtIVA_016.E25ripColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtIVA_016.E25ripColumn), value, dtIVA_016.E25ripColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E25rip(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_016.E25ripColumn), dtIVA_016.E25ripColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E26 uses the same paired layout over E26Column, with the flag again affecting reading
        ''' only.
        ''' </summary>
        Public Property E26() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_016.E26Column), dtIVA_016.E26Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtIVA_016.E26Column), value, dtIVA_016.E26Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E26(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_016.E26Column), dtIVA_016.E26Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This field is a Short read through GetFieldShort, which takes no sign flag, so there is
        ''' no overload that chooses how negatives are treated.
        ''' </summary>
        Public Property CalcE30() As Short
            Get
                ' Me.dtIVA_016 and dtIVA_016 in the same call name the same member, since the Me
                ' qualifier is optional. Both refer to CalcE30Column of one table.
                Return Me.GetFieldShort(Me(Me.dtIVA_016.CalcE30Column), dtIVA_016.CalcE30Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Unlike the other setters, this one passes a Short to SetField. Changing the
                ' property's type means changing the getter call, the setter parameter and the
                ' declared type together.
                Me.SetField(Me(Me.dtIVA_016.CalcE30Column), value, dtIVA_016.CalcE30Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The E30 properties that follow each map to a separate column. None of these accessors
        ''' computes E30 from E30OpAssimilate, E30Art8 or the others; each reads and writes only its
        ''' own cell.
        ''' </summary>
        Public Property E30() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_016.E30Column), dtIVA_016.E30Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtIVA_016.E30Column), value, dtIVA_016.E30Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E30(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_016.E30Column), dtIVA_016.E30Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E30OpAssimilate is read and written like the E23 fields, through GetFieldLong and
        ''' SetField keyed by E30OpAssimilateColumn.
        ''' </summary>
        Public Property E30OpAssimilate() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_016.E30OpAssimilateColumn), dtIVA_016.E30OpAssimilateColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtIVA_016.E30OpAssimilateColumn), value, dtIVA_016.E30OpAssimilateColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E30OpAssimilate(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_016.E30OpAssimilateColumn), dtIVA_016.E30OpAssimilateColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E30Art8 uses the paired layout over E30Art8Column. Reads default to the flag False, and
        ''' the overload lets a caller choose per call.
        ''' </summary>
        Public Property E30Art8() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_016.E30Art8Column), dtIVA_016.E30Art8Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtIVA_016.E30Art8Column), value, dtIVA_016.E30Art8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E30Art8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_016.E30Art8Column), dtIVA_016.E30Art8Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E30CessIntr follows the same pattern over E30CessIntrColumn.
        ''' </summary>
        Public Property E30CessIntr() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_016.E30CessIntrColumn), dtIVA_016.E30CessIntrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtIVA_016.E30CessIntrColumn), value, dtIVA_016.E30CessIntrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E30CessIntr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_016.E30CessIntrColumn), dtIVA_016.E30CessIntrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E30CessRSM follows the same pattern over E30CessRSMColumn. The name is used as declared.
        ''' </summary>
        Public Property E30CessRSM() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_016.E30CessRSMColumn), dtIVA_016.E30CessRSMColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtIVA_016.E30CessRSMColumn), value, dtIVA_016.E30CessRSMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E30CessRSM(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_016.E30CessRSMColumn), dtIVA_016.E30CessRSMColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E30BeniUsati follows the same pattern over E30BeniUsatiColumn.
        ''' </summary>
        Public Property E30BeniUsati() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_016.E30BeniUsatiColumn), dtIVA_016.E30BeniUsatiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtIVA_016.E30BeniUsatiColumn), value, dtIVA_016.E30BeniUsatiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E30BeniUsati(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_016.E30BeniUsatiColumn), dtIVA_016.E30BeniUsatiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E30Div follows the same pattern over E30DivColumn.
        ''' </summary>
        Public Property E30Div() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_016.E30DivColumn), dtIVA_016.E30DivColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtIVA_016.E30DivColumn), value, dtIVA_016.E30DivColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E30Div(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_016.E30DivColumn), dtIVA_016.E30DivColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E31 is the last field with both forms. Its parameterless getter and E31(False) produce
        ''' the same call to GetFieldLong.
        ''' </summary>
        Public Property E31() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_016.E31Column), dtIVA_016.E31Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtIVA_016.E31Column), value, dtIVA_016.E31Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E31(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag value is forwarded without change. Passing True here affects only the
                ' value returned, not the stored cell.
                Return Me.GetFieldLong(Me(Me.dtIVA_016.E31Column), dtIVA_016.E31Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Only the parameterless form is declared for this field, so it is always read with the
        ''' sign flag False.
        ''' </summary>
        Public Property E32Ins() As Long
            Get
                ' Because there is no flagged overload, code that needs a different sign treatment
                ' for this column cannot get it through this property.
                Return Me.GetFieldLong(Me(Me.dtIVA_016.E32InsColumn), dtIVA_016.E32InsColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The write follows the same path as every other Long setter here: current cell
                ' value, new amount and column name, all passed to SetField.
                Me.SetField(Me(Me.dtIVA_016.E32InsColumn), value, dtIVA_016.E32InsColumn.ColumnName)
            End Set
        End Property


    End Class

End Class
