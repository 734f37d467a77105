Option Strict Off
Option Explicit On

Partial Public Class ds760_088
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' All properties in this class follow one pattern: one String property per column, named
        ''' after that column. The getter and setter both look up the column object through
        ''' dt760_088 on every call. A new column needs bridator Column member on the table and a
        ''' property here in the same shape.
        ''' </summary>
        Public Property E_CompH() As String
            Get
                ' Me(column) reads the row's current version of the cell, so the read throws if
                ' the row has been deleted. The column must also belong to this row's table. The
                ' stored value, which may be DBNull, goes to GetFieldString with the column name.
                ' GetFieldString decides how DBNull or a non-text value becomes a String.
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompHColumn), Me.dt760_088.E_CompHColumn.ColumnName)
            End Get
            Set
                ' The setter passes the cell as currently stored, the incoming value and the
                ' column name. SetField decides what is written and how Nothing or an empty string
                ' is handled. The cell and the name both come from the same column object, so they
                ' always refer to the same field.
                Me.SetField(Me(Me.dt760_088.E_CompHColumn), value, Me.dt760_088.E_CompHColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each accessor looks up E_CompIColumn twice, once for the cell and once for its name, and
        ''' both lookups go through dt760_088. If that reference is Nothing, the accessor fails with
        ''' a NullReferenceException before GetFieldString or SetField is ever called.
        ''' </summary>
        Public Property E_CompI() As String
            Get
                ' Option Strict is Off, so the Object returned by the row indexer is passed on
                ' without a cast. Any narrowing conversion that the parameter type needs happens
                ' implicitly at run time instead of being checked at compile time.
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompIColumn), Me.dt760_088.E_CompIColumn.ColumnName)
            End Get
            Set
                ' The argument is the indexer expression, not the column itself. If SetField
                ' declares that parameter ByRef, Visual Basic copies the parameter's final value
                ' back through the row indexer after the call returns, which would write the cell
                ' even though no assignment appears here.
                Me.SetField(Me(Me.dt760_088.E_CompIColumn), value, Me.dt760_088.E_CompIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The property is typed String whatever the column's DataType is. A column holding numbers
        ''' or dates is therefore seen by callers only through the conversion that GetFieldString
        ''' applies.
        ''' </summary>
        Public Property E_CompK() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompKColumn), Me.dt760_088.E_CompKColumn.ColumnName)
            End Get
            Set
                ' The setter reads the cell before SetField runs. On a deleted row that read
                ' throws, so an assignment fails just as a read would, and SetField is never
                ' reached.
                Me.SetField(Me(Me.dt760_088.E_CompKColumn), value, Me.dt760_088.E_CompKColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' No property here reads or writes another column. Setting several of them therefore needs
        ''' no particular order, and each assignment is its own separate call to SetField.
        ''' </summary>
        Public Property E_CompL() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompLColumn), Me.dt760_088.E_CompLColumn.ColumnName)
            End Get
            Set
                ' While the row is between BeginEdit and EndEdit, the indexer's default version is
                ' the proposed value. The cell handed to SetField is then the pending edit, not
                ' the last committed value.
                Me.SetField(Me(Me.dt760_088.E_CompLColumn), value, Me.dt760_088.E_CompLColumn.ColumnName)
            End Set
        End Property

        Public Property E_CompM() As String
            Get
                ' Nothing is cached. Every read goes back to the row, so a change made through the
                ' indexer, a merge or another path shows up on the next read of this property.
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompMColumn), Me.dt760_088.E_CompMColumn.ColumnName)
            End Get
            Set
                ' The name passed is read from the column object at call time rather than written
                ' as a literal. If the column is renamed, the name still matches the cell,
                ' although the property keeps its own name.
                Me.SetField(Me(Me.dt760_088.E_CompMColumn), value, Me.dt760_088.E_CompMColumn.ColumnName)
            End Set
        End Property

        Public Property E_CompN() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompNColumn), Me.dt760_088.E_CompNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompNColumn), value, Me.dt760_088.E_CompNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The order of these properties has no effect on the table's column order or on any
        ''' lookup. Each property binds its column by reference, not by position.
        ''' </summary>
        Public Property E_CompPN() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompPNColumn), Me.dt760_088.E_CompPNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompPNColumn), value, Me.dt760_088.E_CompPNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Removing or renaming a column member on dt760_088 stops this class from compiling until
        ''' the matching property is changed with it. The two must be kept in step.
        ''' </summary>
        Public Property E_CompX() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompXColumn), Me.dt760_088.E_CompXColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompXColumn), value, Me.dt760_088.E_CompXColumn.ColumnName)
            End Set
        End Property

        Public Property E_CompO() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompOColumn), Me.dt760_088.E_CompOColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompOColumn), value, Me.dt760_088.E_CompOColumn.ColumnName)
            End Set
        End Property

        Public Property E_CompQ() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompQColumn), Me.dt760_088.E_CompQColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompQColumn), value, Me.dt760_088.E_CompQColumn.ColumnName)
            End Set
        End Property

        Public Property E_CompZ() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompZColumn), Me.dt760_088.E_CompZColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompZColumn), value, Me.dt760_088.E_CompZColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Callers get text back, and the Visual Basic = operator treats Nothing and "" as equal.
        ''' For example, row.E_CompProOneri = "" is True whether GetFieldString returned Nothing or
        ''' an empty string.
        ''' </summary>
        Public Property E_CompProOneri() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompProOneriColumn), Me.dt760_088.E_CompProOneriColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompProOneriColumn), value, Me.dt760_088.E_CompProOneriColumn.ColumnName)
            End Set
        End Property

        Public Property E_CompT() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompTColumn), Me.dt760_088.E_CompTColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompTColumn), value, Me.dt760_088.E_CompTColumn.ColumnName)
            End Set
        End Property

        Public Property E_CompU() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompUColumn), Me.dt760_088.E_CompUColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompUColumn), value, Me.dt760_088.E_CompUColumn.ColumnName)
            End Set
        End Property

        Public Property E_CompW() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompWColumn), Me.dt760_088.E_CompWColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompWColumn), value, Me.dt760_088.E_CompWColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Copying one column to another, as in row.E_CompAC = row.E_CompFC, goes through
        ''' GetFieldString and then SetField. A DBNull source therefore arrives as whatever String
        ''' GetFieldString produced, not as DBNull.
        ''' </summary>
        Public Property E_CompAC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompACColumn), Me.dt760_088.E_CompACColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompACColumn), value, Me.dt760_088.E_CompACColumn.ColumnName)
            End Set
        End Property

        Public Property E_CompFC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompFCColumn), Me.dt760_088.E_CompFCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompFCColumn), value, Me.dt760_088.E_CompFCColumn.ColumnName)
            End Set
        End Property

        Public Property E_CompCE() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompCEColumn), Me.dt760_088.E_CompCEColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompCEColumn), value, Me.dt760_088.E_CompCEColumn.ColumnName)
            End Set
        End Property

        Public Property E_CompComp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompCompColumn), Me.dt760_088.E_CompCompColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompCompColumn), value, Me.dt760_088.E_CompCompColumn.ColumnName)
            End Set
        End Property

        Public Property E_CompS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompSColumn), Me.dt760_088.E_CompSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompSColumn), value, Me.dt760_088.E_CompSColumn.ColumnName)
            End Set
        End Property

        Public Property E_CompIKFunz() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompIKFunzColumn), Me.dt760_088.E_CompIKFunzColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompIKFunzColumn), value, Me.dt760_088.E_CompIKFunzColumn.ColumnName)
            End Set
        End Property

        Public Property E_CompVO() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompVOColumn), Me.dt760_088.E_CompVOColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompVOColumn), value, Me.dt760_088.E_CompVOColumn.ColumnName)
            End Set
        End Property

        Public Property E_CompDI() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompDIColumn), Me.dt760_088.E_CompDIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompDIColumn), value, Me.dt760_088.E_CompDIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Assigning the value the cell already holds still calls SetField. Whether an unchanged
        ''' value leaves the row's RowState alone depends on what SetField writes.
        ''' </summary>
        Public Property E_CompAcconti() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompAccontiColumn), Me.dt760_088.E_CompAccontiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompAccontiColumn), value, Me.dt760_088.E_CompAccontiColumn.ColumnName)
            End Set
        End Property

        Public Property E_CompEC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompECColumn), Me.dt760_088.E_CompECColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompECColumn), value, Me.dt760_088.E_CompECColumn.ColumnName)
            End Set
        End Property

        Public Property E_CompDirCam() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompDirCamColumn), Me.dt760_088.E_CompDirCamColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompDirCamColumn), value, Me.dt760_088.E_CompDirCamColumn.ColumnName)
            End Set
        End Property

        Public Property E_CompSocNoOp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompSocNoOpColumn), Me.dt760_088.E_CompSocNoOpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompSocNoOpColumn), value, Me.dt760_088.E_CompSocNoOpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The M_Rich properties use the same pattern as the E_Comp ones above and differ only in
        ''' the column they bind. The same rules apply: dt760_088 must be set, and a deleted row
        ''' cannot be read.
        ''' </summary>
        Public Property M_RichNF() As String
            Get
                ' As with the E_Comp properties, a read on a row whose dt760_088 is Nothing throws
                ' before the base class is reached. The column object is also looked up again on
                ' every access.
                Return Me.GetFieldString(Me(Me.dt760_088.M_RichNFColumn), Me.dt760_088.M_RichNFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_RichNFColumn), value, Me.dt760_088.M_RichNFColumn.ColumnName)
            End Set
        End Property

        Public Property M_RichNX() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_RichNXColumn), Me.dt760_088.M_RichNXColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_RichNXColumn), value, Me.dt760_088.M_RichNXColumn.ColumnName)
            End Set
        End Property

        Public Property M_RichNR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_RichNRColumn), Me.dt760_088.M_RichNRColumn.ColumnName)
            End Get
            Set
                ' A write made here inside BeginEdit stays a proposed value until EndEdit. If
                ' CancelEdit is called instead, the earlier value is restored and this assignment
                ' is lost.
                Me.SetField(Me(Me.dt760_088.M_RichNRColumn), value, Me.dt760_088.M_RichNRColumn.ColumnName)
            End Set
        End Property

        Public Property M_RichNE() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_RichNEColumn), Me.dt760_088.M_RichNEColumn.ColumnName)
            End Get
            Set
                ' If SetField writes through the row, the write goes through the DataTable's
                ' normal handling. Column constraints such as ReadOnly, MaxLength or AllowDBNull
                ' can then reject the value with an exception raised from inside this setter.
                Me.SetField(Me(Me.dt760_088.M_RichNEColumn), value, Me.dt760_088.M_RichNEColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
