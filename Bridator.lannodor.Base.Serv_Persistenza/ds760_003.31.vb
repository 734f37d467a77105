' Exposes the columns of a 760_003 data row as typed properties on the nested row class, and each
' one reads and writes through the field helpers inherited from DataRowBase. Every getter passes
' two things to its helper: the row's current value for a column, looked up through the column
' objects on dt760_003, and that column's name. Every setter passes the row cell, the new value
' and the same name to SetField. Most Long columns come as a pair: a read/write property whose
' getter passes False as the sign flag, and a read-only overload whose bolNegative argument goes
' through unchanged. String and Short columns have one read/write property and no flag. Nothing is
' cached, so both members of a pair always read the same stored cell.
Partial Public Class ds760_003
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

	Partial Public Class _760_003Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The caller's bolNegative goes unchanged to GetFieldlong, so the helper decides what the
        ''' flag does to the result, not this property.
        ''' </summary>
        Public ReadOnly Property NumAttiDisp_2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.NumAttiDisp_2Column), dt760_003.NumAttiDisp_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The parameterless getter fixes the flag to False, so Minusvalenze_2 and
        ''' Minusvalenze_2(False) return the same result; Visual Basic tells the two apart only by
        ''' their argument lists.
        ''' </summary>
        Public Property Minusvalenze_2() As Long
            Get
                Return GetFieldlong(Me(dt760_003.Minusvalenze_2Column), dt760_003.Minusvalenze_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter writes the same cell both getters read, so a value stored here is
                ' seen at once by either overload; any conversion or checking of the value is left
                ' to SetField.
                SetField(Me(dt760_003.Minusvalenze_2Column), value, dt760_003.Minusvalenze_2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is read-only; changing the value goes through the parameterless
        ''' Minusvalenze_2 setter.
        ''' </summary>
        Public ReadOnly Property Minusvalenze_2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.Minusvalenze_2Column), dt760_003.Minusvalenze_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as Minusvalenze_2: the getter passes False, and the overload below passes
        ''' the caller's flag.
        ''' </summary>
        Public Property NumAttiDisp_3() As Long
            Get
                Return GetFieldlong(Me(dt760_003.NumAttiDisp_3Column), dt760_003.NumAttiDisp_3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.NumAttiDisp_3Column), value, dt760_003.NumAttiDisp_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NumAttiDisp_3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.NumAttiDisp_3Column), dt760_003.NumAttiDisp_3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The "_3" columns are separate cells from the "_2" columns; no property here copies or
        ''' sums one into another.
        ''' </summary>
        Public Property Minusvalenze_3() As Long
            Get
                Return GetFieldlong(Me(dt760_003.Minusvalenze_3Column), dt760_003.Minusvalenze_3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.Minusvalenze_3Column), value, dt760_003.Minusvalenze_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Minusvalenze_3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.Minusvalenze_3Column), dt760_003.Minusvalenze_3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Dividendi_4 is read and written like the other Long columns; the getter hard-codes
        ''' False.
        ''' </summary>
        Public Property Dividendi_4() As Long
            Get
                Return GetFieldlong(Me(dt760_003.Dividendi_4Column), dt760_003.Dividendi_4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.Dividendi_4Column), value, dt760_003.Dividendi_4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Dividendi_4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.Dividendi_4Column), dt760_003.Dividendi_4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This string column carries no sign flag; GetFieldString alone decides what an empty or
        ''' unset cell returns.
        ''' </summary>
        Public Property VarCriteriVal() As String
            Get
                Return GetFieldString(Me(dt760_003.VarCriteriValColumn), dt760_003.VarCriteriValColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_003.VarCriteriValColumn), value, dt760_003.VarCriteriValColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Short column: the setter takes a Short, so callers must bring values into the range
        ''' -32768 to 32767 before assigning. For example, setting 5 stores 5 and reads back through
        ''' GetFieldShort.
        ''' </summary>
        Public Property NumModErrCont() As Short
            Get
                Return GetFieldShort(Me(dt760_003.NumModErrContColumn), dt760_003.NumModErrContColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_003.NumModErrContColumn), value, dt760_003.NumModErrContColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RendNozionale is a stored value that this class reads and writes; nothing here computes
        ''' it from other columns.
        ''' </summary>
        Public Property RendNozionale() As Long
            Get
                Return GetFieldlong(Me(dt760_003.RendNozionaleColumn), dt760_003.RendNozionaleColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.RendNozionaleColumn), value, dt760_003.RendNozionaleColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RendNozionale(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.RendNozionaleColumn), dt760_003.RendNozionaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' DiffArrotondamento is also only stored and read back; nothing here recomputes it when
        ''' other amounts change.
        ''' </summary>
        Public Property DiffArrotondamento() As Long
            Get
                Return GetFieldlong(Me(dt760_003.DiffArrotondamentoColumn), dt760_003.DiffArrotondamentoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.DiffArrotondamentoColumn), value, dt760_003.DiffArrotondamentoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DiffArrotondamento(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.DiffArrotondamentoColumn), dt760_003.DiffArrotondamentoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BILANCI_PN_Tot is held in its own column rather than summed from other properties, so it
        ''' keeps whatever value was last set, even if related columns change.
        ''' </summary>
        Public Property BILANCI_PN_Tot() As Long
            Get
                Return GetFieldlong(Me(dt760_003.BILANCI_PN_TotColumn), dt760_003.BILANCI_PN_TotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.BILANCI_PN_TotColumn), value, dt760_003.BILANCI_PN_TotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BILANCI_PN_Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.BILANCI_PN_TotColumn), dt760_003.BILANCI_PN_TotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The code and the amount for 41 sit in separate columns, VarAumCod41 as a string and
        ''' VarAumVal41 as a Long. Setting one never touches the other.
        ''' </summary>
        Public Property VarAumCod41() As String
            Get
                Return GetFieldString(Me(dt760_003.VarAumCod41Column), dt760_003.VarAumCod41Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_003.VarAumCod41Column), value, dt760_003.VarAumCod41Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal41() As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal41Column), dt760_003.VarAumVal41Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.VarAumVal41Column), value, dt760_003.VarAumVal41Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calling VarAumVal41(True) and VarAumVal41(False) reads the same cell each time; only the
        ''' flag given to GetFieldlong differs.
        ''' </summary>
        Public ReadOnly Property VarAumVal41(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal41Column), dt760_003.VarAumVal41Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short column with no flag, read through GetFieldShort. Only the Short range is enforced
        ''' here, by the parameter type.
        ''' </summary>
        Public Property Aum_RidCoopFlag() As Short
            Get
                Return GetFieldShort(Me(dt760_003.Aum_RidCoopFlagColumn), dt760_003.Aum_RidCoopFlagColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_003.Aum_RidCoopFlagColumn), value, dt760_003.Aum_RidCoopFlagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VarAumCod42 and VarAumVal42 work the same way as the 41 pair, with independent columns
        ''' for the code and the amount.
        ''' </summary>
        Public Property VarAumCod42() As String
            Get
                Return GetFieldString(Me(dt760_003.VarAumCod42Column), dt760_003.VarAumCod42Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_003.VarAumCod42Column), value, dt760_003.VarAumCod42Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal42() As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal42Column), dt760_003.VarAumVal42Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.VarAumVal42Column), value, dt760_003.VarAumVal42Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal42(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal42Column), dt760_003.VarAumVal42Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RisSinistriPerPrec uses the usual Long pair: a read/write property with the flag fixed
        ''' to False, and an overload below that takes the caller's flag.
        ''' </summary>
        Public Property RisSinistriPerPrec() As Long
            Get
                Return GetFieldlong(Me(dt760_003.RisSinistriPerPrecColumn), dt760_003.RisSinistriPerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.RisSinistriPerPrecColumn), value, dt760_003.RisSinistriPerPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RisSinistriPerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.RisSinistriPerPrecColumn), dt760_003.RisSinistriPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Dim 42 columns are distinct from the Aum 42 columns of the same number; writing
        ''' VarDimCod42 leaves VarAumCod42 unchanged.
        ''' </summary>
        Public Property VarDimCod42() As String
            Get
                Return GetFieldString(Me(dt760_003.VarDimCod42Column), dt760_003.VarDimCod42Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_003.VarDimCod42Column), value, dt760_003.VarDimCod42Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal42() As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarDimVal42Column), dt760_003.VarDimVal42Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.VarDimVal42Column), value, dt760_003.VarDimVal42Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal42(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarDimVal42Column), dt760_003.VarDimVal42Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CorrIVA is stored and returned as a Long, like every amount column in this class.
        ''' </summary>
        Public Property CorrIVA() As Long
            Get
                Return GetFieldlong(Me(dt760_003.CorrIVAColumn), dt760_003.CorrIVAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.CorrIVAColumn), value, dt760_003.CorrIVAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CorrIVA(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.CorrIVAColumn), dt760_003.CorrIVAColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ReddEsenteZFU is read and written directly; the ReddZFUDicuiColl properties below do not
        ''' use it.
        ''' </summary>
        Public Property ReddEsenteZFU() As Long
            Get
                Return GetFieldlong(Me(dt760_003.ReddEsenteZFUColumn), dt760_003.ReddEsenteZFUColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.ReddEsenteZFUColumn), value, dt760_003.ReddEsenteZFUColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddEsenteZFU(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.ReddEsenteZFUColumn), dt760_003.ReddEsenteZFUColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This amount is held in bridator own column, separate from ReddEsenteZFU. Nothing here derives
        ''' one from the other, so each must be set explicitly.
        ''' </summary>
        Public Property ReddZFUDicuiColl() As Long
            Get
                ' The getter passes False as the flag, as the other parameterless Long getters do.
                Return GetFieldlong(Me(dt760_003.ReddZFUDicuiCollColumn), dt760_003.ReddZFUDicuiCollColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.ReddZFUDicuiCollColumn), value, dt760_003.ReddZFUDicuiCollColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The read-only overload passes bolNegative through for the same ReddZFUDicuiColl cell.
        ''' </summary>
        Public ReadOnly Property ReddZFUDicuiColl(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.ReddZFUDicuiCollColumn), dt760_003.ReddZFUDicuiCollColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ReddEsenteCoop has only the read/write property, so its getter always passes False to
        ''' GetFieldlong. After setting 1500, ReddEsenteCoop returns whatever GetFieldlong produces
        ''' for that stored cell with the flag False.
        ''' </summary>
        Public Property ReddEsenteCoop() As Long
            Get
                Return GetFieldlong(Me(dt760_003.ReddEsenteCoopColumn), dt760_003.ReddEsenteCoopColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.ReddEsenteCoopColumn), value, dt760_003.ReddEsenteCoopColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
