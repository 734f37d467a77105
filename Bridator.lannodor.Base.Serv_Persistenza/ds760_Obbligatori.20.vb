' Gives each row of table 760_027 typed properties over its columns, so callers can read and write
' Int64 and Int16 values by name instead of through the untyped row indexer. Each getter fetches
' the raw cell with Me(column) and hands it, along with that column's name, to GetFieldlong or
' GetFieldShort from DataRowBase. Each setter hands the value and the column name to SetField.
' Every Int64 column except N37DaRQ has a read-write property and a read-only overload that takes
' a sign flag. Only the S84ACE setter filters its input before writing.
Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.lannodor.Base.Serv_Class
Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _760_027Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Only the flag-taking read-only form is declared for N37DaRQ, so unlike N37 below it has
        ''' no typed setter, and every read must choose the sign flag explicitly.
        ''' </summary>
        Public ReadOnly Property N37DaRQ(ByVal bolNegative As Boolean) As Int64
            Get
                ' The flag goes unchanged to GetFieldlong. How it affects the returned number is
                ' decided there, not in this class.
                Return GetFieldlong(Me(dt760_027.N37DaRQColumn), dt760_027.N37DaRQColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The parameterless getter is the same read as N37(False). Both forms use the same column,
        ''' so what the setter writes is what either getter reads back, subject to GetFieldlong's
        ''' handling of the flag.
        ''' </summary>
        Public Property N37() As Int64
            Get
                ' No null check happens here. What comes back for a DBNull cell is up to
                ' GetFieldlong, and the same holds for every Int64 getter in this class.
                Return GetFieldlong(Me(dt760_027.N37Column), dt760_027.N37Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' The setter does no check of its own before calling SetField, so any Int64,
                ' negative or zero included, is passed on.
                SetField(Me(dt760_027.N37Column), Value, dt760_027.N37Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Supplying the Boolean argument selects this read-only overload, and omitting it selects
        ''' the read-write N37 above. Visual Basic tells the two apart only by their parameter
        ''' lists.
        ''' </summary>
        Public ReadOnly Property N37(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_027.N37Column), dt760_027.N37Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N38() As Int64
            Get
                ' N38 repeats the N37 pattern. When editing either getter, keep both pointed at
                ' the same column, or N38 and N38(False) would stop agreeing.
                Return GetFieldlong(Me(dt760_027.N38Column), dt760_027.N38Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_027.N38Column), Value, dt760_027.N38Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N38(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_027.N38Column), dt760_027.N38Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSosQ() As Int64
            Get
                ' The cell and the name passed alongside it both come from the same column object.
                ' A renamed column therefore cannot leave them out of step.
                Return GetFieldlong(Me(dt760_027.ImpSosQColumn), dt760_027.ImpSosQColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_027.ImpSosQColumn), Value, dt760_027.ImpSosQColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSosQ(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_027.ImpSosQColumn), dt760_027.ImpSosQColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreIrpegQ7() As Int64
            Get
                ' CreIrpegQ7 follows the same pair shape. Its setter writes whatever it receives,
                ' like every Int64 setter here.
                Return GetFieldlong(Me(dt760_027.CreIrpegQ7Column), dt760_027.CreIrpegQ7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_027.CreIrpegQ7Column), Value, dt760_027.CreIrpegQ7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreIrpegQ7(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_027.CreIrpegQ7Column), dt760_027.CreIrpegQ7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Calc_S() As Int16
            Get
                ' Int16 columns go through GetFieldShort, which takes no sign flag. That is why
                ' Calc_S, S84ACE, S84CalcEcc, FlagS85c2 and Q62Calc have no read-only overload.
                Return GetFieldShort(Me(dt760_027.Calc_SColumn), dt760_027.Calc_SColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_027.Calc_SColumn), Value, dt760_027.Calc_SColumn.ColumnName)
            End Set
        End Property

        Public Property S84ACE() As Int16
            Get
                Return GetFieldShort(Me(dt760_027.S84ACEColumn), dt760_027.S84ACEColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The check is a substring test on the value's decimal text. For 1 the text is
                ' "1", which "0|1" contains, so the value is written. For 2 the text is "2" and
                ' for -1 it is "-1", and neither is contained, so both are rejected. No other
                ' Int16 produces a substring of "0|1", so only 0 and 1 get through.
                If Not "0|1".Contains(Value.ToString) Then
                    ' On rejection a modal message box names the value and the column. Exit
                    ' Property then leaves the cell as it was, and the caller gets neither an
                    ' exception nor a return value telling it the write was skipped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S84ACE della tabella 760_027", Value.ToString))
                    Exit Property
                End If

                ' This line is reached only for 0 or 1. From here the write goes through the same
                ' SetField path as every other setter.
                SetField(Me(dt760_027.S84ACEColumn), Value, dt760_027.S84ACEColumn.ColumnName)
            End Set
        End Property

        Public Property S84CalcEcc() As Int16
            Get
                Return GetFieldShort(Me(dt760_027.S84CalcEccColumn), dt760_027.S84CalcEccColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Unlike S84ACE just above, this Int16 setter writes any value it is given.
                SetField(Me(dt760_027.S84CalcEccColumn), Value, dt760_027.S84CalcEccColumn.ColumnName)
            End Set
        End Property

        Public Property S84Ecc() As Int64
            Get
                ' S84Ecc and S84 below are separate columns with identical accessor shapes.
                ' Changing one accessor does not affect the other.
                Return GetFieldlong(Me(dt760_027.S84EccColumn), dt760_027.S84EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_027.S84EccColumn), Value, dt760_027.S84EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S84Ecc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_027.S84EccColumn), dt760_027.S84EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S84() As Int64
            Get
                ' S84's getter passes False as its sign flag, just like the other parameterless
                ' Int64 getters.
                Return GetFieldlong(Me(dt760_027.S84Column), dt760_027.S84Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_027.S84Column), Value, dt760_027.S84Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S84(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_027.S84Column), dt760_027.S84Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike S84ACE, this setter does not check bridator range. Any Int16 is passed straight to
        ''' SetField.
        ''' </summary>
        Public Property FlagS85c2() As Int16
            Get
                Return GetFieldShort(Me(dt760_027.FlagS85c2Column), dt760_027.FlagS85c2Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_027.FlagS85c2Column), Value, dt760_027.FlagS85c2Column.ColumnName)
            End Set
        End Property

        Public Property S85c2() As Int64
            Get
                ' S85c2 is a distinct column from FlagS85c2 above. Nothing here links the flag's
                ' value to whether this amount is read or written.
                Return GetFieldlong(Me(dt760_027.S85c2Column), dt760_027.S85c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_027.S85c2Column), Value, dt760_027.S85c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S85c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_027.S85c2Column), dt760_027.S85c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S85() As Int64
            Get
                ' S85 follows the same read-write plus flag-overload pattern and has no validation
                ' on its setter.
                Return GetFieldlong(Me(dt760_027.S85Column), dt760_027.S85Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_027.S85Column), Value, dt760_027.S85Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S85(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_027.S85Column), dt760_027.S85Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q62DaRC() As Int64
            Get
                ' Q62DaRC, Q62DaRD, Q62DaRF, Q62DaRG and Q62DaRH are five separate columns with
                ' the same accessor shape. Each one must reference its own ColumnName in both the
                ' cell lookup and the name argument.
                Return GetFieldlong(Me(dt760_027.Q62DaRCColumn), dt760_027.Q62DaRCColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_027.Q62DaRCColumn), Value, dt760_027.Q62DaRCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62DaRC(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_027.Q62DaRCColumn), dt760_027.Q62DaRCColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q62DaRD() As Int64
            Get
                Return GetFieldlong(Me(dt760_027.Q62DaRDColumn), dt760_027.Q62DaRDColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_027.Q62DaRDColumn), Value, dt760_027.Q62DaRDColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The overload exists for each Q62DaR column so a caller can read with a flag other than
        ''' the default False.
        ''' </summary>
        Public ReadOnly Property Q62DaRD(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_027.Q62DaRDColumn), dt760_027.Q62DaRDColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q62DaRF() As Int64
            Get
                Return GetFieldlong(Me(dt760_027.Q62DaRFColumn), dt760_027.Q62DaRFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_027.Q62DaRFColumn), Value, dt760_027.Q62DaRFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62DaRF(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_027.Q62DaRFColumn), dt760_027.Q62DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q62DaRG() As Int64
            Get
                Return GetFieldlong(Me(dt760_027.Q62DaRGColumn), dt760_027.Q62DaRGColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_027.Q62DaRGColumn), Value, dt760_027.Q62DaRGColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62DaRG(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_027.Q62DaRGColumn), dt760_027.Q62DaRGColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q62DaRH() As Int64
            Get
                Return GetFieldlong(Me(dt760_027.Q62DaRHColumn), dt760_027.Q62DaRHColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_027.Q62DaRHColumn), Value, dt760_027.Q62DaRHColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62DaRH(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_027.Q62DaRHColumn), dt760_027.Q62DaRHColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q62_S175c1() As Int64
            Get
                ' Q62_S175c1 and Q62_S175c2 follow the same pair pattern. Their setters write any
                ' Int64 unchecked.
                Return GetFieldlong(Me(dt760_027.Q62_S175c1Column), dt760_027.Q62_S175c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_027.Q62_S175c1Column), Value, dt760_027.Q62_S175c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62_S175c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_027.Q62_S175c1Column), dt760_027.Q62_S175c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q62_S175c2() As Int64
            Get
                Return GetFieldlong(Me(dt760_027.Q62_S175c2Column), dt760_027.Q62_S175c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_027.Q62_S175c2Column), Value, dt760_027.Q62_S175c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62_S175c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_027.Q62_S175c2Column), dt760_027.Q62_S175c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This setter does not check bridator range either. Only S84ACE enforces the 0 or 1 rule among
        ''' the short fields.
        ''' </summary>
        Public Property Q62Calc() As Int16
            Get
                ' As with Calc_S and S84CalcEcc, what GetFieldShort returns for an empty cell is
                ' decided in the base class, not by this getter.
                Return GetFieldShort(Me(dt760_027.Q62CalcColumn), dt760_027.Q62CalcColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_027.Q62CalcColumn), Value, dt760_027.Q62CalcColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
