Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IVA_088Row
        Inherits DataRowBase

        ''' <summary>
        ''' This and every property below follow one pattern: text in, text out, with no validation,
        ''' trimming or length check in this class.
        ''' </summary>
        Public Property [OraVarRicTrasfYes]() As String
            Get
                ' The raw value is read through the row indexer and handed to the base helper
                ' together with the column name. Turning DBNull or any other stored value into
                ' text is left entirely to GetFieldString. Reading a deleted row this way throws,
                ' because the indexer asks for the current version.
                Return Me.GetFieldString(Me(Me.dtIVA_088.OraVarRicTrasfYesColumn), _
                    Me.dtIVA_088.OraVarRicTrasfYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The row's present value is read before the assignment and passed in alongside
                ' the new value and the column name, so the base helper sees both. The column is
                ' written only through SetField, never directly here.
                Me.SetField(Me(Me.dtIVA_088.OraVarRicTrasfYesColumn), value, _
                    Me.dtIVA_088.OraVarRicTrasfYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each C_Old property depends on the matching Column property of _IVA_088DataTable, since
        ''' both accessors go through it. A new code needs that table member as well as the property
        ''' here.
        ''' </summary>
        Public Property [C_OldA]() As String
            Get
                ' Nothing is cached in the row object. Each read goes back to the table column, so
                ' it reflects any change made since the last read, whether through another
                ' property or through the raw indexer.
                Return Me.GetFieldString(Me(Me.dtIVA_088.C_OldAColumn), _
                    Me.dtIVA_088.C_OldAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The current value is fetched by the indexer before SetField is entered. On a
                ' deleted row the setter therefore throws at that read, and SetField is never
                ' reached.
                Me.SetField(Me(Me.dtIVA_088.C_OldAColumn), value, _
                    Me.dtIVA_088.C_OldAColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The brackets only escape the identifier. Callers and data binding see the plain name
        ''' C_OldB.
        ''' </summary>
        Public Property [C_OldB]() As String
            Get
                ' Each access looks up the column object twice, once for the value and once for
                ' its name. If dtIVA_088 is Nothing, the first lookup raises
                ' NullReferenceException before the helper is called.
                Return Me.GetFieldString(Me(Me.dtIVA_088.C_OldBColumn), _
                    Me.dtIVA_088.C_OldBColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Worked trace: with "10" stored and value "12", SetField receives "10", "12" and
                ' the column's name, in that order. Whether it keeps, compares or rejects the new
                ' text is decided entirely inside that helper.
                Me.SetField(Me(Me.dtIVA_088.C_OldBColumn), value, _
                    Me.dtIVA_088.C_OldBColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' C_OldA_S3A is bound to its own column, distinct from the one behind C_OldA. Writing
        ''' either property leaves the other unchanged.
        ''' </summary>
        Public Property [C_OldA_S3A]() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.C_OldA_S3AColumn), _
                    Me.dtIVA_088.C_OldA_S3AColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The name passed is read from ColumnName at call time, so a column renamed at run
                ' time would reach the helper under its new name. The value itself is still
                ' located by the column object, not by that name.
                Me.SetField(Me(Me.dtIVA_088.C_OldA_S3AColumn), value, _
                    Me.dtIVA_088.C_OldA_S3AColumn.ColumnName)
            End Set
        End Property

        Public Property [C_OldC]() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.C_OldCColumn), _
                    Me.dtIVA_088.C_OldCColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_088.C_OldCColumn), value, _
                    Me.dtIVA_088.C_OldCColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A property is tied to its column only through the dtIVA_088 member it names, never
        ''' through its own name. When copying one of these blocks, all four column references must
        ''' be changed together. Otherwise the property reads one column and writes another.
        ''' </summary>
        Public Property [C_OldD]() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.C_OldDColumn), _
                    Me.dtIVA_088.C_OldDColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_088.C_OldDColumn), value, _
                    Me.dtIVA_088.C_OldDColumn.ColumnName)
            End Set
        End Property

        Public Property [C_OldE]() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.C_OldEColumn), _
                    Me.dtIVA_088.C_OldEColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_088.C_OldEColumn), value, _
                    Me.dtIVA_088.C_OldEColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' C_OldF and its S1, S2 and S6 variants each write a single column of their own. Setting
        ''' C_OldF neither copies into nor clears the sub-columns.
        ''' </summary>
        Public Property [C_OldF]() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.C_OldFColumn), _
                    Me.dtIVA_088.C_OldFColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_088.C_OldFColumn), value, _
                    Me.dtIVA_088.C_OldFColumn.ColumnName)
            End Set
        End Property

        Public Property [C_OldF_S1]() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.C_OldF_S1Column), _
                    Me.dtIVA_088.C_OldF_S1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The getter and setter of this property both go through the same C_OldF_S1Column
                ' member. A value written here is exactly what the getter's helper is asked to
                ' convert on the next read.
                Me.SetField(Me(Me.dtIVA_088.C_OldF_S1Column), value, _
                    Me.dtIVA_088.C_OldF_S1Column.ColumnName)
            End Set
        End Property

        Public Property [C_OldF_S2]() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.C_OldF_S2Column), _
                    Me.dtIVA_088.C_OldF_S2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_088.C_OldF_S2Column), value, _
                    Me.dtIVA_088.C_OldF_S2Column.ColumnName)
            End Set
        End Property

        Public Property [C_OldF_S6]() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.C_OldF_S6Column), _
                    Me.dtIVA_088.C_OldF_S6Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' A Nothing value is not turned into DBNull here. It is handed on to SetField
                ' unchanged, together with the old value, and what gets stored is that helper's
                ' decision.
                Me.SetField(Me(Me.dtIVA_088.C_OldF_S6Column), value, _
                    Me.dtIVA_088.C_OldF_S6Column.ColumnName)
            End Set
        End Property

        Public Property [C_OldH]() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.C_OldHColumn), _
                    Me.dtIVA_088.C_OldHColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_088.C_OldHColumn), value, _
                    Me.dtIVA_088.C_OldHColumn.ColumnName)
            End Set
        End Property

        Public Property [C_OldJ]() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.C_OldJColumn), _
                    Me.dtIVA_088.C_OldJColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_088.C_OldJColumn), value, _
                    Me.dtIVA_088.C_OldJColumn.ColumnName)
            End Set
        End Property

        Public Property [C_OldK]() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.C_OldKColumn), _
                    Me.dtIVA_088.C_OldKColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Assignments go through SetField, so DataTable events and row state changes
                ' follow whatever that helper does with the row, not a direct indexer write from
                ' this class.
                Me.SetField(Me(Me.dtIVA_088.C_OldKColumn), value, _
                    Me.dtIVA_088.C_OldKColumn.ColumnName)
            End Set
        End Property

        Public Property [C_OldL]() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.C_OldLColumn), _
                    Me.dtIVA_088.C_OldLColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_088.C_OldLColumn), value, _
                    Me.dtIVA_088.C_OldLColumn.ColumnName)
            End Set
        End Property

        Public Property [C_OldO]() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.C_OldOColumn), _
                    Me.dtIVA_088.C_OldOColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_088.C_OldOColumn), value, _
                    Me.dtIVA_088.C_OldOColumn.ColumnName)
            End Set
        End Property

        Public Property [C_OldS]() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.C_OldSColumn), _
                    Me.dtIVA_088.C_OldSColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' C_OldS and C_OldT differ only in the column member they use. Their behaviour on
                ' empty, null or deleted rows is identical to every other property of this row.
                Me.SetField(Me(Me.dtIVA_088.C_OldSColumn), value, _
                    Me.dtIVA_088.C_OldSColumn.ColumnName)
            End Set
        End Property

        Public Property [C_OldV]() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.C_OldVColumn), _
                    Me.dtIVA_088.C_OldVColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_088.C_OldVColumn), value, _
                    Me.dtIVA_088.C_OldVColumn.ColumnName)
            End Set
        End Property

        Public Property [C_OldW]() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.C_OldWColumn), _
                    Me.dtIVA_088.C_OldWColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_088.C_OldWColumn), value, _
                    Me.dtIVA_088.C_OldWColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' C_OldComp is a column like the letter-coded ones. Nothing in the row computes it from
        ''' the other C_Old values, so the caller must keep any relation between them.
        ''' </summary>
        Public Property [C_OldComp]() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.C_OldCompColumn), _
                    Me.dtIVA_088.C_OldCompColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_088.C_OldCompColumn), value, _
                    Me.dtIVA_088.C_OldCompColumn.ColumnName)
            End Set
        End Property

        Public Property [C_OldT]() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.C_OldTColumn), _
                    Me.dtIVA_088.C_OldTColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_088.C_OldTColumn), value, _
                    Me.dtIVA_088.C_OldTColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The date is kept as a string. Nothing here parses it or checks bridator format, so any text,
        ''' including an empty one, reaches the base helper unchanged.
        ''' </summary>
        Public Property [DatVarRic26PR]() As String
            Get
                ' Because the value stays text, any comparison or sort done on this property
                ' orders by characters rather than by calendar date, unless the caller parses it
                ' first.
                Return Me.GetFieldString(Me(Me.dtIVA_088.DatVarRic26PRColumn), _
                    Me.dtIVA_088.DatVarRic26PRColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' An empty string is passed to the helper exactly as given, just like any other
                ' text. Whether it is kept, or treated like a missing value, depends on SetField.
                Me.SetField(Me(Me.dtIVA_088.DatVarRic26PRColumn), value, _
                    Me.dtIVA_088.DatVarRic26PRColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Date and time are separate columns written independently, so setting one never updates
        ''' the other.
        ''' </summary>
        Public Property [OraVarRic26PR]() As String
            Get
                ' To obtain a full timestamp, a caller must read this property and DatVarRic26PR
                ' separately and combine them itself. Nothing in the row joins them.
                Return Me.GetFieldString(Me(Me.dtIVA_088.OraVarRic26PRColumn), _
                    Me.dtIVA_088.OraVarRic26PRColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_088.OraVarRic26PRColumn), value, _
                    Me.dtIVA_088.OraVarRic26PRColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Yes, No and UnNec are three separate columns. Setting one does not clear the other two,
        ''' so keeping a single answer selected is up to the caller.
        ''' </summary>
        Public Property [ChkLst_Ric26PRYes]() As String
            Get
                ' Checklist values are plain text, so the mark that means checked is a convention
                ' held outside this class. The getter returns whatever GetFieldString produces for
                ' the stored value.
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_Ric26PRYesColumn), _
                    Me.dtIVA_088.ChkLst_Ric26PRYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Example: setting Yes while No already holds a mark leaves both columns marked,
                ' because this call reaches only ChkLst_Ric26PRYesColumn.
                Me.SetField(Me(Me.dtIVA_088.ChkLst_Ric26PRYesColumn), value, _
                    Me.dtIVA_088.ChkLst_Ric26PRYesColumn.ColumnName)
            End Set
        End Property

        Public Property [ChkLst_Ric26PRNo]() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_Ric26PRNoColumn), _
                    Me.dtIVA_088.ChkLst_Ric26PRNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' To switch the answer from Yes to No, a caller has to write No and then clear Yes
                ' (and UnNec) with separate assignments. Each assignment is a separate SetField
                ' call.
                Me.SetField(Me(Me.dtIVA_088.ChkLst_Ric26PRNoColumn), value, _
                    Me.dtIVA_088.ChkLst_Ric26PRNoColumn.ColumnName)
            End Set
        End Property

        Public Property [ChkLst_Ric26PRUnNec]() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_Ric26PRUnNecColumn), _
                    Me.dtIVA_088.ChkLst_Ric26PRUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' UnNec follows the same pattern as Yes and No. A caller reading all three may
                ' find zero, one or several marked, and must decide how to handle each case.
                Me.SetField(Me(Me.dtIVA_088.ChkLst_Ric26PRUnNecColumn), value, _
                    Me.dtIVA_088.ChkLst_Ric26PRUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChkLst_PerdYes uses its own column and is independent of the three Ric26PR checklist
        ''' columns. Writing it changes none of them.
        ''' </summary>
        Public Property [ChkLst_PerdYes]() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_PerdYesColumn), _
                    Me.dtIVA_088.ChkLst_PerdYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' As with every setter in this row, the old value is read first. On a deleted row
                ' this throws, and the new value is never written.
                Me.SetField(Me(Me.dtIVA_088.ChkLst_PerdYesColumn), value, _
                    Me.dtIVA_088.ChkLst_PerdYesColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
