' Gives typed access to the cells of one row of the dtBIL_005 table in dsTraBIL_Dichiarazione, so
' callers read and write fields by property instead of by column. Each getter reads the cell
' through the row's default indexer, using a column object from dtBIL_005. It passes that cell and
' the column name to GetFieldString or GetFieldlong, which come from DataRowBase. Each setter
' passes the cell, the new value and the column name to SetField. The Long amounts cover C.I parts
' 1 to 5, their total CI and the first C.II part, and each amount has a Var twin and a read-only
' overload that takes a Boolean flag. The properties keep no state of their own, so they can be
' called in any order.
Option Strict Off
Option Explicit On

Imports System

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        'Campo testo libero C
        Public Property IntroC() As String
            Get
                ' Me(column) returns the cell's stored Object for the row's default version, and
                ' GetFieldString turns it into the String result; with Option Strict off, any
                ' conversion between the helper's return type and String is checked only at run
                ' time.
                Return GetFieldString(Me(dtBIL_005.IntroCColumn), dtBIL_005.IntroCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField receives the cell's present value, the new value and the column name
                ' rather than the DataColumn itself, so whatever it does to the row is keyed by
                ' that name string.
                SetField(Me(dtBIL_005.IntroCColumn), Value, dtBIL_005.IntroCColumn.ColumnName)
            End Set
        End Property
        'Campo testo libero C.I
        Public Property IntroCI() As String
            Get
                ' IntroCI is a column apart from IntroC, so writing one text leaves the other
                ' unchanged.
                Return GetFieldString(Me(dtBIL_005.IntroCIColumn), dtBIL_005.IntroCIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_005.IntroCIColumn), Value, dtBIL_005.IntroCIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Plain row.CI1 resolves to this parameterless read-write property, while row.CI1(True) or
        ''' row.CI1(False) resolves by its argument to the read-only overload below.
        ''' </summary>
        Public Property CI1() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CI1Column), dtBIL_005.CI1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_005.CI1Column), Value, dtBIL_005.CI1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Reads the same cell as CI1 and differs only by passing bolNegative to GetFieldlong, so
        ''' how the flag affects the result is decided there; this overload has no setter, so writes
        ''' go through CI1 without an argument.
        ''' </summary>
        Public ReadOnly Property CI1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CI1Column), _
                        dtBIL_005.CI1Column.ColumnName, bolNegative)
                End Get
        End Property
        ''' <summary>
        ''' CI1Var has its own column: after CI1 = 1200, CI1Var still holds its earlier cell value,
        ''' so the two must be set separately.
        ''' </summary>
        Public Property CI1Var() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CI1VarColumn), dtBIL_005.CI1VarColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_005.CI1VarColumn), Value, dtBIL_005.CI1VarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same pairing as CI1(bolNegative), but read from CI1VarColumn, so the flag never touches
        ''' the CI1 cell.
        ''' </summary>
        Public ReadOnly Property CI1Var(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CI1VarColumn), _
                        dtBIL_005.CI1VarColumn.ColumnName, bolNegative)
                End Get
        End Property

        ''' <summary>
        ''' CI2 through CI5 repeat the CI1 pattern, and in each one the getter, setter and flag
        ''' overload must name the same column for both the cell and ColumnName; a copy that mixed
        ''' CI2Column with CI3Column.ColumnName would read one cell while reporting another name.
        ''' </summary>
        Public Property CI2() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CI2Column), dtBIL_005.CI2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_005.CI2Column), Value, dtBIL_005.CI2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CI2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CI2Column), _
                        dtBIL_005.CI2Column.ColumnName, bolNegative)
                End Get
        End Property
        Public Property CI2Var() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CI2VarColumn), dtBIL_005.CI2VarColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_005.CI2VarColumn), Value, dtBIL_005.CI2VarColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CI2Var(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CI2VarColumn), _
                        dtBIL_005.CI2VarColumn.ColumnName, bolNegative)
                End Get
        End Property
        ''' <summary>
        ''' CI3 reads and writes only CI3Column; the flag overload below reads that same cell.
        ''' </summary>
        Public Property CI3() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CI3Column), dtBIL_005.CI3Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_005.CI3Column), Value, dtBIL_005.CI3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CI3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CI3Column), _
                        dtBIL_005.CI3Column.ColumnName, bolNegative)
                End Get
        End Property
        ''' <summary>
        ''' CI3Var is independent of CI3 in the same way CI1Var is of CI1.
        ''' </summary>
        Public Property CI3Var() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CI3VarColumn), dtBIL_005.CI3VarColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_005.CI3VarColumn), Value, dtBIL_005.CI3VarColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CI3Var(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CI3VarColumn), _
                        dtBIL_005.CI3VarColumn.ColumnName, bolNegative)
                End Get
        End Property


        ''' <summary>
        ''' CI4 follows the same get, set and flagged-read trio on CI4Column.
        ''' </summary>
        Public Property CI4() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CI4Column), dtBIL_005.CI4Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_005.CI4Column), Value, dtBIL_005.CI4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CI4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CI4Column), _
                        dtBIL_005.CI4Column.ColumnName, bolNegative)
                End Get
        End Property

        ''' <summary>
        ''' CI4Var stores its own Long and is not computed from CI4.
        ''' </summary>
        Public Property CI4Var() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CI4VarColumn), dtBIL_005.CI4VarColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_005.CI4VarColumn), Value, dtBIL_005.CI4VarColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CI4Var(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CI4VarColumn), _
                        dtBIL_005.CI4VarColumn.ColumnName, bolNegative)
                End Get
        End Property

        ''' <summary>
        ''' CI5 is the last of the C.I parts shown, on CI5Column.
        ''' </summary>
        Public Property CI5() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CI5Column), dtBIL_005.CI5Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_005.CI5Column), Value, dtBIL_005.CI5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CI5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CI5Column), _
                        dtBIL_005.CI5Column.ColumnName, bolNegative)
                End Get
        End Property
        ''' <summary>
        ''' CI5Var reads CI5VarColumn only, so changing CI5 has no effect on it.
        ''' </summary>
        Public Property CI5Var() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CI5VarColumn), dtBIL_005.CI5VarColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_005.CI5VarColumn), Value, dtBIL_005.CI5VarColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CI5Var(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CI5VarColumn), _
                        dtBIL_005.CI5VarColumn.ColumnName, bolNegative)
                End Get
        End Property

        ''' <summary>
        ''' CI is stored as bridator own column. Nothing here derives it from CI1 to CI5, so code that
        ''' changes a part has to set CI too if the two must agree.
        ''' </summary>
        Public Property CI() As Long
            Get
                ' With CI1 to CI5 stored as 100, 200, 0, 0 and 50, this getter still returns
                ' whatever CI's own cell holds, not 350, until a caller sets CI = 350.
                Return GetFieldlong(Me(dtBIL_005.CIColumn), dtBIL_005.CIColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_005.CIColumn), Value, dtBIL_005.CIColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of the CI total; like the parts, it has no setter and shares the cell with
        ''' CI.
        ''' </summary>
        Public ReadOnly Property CI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CIColumn), _
                        dtBIL_005.CIColumn.ColumnName, bolNegative)
                End Get
        End Property

        ''' <summary>
        ''' CIVar is likewise not summed from CI1Var to CI5Var, because the getter reads CIVarColumn
        ''' alone.
        ''' </summary>
        Public Property CIVar() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CIVarColumn), dtBIL_005.CIVarColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_005.CIVarColumn), Value, dtBIL_005.CIVarColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CIVar(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CIVarColumn), _
                        dtBIL_005.CIVarColumn.ColumnName, bolNegative)
                End Get
        End Property

        'Commento Tabella Totale C.I.
        Public Property CommentoCI() As String
            Get
                ' CommentoCI is free text held in its own column, and no amount property reads or
                ' writes it.
                Return GetFieldString(Me(dtBIL_005.CommentoCIColumn), dtBIL_005.CommentoCIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_005.CommentoCIColumn), Value, dtBIL_005.CommentoCIColumn.ColumnName)
            End Set
        End Property

        'Campo testo libero C.II
        Public Property IntroCII() As String
            Get
                ' IntroCII opens the C.II group; like the other texts, it goes through
                ' GetFieldString and SetField with its own column name.
                Return GetFieldString(Me(dtBIL_005.IntroCIIColumn), dtBIL_005.IntroCIIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_005.IntroCIIColumn), Value, dtBIL_005.IntroCIIColumn.ColumnName)
            End Set
        End Property
        'Campo testo libero C.II
        Public Property IntroCIIVar() As String
            Get
                ' This is a separate column from IntroCII, so each of the two texts has to be set
                ' on bridator own.
                Return GetFieldString(Me(dtBIL_005.IntroCIIVarColumn), dtBIL_005.IntroCIIVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writes IntroCIIVarColumn only, so IntroCII keeps its value.
                SetField(Me(dtBIL_005.IntroCIIVarColumn), Value, dtBIL_005.IntroCIIVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The C.II amounts follow the same layout as C.I: a value, bridator Var column, and a read-only
        ''' overload of each that takes the flag.
        ''' </summary>
        Public Property CII1() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII1Column), dtBIL_005.CII1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_005.CII1Column), Value, dtBIL_005.CII1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of CII1; it passes bolNegative to GetFieldlong exactly as the C.I overloads
        ''' do.
        ''' </summary>
        Public ReadOnly Property CII1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII1Column), _
                        dtBIL_005.CII1Column.ColumnName, bolNegative)
                End Get
        End Property
        Public Property CII1Var() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII1VarColumn), dtBIL_005.CII1VarColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_005.CII1VarColumn), Value, dtBIL_005.CII1VarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Last flagged overload, on CII1VarColumn; a new C.II part would need the same four
        ''' members: value, flagged value, Var and flagged Var.
        ''' </summary>
        Public ReadOnly Property CII1Var(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CII1VarColumn), _
                        dtBIL_005.CII1VarColumn.ColumnName, bolNegative)
                End Get
        End Property


    End Class
End Class
