' Exposes each column of the dt760_168 table as a Long property on the row class nested in this
' partial dataset. Every read passes the raw cell object, the column name and a Boolean flag to
' GetFieldlong, and every write passes the current cell, the new Long and the column name to
' SetField. Each column has a read-write property with the flag fixed to False, plus a read-only
' overload that lets the caller pick the flag. No property reads or writes any column but its own,
' so callers must keep related amounts in step. With Option Strict Off, the Object cell values
' pass to these helpers without explicit casts, and turning it on may require conversions at those
' calls.
Option Strict Off
Option Explicit On

Partial Public Class ds760_168
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_168Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Reading this property returns the same value as GN1_DaRS(False), because both getters
        ''' pass identical arguments. Use the overload only when the flag must be True.
        ''' </summary>
        Public Overloads Property GN1_DaRS As Long
            Get
                ' Me(column) is the DataRow indexer and returns the cell as an Object, which is
                ' DBNull for an empty cell. This getter does no conversion of its own, so turning
                ' that Object into a Long, including the result for DBNull, is left to
                ' GetFieldlong.
                Return GetFieldlong(Me(Me.dt760_168.GN1_DaRSColumn), Me.dt760_168.GN1_DaRSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter passes the current cell value, the new Long and the column name to
                ' SetField. This property adds no range or sign check of bridator own, so any such rule
                ' lives in SetField.
                SetField(Me(Me.dt760_168.GN1_DaRSColumn), value, Me.dt760_168.GN1_DaRSColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The overload has no setter, so a caller cannot assign through GN1_DaRS(True). All writes
        ''' to this column go through the parameterless property above.
        ''' </summary>
        Public Overloads ReadOnly Property GN1_DaRS(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded unchanged as the third argument and this getter applies
                ' no sign change itself. Any effect the flag has on the returned number comes from
                ' GetFieldlong.
                Return GetFieldlong(Me(Me.dt760_168.GN1_DaRSColumn), Me.dt760_168.GN1_DaRSColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Uses the same getter and setter pattern as GN1_DaRS but its own column. Assigning
        ''' GN1_DaRN leaves GN1_DaRS as it was, and the reverse also holds.
        ''' </summary>
        Public Overloads Property GN1_DaRN As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN1_DaRNColumn), Me.dt760_168.GN1_DaRNColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField gets the cell's present value rather than the column object, together
                ' with the column name as a string. The new value arrives as a Long with no
                ' conversion here, so any fit to the column's DataType happens inside SetField or
                ' the row.
                SetField(Me(Me.dt760_168.GN1_DaRNColumn), value, Me.dt760_168.GN1_DaRNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The name argument always comes from the column's own ColumnName instead of a string
        ''' literal. Renaming the column therefore keeps the name passed to GetFieldlong in line
        ''' with the cell actually read.
        ''' </summary>
        Public Overloads ReadOnly Property GN1_DaRN(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN1_DaRNColumn), Me.dt760_168.GN1_DaRNColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Overloads lets this parameterless property and the one-Boolean version share the name
        ''' GN1DivSucc. Visual Basic tells them apart only by the parameter list, so a new overload
        ''' with a single Boolean parameter would clash.
        ''' </summary>
        Public Overloads Property GN1DivSucc As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN1DivSuccColumn), Me.dt760_168.GN1DivSuccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_168.GN1DivSuccColumn), value, Me.dt760_168.GN1DivSuccColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property GN1DivSucc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN1DivSuccColumn), Me.dt760_168.GN1DivSuccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Calc amount is kept in bridator own column, separate from GN1DivSucc. Writing one never
        ''' changes the other, so callers must keep them consistent themselves.
        ''' </summary>
        Public Overloads Property GN1DivSuccCalc As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN1DivSuccCalcColumn), Me.dt760_168.GN1DivSuccCalcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_168.GN1DivSuccCalcColumn), value, Me.dt760_168.GN1DivSuccCalcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag never changes which column is read. GN1DivSuccCalc(True) still reads the Calc
        ''' column and never reads GN1DivSucc.
        ''' </summary>
        Public Overloads ReadOnly Property GN1DivSuccCalc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN1DivSuccCalcColumn), Me.dt760_168.GN1DivSuccCalcColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Man amount has bridator own column, distinct from GN1Legge112 below. Each accessor pair
        ''' reads and writes only bridator own cell.
        ''' </summary>
        Public Overloads Property GN1Legge112Man As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN1Legge112ManColumn), Me.dt760_168.GN1Legge112ManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_168.GN1Legge112ManColumn), value, Me.dt760_168.GN1Legge112ManColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property GN1Legge112Man(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN1Legge112ManColumn), Me.dt760_168.GN1Legge112ManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property GN1Legge112 As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN1Legge112Column), Me.dt760_168.GN1Legge112Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_168.GN1Legge112Column), value, Me.dt760_168.GN1Legge112Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property GN1Legge112(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN1Legge112Column), Me.dt760_168.GN1Legge112Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' GN1c1 is stored in its own column. Writing it does not recompute GN1 or any other
        ''' GN1-prefixed value.
        ''' </summary>
        Public Overloads Property GN1c1 As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN1c1Column), Me.dt760_168.GN1c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_168.GN1c1Column), value, Me.dt760_168.GN1c1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property GN1c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN1c1Column), Me.dt760_168.GN1c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' GN1 is read from its own cell and is not summed from GN1_DaRS, GN1_DaRN, GN1DivSucc,
        ''' GN1Legge112 or GN1c1. For example, after GN1c1 changes from 10 to 15, GN1 still returns
        ''' its previous stored value until a caller assigns it.
        ''' </summary>
        Public Overloads Property GN1 As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN1Column), Me.dt760_168.GN1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_168.GN1Column), value, Me.dt760_168.GN1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property GN1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN1Column), Me.dt760_168.GN1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' GN2_DaRF and GN2 are separate columns with the same accessor pattern, and neither
        ''' property reads the other.
        ''' </summary>
        Public Overloads Property GN2_DaRF As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN2_DaRFColumn), Me.dt760_168.GN2_DaRFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_168.GN2_DaRFColumn), value, Me.dt760_168.GN2_DaRFColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property GN2_DaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN2_DaRFColumn), Me.dt760_168.GN2_DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' GN2 is a stored value, not one derived from GN2_DaRF. Assigning GN2_DaRF = 500 leaves
        ''' GN2 as it was.
        ''' </summary>
        Public Overloads Property GN2 As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN2Column), Me.dt760_168.GN2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_168.GN2Column), value, Me.dt760_168.GN2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property GN2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN2Column), Me.dt760_168.GN2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' GN3DaRF and GN3DaRF68c8 each map to their own column, so a write to one never shows up
        ''' in the other.
        ''' </summary>
        Public Overloads Property GN3DaRF As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN3DaRFColumn), Me.dt760_168.GN3DaRFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_168.GN3DaRFColumn), value, Me.dt760_168.GN3DaRFColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property GN3DaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN3DaRFColumn), Me.dt760_168.GN3DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property GN3DaRF68c8 As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN3DaRF68c8Column), Me.dt760_168.GN3DaRF68c8Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_168.GN3DaRF68c8Column), value, Me.dt760_168.GN3DaRF68c8Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property GN3DaRF68c8(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN3DaRF68c8Column), Me.dt760_168.GN3DaRF68c8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property GN3AltreImp As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN3AltreImpColumn), Me.dt760_168.GN3AltreImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_168.GN3AltreImpColumn), value, Me.dt760_168.GN3AltreImpColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property GN3AltreImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN3AltreImpColumn), Me.dt760_168.GN3AltreImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property GN3AltriFondi As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN3AltriFondiColumn), Me.dt760_168.GN3AltriFondiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_168.GN3AltriFondiColumn), value, Me.dt760_168.GN3AltriFondiColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property GN3AltriFondi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN3AltriFondiColumn), Me.dt760_168.GN3AltriFondiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' GN3c1 and GN3c2 are independent cells. Setting one leaves the other and GN3 unchanged.
        ''' </summary>
        Public Overloads Property GN3c1 As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN3c1Column), Me.dt760_168.GN3c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_168.GN3c1Column), value, Me.dt760_168.GN3c1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property GN3c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN3c1Column), Me.dt760_168.GN3c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property GN3c2 As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN3c2Column), Me.dt760_168.GN3c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_168.GN3c2Column), value, Me.dt760_168.GN3c2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property GN3c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN3c2Column), Me.dt760_168.GN3c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Assigning GN3 only writes the GN3 cell and does not spread the amount over GN3DaRF,
        ''' GN3AltreImp, GN3AltriFondi or the c1 and c2 columns. Reading GN3 likewise does not total
        ''' them.
        ''' </summary>
        Public Overloads Property GN3 As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN3Column), Me.dt760_168.GN3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_168.GN3Column), value, Me.dt760_168.GN3Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property GN3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN3Column), Me.dt760_168.GN3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' GN4DaRF60 and GN4DaRF72 follow the same pattern, with each pair bound to its own column.
        ''' </summary>
        Public Overloads Property GN4DaRF60 As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN4DaRF60Column), Me.dt760_168.GN4DaRF60Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_168.GN4DaRF60Column), value, Me.dt760_168.GN4DaRF60Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property GN4DaRF60(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN4DaRF60Column), Me.dt760_168.GN4DaRF60Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property GN4DaRF72 As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN4DaRF72Column), Me.dt760_168.GN4DaRF72Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_168.GN4DaRF72Column), value, Me.dt760_168.GN4DaRF72Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A new column needs both forms: a read-write property that passes False, and a read-only
        ''' Boolean overload that passes the flag through. Each form needs Overloads, and each must
        ''' reference the matching column object in both the indexer and ColumnName.
        ''' </summary>
        Public Overloads ReadOnly Property GN4DaRF72(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN4DaRF72Column), Me.dt760_168.GN4DaRF72Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
