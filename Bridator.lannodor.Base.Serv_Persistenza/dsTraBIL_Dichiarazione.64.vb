Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_005Row
        Inherits DataRowBase

        ''' <summary>
        ''' The column value and the column name both come from the same column object. Renaming the
        ''' column in the table keeps the cell read and the name passed alongside it in step.
        ''' </summary>
        Public Property Q_BI_Abb() As Long
            Get
                ' Passing False makes this getter give the same result as calling the overload
                ' with bolNegative set to False. If the default changes here, the plain form and
                ' the overload will disagree for the same stored value.
                Return Me.GetFieldlong(Me(dtBIL_005.Q_BI_AbbColumn), dtBIL_005.Q_BI_AbbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter has no sign counterpart, so only reads vary with bolNegative. Writes
                ' hand the value to SetField as given.
                Me.SetField(Me(dtBIL_005.Q_BI_AbbColumn), Value, dtBIL_005.Q_BI_AbbColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload shares bridator name with the property above. Visual Basic picks
        ''' between them by argument count: Q_BI_Abb reads with the sign option off, and
        ''' Q_BI_Abb(True) passes the option through. Every amount column has the same pair, so
        ''' callers can use either form on any amount.
        ''' </summary>
        Public ReadOnly Property Q_BI_Abb(ByVal bolNegative As Boolean) As Long
            Get
                ' Unlike the plain getter, the flag is forwarded untouched. Q_BI_Abb(False) and
                ' Q_BI_Abb therefore reach GetFieldlong with identical arguments and must return
                ' the same Long. Only True can change the result, and how it does so lies wholly
                ' in GetFieldlong.
                Return Me.GetFieldlong(Me(dtBIL_005.Q_BI_AbbColumn), dtBIL_005.Q_BI_AbbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q_BII_Abb() As Long
            Get
                ' Reading through the DataRow indexer with a DataColumn object needs that column
                ' to belong to this row's table. A column from another table makes the indexer
                ' throw ArgumentException before GetFieldlong is reached.
                Return Me.GetFieldlong(Me(dtBIL_005.Q_BII_AbbColumn), dtBIL_005.Q_BII_AbbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The first argument is the cell's current contents, read through the indexer
                ' before SetField runs, so SetField receives the old value, the new Value and the
                ' column name together. Getter and setter must name the same column, or a write
                ' would land in one cell while reads come from another.
                Me.SetField(Me(dtBIL_005.Q_BII_AbbColumn), Value, dtBIL_005.Q_BII_AbbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_BII_Abb(ByVal bolNegative As Boolean) As Long
            Get
                ' This reads the same column as the plain Q_BII_Abb getter. If the column
                ' reference changes, change both, since callers treat them as two views of one
                ' stored amount.
                Return Me.GetFieldlong(Me(dtBIL_005.Q_BII_AbbColumn), dtBIL_005.Q_BII_AbbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q_BIII_Abb() As Long
            Get
                ' Q_BI_Abb, Q_BII_Abb and Q_BIII_Abb differ only in column. They read and write
                ' separate cells, so a change to one leaves the others as stored.
                Return Me.GetFieldlong(Me(dtBIL_005.Q_BIII_AbbColumn), dtBIL_005.Q_BIII_AbbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_005.Q_BIII_AbbColumn), Value, dtBIL_005.Q_BIII_AbbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_BIII_Abb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.Q_BIII_AbbColumn), dtBIL_005.Q_BIII_AbbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BITotAmmoConto() As Long
            Get
                ' The DataRow indexer returns the current version of the cell. On a row already
                ' marked Deleted it throws DeletedRowInaccessibleException, so every getter here
                ' needs a row that is still live.
                Return Me.GetFieldlong(Me(dtBIL_005.BITotAmmoContoColumn), dtBIL_005.BITotAmmoContoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' A null cell comes back from the indexer as DBNull.Value rather than Nothing, and
                ' it reaches SetField as the old value in that form. How it is treated there is up
                ' to SetField.
                Me.SetField(Me(dtBIL_005.BITotAmmoContoColumn), Value, dtBIL_005.BITotAmmoContoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BITotAmmoConto(ByVal bolNegative As Boolean) As Long
            Get
                ' Like every bolNegative overload here, this property is ReadOnly, so an
                ' assignment such as row.BITotAmmoConto(True) = 5 does not compile. Writes go
                ' through the plain property.
                Return Me.GetFieldlong(Me(dtBIL_005.BITotAmmoContoColumn), dtBIL_005.BITotAmmoContoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BITotUtiFndAmmo() As Long
            Get
                ' Fund totals keep the amount pattern: Long storage, False as the default sign
                ' option, and a matching ReadOnly overload below.
                Return Me.GetFieldlong(Me(dtBIL_005.BITotUtiFndAmmoColumn), dtBIL_005.BITotUtiFndAmmoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_005.BITotUtiFndAmmoColumn), Value, dtBIL_005.BITotUtiFndAmmoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BITotUtiFndAmmo(ByVal bolNegative As Boolean) As Long
            Get
                ' Nothing is cached in this class. Each read, plain or overloaded, goes back to
                ' the cell through the indexer, so it sees whatever the row holds at that moment.
                Return Me.GetFieldlong(Me(dtBIL_005.BITotUtiFndAmmoColumn), dtBIL_005.BITotUtiFndAmmoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BIITotUtiFndAmmo() As Long
            Get
                ' The BII total reads its own column and is not derived from the BI total, so
                ' updating one leaves the other as it was.
                Return Me.GetFieldlong(Me(dtBIL_005.BIITotUtiFndAmmoColumn), dtBIL_005.BIITotUtiFndAmmoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_005.BIITotUtiFndAmmoColumn), Value, dtBIL_005.BIITotUtiFndAmmoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIITotUtiFndAmmo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BIITotUtiFndAmmoColumn), dtBIL_005.BIITotUtiFndAmmoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BITotUtiFndSval() As Long
            Get
                ' The BITotUtiFndSval pair mirrors BITotUtiFndAmmo exactly, with only the column
                ' changed.
                Return Me.GetFieldlong(Me(dtBIL_005.BITotUtiFndSvalColumn), dtBIL_005.BITotUtiFndSvalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_005.BITotUtiFndSvalColumn), Value, dtBIL_005.BITotUtiFndSvalColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BITotUtiFndSval(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BITotUtiFndSvalColumn), dtBIL_005.BITotUtiFndSvalColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BIITotUtiFndSval() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BIITotUtiFndSvalColumn), dtBIL_005.BIITotUtiFndSvalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' With Option Strict Off, a Decimal or Double assigned here is converted to Long
                ' at the call site before the setter runs. Visual Basic rounds half to even, so
                ' 12.6 arrives as 13 and 12.5 as 12.
                Me.SetField(Me(dtBIL_005.BIITotUtiFndSvalColumn), Value, dtBIL_005.BIITotUtiFndSvalColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIITotUtiFndSval(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BIITotUtiFndSvalColumn), dtBIL_005.BIITotUtiFndSvalColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The flag columns are read with GetFieldShort, which takes no sign argument, so the flags
        ''' have no bolNegative overload. The getter and setter both use Int16, and they must keep
        ''' the same type.
        ''' </summary>
        Public Property B_Ammo_Abbr_Flag() As Int16
            Get
                ' Int16 holds -32768 to 32767. With Option Strict Off a wider value is narrowed at
                ' the call site, so row.B_Ammo_Abbr_Flag = 40000 raises OverflowException before
                ' the setter body runs, and the cell stays unchanged.
                Return Me.GetFieldShort(Me(dtBIL_005.B_Ammo_Abbr_FlagColumn), dtBIL_005.B_Ammo_Abbr_FlagColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' The value keeps the Int16 type it arrived with. SetField gets the same current
                ' contents, new value and column name as in the Long setters.
                Me.SetField(Me(dtBIL_005.B_Ammo_Abbr_FlagColumn), value, dtBIL_005.B_Ammo_Abbr_FlagColumn.ColumnName)
            End Set
        End Property

        Public Property B_Sval_Abbr_Flag() As Int16
            Get
                ' With no overload for the flags, callers read every flag through the
                ' parameterless form only.
                Return Me.GetFieldShort(Me(dtBIL_005.B_Sval_Abbr_FlagColumn), dtBIL_005.B_Sval_Abbr_FlagColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                Me.SetField(Me(dtBIL_005.B_Sval_Abbr_FlagColumn), value, dtBIL_005.B_Sval_Abbr_FlagColumn.ColumnName)
            End Set
        End Property

        Public Property BI_Ammo_Ord_Flag() As Int16
            Get
                ' Each flag has its own column. The BI and BII flags are not linked, so setting
                ' one does not touch the other.
                Return Me.GetFieldShort(Me(dtBIL_005.BI_Ammo_Ord_FlagColumn), dtBIL_005.BI_Ammo_Ord_FlagColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                Me.SetField(Me(dtBIL_005.BI_Ammo_Ord_FlagColumn), value, dtBIL_005.BI_Ammo_Ord_FlagColumn.ColumnName)
            End Set
        End Property

        Public Property BI_Sval_Ord_Flag() As Int16
            Get
                Return Me.GetFieldShort(Me(dtBIL_005.BI_Sval_Ord_FlagColumn), dtBIL_005.BI_Sval_Ord_FlagColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                Me.SetField(Me(dtBIL_005.BI_Sval_Ord_FlagColumn), value, dtBIL_005.BI_Sval_Ord_FlagColumn.ColumnName)
            End Set
        End Property

        Public Property BII_Ammo_Ord_Flag() As Int16
            Get
                Return Me.GetFieldShort(Me(dtBIL_005.BII_Ammo_Ord_FlagColumn), dtBIL_005.BII_Ammo_Ord_FlagColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                Me.SetField(Me(dtBIL_005.BII_Ammo_Ord_FlagColumn), value, dtBIL_005.BII_Ammo_Ord_FlagColumn.ColumnName)
            End Set
        End Property

        Public Property BII_Sval_Ord_Flag() As Int16
            Get
                ' The Ammo and Sval flags for the same level sit in separate columns and may hold
                ' different values at the same time.
                Return Me.GetFieldShort(Me(dtBIL_005.BII_Sval_Ord_FlagColumn), dtBIL_005.BII_Sval_Ord_FlagColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                Me.SetField(Me(dtBIL_005.BII_Sval_Ord_FlagColumn), value, dtBIL_005.BII_Sval_Ord_FlagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The other-change totals follow the same getter, setter and overload pattern as the fund
        ''' totals above. A new total added here needs both the plain property and bridator bolNegative
        ''' overload, so that both read forms work for every amount.
        ''' </summary>
        Public Property BI1AltreVarTot() As Long
            Get
                ' The other-change totals form a numbered series from 1 to 4, each with its own
                ' column and overload. A fifth would need a new column property on the table as
                ' well as both row properties.
                Return Me.GetFieldlong(Me(dtBIL_005.BI1AltreVarTotColumn), dtBIL_005.BI1AltreVarTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' This setter has the same shape as the fund total setters. The value reaches
                ' SetField as received, apart from any implicit Long conversion at the call site.
                Me.SetField(Me(dtBIL_005.BI1AltreVarTotColumn), Value, dtBIL_005.BI1AltreVarTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BI1AltreVarTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BI1AltreVarTotColumn), dtBIL_005.BI1AltreVarTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BI2AltreVarTot() As Long
            Get
                ' BI2AltreVarTot is independent of BI1AltreVarTot. No total in this class is
                ' computed from another, so keeping them consistent is left to the callers.
                Return Me.GetFieldlong(Me(dtBIL_005.BI2AltreVarTotColumn), dtBIL_005.BI2AltreVarTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_005.BI2AltreVarTotColumn), Value, dtBIL_005.BI2AltreVarTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BI2AltreVarTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BI2AltreVarTotColumn), dtBIL_005.BI2AltreVarTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BI3AltreVarTot() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BI3AltreVarTotColumn), dtBIL_005.BI3AltreVarTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_005.BI3AltreVarTotColumn), Value, dtBIL_005.BI3AltreVarTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BI3AltreVarTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BI3AltreVarTotColumn), dtBIL_005.BI3AltreVarTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BI4AltreVarTot() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BI4AltreVarTotColumn), dtBIL_005.BI4AltreVarTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_005.BI4AltreVarTotColumn), Value, dtBIL_005.BI4AltreVarTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BI4AltreVarTot(ByVal bolNegative As Boolean) As Long
            Get
                ' Like the others, this overload returns GetFieldlong's result directly with no
                ' further adjustment. Any change to sign handling for the totals belongs in
                ' GetFieldlong, not here.
                Return Me.GetFieldlong(Me(dtBIL_005.BI4AltreVarTotColumn), dtBIL_005.BI4AltreVarTotColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
