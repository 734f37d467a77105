' Exposes the fields of one typed dataset table as string properties on the row class _BIL_088Row,
' a partial class that inherits its read and write helpers from DataRowBase. Every property
' follows the same pattern. The getter finds the cell through the row indexer, using a column
' object held by dtBIL_088, and passes the cell value and that column's name to GetFieldString.
' The setter passes the current cell value, the new string and the column name to SetField. The
' properties keep no state of their own beyond the row's cells. Option Strict Off lets the untyped
' cell value from the indexer be passed along with implicit conversions allowed.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

#Region "    Subclasses"

    Partial Public Class _BIL_088Row
        Inherits DataRowBase

        ''' <summary>
        ''' When a property is copied to add a field, all four column references must name the same
        ''' column property: two in the getter and two in the setter. If only some are renamed, the
        ''' property reads one column and writes another, or reports a name that does not match the
        ''' value.
        ''' </summary>
        Public Property Rich_N62() As String
            Get
                ' The indexer Me(column) returns the cell as Object. Under DataRow rules it throws
                ' if the column object belongs to another table or if the row has been deleted, so
                ' every getter here fails in those same cases. Passing ColumnName alongside the
                ' value gives GetFieldString the field's identity as well as its content.
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N62Column), Me.dtBIL_088.Rich_N62Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The first argument is the value currently in the cell, read before SetField
                ' runs, so SetField receives the old value, the new value and the column name
                ' together. This setter never assigns the cell itself, so whether and how the row
                ' changes is decided inside SetField.
                Me.SetField(Me(Me.dtBIL_088.Rich_N62Column), value, Me.dtBIL_088.Rich_N62Column.ColumnName)
            End Set
        End Property
        Public Property Rich_N63() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N63Column), Me.dtBIL_088.Rich_N63Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N63Column), value, Me.dtBIL_088.Rich_N63Column.ColumnName)
            End Set
        End Property
        Public Property Rich_N67() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N67Column), Me.dtBIL_088.Rich_N67Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N67Column), value, Me.dtBIL_088.Rich_N67Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Every accessor dereferences dtBIL_088, so it must reference the table before any
        ''' property is used. If it is Nothing, the first read or write of any field raises
        ''' NullReferenceException, not just one particular field.
        ''' </summary>
        Public Property Rich_N70() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N70Column), Me.dtBIL_088.Rich_N70Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N70Column), value, Me.dtBIL_088.Rich_N70Column.ColumnName)
            End Set
        End Property
        Public Property Rich_N72() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N72Column), Me.dtBIL_088.Rich_N72Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N72Column), value, Me.dtBIL_088.Rich_N72Column.ColumnName)
            End Set
        End Property
        Public Property Rich_N73() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N73Column), Me.dtBIL_088.Rich_N73Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N73Column), value, Me.dtBIL_088.Rich_N73Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Columns are reached through their column objects, not by position. That is why the order
        ''' of these properties does not decide which cell each one touches: Rich_N84 placed here
        ''' and Rich_N68 placed later still each reach only their own column.
        ''' </summary>
        Public Property Rich_N84() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N84Column), Me.dtBIL_088.Rich_N84Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N84Column), value, Me.dtBIL_088.Rich_N84Column.ColumnName)
            End Set
        End Property
        Public Property Rich_N74() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N74Column), Me.dtBIL_088.Rich_N74Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N74Column), value, Me.dtBIL_088.Rich_N74Column.ColumnName)
            End Set
        End Property
        Public Property Rich_N75() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N75Column), Me.dtBIL_088.Rich_N75Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N75Column), value, Me.dtBIL_088.Rich_N75Column.ColumnName)
            End Set
        End Property
        Public Property Rich_N76() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N76Column), Me.dtBIL_088.Rich_N76Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N76Column), value, Me.dtBIL_088.Rich_N76Column.ColumnName)
            End Set
        End Property
        Public Property Rich_N77() As String
            Get
                ' The property type is String for every field in this class. The getter adds no
                ' conversion of its own, so the returned text is whatever GetFieldString yields
                ' for the cell.
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N77Column), Me.dtBIL_088.Rich_N77Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N77Column), value, Me.dtBIL_088.Rich_N77Column.ColumnName)
            End Set
        End Property
        Public Property Rich_N78() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N78Column), Me.dtBIL_088.Rich_N78Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N78Column), value, Me.dtBIL_088.Rich_N78Column.ColumnName)
            End Set
        End Property
        Public Property Rich_N68() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N68Column), Me.dtBIL_088.Rich_N68Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N68Column), value, Me.dtBIL_088.Rich_N68Column.ColumnName)
            End Set
        End Property
        Public Property Rich_N79() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N79Column), Me.dtBIL_088.Rich_N79Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N79Column), value, Me.dtBIL_088.Rich_N79Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Rich_N97 is bound to Rich_N97Column on both sides. Like its neighbours, it shares no
        ''' value with any other property, so setting it leaves every other cell of the row
        ''' untouched by this class.
        ''' </summary>
        Public Property Rich_N97() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N97Column), Me.dtBIL_088.Rich_N97Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N97Column), value, Me.dtBIL_088.Rich_N97Column.ColumnName)
            End Set
        End Property
        Public Property Rich_N80() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N80Column), Me.dtBIL_088.Rich_N80Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N80Column), value, Me.dtBIL_088.Rich_N80Column.ColumnName)
            End Set
        End Property
        Public Property Rich_N81() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N81Column), Me.dtBIL_088.Rich_N81Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N81Column), value, Me.dtBIL_088.Rich_N81Column.ColumnName)
            End Set
        End Property
        Public Property Rich_N82() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N82Column), Me.dtBIL_088.Rich_N82Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N82Column), value, Me.dtBIL_088.Rich_N82Column.ColumnName)
            End Set
        End Property
        Public Property Rich_N83() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N83Column), Me.dtBIL_088.Rich_N83Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N83Column), value, Me.dtBIL_088.Rich_N83Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Comp_N01 starts a second run of properties that use exactly the same pattern. The change
        ''' of prefix makes no difference to how values are read or written.
        ''' </summary>
        Public Property Comp_N01() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Comp_N01Column), Me.dtBIL_088.Comp_N01Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Comp_N01Column), value, Me.dtBIL_088.Comp_N01Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Filler12 is read and written like any data column. This class never assigns it a
        ''' value itself, so bridator content comes from whoever sets the property.
        ''' </summary>
        Public Property Filler12() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Filler12Column), Me.dtBIL_088.Filler12Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Filler12Column), value, Me.dtBIL_088.Filler12Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Comp_N02 and the accessors after it depend on columns already exposed by dtBIL_088. A
        ''' new field therefore needs its column property there before an accessor like this one can
        ''' compile.
        ''' </summary>
        Public Property Comp_N02() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Comp_N02Column), Me.dtBIL_088.Comp_N02Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Comp_N02Column), value, Me.dtBIL_088.Comp_N02Column.ColumnName)
            End Set
        End Property
        Public Property Comp_N03() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Comp_N03Column), Me.dtBIL_088.Comp_N03Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Comp_N03Column), value, Me.dtBIL_088.Comp_N03Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Comp_N96 and Comp_N98 sit between Comp_N03 and Comp_N04, but each is bound only to
        ''' bridator own column object, so moving them changes nothing.
        ''' </summary>
        Public Property Comp_N96() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Comp_N96Column), Me.dtBIL_088.Comp_N96Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Comp_N96Column), value, Me.dtBIL_088.Comp_N96Column.ColumnName)
            End Set
        End Property
        Public Property Comp_N98() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Comp_N98Column), Me.dtBIL_088.Comp_N98Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Comp_N98Column), value, Me.dtBIL_088.Comp_N98Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Comp_N04 reads and writes only Comp_N04Column. Its position after Comp_N96 and Comp_N98
        ''' has no effect on the value it returns or stores.
        ''' </summary>
        Public Property Comp_N04() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Comp_N04Column), Me.dtBIL_088.Comp_N04Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Comp_N04Column), value, Me.dtBIL_088.Comp_N04Column.ColumnName)
            End Set
        End Property
        Public Property Comp_N06() As String
            Get
                ' Reading Comp_N06 on a row whose cell holds a database null passes DBNull.Value
                ' to GetFieldString, because the indexer returns DBNull.Value for null cells. The
                ' string that comes back is decided there, not here.
                Return Me.GetFieldString(Me(Me.dtBIL_088.Comp_N06Column), Me.dtBIL_088.Comp_N06Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' For example, with row.Comp_N06 = "X", the cell's current content, the string "X"
                ' and Comp_N06Column.ColumnName are evaluated in that order and then passed to
                ' SetField. This is the last accessor in the row class.
                Me.SetField(Me(Me.dtBIL_088.Comp_N06Column), value, Me.dtBIL_088.Comp_N06Column.ColumnName)
            End Set
        End Property


    End Class 'end of DataRow class declaration _BIL_088Row

#End Region

End Class 'end of DataSet class dsTraBIL_Dichiarazione
