' Gives typed access to the cells of a _BIL_008Row, a DataRowBase row nested in the
' dsTraBIL_Dichiarazione dataset. Every property finds its cell through a column object held by
' dtBIL_008, reads it with Me(column), and hands the raw value and the column name to the base
' helpers GetFieldlong, GetFieldString or SetField, so all conversion and write rules live in
' those helpers. Each Long column is exposed twice: as a read-write property and as a read-only
' overload that takes bolNegative. The three String columns have a single read-write property and
' no flag. No property touches any column other than its own.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_008Row
        Inherits DataRowBase

        ''' <summary>
        ''' The parameterless form always passes False, so it returns the amount with bridator stored
        ''' sign. It is also the only form with a setter.
        ''' </summary>
        Public Property EccAntIRAP_C() As Long
            Get
                ' Me(column) fetches the cell through the DataRow indexer, so the value may be
                ' DBNull; turning it into a Long is left to GetFieldlong, and this getter does no
                ' conversion of its own.
                Return GetFieldlong(Me(dtBIL_008.EccAntIRAP_CColumn), dtBIL_008.EccAntIRAP_CColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The current cell value, the new value and the column name all go to SetField, so
                ' any effect of a write is decided there; this setter adds no range or sign check,
                ' and a negative Long is passed through as given.
                SetField(Me(dtBIL_008.EccAntIRAP_CColumn), Value, dtBIL_008.EccAntIRAP_CColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB picks between the two EccAntIRAP_C forms by their argument lists.
        ''' row.EccAntIRAP_C(True) reaches this read-only form, while row.EccAntIRAP_C = 10 can only
        ''' use the parameterless one. The flag is forwarded unchanged, so EccAntIRAP_C(False) and
        ''' EccAntIRAP_C give the same result.
        ''' </summary>
        Public ReadOnly Property EccAntIRAP_C(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.EccAntIRAP_CColumn), dtBIL_008.EccAntIRAP_CColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _P and _C suffixed properties map to distinct columns, so EccRivAntIRAP_P and
        ''' EccRivAntIRAP_C are read and written independently; setting one leaves the other as it
        ''' was.
        ''' </summary>
        Public Property EccRivAntIRAP_P() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.EccRivAntIRAP_PColumn), dtBIL_008.EccRivAntIRAP_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_008.EccRivAntIRAP_PColumn), Value, dtBIL_008.EccRivAntIRAP_PColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like the other flagged overloads, this form passes bolNegative straight to GetFieldlong
        ''' and has no setter, so writes must go through EccRivAntIRAP_P without arguments.
        ''' </summary>
        Public ReadOnly Property EccRivAntIRAP_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.EccRivAntIRAP_PColumn), dtBIL_008.EccRivAntIRAP_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccRivAntIRAP_C() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.EccRivAntIRAP_CColumn), dtBIL_008.EccRivAntIRAP_CColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_008.EccRivAntIRAP_CColumn), Value, dtBIL_008.EccRivAntIRAP_CColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccRivAntIRAP_C(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.EccRivAntIRAP_CColumn), dtBIL_008.EccRivAntIRAP_CColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AntIRAPPrec_P() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.AntIRAPPrec_PColumn), dtBIL_008.AntIRAPPrec_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_008.AntIRAPPrec_PColumn), Value, dtBIL_008.AntIRAPPrec_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AntIRAPPrec_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.AntIRAPPrec_PColumn), dtBIL_008.AntIRAPPrec_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AntIRAPPrec_C() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.AntIRAPPrec_CColumn), dtBIL_008.AntIRAPPrec_CColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_008.AntIRAPPrec_CColumn), Value, dtBIL_008.AntIRAPPrec_CColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AntIRAPPrec_C(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.AntIRAPPrec_CColumn), dtBIL_008.AntIRAPPrec_CColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E203Diff and E203Ant are separate stored columns, and no accessor here computes one from
        ''' the other.
        ''' </summary>
        Public Property E203Diff() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.E203DiffColumn), dtBIL_008.E203DiffColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_008.E203DiffColumn), Value, dtBIL_008.E203DiffColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E203Diff(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.E203DiffColumn), dtBIL_008.E203DiffColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E203Ant() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.E203AntColumn), dtBIL_008.E203AntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_008.E203AntColumn), Value, dtBIL_008.E203AntColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E203Ant(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.E203AntColumn), dtBIL_008.E203AntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This text column is read through GetFieldString, which takes no sign flag, so it has no
        ''' bolNegative overload, unlike the Long columns around it.
        ''' </summary>
        Public Property IncTabCommValore() As String
            Get
                Return GetFieldString(Me(dtBIL_008.IncTabCommValoreColumn), dtBIL_008.IncTabCommValoreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_008.IncTabCommValoreColumn), Value, dtBIL_008.IncTabCommValoreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Worked case: after row.A1Var = 500, both row.A1Var and row.A1Var(False) read back
        ''' through GetFieldlong with False, so they match. Only A1Var(True) can differ, by whatever
        ''' rule GetFieldlong applies to the flag.
        ''' </summary>
        Public Property A1Var() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.A1VarColumn), dtBIL_008.A1VarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_008.A1VarColumn), Value, dtBIL_008.A1VarColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A1Var(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.A1VarColumn), dtBIL_008.A1VarColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A2Var() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.A2VarColumn), dtBIL_008.A2VarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_008.A2VarColumn), Value, dtBIL_008.A2VarColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A2Var(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.A2VarColumn), dtBIL_008.A2VarColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A3Var() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.A3VarColumn), dtBIL_008.A3VarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_008.A3VarColumn), Value, dtBIL_008.A3VarColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A3Var(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.A3VarColumn), dtBIL_008.A3VarColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A4Var() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.A4VarColumn), dtBIL_008.A4VarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_008.A4VarColumn), Value, dtBIL_008.A4VarColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A4Var(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.A4VarColumn), dtBIL_008.A4VarColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A5Var() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.A5VarColumn), dtBIL_008.A5VarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_008.A5VarColumn), Value, dtBIL_008.A5VarColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A5Var(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.A5VarColumn), dtBIL_008.A5VarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AVar is kept in its own column and is not summed from A1Var through A5Var here. Writing
        ''' A3Var, for instance, leaves AVar unchanged until some caller sets it.
        ''' </summary>
        Public Property AVar() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.AVarColumn), dtBIL_008.AVarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_008.AVarColumn), Value, dtBIL_008.AVarColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AVar(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.AVarColumn), dtBIL_008.AVarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IncludiDettA1 and IncludiDettA5 are String columns read through GetFieldString. Setting
        ''' IncludiDettA1 does not change TotDettA1 or any other column in this class.
        ''' </summary>
        Public Property IncludiDettA1() As String
            Get
                Return GetFieldString(Me(dtBIL_008.IncludiDettA1Column), dtBIL_008.IncludiDettA1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_008.IncludiDettA1Column), Value, dtBIL_008.IncludiDettA1Column.ColumnName)
            End Set
        End Property

        Public Property IncludiDettA5() As String
            Get
                Return GetFieldString(Me(dtBIL_008.IncludiDettA5Column), dtBIL_008.IncludiDettA5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_008.IncludiDettA5Column), Value, dtBIL_008.IncludiDettA5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TotDettA1 is a plain stored Long with the same getter, setter and flagged overload as
        ''' the other amounts, and nothing here recalculates it.
        ''' </summary>
        Public Property TotDettA1() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.TotDettA1Column), dtBIL_008.TotDettA1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_008.TotDettA1Column), Value, dtBIL_008.TotDettA1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotDettA1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.TotDettA1Column), dtBIL_008.TotDettA1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is a separate column from TotDettA1, with bridator own storage. Writing one never
        ''' updates the other.
        ''' </summary>
        Public Property Q_TotDettA1() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.Q_TotDettA1Column), dtBIL_008.Q_TotDettA1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_008.Q_TotDettA1Column), Value, dtBIL_008.Q_TotDettA1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every other flagged overload, this one is read-only and forwards bolNegative
        ''' unchanged, so Q_TotDettA1(False) equals Q_TotDettA1.
        ''' </summary>
        Public ReadOnly Property Q_TotDettA1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.Q_TotDettA1Column), dtBIL_008.Q_TotDettA1Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
