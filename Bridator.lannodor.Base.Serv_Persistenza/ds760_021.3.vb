' Defines a strongly typed table and row for the 760_021 data inside the ds760_021 data set, built
' on the framework's DataTableBase and DataRowBase. The table hands out its DataColumn objects
' through read-only properties. It wraps the standard row collection with a typed indexer, count,
' add, remove, enumeration, clone and a four-part key lookup. Rows are made through
' New_760_021Row, which goes through DataTable.NewRow into NewRowFromBuilder, so each row the
' table builds is a _760_021Row whose constructor keeps a reference to its owning table. The row's
' properties then read and write each cell by pairing that table's column objects with the
' DataRowBase helpers GetFieldString, GetFieldShort and SetField, passing the column name along.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_021
    Inherits DataSetBase

    Partial Public Class _760_021DataTable
        Inherits DataTableBase

        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each ...Column property only hands back the DataColumn stored in its dc field, with no
        ''' lookup by name, so it returns Nothing if that field has not been assigned for this table
        ''' instance; callers use the returned object with the row indexer or in expressions and
        ''' constraints.
        ''' </summary>
        Public ReadOnly Property C2PatentBoxColumn() As DataColumn
            Get
                Return dcC2PatentBox
            End Get
        End Property

        Public ReadOnly Property C2Column() As DataColumn
            Get
                Return dcC2
            End Get
        End Property

        Public ReadOnly Property C3ManColumn() As DataColumn
            Get
                Return dcC3Man
            End Get
        End Property

        Public ReadOnly Property C3ReddImpColumn() As DataColumn
            Get
                Return dcC3ReddImp
            End Get
        End Property

        Public ReadOnly Property C3Column() As DataColumn
            Get
                Return dcC3
            End Get
        End Property

        Public ReadOnly Property C4Column() As DataColumn
            Get
                Return dcC4
            End Get
        End Property

        Public ReadOnly Property C5Column() As DataColumn
            Get
                Return dcC5
            End Get
        End Property

        ''' <summary>
        ''' The C6VarDim columns come in Cod/Val pairs that share a two-digit suffix. The suffixes
        ''' here are 01 to 04, 26 to 29, 34 to 38, 41 to 50 and 99, so the numbering has gaps and
        ''' code that walks the pairs cannot simply count upward from 01.
        ''' </summary>
        Public ReadOnly Property C6VarDimCod01Column() As DataColumn
            Get
                Return dcC6VarDimCod01
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal01Column() As DataColumn
            Get
                Return dcC6VarDimVal01
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod02Column() As DataColumn
            Get
                Return dcC6VarDimCod02
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal02Column() As DataColumn
            Get
                Return dcC6VarDimVal02
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod03Column() As DataColumn
            Get
                Return dcC6VarDimCod03
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal03Column() As DataColumn
            Get
                Return dcC6VarDimVal03
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod04Column() As DataColumn
            Get
                Return dcC6VarDimCod04
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal04Column() As DataColumn
            Get
                Return dcC6VarDimVal04
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod26Column() As DataColumn
            Get
                Return dcC6VarDimCod26
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal26Column() As DataColumn
            Get
                Return dcC6VarDimVal26
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod27Column() As DataColumn
            Get
                Return dcC6VarDimCod27
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal27Column() As DataColumn
            Get
                Return dcC6VarDimVal27
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod28Column() As DataColumn
            Get
                Return dcC6VarDimCod28
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal28Column() As DataColumn
            Get
                Return dcC6VarDimVal28
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod29Column() As DataColumn
            Get
                Return dcC6VarDimCod29
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal29Column() As DataColumn
            Get
                Return dcC6VarDimVal29
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod34Column() As DataColumn
            Get
                Return dcC6VarDimCod34
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal34Column() As DataColumn
            Get
                Return dcC6VarDimVal34
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod35Column() As DataColumn
            Get
                Return dcC6VarDimCod35
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal35Column() As DataColumn
            Get
                Return dcC6VarDimVal35
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod36Column() As DataColumn
            Get
                Return dcC6VarDimCod36
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal36Column() As DataColumn
            Get
                Return dcC6VarDimVal36
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod37Column() As DataColumn
            Get
                Return dcC6VarDimCod37
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal37Column() As DataColumn
            Get
                Return dcC6VarDimVal37
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod38Column() As DataColumn
            Get
                Return dcC6VarDimCod38
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal38Column() As DataColumn
            Get
                Return dcC6VarDimVal38
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod41Column() As DataColumn
            Get
                Return dcC6VarDimCod41
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal41Column() As DataColumn
            Get
                Return dcC6VarDimVal41
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod42Column() As DataColumn
            Get
                Return dcC6VarDimCod42
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal42Column() As DataColumn
            Get
                Return dcC6VarDimVal42
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod43Column() As DataColumn
            Get
                Return dcC6VarDimCod43
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal43Column() As DataColumn
            Get
                Return dcC6VarDimVal43
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod44Column() As DataColumn
            Get
                Return dcC6VarDimCod44
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal44Column() As DataColumn
            Get
                Return dcC6VarDimVal44
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod45Column() As DataColumn
            Get
                Return dcC6VarDimCod45
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal45Column() As DataColumn
            Get
                Return dcC6VarDimVal45
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod46Column() As DataColumn
            Get
                Return dcC6VarDimCod46
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal46Column() As DataColumn
            Get
                Return dcC6VarDimVal46
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod47Column() As DataColumn
            Get
                Return dcC6VarDimCod47
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal47Column() As DataColumn
            Get
                Return dcC6VarDimVal47
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod48Column() As DataColumn
            Get
                Return dcC6VarDimCod48
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal48Column() As DataColumn
            Get
                Return dcC6VarDimVal48
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod49Column() As DataColumn
            Get
                Return dcC6VarDimCod49
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal49Column() As DataColumn
            Get
                Return dcC6VarDimVal49
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod50Column() As DataColumn
            Get
                Return dcC6VarDimCod50
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal50Column() As DataColumn
            Get
                Return dcC6VarDimVal50
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod99Column() As DataColumn
            Get
                Return dcC6VarDimCod99
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal99Column() As DataColumn
            Get
                Return dcC6VarDimVal99
            End Get
        End Property

        ''' <summary>
        ''' C6Column is its own column, separate from the C6VarDim Cod/Val pairs above; nothing in
        ''' these properties ties its value to theirs.
        ''' </summary>
        Public ReadOnly Property C6Column() As DataColumn
            Get
                Return dcC6
            End Get
        End Property

        Public ReadOnly Property C7Column() As DataColumn
            Get
                Return dcC7
            End Get
        End Property

        Public ReadOnly Property PerdIllColumn() As DataColumn
            Get
                Return dcPerdIll
            End Get
        End Property

        Public ReadOnly Property C8TrustColumn() As DataColumn
            Get
                Return dcC8Trust
            End Get
        End Property

        Public ReadOnly Property C8Column() As DataColumn
            Get
                Return dcC8
            End Get
        End Property

        Public ReadOnly Property C9PerditeColumn() As DataColumn
            Get
                Return dcC9Perdite
            End Get
        End Property

        Public ReadOnly Property C9DiCuiColumn() As DataColumn
            Get
                Return dcC9DiCui
            End Get
        End Property

        Public ReadOnly Property C9PerdPienaColumn() As DataColumn
            Get
                Return dcC9PerdPiena
            End Get
        End Property

        Public ReadOnly Property C9Column() As DataColumn
            Get
                Return dcC9
            End Get
        End Property

        Public ReadOnly Property C10TrustColumn() As DataColumn
            Get
                Return dcC10Trust
            End Get
        End Property

        Public ReadOnly Property C10Column() As DataColumn
            Get
                Return dcC10
            End Get
        End Property

        Public ReadOnly Property RitAccRNColumn() As DataColumn
            Get
                Return dcRitAccRN
            End Get
        End Property

        Public ReadOnly Property RitAccRNTrustColumn() As DataColumn
            Get
                Return dcRitAccRNTrust
            End Get
        End Property

        ''' <summary>
        ''' S21, S22 and S23 each have six columns numbered c1 to c6, while S17 and S18 pair a
        ''' single c1 column with a plain one; Totc6 is a separate column after them, and the S
        ''' numbering then jumps from S26 to S44.
        ''' </summary>
        Public ReadOnly Property S17c1Column() As DataColumn
            Get
                Return dcS17c1
            End Get
        End Property

        Public ReadOnly Property S17Column() As DataColumn
            Get
                Return dcS17
            End Get
        End Property

        Public ReadOnly Property S18c1Column() As DataColumn
            Get
                Return dcS18c1
            End Get
        End Property

        Public ReadOnly Property S18Column() As DataColumn
            Get
                Return dcS18
            End Get
        End Property

        Public ReadOnly Property S19Column() As DataColumn
            Get
                Return dcS19
            End Get
        End Property

        Public ReadOnly Property S20Column() As DataColumn
            Get
                Return dcS20
            End Get
        End Property

        Public ReadOnly Property S21c1Column() As DataColumn
            Get
                Return dcS21c1
            End Get
        End Property

        Public ReadOnly Property S21c2Column() As DataColumn
            Get
                Return dcS21c2
            End Get
        End Property

        Public ReadOnly Property S21c3Column() As DataColumn
            Get
                Return dcS21c3
            End Get
        End Property

        Public ReadOnly Property S21c4Column() As DataColumn
            Get
                Return dcS21c4
            End Get
        End Property

        Public ReadOnly Property S21c5Column() As DataColumn
            Get
                Return dcS21c5
            End Get
        End Property

        Public ReadOnly Property S21c6Column() As DataColumn
            Get
                Return dcS21c6
            End Get
        End Property

        Public ReadOnly Property S22c1Column() As DataColumn
            Get
                Return dcS22c1
            End Get
        End Property

        Public ReadOnly Property S22c2Column() As DataColumn
            Get
                Return dcS22c2
            End Get
        End Property

        Public ReadOnly Property S22c3Column() As DataColumn
            Get
                Return dcS22c3
            End Get
        End Property

        Public ReadOnly Property S22c4Column() As DataColumn
            Get
                Return dcS22c4
            End Get
        End Property

        Public ReadOnly Property S22c5Column() As DataColumn
            Get
                Return dcS22c5
            End Get
        End Property

        Public ReadOnly Property S22c6Column() As DataColumn
            Get
                Return dcS22c6
            End Get
        End Property

        Public ReadOnly Property S23c1Column() As DataColumn
            Get
                Return dcS23c1
            End Get
        End Property

        Public ReadOnly Property S23c2Column() As DataColumn
            Get
                Return dcS23c2
            End Get
        End Property

        Public ReadOnly Property S23c3Column() As DataColumn
            Get
                Return dcS23c3
            End Get
        End Property

        Public ReadOnly Property S23c4Column() As DataColumn
            Get
                Return dcS23c4
            End Get
        End Property

        Public ReadOnly Property S23c5Column() As DataColumn
            Get
                Return dcS23c5
            End Get
        End Property

        Public ReadOnly Property S23c6Column() As DataColumn
            Get
                Return dcS23c6
            End Get
        End Property

        Public ReadOnly Property Totc6Column() As DataColumn
            Get
                Return dcTotc6
            End Get
        End Property

        Public ReadOnly Property S24Column() As DataColumn
            Get
                Return dcS24
            End Get
        End Property

        Public ReadOnly Property S25Column() As DataColumn
            Get
                Return dcS25
            End Get
        End Property

        Public ReadOnly Property S26Column() As DataColumn
            Get
                Return dcS26
            End Get
        End Property

        Public ReadOnly Property S44Column() As DataColumn
            Get
                Return dcS44
            End Get
        End Property

        Public ReadOnly Property S45Column() As DataColumn
            Get
                Return dcS45
            End Get
        End Property

        Public ReadOnly Property S46Column() As DataColumn
            Get
                Return dcS46
            End Get
        End Property

        Public ReadOnly Property S47Column() As DataColumn
            Get
                Return dcS47
            End Get
        End Property

        ''' <summary>
        ''' From here to C10_IresColumn the properties mostly mirror the earlier C8, C8Trust,
        ''' C9Perdite, C9DiCui, C9PerdPiena, C9, C10Trust and C10 names with an _Ires suffix. Each
        ''' returns its own distinct column, so a change made through one set does not carry over to
        ''' the other.
        ''' </summary>
        Public ReadOnly Property C7Commi_IresColumn() As DataColumn
            Get
                Return dcC7Commi_Ires
            End Get
        End Property

        Public ReadOnly Property C8_Orig_IresColumn() As DataColumn
            Get
                Return dcC8_Orig_Ires
            End Get
        End Property

        Public ReadOnly Property C8Trust_IresColumn() As DataColumn
            Get
                Return dcC8Trust_Ires
            End Get
        End Property

        Public ReadOnly Property C8_IresColumn() As DataColumn
            Get
                Return dcC8_Ires
            End Get
        End Property

        Public ReadOnly Property C9Perdite_IresColumn() As DataColumn
            Get
                Return dcC9Perdite_Ires
            End Get
        End Property

        Public ReadOnly Property C9DiCui_IresColumn() As DataColumn
            Get
                Return dcC9DiCui_Ires
            End Get
        End Property

        Public ReadOnly Property C9PerdPiena_IresColumn() As DataColumn
            Get
                Return dcC9PerdPiena_Ires
            End Get
        End Property

        Public ReadOnly Property C9_IresColumn() As DataColumn
            Get
                Return dcC9_Ires
            End Get
        End Property

        Public ReadOnly Property C10Trust_IresColumn() As DataColumn
            Get
                Return dcC10Trust_Ires
            End Get
        End Property

        Public ReadOnly Property C10_IresColumn() As DataColumn
            Get
                Return dcC10_Ires
            End Get
        End Property

        Public ReadOnly Property ForzaDatiColumn() As DataColumn
            Get
                Return dcForzaDati
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is the only column exposed in this block whose value is also one of the four
        ''' values FindByKey searches by.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Count is Rows.Count, so it is 0 on an empty table. It still includes rows that were
        ''' deleted with Delete but not yet committed by AcceptChanges, because those stay in Rows
        ''' with RowState Deleted until then. Rows taken out with Remove_760_021Row are no longer
        ''' counted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The indexer reads the position from Rows and casts it. An index below 0, or at or past
        ''' Count, makes the row collection throw IndexOutOfRangeException: with three rows, Item(2)
        ''' returns the last one and Item(3) throws. The cast holds because rows of this table are
        ''' built by its NewRowFromBuilder. A returned row may be in Deleted state, and then its
        ''' properties throw when read.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_021Row
            Get
                Return CType(Me.Rows(index), _760_021Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone copies the structure (columns, constraints) but no rows, and it creates
            ' the copy with this table's runtime type, which is why the cast to _760_021DataTable
            ' succeeds. InitVars then runs on the copy before it is returned, so whatever it sets
            ' up for an instance is in place on the clone and not only on the source table.
            Dim dt760_021 As _760_021DataTable = CType(MyBase.Clone, _760_021DataTable)
            dt760_021.InitVars()

            Return dt760_021
        End Function

        Public Function New_760_021Row() As _760_021Row
            ' NewRow runs NewRowFromBuilder, so the returned row is already a _760_021Row carrying
            ' the table's columns and default values. It is detached, however: it is not in Rows,
            ' is not counted and cannot be found by FindByKey until it is passed to
            ' Add_760_021Row.
            Return CType(Me.NewRow, _760_021Row)
        End Function

        Public Sub Remove_760_021Row(ByVal row As _760_021Row)
            ' Rows.Remove takes the row out of the collection at once, as Delete followed by
            ' AcceptChanges would, so no pending deletion is left behind for change tracking; it
            ' fails if the row is not part of this table's collection.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_021Row(ByVal row As _760_021Row)
            ' Rows.Add attaches a detached row, normally one from New_760_021Row, and gives it
            ' RowState Added. It throws if the row is Nothing, already belongs to a table, or
            ' breaks a constraint of the table such as a duplicate primary key.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator

            ' Hands out the row collection's own enumerator, which is what lets For Each run over
            ' the table directly. Items come out typed as Object, each one a _760_021Row, in
            ' collection order, and rows still marked Deleted are included.
            Return Me.Rows.GetEnumerator()

        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow

            ' DataTable calls this whenever it builds a row, both for NewRow and while loading
            ' data, so every row of this table is a _760_021Row. Because the row constructor is
            ' Friend, this override is the route by which such rows get created.
            Return New _760_021Row(builder)

        End Function

        Protected Overrides Function GetRowType() As System.Type

            ' DataTable uses the returned type when it allocates row arrays, such as the results
            ' of Select, so those arrays can be cast to arrays of _760_021Row; it has to match the
            ' type NewRowFromBuilder creates.
            Return GetType(_760_021Row)

        End Function

        ''' <summary>
        ''' Rows.Find needs a primary key on the table and expects bridator values in the key column
        ''' order, here ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc. If the key has a
        ''' different number of columns it throws ArgumentException, and with no primary key it
        ''' throws MissingPrimaryKeyException. When no row matches it returns Nothing, which the
        ''' cast passes through.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_021Row

            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_021Row)

        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_021Row
        Inherits DataRowBase

        ' Utilizzare questa variabile per assegnare valori all'oggetto di riga tipizzata

        Friend Sub New(ByVal rb As DataRowBuilder)

            ' The base constructor must run first, because only after it does Me.Table refer to
            ' the table whose NewRowFromBuilder created this row.
            MyBase.New(rb)

            ' The owning table is cast once and kept in dt760_021, so every property can reach its
            ' typed column objects without casting again; the cast throws InvalidCastException if
            ' the builder came from a table of some other type.
            dt760_021 = CType(Me.Table, _760_021DataTable)

        End Sub

        Public Property FLAG() As String
            Get
                ' Me(column) reads the current version of the cell, which throws for a row in
                ' Deleted state. That value and the column name go to GetFieldString on
                ' DataRowBase, which produces the String handed back. Every String property of
                ' this row follows this same read and write pattern, each with its own column.
                Return GetFieldString(Me(dt760_021.FLAGColumn), dt760_021.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Me(column) is passed as SetField's first argument next to the new value and the
                ' column name. Whether the cell is written back depends on how SetField declares
                ' that parameter: if it is ByRef, Visual Basic copies the result back through the
                ' row indexer after the call. On a detached row the change stays on the row until
                ' it is added.
                SetField(Me(dt760_021.FLAGColumn), value, dt760_021.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_021.DatVarColumn), dt760_021.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_021.DatVarColumn), value, dt760_021.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_021.OraVarColumn), dt760_021.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_021.OraVarColumn), value, dt760_021.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_021.FlagEditColumn), dt760_021.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_021.FlagEditColumn), value, dt760_021.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadre, ChiaveCustom and ChiaveMov are three of the four values FindByKey searches
        ''' by. Changing one of them on a row already in the table changes the key under which that
        ''' row is found. If the primary key covers them, a change that matches another row's key is
        ''' refused by the key constraint.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt760_021.ChiavePadreColumn), dt760_021.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_021.ChiavePadreColumn), value, dt760_021.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_021.ChiaveCustomColumn), dt760_021.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_021.ChiaveCustomColumn), value, dt760_021.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dt760_021.ChiaveMovColumn), dt760_021.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_021.ChiaveMovColumn), value, dt760_021.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property NumQuadro() As String
            Get
                Return GetFieldString(Me(dt760_021.NumQuadroColumn), dt760_021.NumQuadroColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_021.NumQuadroColumn), value, dt760_021.NumQuadroColumn.ColumnName)
            End Set
        End Property

        Public Property PrimoQuadro() As String
            Get
                Return GetFieldString(Me(dt760_021.PrimoQuadroColumn), dt760_021.PrimoQuadroColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_021.PrimoQuadroColumn), value, dt760_021.PrimoQuadroColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calc_C is the one numeric property of this row: it reads through GetFieldShort so
        ''' callers get a Short, and its setter checks the value before any write.
        ''' </summary>
        Public Property Calc_C() As Short
            Get
                Return GetFieldShort(Me(dt760_021.Calc_CColumn), dt760_021.Calc_CColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The check is a substring test of value's text against "0|1", and a Short never
                ' formats with a vertical bar, so only 0 and 1 pass. For example 1 gives "1",
                ' which is found, and it is stored; 10 gives "10", 2 gives "2" and -1 gives "-1",
                ' none of which occur in "0|1".
                If Not "0|1".Contains(value.ToString) Then
                    ' A rejected value only raises a message box naming the value and leaves the
                    ' cell as it was. No exception is thrown, so the caller cannot tell from the
                    ' call itself that nothing was stored, and MsgBox blocks until the box is
                    ' closed.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_C della tabella 760_021", value.ToString))
                Else
                    ' Only an accepted 0 or 1 reaches SetField, in the same way as the String
                    ' properties, with the Short passed as the new value.
                    SetField(Me(dt760_021.Calc_CColumn), value, dt760_021.Calc_CColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property CodifNew() As String
            Get
                Return GetFieldString(Me(dt760_021.CodifNewColumn), dt760_021.CodifNewColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_021.CodifNewColumn), value, dt760_021.CodifNewColumn.ColumnName)
            End Set
        End Property

        Public Property DesAtNew() As String
            Get
                Return GetFieldString(Me(dt760_021.DesAtNewColumn), dt760_021.DesAtNewColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_021.DesAtNewColumn), value, dt760_021.DesAtNewColumn.ColumnName)
            End Set
        End Property

        Public Property CodCom() As String
            Get
                Return GetFieldString(Me(dt760_021.CodComColumn), dt760_021.CodComColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_021.CodComColumn), value, dt760_021.CodComColumn.ColumnName)
            End Set
        End Property

        Public Property ComAt() As String
            Get
                Return GetFieldString(Me(dt760_021.ComAtColumn), dt760_021.ComAtColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_021.ComAtColumn), value, dt760_021.ComAtColumn.ColumnName)
            End Set
        End Property

        Public Property ProAt() As String
            Get
                Return GetFieldString(Me(dt760_021.ProAtColumn), dt760_021.ProAtColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_021.ProAtColumn), value, dt760_021.ProAtColumn.ColumnName)
            End Set
        End Property

        Public Property IndAt() As String
            Get
                Return GetFieldString(Me(dt760_021.IndAtColumn), dt760_021.IndAtColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_021.IndAtColumn), value, dt760_021.IndAtColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
