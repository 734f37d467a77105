' Typed accessors on a _BIL_005Row let callers read and write each cell of the row as a Long,
' Short or String. Every getter fetches the raw cell with Me(column) and passes it, with the
' column's name, to a DataRowBase helper: GetFieldlong, GetFieldShort or GetFieldString. Every
' setter passes the current cell, the new value and the column name to SetField. The Long columns
' come in pairs: a read-write property, and a read-only overload whose bolNegative argument goes
' unchanged to GetFieldlong as its third argument. No property reads another, so the properties
' share nothing but the row itself and can be set in any order.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "Partial class Dataset"
    Partial Class _BIL_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "Prorprieta Colonne"

        ''' <summary>
        ''' FILLER03 shows the pattern that every Long column below repeats. The getter reads
        ''' through GetFieldlong with the flag fixed to False. The setter writes through SetField,
        ''' which receives the cell's present content as its first argument as well as the new
        ''' Value.
        ''' </summary>
        Public Overloads Property FILLER03() As Long
            Get
                ' Me(column) is the DataRow indexer keyed by a DataColumn. It returns the stored
                ' value as Object, which is DBNull for an empty cell, and turning that into a Long
                ' is left to GetFieldlong. A column that does not belong to this row's table makes
                ' the indexer throw instead of returning a value.
                Return GetFieldlong(Me(dtBIL_005.FILLER03Column), dtBIL_005.FILLER03Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value is typed Long, so assigning Nothing to this property arrives here as 0 and
                ' SetField is called with 0. None of these Long setters passes DBNull itself.
                SetField(Me(dtBIL_005.FILLER03Column), Value, dtBIL_005.FILLER03Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each ReadOnly overload that takes bolNegative shares bridator name with a read-write
        ''' property, which is why both carry Overloads. The parameterless getter is the same call
        ''' with bolNegative fixed to False, so the two agree whenever False is passed.
        ''' </summary>
        Public Overloads ReadOnly Property FILLER03(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.FILLER03Column), dtBIL_005.FILLER03Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' CII5quater opens a block of five Long columns (the plain one, then Var, Entro, Oltre and
        ''' Oltre5) that repeat the FILLER03 pattern column for column. To keep the pairing when
        ''' adding a companion, add both the read-write property and its bolNegative overload, each
        ''' pointing at the same column object.
        ''' </summary>
        Public Overloads Property CII5quater() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII5quaterColumn), dtBIL_005.CII5quaterColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_005.CII5quaterColumn), Value, dtBIL_005.CII5quaterColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' True or False passes straight through to GetFieldlong, and what True changes in the
        ''' returned value is decided there, not in this class. The cell itself is never written by
        ''' this overload.
        ''' </summary>
        Public Overloads ReadOnly Property CII5quater(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII5quaterColumn), dtBIL_005.CII5quaterColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Var property lives in bridator own column. No accessor here derives it from other
        ''' columns, so it changes only when set.
        ''' </summary>
        Public Overloads Property CII5quaterVar() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII5quaterVarColumn), dtBIL_005.CII5quaterVarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_005.CII5quaterVarColumn), Value, dtBIL_005.CII5quaterVarColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property CII5quaterVar(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII5quaterVarColumn), dtBIL_005.CII5quaterVarColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Entro and Oltre are separate cells. Writing CII5quaterEntro leaves CII5quater and
        ''' CII5quaterOltre as they were, and nothing here keeps any total among them in step.
        ''' </summary>
        Public Overloads Property CII5quaterEntro() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII5quaterEntroColumn), dtBIL_005.CII5quaterEntroColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_005.CII5quaterEntroColumn), Value, dtBIL_005.CII5quaterEntroColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property CII5quaterEntro(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII5quaterEntroColumn), dtBIL_005.CII5quaterEntroColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property CII5quaterOltre() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII5quaterOltreColumn), dtBIL_005.CII5quaterOltreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_005.CII5quaterOltreColumn), Value, dtBIL_005.CII5quaterOltreColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property CII5quaterOltre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII5quaterOltreColumn), dtBIL_005.CII5quaterOltreColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property CII5quaterOltre5() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII5quaterOltre5Column), dtBIL_005.CII5quaterOltre5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_005.CII5quaterOltre5Column), Value, dtBIL_005.CII5quaterOltre5Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property CII5quaterOltre5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII5quaterOltre5Column), dtBIL_005.CII5quaterOltre5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' CII and bridator Var, Entro, Oltre and Oltre5 companions follow the same rule: every column
        ''' is read and written on bridator own, with no cross-check here.
        ''' </summary>
        Public Overloads Property CII() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CIIColumn), dtBIL_005.CIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_005.CIIColumn), Value, dtBIL_005.CIIColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property CII(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CIIColumn), dtBIL_005.CIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property CIIVar() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CIIVarColumn), dtBIL_005.CIIVarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_005.CIIVarColumn), Value, dtBIL_005.CIIVarColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property CIIVar(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CIIVarColumn), dtBIL_005.CIIVarColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property CIIEntro() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CIIEntroColumn), dtBIL_005.CIIEntroColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_005.CIIEntroColumn), Value, dtBIL_005.CIIEntroColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property CIIEntro(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CIIEntroColumn), dtBIL_005.CIIEntroColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property CIIOltre() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CIIOltreColumn), dtBIL_005.CIIOltreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_005.CIIOltreColumn), Value, dtBIL_005.CIIOltreColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property CIIOltre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CIIOltreColumn), dtBIL_005.CIIOltreColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property CIIOltre5() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CIIOltre5Column), dtBIL_005.CIIOltre5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_005.CIIOltre5Column), Value, dtBIL_005.CIIOltre5Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property CIIOltre5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CIIOltre5Column), dtBIL_005.CIIOltre5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ValIniFndSvalCII begins the FndSvalCII group of six properties: ValIni, CalcValIni,
        ''' Includi, Incre, Decre and ValFin. Each maps to its own column, and none is derived from
        ''' the others by these accessors.
        ''' </summary>
        Public Overloads Property ValIniFndSvalCII() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.ValIniFndSvalCIIColumn), dtBIL_005.ValIniFndSvalCIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_005.ValIniFndSvalCIIColumn), Value, dtBIL_005.ValIniFndSvalCIIColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property ValIniFndSvalCII(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.ValIniFndSvalCIIColumn), dtBIL_005.ValIniFndSvalCIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This Short column has a single property, so it carries neither a bolNegative overload
        ''' nor the Overloads keyword.
        ''' </summary>
        Public Property CalcValIniFSvalCII() As Short
            Get
                ' GetFieldShort takes only the cell and the column name, so no sign flag exists on
                ' this path. The Value parameter cannot carry anything outside the Short range of
                ' -32768 to 32767, so larger numbers fail in the caller's conversion before
                ' reaching SetField.
                Return GetFieldShort(Me(dtBIL_005.CalcValIniFSvalCIIColumn), dtBIL_005.CalcValIniFSvalCIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dtBIL_005.CalcValIniFSvalCIIColumn), Value, dtBIL_005.CalcValIniFSvalCIIColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This flag is kept as a String through GetFieldString. Bridator accepted values are not
        ''' checked here, and like the other non-Long columns it has only one property, so no
        ''' Overloads.
        ''' </summary>
        Public Property IncludiFndSvalCII() As String
            Get
                Return GetFieldString(Me(dtBIL_005.IncludiFndSvalCIIColumn), dtBIL_005.IncludiFndSvalCIIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Unlike the Long and Short setters, a String setter can receive Nothing, and it
                ' passes that on to SetField as given. Whether that becomes DBNull in the row is
                ' up to SetField.
                SetField(Me(dtBIL_005.IncludiFndSvalCIIColumn), Value, dtBIL_005.IncludiFndSvalCIIColumn.ColumnName)
            End Set
        End Property
        Public Overloads Property IncreFndSvalCII() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.IncreFndSvalCIIColumn), dtBIL_005.IncreFndSvalCIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_005.IncreFndSvalCIIColumn), Value, dtBIL_005.IncreFndSvalCIIColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property IncreFndSvalCII(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.IncreFndSvalCIIColumn), dtBIL_005.IncreFndSvalCIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property DecreFndSvalCII() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.DecreFndSvalCIIColumn), dtBIL_005.DecreFndSvalCIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_005.DecreFndSvalCIIColumn), Value, dtBIL_005.DecreFndSvalCIIColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property DecreFndSvalCII(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.DecreFndSvalCIIColumn), dtBIL_005.DecreFndSvalCIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ValFinFndSvalCII is stored, not computed. For example, with ValIniFndSvalCII at 1000,
        ''' setting IncreFndSvalCII to 50 and DecreFndSvalCII to 20 leaves ValFinFndSvalCII at
        ''' whatever it held before. If those values must agree, it has to be set to 1030
        ''' separately.
        ''' </summary>
        Public Overloads Property ValFinFndSvalCII() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.ValFinFndSvalCIIColumn), dtBIL_005.ValFinFndSvalCIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_005.ValFinFndSvalCIIColumn), Value, dtBIL_005.ValFinFndSvalCIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reading with True or False goes through the same GetFieldlong call as the plain getter,
        ''' differing only in the third argument. The read-only overload and the read-write property
        ''' therefore always read the same cell.
        ''' </summary>
        Public Overloads ReadOnly Property ValFinFndSvalCII(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.ValFinFndSvalCIIColumn), dtBIL_005.ValFinFndSvalCIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' CommentoCIIVar relates to CIIVar by name only, and nothing here links its text to that
        ''' column's value. Like IncludiFndSvalCII, it is read through GetFieldString with no flag
        ''' and written through the same SetField call shape.
        ''' </summary>
        Public Property CommentoCIIVar() As String
            Get
                Return GetFieldString(Me(dtBIL_005.CommentoCIIVarColumn), dtBIL_005.CommentoCIIVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_005.CommentoCIIVarColumn), Value, dtBIL_005.CommentoCIIVarColumn.ColumnName)
            End Set
        End Property
#End Region

    End Class
#End Region
End Class
