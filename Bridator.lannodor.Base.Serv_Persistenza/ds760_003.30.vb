' Adds typed accessors to a row of the ds760_003 data set, so callers read and write its columns
' as Long, Short or String values instead of raw cell objects. Every accessor gets the cell with
' Me(column), using a column object held by dt760_003, and passes that cell and the column's name
' to a base-class helper: GetFieldlong, GetFieldShort or GetFieldString to read, and SetField to
' write. Most Long columns have two properties: a parameterless read-write one whose getter passes
' False as the flag, and a read-only overload that takes bolNegative and passes it through
' unchanged. Short and String columns have a single read-write property and no flag. No accessor
' caches a value, so each get and set reaches the cell at the time of the call.
Partial Public Class ds760_003
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_003Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' S4c3 is exposed here only through the flagged read-only form, so a caller must choose
        ''' the flag on every read; values reach this column by some route other than these
        ''' accessors.
        ''' </summary>
        Public ReadOnly Property S4c3(ByVal bolNegative As Boolean) As Long
            Get
                ' The cell, the column name and the caller's flag go to GetFieldlong unchanged, so
                ' any handling of sign or empty cells comes from that helper and not from this
                ' property.
                Return GetFieldlong(Me(dt760_003.S4c3Column), dt760_003.S4c3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Paired property. The parameterless form both reads and writes the column, and bridator getter
        ''' returns exactly what S4c4(False) returns. The overload below only reads.
        ''' </summary>
        Public Property S4c4() As Long
            Get
                Return GetFieldlong(Me(dt760_003.S4c4Column), dt760_003.S4c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter writes only S4c4's own cell through SetField and does not involve the
                ' flag, so the flag affects reads alone.
                SetField(Me(dt760_003.S4c4Column), value, dt760_003.S4c4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Because the parameterless getter hard-codes False, calling this overload with True is
        ''' the only way to read S4c4 with the other flag value.
        ''' </summary>
        Public ReadOnly Property S4c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.S4c4Column), dt760_003.S4c4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This Short column is read through GetFieldShort, which takes no sign flag, so it has no
        ''' bolNegative overload, unlike the Long columns.
        ''' </summary>
        Public Property NumModSocAgr() As Short
            Get
                Return GetFieldShort(Me(dt760_003.NumModSocAgrColumn), dt760_003.NumModSocAgrColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_003.NumModSocAgrColumn), value, dt760_003.NumModSocAgrColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same Short pattern: reads go through GetFieldShort with the cell and column name, and
        ''' writes go through SetField with the same pair.
        ''' </summary>
        Public Property TerrFabbr_Flag() As Short
            Get
                Return GetFieldShort(Me(dt760_003.TerrFabbr_FlagColumn), dt760_003.TerrFabbr_FlagColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_003.TerrFabbr_FlagColumn), value, dt760_003.TerrFabbr_FlagColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Short pattern again; the getter and setter name the same column object, so the value
        ''' just set is the value a later get returns.
        ''' </summary>
        Public Property Art106_c2_Flag() As Short
            Get
                Return GetFieldShort(Me(dt760_003.Art106_c2_FlagColumn), dt760_003.Art106_c2_FlagColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_003.Art106_c2_FlagColumn), value, dt760_003.Art106_c2_FlagColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' String column read with GetFieldString; any conversion of an empty or missing cell is
        ''' left to that helper.
        ''' </summary>
        Public Property UnicoStpRS() As String
            Get
                Return GetFieldString(Me(dt760_003.UnicoStpRSColumn), dt760_003.UnicoStpRSColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_003.UnicoStpRSColumn), value, dt760_003.UnicoStpRSColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The code string and the matching VarAumVal39 amount below are separate columns, and each
        ''' setter passes only its own column to SetField, so callers that keep them in step must
        ''' write both.
        ''' </summary>
        Public Property VarAumCod39() As String
            Get
                Return GetFieldString(Me(dt760_003.VarAumCod39Column), dt760_003.VarAumCod39Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_003.VarAumCod39Column), value, dt760_003.VarAumCod39Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The getter pins the flag to False; callers wanting the other flag value use the overload
        ''' that follows.
        ''' </summary>
        Public Property VarAumVal39() As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal39Column), dt760_003.VarAumVal39Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.VarAumVal39Column), value, dt760_003.VarAumVal39Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passes bolNegative through, so VarAumVal39(False) reads exactly as the parameterless
        ''' getter does.
        ''' </summary>
        Public ReadOnly Property VarAumVal39(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal39Column), dt760_003.VarAumVal39Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Code column 40, paired with VarAumVal40 in the same way as codes and values 39, and also
        ''' written on its own.
        ''' </summary>
        Public Property VarAumCod40() As String
            Get
                Return GetFieldString(Me(dt760_003.VarAumCod40Column), dt760_003.VarAumCod40Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_003.VarAumCod40Column), value, dt760_003.VarAumCod40Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Reads column 40 with the flag fixed at False, and the setter stores the value through
        ''' SetField without a flag.
        ''' </summary>
        Public Property VarAumVal40() As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal40Column), dt760_003.VarAumVal40Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.VarAumVal40Column), value, dt760_003.VarAumVal40Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarAumVal40(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal40Column), dt760_003.VarAumVal40Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The VarDim codes and values, 37 and 38, repeat the VarAum layout: a String code column
        ''' and a Long value column, each with its own accessors.
        ''' </summary>
        Public Property VarDimCod37() As String
            Get
                Return GetFieldString(Me(dt760_003.VarDimCod37Column), dt760_003.VarDimCod37Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_003.VarDimCod37Column), value, dt760_003.VarDimCod37Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-write amount for code 37; as with the other Long columns, only the getter supplies
        ''' a flag, and it supplies False.
        ''' </summary>
        Public Property VarDimVal37() As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarDimVal37Column), dt760_003.VarDimVal37Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.VarDimVal37Column), value, dt760_003.VarDimVal37Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDimVal37(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarDimVal37Column), dt760_003.VarDimVal37Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property VarDimCod38() As String
            Get
                Return GetFieldString(Me(dt760_003.VarDimCod38Column), dt760_003.VarDimCod38Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_003.VarDimCod38Column), value, dt760_003.VarDimCod38Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Amount for code 38, with the same False-flag getter and a plain setter, and a flagged
        ''' read-only overload next.
        ''' </summary>
        Public Property VarDimVal38() As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarDimVal38Column), dt760_003.VarDimVal38Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.VarDimVal38Column), value, dt760_003.VarDimVal38Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDimVal38(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarDimVal38Column), dt760_003.VarDimVal38Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long column with the usual pair: this read-write form and a flagged read-only overload.
        ''' </summary>
        Public Property ImuVersata() As Long
            Get
                Return GetFieldlong(Me(dt760_003.ImuVersataColumn), dt760_003.ImuVersataColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.ImuVersataColumn), value, dt760_003.ImuVersataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImuVersata(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.ImuVersataColumn), dt760_003.ImuVersataColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Paired the same way: the getter reads with False, and RisGestOperativa(True) gives the
        ''' other reading of the same cell.
        ''' </summary>
        Public Property RisGestOperativa() As Long
            Get
                Return GetFieldlong(Me(dt760_003.RisGestOperativaColumn), dt760_003.RisGestOperativaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.RisGestOperativaColumn), value, dt760_003.RisGestOperativaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RisGestOperativa(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.RisGestOperativaColumn), dt760_003.RisGestOperativaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The total and bridator Ires counterpart are separate columns. Writing one does not recompute
        ''' or update the other.
        ''' </summary>
        Public Property PerdTrasf_TOT() As Long
            Get
                Return GetFieldlong(Me(dt760_003.PerdTrasf_TOTColumn), dt760_003.PerdTrasf_TOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.PerdTrasf_TOTColumn), value, dt760_003.PerdTrasf_TOTColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdTrasf_TOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.PerdTrasf_TOTColumn), dt760_003.PerdTrasf_TOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Ires column has its own column object, so a change to PerdTrasf_TOT leaves this
        ''' value as it was.
        ''' </summary>
        Public Property PerdTrasf_TOTIres() As Long
            Get
                Return GetFieldlong(Me(dt760_003.PerdTrasf_TOTIresColumn), dt760_003.PerdTrasf_TOTIresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.PerdTrasf_TOTIresColumn), value, dt760_003.PerdTrasf_TOTIresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdTrasf_TOTIres(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.PerdTrasf_TOTIresColumn), dt760_003.PerdTrasf_TOTIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ProvNoCompAltro and ProvNoCompDaRQ below are distinct columns with identical access
        ''' code; only the column object differs.
        ''' </summary>
        Public Property ProvNoCompAltro() As Long
            Get
                Return GetFieldlong(Me(dt760_003.ProvNoCompAltroColumn), dt760_003.ProvNoCompAltroColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.ProvNoCompAltroColumn), value, dt760_003.ProvNoCompAltroColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ProvNoCompAltro(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.ProvNoCompAltroColumn), dt760_003.ProvNoCompAltroColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The getter uses the False flag, and the setter writes this column alone.
        ''' </summary>
        Public Property ProvNoCompDaRQ() As Long
            Get
                Return GetFieldlong(Me(dt760_003.ProvNoCompDaRQColumn), dt760_003.ProvNoCompDaRQColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.ProvNoCompDaRQColumn), value, dt760_003.ProvNoCompDaRQColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ProvNoCompDaRQ(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.ProvNoCompDaRQColumn), dt760_003.ProvNoCompDaRQColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' A count column, though it still goes through GetFieldlong with a flag, like the amount
        ''' columns.
        ''' </summary>
        Public Property NumAttiDisp_1() As Long
            Get
                Return GetFieldlong(Me(dt760_003.NumAttiDisp_1Column), dt760_003.NumAttiDisp_1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.NumAttiDisp_1Column), value, dt760_003.NumAttiDisp_1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumAttiDisp_1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.NumAttiDisp_1Column), dt760_003.NumAttiDisp_1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long column in the usual paired form; the read-only overload follows.
        ''' </summary>
        Public Property Minusvalenze_1() As Long
            Get
                Return GetFieldlong(Me(dt760_003.Minusvalenze_1Column), dt760_003.Minusvalenze_1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.Minusvalenze_1Column), value, dt760_003.Minusvalenze_1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The caller's flag goes straight through to GetFieldlong for this column.
        ''' </summary>
        Public ReadOnly Property Minusvalenze_1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.Minusvalenze_1Column), dt760_003.Minusvalenze_1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Read-write accessor for the second count column. Bridator getter passes False as the sign
        ''' flag, the same as the other amount getters.
        ''' </summary>
        Public Property NumAttiDisp_2() As Long
            Get
                Return GetFieldlong(Me(dt760_003.NumAttiDisp_2Column), dt760_003.NumAttiDisp_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' NumAttiDisp_2 has no flagged overload, so callers can read it only with the
                ' getter's fixed False flag; the setter writes the cell through SetField as the
                ' other setters do.
                SetField(Me(dt760_003.NumAttiDisp_2Column), value, dt760_003.NumAttiDisp_2Column.ColumnName)
            End Set
        End Property

    End Class

End Class
