' Exposes the columns of the 760_005 rows as typed Long properties on the nested row class. Reads
' go through the base row's GetFieldlong helper and writes go through its SetField helper. Each
' column gets a read/write property that calls GetFieldlong with the flag fixed to False, plus a
' read-only overload that forwards a caller-supplied Boolean instead. Both paths first fetch the
' raw cell with the DataRow indexer, keyed by the column object from dt760_005, and pass that
' value together with the column's name, so the getter, setter and overload for one field must all
' name the same column.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase
    Partial Public Class _760_005Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read-only overload keyed on a Boolean: the flag is forwarded unchanged as GetFieldlong's
        ''' third argument, so how it alters the result is decided there, not here. Within this file
        ''' it is the only member for this column.
        ''' </summary>
        Public ReadOnly Property S184LimMaxDedRes(ByVal bolNegative As [Boolean]) As Long
            Get
                ' Me(column) is the DataRow indexer, which returns the stored cell as Object;
                ' GetFieldlong receives that value plus the column name and produces the Long.
                Return Me.GetFieldlong(Me(dt760_005.S184LimMaxDedResColumn), dt760_005.S184LimMaxDedResColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Parameterless form whose getter makes the same call as the overload with bolNegative =
        ''' False, so S184TotAgevAcc and S184TotAgevAcc(False) read the same value.
        ''' </summary>
        Public Property S184TotAgevAcc() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S184TotAgevAccColumn), dt760_005.S184TotAgevAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes go through SetField rather than assigning Me(column) directly, so they
                ' keep whatever handling the base row applies on store. The column is named twice,
                ' once as an object and once by ColumnName, and both must refer to the same
                ' column.
                Me.SetField(Me(dt760_005.S184TotAgevAccColumn), Value, dt760_005.S184TotAgevAccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB chooses between this and the property above by argument count: no arguments selects
        ''' the read/write form, and one Boolean selects this read-only form, which has no setter.
        ''' </summary>
        Public ReadOnly Property S184TotAgevAcc(ByVal bolNegative As [Boolean]) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S184TotAgevAccColumn), dt760_005.S184TotAgevAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same read/write-plus-overload pair as S184TotAgevAcc; renaming the column means changing
        ''' all five column references across the two properties together.
        ''' </summary>
        Public Property S166IIPer() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S166IIPerColumn), dt760_005.S166IIPerColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_005.S166IIPerColumn), Value, dt760_005.S166IIPerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S166IIPer(ByVal bolNegative As [Boolean]) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S166IIPerColumn), dt760_005.S166IIPerColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Differs from S166IIPer only in the column it targets; since both are Long, swapping the
        ''' two column references would silently exchange their values.
        ''' </summary>
        Public Property S166IPer() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S166IPerColumn), dt760_005.S166IPerColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_005.S166IPerColumn), Value, dt760_005.S166IPerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S166IPer(ByVal bolNegative As [Boolean]) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S166IPerColumn), dt760_005.S166IPerColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' These accessors neither read nor update the IPer and IIPer columns above; each property
        ''' touches only its own cell.
        ''' </summary>
        Public Property S166() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S166Column), dt760_005.S166Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_005.S166Column), Value, dt760_005.S166Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S166(ByVal bolNegative As [Boolean]) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S166Column), dt760_005.S166Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Starts the S168 group, which mirrors the S166 group: one column per property, read via
        ''' GetFieldlong with False and written via SetField.
        ''' </summary>
        Public Property S168IIPer() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S168IIPerColumn), dt760_005.S168IIPerColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_005.S168IIPerColumn), Value, dt760_005.S168IIPerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S168IIPer(ByVal bolNegative As [Boolean]) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S168IIPerColumn), dt760_005.S168IIPerColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S168IPer() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S168IPerColumn), dt760_005.S168IPerColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_005.S168IPerColumn), Value, dt760_005.S168IPerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S168IPer(ByVal bolNegative As [Boolean]) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S168IPerColumn), dt760_005.S168IPerColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Example: after S168 = 5, reading S168 passes the stored cell and False to GetFieldlong,
        ''' while S168(True) passes the same cell with True; any difference between the two results
        ''' comes from GetFieldlong alone.
        ''' </summary>
        Public Property S168() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S168Column), dt760_005.S168Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_005.S168Column), Value, dt760_005.S168Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged read never writes back, so calling it with either value leaves the stored
        ''' cell unchanged.
        ''' </summary>
        Public ReadOnly Property S168(ByVal bolNegative As [Boolean]) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S168Column), dt760_005.S168Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S168B columns are separate from the S168 ones even though the names share a prefix;
        ''' each property here reads and writes only S168BIIPerColumn.
        ''' </summary>
        Public Property S168BIIPer() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S168BIIPerColumn), dt760_005.S168BIIPerColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_005.S168BIIPerColumn), Value, dt760_005.S168BIIPerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S168BIIPer(ByVal bolNegative As [Boolean]) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S168BIIPerColumn), dt760_005.S168BIIPerColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S168BIPer() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S168BIPerColumn), dt760_005.S168BIPerColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_005.S168BIPerColumn), Value, dt760_005.S168BIPerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S168BIPer(ByVal bolNegative As [Boolean]) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S168BIPerColumn), dt760_005.S168BIPerColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reads and writes only S168BColumn; assigning here does not touch S168Column.
        ''' </summary>
        Public Property S168B() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S168BColumn), dt760_005.S168BColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_005.S168BColumn), Value, dt760_005.S168BColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S168B(ByVal bolNegative As [Boolean]) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S168BColumn), dt760_005.S168BColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S173 group repeats the same three-column layout (IIPer, IPer, base) as S166 and
        ''' S168.
        ''' </summary>
        Public Property S173IIPer() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S173IIPerColumn), dt760_005.S173IIPerColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_005.S173IIPerColumn), Value, dt760_005.S173IIPerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S173IIPer(ByVal bolNegative As [Boolean]) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S173IIPerColumn), dt760_005.S173IIPerColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S173IPer() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S173IPerColumn), dt760_005.S173IPerColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_005.S173IPerColumn), Value, dt760_005.S173IPerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S173IPer(ByVal bolNegative As [Boolean]) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S173IPerColumn), dt760_005.S173IPerColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A value written through the setter is stored by SetField and read back through
        ''' GetFieldlong, so reading it may not return the exact Long that was assigned if either
        ''' helper transforms it.
        ''' </summary>
        Public Property S173() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S173Column), dt760_005.S173Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_005.S173Column), Value, dt760_005.S173Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S173(ByVal bolNegative As [Boolean]) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S173Column), dt760_005.S173Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Despite the name, the NoLimit properties are plain Long columns with the same accessor
        ''' shape as the numbered ones; no limit logic lives here.
        ''' </summary>
        Public Property NoLimitH() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.NoLimitHColumn), dt760_005.NoLimitHColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_005.NoLimitHColumn), Value, dt760_005.NoLimitHColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NoLimitH(ByVal bolNegative As [Boolean]) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.NoLimitHColumn), dt760_005.NoLimitHColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Targets NoLimitFColumn; the letter suffix is the only thing that distinguishes it from
        ''' the other NoLimit accessors.
        ''' </summary>
        Public Property NoLimitF() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.NoLimitFColumn), dt760_005.NoLimitFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_005.NoLimitFColumn), Value, dt760_005.NoLimitFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NoLimitF(ByVal bolNegative As [Boolean]) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.NoLimitFColumn), dt760_005.NoLimitFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Targets NoLimitGColumn, following the same getter, setter and flagged-overload pattern.
        ''' </summary>
        Public Property NoLimitG() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.NoLimitGColumn), dt760_005.NoLimitGColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_005.NoLimitGColumn), Value, dt760_005.NoLimitGColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NoLimitG(ByVal bolNegative As [Boolean]) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.NoLimitGColumn), dt760_005.NoLimitGColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Targets NoLimitCColumn; as with its siblings, both getters read the same cell and differ
        ''' only in the flag passed on.
        ''' </summary>
        Public Property NoLimitC() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.NoLimitCColumn), dt760_005.NoLimitCColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_005.NoLimitCColumn), Value, dt760_005.NoLimitCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NoLimitC(ByVal bolNegative As [Boolean]) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.NoLimitCColumn), dt760_005.NoLimitCColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last column in this part; it follows the same pattern, and the column object must come
        ''' from dt760_005 like all the others.
        ''' </summary>
        Public Property PerdDaRF() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdDaRFColumn), dt760_005.PerdDaRFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_005.PerdDaRFColumn), Value, dt760_005.PerdDaRFColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only counterpart of PerdDaRF; omitting the Set block is what makes the flagged
        ''' reading unassignable from callers.
        ''' </summary>
        Public ReadOnly Property PerdDaRF(ByVal bolNegative As [Boolean]) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdDaRFColumn), dt760_005.PerdDaRFColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class
End Class
