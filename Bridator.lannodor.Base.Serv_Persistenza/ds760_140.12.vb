' Exposes the columns of table 760_140 as typed properties on its row class. Each property reads
' through GetFieldlong or GetFieldShort and writes through SetField, helpers reached through Me.
' The column is always located through the matching Column member of dt760_140, and both the row's
' current value for that column and the column's ColumnName are handed to the helper. Every Long
' column except PN1_E_daRF_Ires has two forms: a read/write property that passes False as the
' third argument, and a read-only overload that forwards the caller's bolNegative instead.
' PN3Flag_Ires is the one Short column: it has no overload, and its setter writes only 0 or 1. No
' property keeps state of its own, and the setters can be called in any order.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_140
    Inherits DataSetBase

    Partial Public Class _760_140Row
        Inherits DataRowBase

        '*** Proprieta' associate al campo: PN2_S_daRF63_Ires
        '---------------------------- proprieta' di accesso standard --------------------------------
        Public Property PN2_S_daRF63_Ires() As Long
            Get
                ' The third argument is fixed at False, so this getter makes exactly the same call
                ' as PN2_S_daRF63_Ires(False) and returns the same value.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN2_S_daRF63_IresColumn), Me.dt760_140.PN2_S_daRF63_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Any Long is accepted here. Only the PN3Flag_Ires setter checks bridator value before
                ' writing. SetField receives the current value of the column as well as the new
                ' one.
                Me.SetField(Me.Item(Me.dt760_140.PN2_S_daRF63_IresColumn), Value, Me.dt760_140.PN2_S_daRF63_IresColumn.ColumnName)
            End Set
        End Property
        '---------------------------- proprieta' parametriche (in caso di chiave multipla) ----------
        Public ReadOnly Property PN2_S_daRF63_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the same call as the standard getter except that bolNegative is
                ' forwarded as GetFieldlong's third argument. With False the two reads are
                ' identical; what True changes is decided entirely inside GetFieldlong.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN2_S_daRF63_IresColumn), Me.dt760_140.PN2_S_daRF63_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*** Proprieta' associate al campo: PN2_Ires
        '---------------------------- proprieta' di accesso standard --------------------------------
        Public Property PN2_Ires() As Long
            Get
                ' No column name is written as a literal anywhere in these properties. Both the
                ' column object and its name come from dt760_140, so the accessors follow the
                ' table definition.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN2_IresColumn), Me.dt760_140.PN2_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The value goes to SetField in one call and no copy is kept on the row object, so
                ' the next read sees only what the row actually holds.
                Me.SetField(Me.Item(Me.dt760_140.PN2_IresColumn), Value, Me.dt760_140.PN2_IresColumn.ColumnName)
            End Set
        End Property
        '---------------------------- proprieta' parametriche (in caso di chiave multipla) ----------
        Public ReadOnly Property PN2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload is read-only and has no parametric setter, so writes always go
                ' through the standard PN2_Ires property.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN2_IresColumn), Me.dt760_140.PN2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*** Proprieta' associate al campo: PN3daRF_Ires
        '---------------------------- proprieta' di accesso standard --------------------------------
        Public Property PN3daRF_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN3daRF_IresColumn), Me.dt760_140.PN3daRF_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' A change in how SetField treats the current or new value affects every Long
                ' column here at once, because all the setters share this single call shape.
                Me.SetField(Me.Item(Me.dt760_140.PN3daRF_IresColumn), Value, Me.dt760_140.PN3daRF_IresColumn.ColumnName)
            End Set
        End Property
        '---------------------------- proprieta' parametriche (in caso di chiave multipla) ----------
        Public ReadOnly Property PN3daRF_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' Each call goes through Me.Item again, so the result reflects the row as it
                ' stands at that moment; nothing is cached between the standard and the parametric
                ' read.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN3daRF_IresColumn), Me.dt760_140.PN3daRF_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*** Proprieta' associate al campo: PN3daRS_Ires
        '---------------------------- proprieta' di accesso standard --------------------------------
        Public Property PN3daRS_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN3daRS_IresColumn), Me.dt760_140.PN3daRS_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter has no matching parametric form, and bolNegative plays no part in
                ' writing.
                Me.SetField(Me.Item(Me.dt760_140.PN3daRS_IresColumn), Value, Me.dt760_140.PN3daRS_IresColumn.ColumnName)
            End Set
        End Property
        '---------------------------- proprieta' parametriche (in caso di chiave multipla) ----------
        Public ReadOnly Property PN3daRS_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN3daRS_IresColumn), Me.dt760_140.PN3daRS_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*** Proprieta' associate al campo: PN3Flag_Ires
        '---------------------------- proprieta' di accesso standard --------------------------------
        Public Property PN3Flag_Ires() As Short
            Get
                ' GetFieldShort takes only the value and the column name, with no bolNegative
                ' argument. This column therefore has no parametric overload and lacks the
                ' alternative read that the Long columns offer.
                Return Me.GetFieldShort(Me.Item(Me.dt760_140.PN3Flag_IresColumn), Me.dt760_140.PN3Flag_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Value.ToString is searched for as a substring of "0|1". For 0 the text is "0"
                ' and for 1 it is "1", and both are found. For 2 the text is "2", for -1 it is
                ' "-1" and for 10 it is "10", and none of these is found. A Short's text never
                ' contains '|', so only 0 and 1 pass.
                If Not "0|1".Contains(Value.ToString) Then
                    ' A rejected value is reported only through a modal message box that names the
                    ' value, the column and the table. No exception is raised, so the assignment
                    ' statement returns normally whether or not the value was written.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna PN3Flag_Ires della tabella 760_140", Value.ToString))
                    ' Leaving the setter here skips SetField, so after a rejection the column
                    ' still holds its previous value.
                    Exit Property
                End If
                ' This line is reached only for 0 or 1, and the Short is handed to SetField
                ' unchanged.
                Me.SetField(Me.Item(Me.dt760_140.PN3Flag_IresColumn), Value, Me.dt760_140.PN3Flag_IresColumn.ColumnName)
            End Set
        End Property
        '*** Proprieta' associate al campo: PN3_Ires
        '---------------------------- proprieta' di accesso standard --------------------------------
        Public Property PN3_Ires() As Long
            Get
                ' This has the same getter and overload shape as the other Long columns. A new
                ' Long column needs a standard property and, if the flag-forwarding read is
                ' wanted, a read-only overload that differs only in its third argument.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN3_IresColumn), Me.dt760_140.PN3_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_140.PN3_IresColumn), Value, Me.dt760_140.PN3_IresColumn.ColumnName)
            End Set
        End Property
        '---------------------------- proprieta' parametriche (in caso di chiave multipla) ----------
        Public ReadOnly Property PN3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing bolNegative as False makes this identical to reading PN3_Ires.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN3_IresColumn), Me.dt760_140.PN3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*** Proprieta' associate al campo: PN3PerdLim_Ires
        '---------------------------- proprieta' di accesso standard --------------------------------
        Public Property PN3PerdLim_Ires() As Long
            Get
                ' PN3PerdLim_Ires, PN3PerdPiena_Ires and PN3_Ires are separate columns that are
                ' read and written independently. Assigning one never changes the others, and no
                ' property here keeps them in step.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN3PerdLim_IresColumn), Me.dt760_140.PN3PerdLim_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_140.PN3PerdLim_IresColumn), Value, Me.dt760_140.PN3PerdLim_IresColumn.ColumnName)
            End Set
        End Property
        '---------------------------- proprieta' parametriche (in caso di chiave multipla) ----------
        Public ReadOnly Property PN3PerdLim_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN3PerdLim_IresColumn), Me.dt760_140.PN3PerdLim_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*** Proprieta' associate al campo: PN3PerdPiena_Ires
        '---------------------------- proprieta' di accesso standard --------------------------------
        Public Property PN3PerdPiena_Ires() As Long
            Get
                ' This follows the same pattern as PN3PerdLim_Ires: the column is found through
                ' dt760_140, and the fixed False third argument selects the plain read.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN3PerdPiena_IresColumn), Me.dt760_140.PN3PerdPiena_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_140.PN3PerdPiena_IresColumn), Value, Me.dt760_140.PN3PerdPiena_IresColumn.ColumnName)
            End Set
        End Property
        '---------------------------- proprieta' parametriche (in caso di chiave multipla) ----------
        Public ReadOnly Property PN3PerdPiena_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN3PerdPiena_IresColumn), Me.dt760_140.PN3PerdPiena_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*** Proprieta' associate al campo: PN4StartUp_Ires
        '---------------------------- proprieta' di accesso standard --------------------------------
        Public Property PN4StartUp_Ires() As Long
            Get
                ' PN4StartUp_Ires, PN4ACE_Ires, PN4TerzoSettore_Ires, PN4DiCui_Ires and PN4_Ires
                ' are stored independently. No setter here derives PN4_Ires from the others, so
                ' assigning one leaves the rest as they were.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN4StartUp_IresColumn), Me.dt760_140.PN4StartUp_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_140.PN4StartUp_IresColumn), Value, Me.dt760_140.PN4StartUp_IresColumn.ColumnName)
            End Set
        End Property
        '---------------------------- proprieta' parametriche (in caso di chiave multipla) ----------
        Public ReadOnly Property PN4StartUp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' The overload shares its column lookup with the standard getter, so both forms
                ' always read the same stored field and differ only in the flag they pass.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN4StartUp_IresColumn), Me.dt760_140.PN4StartUp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*** Proprieta' associate al campo: PN4ACE_Ires
        '---------------------------- proprieta' di accesso standard --------------------------------
        Public Property PN4ACE_Ires() As Long
            Get
                ' dt760_140 is dereferenced twice on every access, once for the column and once
                ' for its name. Each property therefore depends on dt760_140 being set whenever
                ' the row is read or written.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN4ACE_IresColumn), Me.dt760_140.PN4ACE_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_140.PN4ACE_IresColumn), Value, Me.dt760_140.PN4ACE_IresColumn.ColumnName)
            End Set
        End Property
        '---------------------------- proprieta' parametriche (in caso di chiave multipla) ----------
        Public ReadOnly Property PN4ACE_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' This is read-only like every bolNegative overload in this class; writing with a
                ' flag is not possible.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN4ACE_IresColumn), Me.dt760_140.PN4ACE_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*** Proprieta' associate al campo: PN4TerzoSettore_Ires
        '---------------------------- proprieta' di accesso standard --------------------------------
        Public Property PN4TerzoSettore_Ires() As Long
            Get
                ' The getter converts nothing itself; the Long result comes entirely from
                ' GetFieldlong.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN4TerzoSettore_IresColumn), Me.dt760_140.PN4TerzoSettore_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' There is no range or sign check in this class for Long setters, so negative and
                ' zero values go to SetField as given.
                Me.SetField(Me.Item(Me.dt760_140.PN4TerzoSettore_IresColumn), Value, Me.dt760_140.PN4TerzoSettore_IresColumn.ColumnName)
            End Set
        End Property
        '---------------------------- proprieta' parametriche (in caso di chiave multipla) ----------
        Public ReadOnly Property PN4TerzoSettore_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN4TerzoSettore_IresColumn), Me.dt760_140.PN4TerzoSettore_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*** Proprieta' associate al campo: PN4DiCui_Ires
        '---------------------------- proprieta' di accesso standard --------------------------------
        Public Property PN4DiCui_Ires() As Long
            Get
                ' The value is read independently of PN4_Ires; nothing here checks it against the
                ' total-style column that follows.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN4DiCui_IresColumn), Me.dt760_140.PN4DiCui_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_140.PN4DiCui_IresColumn), Value, Me.dt760_140.PN4DiCui_IresColumn.ColumnName)
            End Set
        End Property
        '---------------------------- proprieta' parametriche (in caso di chiave multipla) ----------
        Public ReadOnly Property PN4DiCui_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' This makes the same GetFieldlong call as the standard getter, apart from the
                ' forwarded flag.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN4DiCui_IresColumn), Me.dt760_140.PN4DiCui_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*** Proprieta' associate al campo: PN4_Ires
        '---------------------------- proprieta' di accesso standard --------------------------------
        Public Property PN4_Ires() As Long
            Get
                ' With the hard-coded False, PN4_Ires and PN4_Ires(False) can be used
                ' interchangeably.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN4_IresColumn), Me.dt760_140.PN4_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_140.PN4_IresColumn), Value, Me.dt760_140.PN4_IresColumn.ColumnName)
            End Set
        End Property
        '---------------------------- proprieta' parametriche (in caso di chiave multipla) ----------
        Public ReadOnly Property PN4_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' Callers that want the flag-dependent read of this column must use this overload,
                ' because the standard property never passes True.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN4_IresColumn), Me.dt760_140.PN4_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*** Proprieta' associate al campo: PN1_E_daRA_Ires
        '---------------------------- proprieta' di accesso standard --------------------------------
        Public Property PN1_E_daRA_Ires() As Long
            Get
                ' PN1_E_daRA_Ires through PN1_E_daRF_Ires are six columns with the same accessors;
                ' only the last of them lacks the read-only bolNegative overload.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN1_E_daRA_IresColumn), Me.dt760_140.PN1_E_daRA_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_140.PN1_E_daRA_IresColumn), Value, Me.dt760_140.PN1_E_daRA_IresColumn.ColumnName)
            End Set
        End Property
        '---------------------------- proprieta' parametriche (in caso di chiave multipla) ----------
        Public ReadOnly Property PN1_E_daRA_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' This is identical in shape to the other PN1_E overloads: same column, same name,
                ' and the caller's flag as the third argument.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN1_E_daRA_IresColumn), Me.dt760_140.PN1_E_daRA_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*** Proprieta' associate al campo: PN1_E_daRB_Ires
        '---------------------------- proprieta' di accesso standard --------------------------------
        Public Property PN1_E_daRB_Ires() As Long
            Get
                ' This reads only its own column and does not depend on the values of
                ' PN1_E_daRA_Ires or the other PN1_E columns.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN1_E_daRB_IresColumn), Me.dt760_140.PN1_E_daRB_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_140.PN1_E_daRB_IresColumn), Value, Me.dt760_140.PN1_E_daRB_IresColumn.ColumnName)
            End Set
        End Property
        '---------------------------- proprieta' parametriche (in caso di chiave multipla) ----------
        Public ReadOnly Property PN1_E_daRB_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN1_E_daRB_IresColumn), Me.dt760_140.PN1_E_daRB_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*** Proprieta' associate al campo: PN1_E_daRC_Ires
        '---------------------------- proprieta' di accesso standard --------------------------------
        Public Property PN1_E_daRC_Ires() As Long
            Get
                ' The getter pattern is unchanged: the current value of PN1_E_daRC_IresColumn is
                ' read through Me.Item, and the column's name is passed with it.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN1_E_daRC_IresColumn), Me.dt760_140.PN1_E_daRC_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_140.PN1_E_daRC_IresColumn), Value, Me.dt760_140.PN1_E_daRC_IresColumn.ColumnName)
            End Set
        End Property
        '---------------------------- proprieta' parametriche (in caso di chiave multipla) ----------
        Public ReadOnly Property PN1_E_daRC_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN1_E_daRC_IresColumn), Me.dt760_140.PN1_E_daRC_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*** Proprieta' associate al campo: PN1_E_daRD_Ires
        '---------------------------- proprieta' di accesso standard --------------------------------
        Public Property PN1_E_daRD_Ires() As Long
            Get
                ' Here too the value and the name are taken from the same column object, so they
                ' cannot refer to different columns.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN1_E_daRD_IresColumn), Me.dt760_140.PN1_E_daRD_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_140.PN1_E_daRD_IresColumn), Value, Me.dt760_140.PN1_E_daRD_IresColumn.ColumnName)
            End Set
        End Property
        '---------------------------- proprieta' parametriche (in caso di chiave multipla) ----------
        Public ReadOnly Property PN1_E_daRD_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN1_E_daRD_IresColumn), Me.dt760_140.PN1_E_daRD_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*** Proprieta' associate al campo: PN1_E_daRE_Ires
        '---------------------------- proprieta' di accesso standard --------------------------------
        Public Property PN1_E_daRE_Ires() As Long
            Get
                ' PN1_E_daRE_Ires is the last PN1_E column that has both the standard and the
                ' parametric form.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN1_E_daRE_IresColumn), Me.dt760_140.PN1_E_daRE_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_140.PN1_E_daRE_IresColumn), Value, Me.dt760_140.PN1_E_daRE_IresColumn.ColumnName)
            End Set
        End Property
        '---------------------------- proprieta' parametriche (in caso di chiave multipla) ----------
        Public ReadOnly Property PN1_E_daRE_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN1_E_daRE_IresColumn), Me.dt760_140.PN1_E_daRE_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*** Proprieta' associate al campo: PN1_E_daRF_Ires
        '---------------------------- proprieta' di accesso standard --------------------------------
        Public Property PN1_E_daRF_Ires() As Long
            Get
                ' Only the standard form exists for this column. There is no
                ' PN1_E_daRF_Ires(bolNegative), so the only read available passes False.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN1_E_daRF_IresColumn), Me.dt760_140.PN1_E_daRF_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' As with every setter in this class except PN3Flag_Ires, the assignment goes
                ' straight to SetField, and any further checking would happen there.
                Me.SetField(Me.Item(Me.dt760_140.PN1_E_daRF_IresColumn), Value, Me.dt760_140.PN1_E_daRF_IresColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
