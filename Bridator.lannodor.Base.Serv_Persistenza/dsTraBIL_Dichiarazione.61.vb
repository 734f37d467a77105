Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Each amount has two accessors: this read/write form and a read-only overload taking
        ''' bolNegative. This getter makes the same GetFieldlong call with False, so CIII7Var and
        ''' CIII7Var(False) always return the same value.
        ''' </summary>
        Public Property CIII7Var() As Long
            Get
                ' Each accessor passes the same dtBIL_005 column object twice, once to index the
                ' row and once for its ColumnName. An accessor copied for a new field has to
                ' change both, or the value and the name handed to the helper would come from
                ' different columns.
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIII7VarColumn), Me.dtBIL_005.CIII7VarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter has no sign flag, so Value goes to SetField as given, however the
                ' amount was read.
                Me.SetField(Me(Me.dtBIL_005.CIII7VarColumn), Value, Me.dtBIL_005.CIII7VarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only reads accept bolNegative. With no matching setter, the flag affects what is
        ''' returned and never what is stored.
        ''' </summary>
        Public ReadOnly Property CIII7Var(ByVal bolNegative As Boolean) As Long
            Get
                ' Like every accessor here, this reads through Me(column). On a row whose RowState
                ' is Deleted, that read throws DeletedRowInaccessibleException.
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIII7VarColumn), Me.dtBIL_005.CIII7VarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VB picks between the two CIII properties by argument count. Plain CIII binds to this
        ''' read/write form, while CIII(True) or CIII(False) binds to the read-only form below, so
        ''' callers ask for a signed read by passing the flag.
        ''' </summary>
        Public Property CIII() As Long
            Get
                ' The DataRow indexer returns the row's current value, and a null column arrives
                ' here as DBNull.Value rather than as an exception. Turning that into a Long is
                ' left entirely to GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIIIColumn), Me.dtBIL_005.CIIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField gets the value now in the row first, the new Value second and the
                ' column name third, so it has both the old and the new amount at hand. Every
                ' setter in this class keeps that argument order.
                Me.SetField(Me(Me.dtBIL_005.CIIIColumn), Value, Me.dtBIL_005.CIIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag only changes the third argument of GetFieldlong. The column and the stored
        ''' value it reads are the same ones the read/write CIII uses.
        ''' </summary>
        Public ReadOnly Property CIII(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIIIColumn), Me.dtBIL_005.CIIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Var columns are separate stored values. Writing CIII passes only the CIII column to
        ''' SetField, so CIIIVar keeps whatever it held until it is set itself.
        ''' </summary>
        Public Property CIIIVar() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIIIVarColumn), Me.dtBIL_005.CIIIVarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The current value is read through the indexer before SetField is called. So this
                ' setter also depends on the row being readable, and it fails on a Deleted row
                ' just as the getters do.
                Me.SetField(Me(Me.dtBIL_005.CIIIVarColumn), Value, Me.dtBIL_005.CIIIVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CIIIVar(False) returns exactly what CIIIVar returns, and only True changes what
        ''' GetFieldlong is asked to do.
        ''' </summary>
        Public ReadOnly Property CIIIVar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIIIVarColumn), Me.dtBIL_005.CIIIVarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Text fields are read through GetFieldString and take no sign flag. Only the Long amounts
        ''' have a bolNegative overload.
        ''' </summary>
        Public Property CommentoCIII() As String
            Get
                ' GetFieldString receives two arguments, the value and the column name, instead of
                ' three, since there is no bolNegative to forward.
                Return Me.GetFieldString(Me(Me.dtBIL_005.CommentoCIIIColumn), Me.dtBIL_005.CommentoCIIIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The same SetField call shape serves String and Long columns. Here Value is a
                ' String, so the base class decides which overload or conversion applies, not this
                ' row.
                Me.SetField(Me(Me.dtBIL_005.CommentoCIIIColumn), Value, Me.dtBIL_005.CommentoCIIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' IntroPartContrAC is a text column with no sign handling. An empty or missing value is
        ''' dealt with by GetFieldString and SetField, not by this property.
        ''' </summary>
        Public Property IntroPartContrAC() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.IntroPartContrACColumn), Me.dtBIL_005.IntroPartContrACColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_005.IntroPartContrACColumn), Value, Me.dtBIL_005.IntroPartContrACColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This total is a stored column like the others. Setting TotPartContrAC touches neither
        ''' IntroPartContrAC nor CommentoPartContrAC.
        ''' </summary>
        Public Property TotPartContrAC() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.TotPartContrACColumn), Me.dtBIL_005.TotPartContrACColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.TotPartContrACColumn), Value, Me.dtBIL_005.TotPartContrACColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TotPartContrAC(False) returns what TotPartContrAC returns; only True changes the flag
        ''' handed to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property TotPartContrAC(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.TotPartContrACColumn), Me.dtBIL_005.TotPartContrACColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CommentoPartContrAC() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.CommentoPartContrACColumn), Me.dtBIL_005.CommentoPartContrACColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_005.CommentoPartContrACColumn), Value, Me.dtBIL_005.CommentoPartContrACColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The PartCollAC group repeats the PartContrAC group above: an Intro text, a Long total
        ''' with a signed read-only overload, and a Commento text. Each sits on its own column.
        ''' </summary>
        Public Property IntroPartCollAC() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.IntroPartCollACColumn), Me.dtBIL_005.IntroPartCollACColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_005.IntroPartCollACColumn), Value, Me.dtBIL_005.IntroPartCollACColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Assigning TotPartCollAC replaces the stored total outright. Nothing here adds to it or
        ''' recalculates it from other columns of the row.
        ''' </summary>
        Public Property TotPartCollAC() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.TotPartCollACColumn), Me.dtBIL_005.TotPartCollACColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.TotPartCollACColumn), Value, Me.dtBIL_005.TotPartCollACColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPartCollAC(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.TotPartCollACColumn), Me.dtBIL_005.TotPartCollACColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CommentoPartCollAC() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.CommentoPartCollACColumn), Me.dtBIL_005.CommentoPartCollACColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_005.CommentoPartCollACColumn), Value, Me.dtBIL_005.CommentoPartCollACColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' IntroCIV is text only. The CIV amounts that follow each have a read/write form and a
        ''' signed read-only form, as CIII does.
        ''' </summary>
        Public Property IntroCIV() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.IntroCIVColumn), Me.dtBIL_005.IntroCIVColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_005.IntroCIVColumn), Value, Me.dtBIL_005.IntroCIVColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CIV1, CIV2 and CIV3 each map to their own column and their own Var column, giving six
        ''' stored Long values beside CIV and CIVVar.
        ''' </summary>
        Public Property CIV1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIV1Column), Me.dtBIL_005.CIV1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' For example, after CIV1 = 100 the CIV1 column holds whatever SetField stores for
                ' 100. CIV1Var, CIV and CIVVar keep their earlier values.
                Me.SetField(Me(Me.dtBIL_005.CIV1Column), Value, Me.dtBIL_005.CIV1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CIV1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIV1Column), Me.dtBIL_005.CIV1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CIV1Var sits on CIV1VarColumn, so it can differ from CIV1 freely; nothing here keeps the
        ''' two in step.
        ''' </summary>
        Public Property CIV1Var() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIV1VarColumn), Me.dtBIL_005.CIV1VarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.CIV1VarColumn), Value, Me.dtBIL_005.CIV1VarColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CIV1Var(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIV1VarColumn), Me.dtBIL_005.CIV1VarColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CIV2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIV2Column), Me.dtBIL_005.CIV2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.CIV2Column), Value, Me.dtBIL_005.CIV2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CIV2(True) and CIV2(False) read the same stored value and differ only in the flag passed
        ''' to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property CIV2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIV2Column), Me.dtBIL_005.CIV2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CIV2Var() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIV2VarColumn), Me.dtBIL_005.CIV2VarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.CIV2VarColumn), Value, Me.dtBIL_005.CIV2VarColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CIV2Var(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIV2VarColumn), Me.dtBIL_005.CIV2VarColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CIV3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIV3Column), Me.dtBIL_005.CIV3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.CIV3Column), Value, Me.dtBIL_005.CIV3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CIV3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIV3Column), Me.dtBIL_005.CIV3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CIV3Var() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIV3VarColumn), Me.dtBIL_005.CIV3VarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.CIV3VarColumn), Value, Me.dtBIL_005.CIV3VarColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CIV3Var(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIV3VarColumn), Me.dtBIL_005.CIV3VarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CIV is stored on bridator own. No accessor here sums it from CIV1, CIV2 and CIV3, and each
        ''' setter passes only bridator own column to SetField, so setting a part leaves CIV unchanged.
        ''' </summary>
        Public Property CIV() As Long
            Get
                ' The getter reads CIVColumn alone. A caller who needs the sum of the parts must
                ' add the three reads itself: CIV1 = 10, CIV2 = 20 and CIV3 = 30 give 60, whatever
                ' CIV holds.
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIVColumn), Me.dtBIL_005.CIVColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing CIV does not spread the value back into CIV1, CIV2 or CIV3, and those
                ' columns keep their values.
                Me.SetField(Me(Me.dtBIL_005.CIVColumn), Value, Me.dtBIL_005.CIVColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CIV(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIVColumn), Me.dtBIL_005.CIVColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CIVVar is the last amount of the row and follows the same pattern: its own column, a
        ''' read/write form and a read-only form taking bolNegative.
        ''' </summary>
        Public Property CIVVar() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIVVarColumn), Me.dtBIL_005.CIVVarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.CIVVarColumn), Value, Me.dtBIL_005.CIVVarColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CIVVar(ByVal bolNegative As Boolean) As Long
            Get
                ' Like every bolNegative overload here, this only forwards the flag. Any sign
                ' treatment happens inside GetFieldlong, not in this row class.
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIVVarColumn), Me.dtBIL_005.CIVVarColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
