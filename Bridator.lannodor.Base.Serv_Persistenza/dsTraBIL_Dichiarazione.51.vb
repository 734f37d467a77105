' Typed accessors for one row of the dtBIL_005 table in dsTraBIL_Dichiarazione. Each property maps
' one column to a Long or String, so callers neither index columns nor convert Object values
' themselves. Every read goes through GetFieldlong or GetFieldString, and every write goes through
' SetField. Each call gets the raw cell from the row indexer plus the column name, so conversion
' is handled in the base row class. Each Long column comes as a read-write property plus a
' read-only overload of the same name that forwards a caller's bolNegative flag. The properties
' keep no state of their own; the values live only in the DataRow cells.
Option Strict Off
Option Explicit On

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The parameterless getter passes False as the third GetFieldlong argument, so reading
        ''' BIII4RivalTot gives the same result as BIII4RivalTot(False). Only the overload below can
        ''' pass True.
        ''' </summary>
        Public Property BIII4RivalTot() As Long
            Get
                ' The value handed over is the raw Object from the DataRow indexer, not a Long, so
                ' any conversion from what is stored in the cell is left to GetFieldlong.
                Return GetFieldlong(Me(Me.dtBIL_005.BIII4RivalTotColumn), dtBIL_005.BIII4RivalTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter changes exactly one cell through SetField. It does not touch
                ' BIII4SvalTot or any other column.
                SetField(Me(Me.dtBIL_005.BIII4RivalTotColumn), Value, dtBIL_005.BIII4RivalTotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload differs from the property above only by its Boolean parameter,
        ''' so callers reach it by writing BIII4RivalTot(True) or BIII4RivalTot(False). It has no
        ''' setter, so assignment must use the parameterless form.
        ''' </summary>
        Public ReadOnly Property BIII4RivalTot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BIII4RivalTotColumn), dtBIL_005.BIII4RivalTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BIII4SvalTot follows the same pattern as BIII4RivalTot. Nothing in this row links the
        ''' two columns, so updating one leaves the other as it was.
        ''' </summary>
        Public Property BIII4SvalTot() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BIII4SvalTotColumn), dtBIL_005.BIII4SvalTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_005.BIII4SvalTotColumn), Value, dtBIL_005.BIII4SvalTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIII4SvalTot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BIII4SvalTotColumn), dtBIL_005.BIII4SvalTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CommentoBIII is the only String column here and has no bolNegative overload, because it
        ''' reads through GetFieldString, which takes no flag.
        ''' </summary>
        Public Property CommentoBIII() As String
            Get
                ' GetFieldString receives only the raw cell and the column name, unlike the Long
                ' getters, which add a third argument.
                Return GetFieldString(Me(Me.dtBIL_005.CommentoBIIIColumn), dtBIL_005.CommentoBIIIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Here SetField is given a String, while every other setter in this row gives it a
                ' Long.
                SetField(Me(Me.dtBIL_005.CommentoBIIIColumn), Value, dtBIL_005.CommentoBIIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' BIIIIncre and BIIIDecre are separate columns, and neither setter reads or adjusts the
        ''' other.
        ''' </summary>
        Public Property BIIIIncre() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BIIIIncreColumn), dtBIL_005.BIIIIncreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_005.BIIIIncreColumn), Value, dtBIL_005.BIIIIncreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The bolNegative flag is forwarded untouched. This class does not negate, check or clamp
        ''' the value itself, so whatever the flag does happens inside GetFieldlong.
        ''' </summary>
        Public ReadOnly Property BIIIIncre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BIIIIncreColumn), dtBIL_005.BIIIIncreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BIIIDecre() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BIIIDecreColumn), dtBIL_005.BIIIDecreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_005.BIIIDecreColumn), Value, dtBIL_005.BIIIDecreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIIIDecre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BIIIDecreColumn), dtBIL_005.BIIIDecreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BIIISval() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BIIISvalColumn), dtBIL_005.BIIISvalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_005.BIIISvalColumn), Value, dtBIL_005.BIIISvalColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIIISval(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BIIISvalColumn), dtBIL_005.BIIISvalColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A Long assigned to BIIIRival reaches SetField unchanged. No range check happens here, so
        ''' zero, negative or very large amounts are passed on as given.
        ''' </summary>
        Public Property BIIIRival() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BIIIRivalColumn), dtBIL_005.BIIIRivalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_005.BIIIRivalColumn), Value, dtBIL_005.BIIIRivalColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIIIRival(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BIIIRivalColumn), dtBIL_005.BIIIRivalColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each column name appears in the getter, the setter and the overload, so renaming or
        ''' remapping a column means editing all three places. If one is missed, the two read forms
        ''' would disagree.
        ''' </summary>
        Public Property BIIIRicla() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BIIIRiclaColumn), dtBIL_005.BIIIRiclaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_005.BIIIRiclaColumn), Value, dtBIL_005.BIIIRiclaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIIIRicla(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BIIIRiclaColumn), dtBIL_005.BIIIRiclaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BIIIAltreVar() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BIIIAltreVarColumn), dtBIL_005.BIIIAltreVarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_005.BIIIAltreVarColumn), Value, dtBIL_005.BIIIAltreVarColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIIIAltreVar(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BIIIAltreVarColumn), dtBIL_005.BIIIAltreVarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BIIITotVar is read from bridator own column and is not derived here from BIIIIncre,
        ''' BIIIDecre, BIIISval, BIIIRival, BIIIRicla or BIIIAltreVar. Whoever writes those amounts
        ''' has to keep this total in step, because changing one of them leaves the stored total as
        ''' it was.
        ''' </summary>
        Public Property BIIITotVar() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BIIITotVarColumn), dtBIL_005.BIIITotVarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_005.BIIITotVarColumn), Value, dtBIL_005.BIIITotVarColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIIITotVar(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BIIITotVarColumn), dtBIL_005.BIIITotVarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BIIICosto is not among the amounts named for BIIITotVar. Like every Long column here, it
        ''' is read and written on its own.
        ''' </summary>
        Public Property BIIICosto() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BIIICostoColumn), dtBIL_005.BIIICostoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_005.BIIICostoColumn), Value, dtBIL_005.BIIICostoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIIICosto(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BIIICostoColumn), dtBIL_005.BIIICostoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BIIIRivalTot is a stored column separate from BIIIRival, and BIIISvalTot likewise from
        ''' BIIISval. Nothing in this row recomputes a total from bridator item, so both must be written.
        ''' </summary>
        Public Property BIIIRivalTot() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BIIIRivalTotColumn), dtBIL_005.BIIIRivalTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_005.BIIIRivalTotColumn), Value, dtBIL_005.BIIIRivalTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIIIRivalTot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BIIIRivalTotColumn), dtBIL_005.BIIIRivalTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BIIISvalTot() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BIIISvalTotColumn), dtBIL_005.BIIISvalTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_005.BIIISvalTotColumn), Value, dtBIL_005.BIIISvalTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIIISvalTot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BIIISvalTotColumn), dtBIL_005.BIIISvalTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The BTot columns (BTotIncre, BTotDecre, BTotAmmo, BTotSval) are stored values too. No
        ''' getter here sums the BIII figures into them, so each changes only when its own setter
        ''' writes it.
        ''' </summary>
        Public Property BTotIncre() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BTotIncreColumn), dtBIL_005.BTotIncreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_005.BTotIncreColumn), Value, dtBIL_005.BTotIncreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BTotIncre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BTotIncreColumn), dtBIL_005.BTotIncreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BTotDecre() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BTotDecreColumn), dtBIL_005.BTotDecreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_005.BTotDecreColumn), Value, dtBIL_005.BTotDecreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BTotDecre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BTotDecreColumn), dtBIL_005.BTotDecreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BTotAmmo() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BTotAmmoColumn), dtBIL_005.BTotAmmoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_005.BTotAmmoColumn), Value, dtBIL_005.BTotAmmoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BTotAmmo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BTotAmmoColumn), dtBIL_005.BTotAmmoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BTotSval() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BTotSvalColumn), dtBIL_005.BTotSvalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_005.BTotSvalColumn), Value, dtBIL_005.BTotSvalColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing False to this last overload returns exactly what BTotSval returns, since both
        ''' call GetFieldlong with the same first two arguments.
        ''' </summary>
        Public ReadOnly Property BTotSval(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BTotSvalColumn), dtBIL_005.BTotSvalColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
