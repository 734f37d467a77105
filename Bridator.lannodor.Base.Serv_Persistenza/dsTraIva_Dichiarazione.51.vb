Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraIva_Dichiarazione
	Inherits DataSetBase

    Partial Public Class _IVA_088Row
        Inherits DataRowBase

#Region " Fields "

#End Region

#Region " Properties "

        ''' <summary>
        ''' Every string property has the same shape: read with GetFieldString, write with
        ''' SetField(Of String), and the same column on both sides. A property made by copying must
        ''' change all four column references together, or it will read one column and write
        ''' another.
        ''' </summary>
        Public Property Comp_VV() As String
            Get
                ' Me(column) indexes the row by the DataColumn object, not by name, so no name
                ' lookup happens on each read. A null cell arrives here as DBNull.Value, and
                ' GetFieldString decides what the caller gets back.
                Return GetFieldString(Me(dtIVA_088.Comp_VVColumn), dtIVA_088.Comp_VVColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The current cell goes in as Me(column) rather than as a local variable. VB
                ' passes an indexed property to a ByRef parameter by copy-in and copy-out, so a
                ' ByRef first parameter would let SetField store the new value back into the row.
                ' The column name is passed alongside.
                SetField(Of String)(Me(dtIVA_088.Comp_VVColumn), value, dtIVA_088.Comp_VVColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The row class declares no fields, so no property keeps its own copy of a value. Reads
        ''' and writes go straight to the DataRow cell, and a change made through the DataRow
        ''' indexer elsewhere shows up here at once.
        ''' </summary>
        Public Property Comp_VW() As String
            Get
                ' The DataRow indexer returns the row's default version. While an edit started
                ' with BeginEdit is open, this getter sees the proposed value. On a row whose
                ' RowState is Deleted, the indexer throws DeletedRowInaccessibleException before
                ' GetFieldString runs.
                Return GetFieldString(Me(dtIVA_088.Comp_VWColumn), dtIVA_088.Comp_VWColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The cell and the column name both come from the same DataColumn object, so
                ' renaming the column changes only the string passed to SetField. The indexer
                ' itself never looks the column up by name.
                SetField(Of String)(Me(dtIVA_088.Comp_VWColumn), value, dtIVA_088.Comp_VWColumn.ColumnName)
            End Set
        End Property

        Public Property Comp_VY() As String
            Get
                ' The getter does no trimming, padding or conversion of its own. Whatever shaping
                ' the text gets is done inside GetFieldString.
                Return GetFieldString(Me(dtIVA_088.Comp_VYColumn), dtIVA_088.Comp_VYColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' A String setter can receive Nothing, and it hands that null reference to
                ' SetField unchanged. Whether the cell then holds DBNull.Value or something else
                ' is decided there, not here.
                SetField(Of String)(Me(dtIVA_088.Comp_VYColumn), value, dtIVA_088.Comp_VYColumn.ColumnName)
            End Set
        End Property

        Public Property Comp_VZ() As String
            Get
                Return GetFieldString(Me(dtIVA_088.Comp_VZColumn), dtIVA_088.Comp_VZColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' If SetField's first parameter is ByRef, the copy-out writes the row through the
                ' indexer setter after SetField returns. A DataColumn marked ReadOnly or a broken
                ' constraint can then raise its exception from this line.
                SetField(Of String)(Me(dtIVA_088.Comp_VZColumn), value, dtIVA_088.Comp_VZColumn.ColumnName)
            End Set
        End Property

        Public Property Comp_VX() As String
            Get
                Return GetFieldString(Me(dtIVA_088.Comp_VXColumn), dtIVA_088.Comp_VXColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dtIVA_088.Comp_VXColumn), value, dtIVA_088.Comp_VXColumn.ColumnName)
            End Set
        End Property

        Public Property Comp_VT() As String
            Get
                ' The order of these properties has no link to the order of columns in the table.
                ' Each property reaches its cell through its own DataColumn object, so moving or
                ' adding properties leaves the schema and column ordinals untouched.
                Return GetFieldString(Me(dtIVA_088.Comp_VTColumn), dtIVA_088.Comp_VTColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dtIVA_088.Comp_VTColumn), value, dtIVA_088.Comp_VTColumn.ColumnName)
            End Set
        End Property

        Public Property Comp_VP() As String
            Get
                Return GetFieldString(Me(dtIVA_088.Comp_VPColumn), dtIVA_088.Comp_VPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dtIVA_088.Comp_VPColumn), value, dtIVA_088.Comp_VPColumn.ColumnName)
            End Set
        End Property

        Public Property CompA_Int() As String
            Get
                ' CompA_Int through CompK_Int are typed String like the Comp_ properties above.
                ' Under Option Strict Off a number assigned to them is converted to text first, so
                ' 12 becomes "12"; under Option Strict On the caller has to convert it.
                Return GetFieldString(Me(dtIVA_088.CompA_IntColumn), dtIVA_088.CompA_IntColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dtIVA_088.CompA_IntColumn), value, dtIVA_088.CompA_IntColumn.ColumnName)
            End Set
        End Property

        Public Property CompE_Int() As String
            Get
                Return GetFieldString(Me(dtIVA_088.CompE_IntColumn), dtIVA_088.CompE_IntColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dtIVA_088.CompE_IntColumn), value, dtIVA_088.CompE_IntColumn.ColumnName)
            End Set
        End Property

        Public Property CompF_Int() As String
            Get
                Return GetFieldString(Me(dtIVA_088.CompF_IntColumn), dtIVA_088.CompF_IntColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dtIVA_088.CompF_IntColumn), value, dtIVA_088.CompF_IntColumn.ColumnName)
            End Set
        End Property

        Public Property CompK_Int() As String
            Get
                Return GetFieldString(Me(dtIVA_088.CompK_IntColumn), dtIVA_088.CompK_IntColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dtIVA_088.CompK_IntColumn), value, dtIVA_088.CompK_IntColumn.ColumnName)
            End Set
        End Property

        Public Property Filler01() As String
            Get
                ' Filler01 and Filler02 are full read/write properties with the same shape as the
                ' others. Nothing in this class skips them or treats their cells differently.
                Return GetFieldString(Me(dtIVA_088.Filler01Column), dtIVA_088.Filler01Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dtIVA_088.Filler01Column), value, dtIVA_088.Filler01Column.ColumnName)
            End Set
        End Property

        Public Property Filler02() As String
            Get
                Return GetFieldString(Me(dtIVA_088.Filler02Column), dtIVA_088.Filler02Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Moving a String property into the Short block below means changing three things
                ' together: the property type, the getter helper and SetField's type argument. A
                ' Short property left calling SetField(Of String) would still compile under Option
                ' Strict Off, but it would hand SetField text instead of a Short.
                SetField(Of String)(Me(dtIVA_088.Filler02Column), value, dtIVA_088.Filler02Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The counts from here to the end of the region are all Short. They follow the same
        ''' read/write shape as the string fields, using GetFieldShort and SetField(Of Short)
        ''' instead.
        ''' </summary>
        Public Property TotModIva() As Short
            Get
                ' As with the string getters, a null cell reaches GetFieldShort as DBNull.Value,
                ' and the value returned for it is GetFieldShort's choice.
                Return GetFieldShort(Me(dtIVA_088.TotModIvaColumn), dtIVA_088.TotModIvaColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The setter takes a Short, so a count must fit in -32768 to 32767. Narrowing a
                ' larger count, such as CShort(40000), throws OverflowException before this setter
                ' runs.
                SetField(Of Short)(Me(dtIVA_088.TotModIvaColumn), value, dtIVA_088.TotModIvaColumn.ColumnName)
            End Set
        End Property

        Public Property NumPrivacy() As Short
            Get
                ' Short is a value type, so a caller assigning Nothing to this property passes 0
                ' to SetField, which cannot tell it from an explicit zero. This property has no
                ' way to ask for a null cell.
                Return GetFieldShort(Me(dtIVA_088.NumPrivacyColumn), dtIVA_088.NumPrivacyColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Of Short)(Me(dtIVA_088.NumPrivacyColumn), value, dtIVA_088.NumPrivacyColumn.ColumnName)
            End Set
        End Property

        Public Property Num26PR() As Short
            Get
                ' The getter hands over the raw cell object, so a value stored under another
                ' numeric type, such as an Int32, reaches GetFieldShort unconverted. Any
                ' narrowing, and any overflow for values above 32767, is left to that helper.
                Return GetFieldShort(Me(dtIVA_088.Num26PRColumn), dtIVA_088.Num26PRColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Of Short)(Me(dtIVA_088.Num26PRColumn), value, dtIVA_088.Num26PRColumn.ColumnName)
            End Set
        End Property

        Public Property NumDistS() As Short
            Get
                Return GetFieldShort(Me(dtIVA_088.NumDistSColumn), dtIVA_088.NumDistSColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Of Short)(Me(dtIVA_088.NumDistSColumn), value, dtIVA_088.NumDistSColumn.ColumnName)
            End Set
        End Property

        Public Property NumB() As Short
            Get
                Return GetFieldShort(Me(dtIVA_088.NumBColumn), dtIVA_088.NumBColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Of Short)(Me(dtIVA_088.NumBColumn), value, dtIVA_088.NumBColumn.ColumnName)
            End Set
        End Property

        Public Property NumATot() As Short
            Get
                ' NumATot has its own column and its own setter. No line in this class derives it
                ' from the other counts, so in this class it changes only when assigned.
                Return GetFieldShort(Me(dtIVA_088.NumATotColumn), dtIVA_088.NumATotColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Of Short)(Me(dtIVA_088.NumATotColumn), value, dtIVA_088.NumATotColumn.ColumnName)
            End Set
        End Property

        Public Property NumD1() As Short
            Get
                ' Nothing in this class writes NumDTot when NumD1 or NumD2 is set. The three are
                ' separate cells, each changed here only through its own setter.
                Return GetFieldShort(Me(dtIVA_088.NumD1Column), dtIVA_088.NumD1Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Of Short)(Me(dtIVA_088.NumD1Column), value, dtIVA_088.NumD1Column.ColumnName)
            End Set
        End Property

        Public Property NumD2() As Short
            Get
                Return GetFieldShort(Me(dtIVA_088.NumD2Column), dtIVA_088.NumD2Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Of Short)(Me(dtIVA_088.NumD2Column), value, dtIVA_088.NumD2Column.ColumnName)
            End Set
        End Property

        Public Property NumDTot() As Short
            Get
                ' A total built from NumD1 and NumD2 in VB is Short plus Short, which yields a
                ' Short, so 20000 + 20000 throws OverflowException. Widen with CInt first, and
                ' check that the sum is at most 32767 before assigning it here.
                Return GetFieldShort(Me(dtIVA_088.NumDTotColumn), dtIVA_088.NumDTotColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Of Short)(Me(dtIVA_088.NumDTotColumn), value, dtIVA_088.NumDTotColumn.ColumnName)
            End Set
        End Property

        Public Property NumProF() As Short
            Get
                Return GetFieldShort(Me(dtIVA_088.NumProFColumn), dtIVA_088.NumProFColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Of Short)(Me(dtIVA_088.NumProFColumn), value, dtIVA_088.NumProFColumn.ColumnName)
            End Set
        End Property

        Public Property NumModBase() As Short
            Get
                ' NumModBase and NumModAgg are separate counts with separate columns. This class
                ' keeps no relation between them or with TotModIva.
                Return GetFieldShort(Me(dtIVA_088.NumModBaseColumn), dtIVA_088.NumModBaseColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Of Short)(Me(dtIVA_088.NumModBaseColumn), value, dtIVA_088.NumModBaseColumn.ColumnName)
            End Set
        End Property

        Public Property NumModAgg() As Short
            Get
                Return GetFieldShort(Me(dtIVA_088.NumModAggColumn), dtIVA_088.NumModAggColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Of Short)(Me(dtIVA_088.NumModAggColumn), value, dtIVA_088.NumModAggColumn.ColumnName)
            End Set
        End Property

        Public Property NumN() As Short
            Get
                Return GetFieldShort(Me(dtIVA_088.NumNColumn), dtIVA_088.NumNColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Of Short)(Me(dtIVA_088.NumNColumn), value, dtIVA_088.NumNColumn.ColumnName)
            End Set
        End Property

        Public Property NumVG_1() As Short
            Get
                ' Every property in this class names a matching Column member on dtIVA_088. A new
                ' property needs that member to exist or the class fails to compile, while a
                ' property pointing at the wrong existing member compiles without complaint.
                Return GetFieldShort(Me(dtIVA_088.NumVG_1Column), dtIVA_088.NumVG_1Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The Short arrives by value, so a later change to the caller's variable does not
                ' reach the row.
                SetField(Of Short)(Me(dtIVA_088.NumVG_1Column), value, dtIVA_088.NumVG_1Column.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class
