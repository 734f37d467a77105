' Typed accessors for one row of the ds760_087 data set: a decimal total and a run of Short
' counters, each tied to one column of the row's dt760_087 table. Every getter reads the raw cell
' through the DataRow indexer and passes it, with that column's name, to the base-class converter
' GetFieldDec or GetFieldShort. Every setter passes the current cell, the new value and the column
' name to the base SetField. This part keeps no state of its own beyond the row's cells, so the
' properties carry no call-order requirement among themselves.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_087
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_087Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' Read-write total; the parameterless getter always asks GetFieldDec with the sign flag
        ''' False, so only the read-only overload below can request the other behaviour.
        ''' </summary>
        Public Property D_Totale As Decimal
            Get
                ' The column object is used twice, once as the indexer key and once for its
                ' ColumnName. Both uses must name the same column, or the converter would label
                ' one field while reading another.
                Return Me.GetFieldDec(Me(Me.dt760_087.D_TotaleColumn), Me.dt760_087.D_TotaleColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' SetField receives the cell's current value alongside the new one. Reading the
                ' indexer first means a write to a deleted row fails at that read, before SetField
                ' runs.
                SetField(Me(Me.dt760_087.D_TotaleColumn), value, Me.dt760_087.D_TotaleColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overloaded by parameter, so D_Totale(True) and plain D_Totale resolve to different
        ''' getters. Because this overload has no setter, all writes go through the parameterless
        ''' property.
        ''' </summary>
        Public ReadOnly Property D_Totale(ByVal bolNegative As Boolean) As Decimal
            Get
                ' bolNegative is passed through unchanged; bridator effect on the result comes only
                ' from GetFieldDec. As in the parameterless getter, the raw cell is read first, so
                ' a deleted row throws before GetFieldDec is reached.
                Return Me.GetFieldDec(Me(Me.dt760_087.D_TotaleColumn), Me.dt760_087.D_TotaleColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' First of the Short counters; all of them repeat this getter/setter shape with a
        ''' different column. Unlike D_Totale, no sign flag is passed, so GetFieldShort alone
        ''' decides how a stored value becomes a Short.
        ''' </summary>
        Public Property D_NumModIE As Short
            Get
                ' The cell is read as Object and converted by GetFieldShort. The result is bounded
                ' by the Short range of -32768 to 32767 whatever the column holds.
                Return Me.GetFieldShort(Me(Me.dt760_087.D_NumModIEColumn), Me.dt760_087.D_NumModIEColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The value is already a Short when it reaches SetField. A caller converting an
                ' Integer such as 40000 with CShort gets an OverflowException before this line
                ' runs.
                SetField(Me(Me.dt760_087.D_NumModIEColumn), value, Me.dt760_087.D_NumModIEColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as D_NumModIE, bound to the IK column; getter and setter must reference the
        ''' same column object.
        ''' </summary>
        Public Property D_NumModIK As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_087.D_NumModIKColumn), Me.dt760_087.D_NumModIKColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_087.D_NumModIKColumn), value, Me.dt760_087.D_NumModIKColumn.ColumnName)
            End Set
        End Property

        Public Property D_NumModRA As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_087.D_NumModRAColumn), Me.dt760_087.D_NumModRAColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_087.D_NumModRAColumn), value, Me.dt760_087.D_NumModRAColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' When adding or copying one of these properties, the column appears in four places:
        ''' indexer and name in both getter and setter. All four must match.
        ''' </summary>
        Public Property D_NumModRB As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_087.D_NumModRBColumn), Me.dt760_087.D_NumModRBColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_087.D_NumModRBColumn), value, Me.dt760_087.D_NumModRBColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Getter and setter here both address D_NumModCEColumn, keeping reads and writes on one
        ''' cell.
        ''' </summary>
        Public Property D_NumModCE As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_087.D_NumModCEColumn), Me.dt760_087.D_NumModCEColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_087.D_NumModCEColumn), value, Me.dt760_087.D_NumModCEColumn.ColumnName)
            End Set
        End Property

        Public Property D_NumModTR As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_087.D_NumModTRColumn), Me.dt760_087.D_NumModTRColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_087.D_NumModTRColumn), value, Me.dt760_087.D_NumModTRColumn.ColumnName)
            End Set
        End Property

        Public Property D_NumModRC As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_087.D_NumModRCColumn), Me.dt760_087.D_NumModRCColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_087.D_NumModRCColumn), value, Me.dt760_087.D_NumModRCColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads of this counter go through the indexer, so a row whose cell cannot be read throws
        ''' here instead of returning a default.
        ''' </summary>
        Public Property D_NumModRD As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_087.D_NumModRDColumn), Me.dt760_087.D_NumModRDColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_087.D_NumModRDColumn), value, Me.dt760_087.D_NumModRDColumn.ColumnName)
            End Set
        End Property

        Public Property D_NumModRE As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_087.D_NumModREColumn), Me.dt760_087.D_NumModREColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_087.D_NumModREColumn), value, Me.dt760_087.D_NumModREColumn.ColumnName)
            End Set
        End Property

        Public Property D_NumModRF As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_087.D_NumModRFColumn), Me.dt760_087.D_NumModRFColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_087.D_NumModRFColumn), value, Me.dt760_087.D_NumModRFColumn.ColumnName)
            End Set
        End Property

        Public Property D_NumModRG As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_087.D_NumModRGColumn), Me.dt760_087.D_NumModRGColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_087.D_NumModRGColumn), value, Me.dt760_087.D_NumModRGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Property order follows no alphabetical rule (RS sits between RG and RH). Look a counter
        ''' up by name, not by position.
        ''' </summary>
        Public Property D_NumModRS As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_087.D_NumModRSColumn), Me.dt760_087.D_NumModRSColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_087.D_NumModRSColumn), value, Me.dt760_087.D_NumModRSColumn.ColumnName)
            End Set
        End Property

        Public Property D_NumModRH As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_087.D_NumModRHColumn), Me.dt760_087.D_NumModRHColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_087.D_NumModRHColumn), value, Me.dt760_087.D_NumModRHColumn.ColumnName)
            End Set
        End Property

        Public Property D_NumModRI As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_087.D_NumModRIColumn), Me.dt760_087.D_NumModRIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_087.D_NumModRIColumn), value, Me.dt760_087.D_NumModRIColumn.ColumnName)
            End Set
        End Property

        Public Property D_NumModRK As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_087.D_NumModRKColumn), Me.dt760_087.D_NumModRKColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_087.D_NumModRKColumn), value, Me.dt760_087.D_NumModRKColumn.ColumnName)
            End Set
        End Property

        Public Property D_NumModRL As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_087.D_NumModRLColumn), Me.dt760_087.D_NumModRLColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_087.D_NumModRLColumn), value, Me.dt760_087.D_NumModRLColumn.ColumnName)
            End Set
        End Property

        Public Property D_NumModRM As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_087.D_NumModRMColumn), Me.dt760_087.D_NumModRMColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_087.D_NumModRMColumn), value, Me.dt760_087.D_NumModRMColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This counter is bound to the PN column, not an R-prefixed one; the mapping follows the
        ''' column object, not the neighbouring names.
        ''' </summary>
        Public Property D_NumModPN As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_087.D_NumModPNColumn), Me.dt760_087.D_NumModPNColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' As with every setter here, the current cell is read before SetField, so setting
                ' a value also depends on the row being readable.
                SetField(Me(Me.dt760_087.D_NumModPNColumn), value, Me.dt760_087.D_NumModPNColumn.ColumnName)
            End Set
        End Property

        Public Property D_NumModRO As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_087.D_NumModROColumn), Me.dt760_087.D_NumModROColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_087.D_NumModROColumn), value, Me.dt760_087.D_NumModROColumn.ColumnName)
            End Set
        End Property

        Public Property D_NumModRQ As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_087.D_NumModRQColumn), Me.dt760_087.D_NumModRQColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_087.D_NumModRQColumn), value, Me.dt760_087.D_NumModRQColumn.ColumnName)
            End Set
        End Property

        Public Property D_NumModRT As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_087.D_NumModRTColumn), Me.dt760_087.D_NumModRTColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_087.D_NumModRTColumn), value, Me.dt760_087.D_NumModRTColumn.ColumnName)
            End Set
        End Property

        Public Property D_NumModRU As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_087.D_NumModRUColumn), Me.dt760_087.D_NumModRUColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_087.D_NumModRUColumn), value, Me.dt760_087.D_NumModRUColumn.ColumnName)
            End Set
        End Property

        Public Property D_NumModRX As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_087.D_NumModRXColumn), Me.dt760_087.D_NumModRXColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_087.D_NumModRXColumn), value, Me.dt760_087.D_NumModRXColumn.ColumnName)
            End Set
        End Property

        Public Property D_NumModRW As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_087.D_NumModRWColumn), Me.dt760_087.D_NumModRWColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_087.D_NumModRWColumn), value, Me.dt760_087.D_NumModRWColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same conversion path as the other counters: indexer, then GetFieldShort with the column
        ''' name.
        ''' </summary>
        Public Property D_NumModRZ As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_087.D_NumModRZColumn), Me.dt760_087.D_NumModRZColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_087.D_NumModRZColumn), value, Me.dt760_087.D_NumModRZColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The FC, AC, IS and IR counters that follow use the same Short accessor shape as the
        ''' R-series above.
        ''' </summary>
        Public Property D_NumModFC As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_087.D_NumModFCColumn), Me.dt760_087.D_NumModFCColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_087.D_NumModFCColumn), value, Me.dt760_087.D_NumModFCColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The setter passes the new Short and the column name through unchanged; any validation or
        ''' change tracking is left to SetField.
        ''' </summary>
        Public Property D_NumModAC As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_087.D_NumModACColumn), Me.dt760_087.D_NumModACColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_087.D_NumModACColumn), value, Me.dt760_087.D_NumModACColumn.ColumnName)
            End Set
        End Property

        Public Property D_NumModIS As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_087.D_NumModISColumn), Me.dt760_087.D_NumModISColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_087.D_NumModISColumn), value, Me.dt760_087.D_NumModISColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last counter in the row class; a new column would need a matching property added in this
        ''' same shape.
        ''' </summary>
        Public Property D_NumModIR As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_087.D_NumModIRColumn), Me.dt760_087.D_NumModIRColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Both arguments come from D_NumModIRColumn; mixing in another column's name here
                ' would make SetField report a different field than the one written.
                SetField(Me(Me.dt760_087.D_NumModIRColumn), value, Me.dt760_087.D_NumModIRColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
