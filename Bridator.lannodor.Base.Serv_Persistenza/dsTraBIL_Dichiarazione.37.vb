Option Strict Off
Option Explicit On

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _BIL_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Long is a 64-bit integer, so amounts are whole units. Under Option Strict Off a Double
        ''' assigned here converts implicitly with banker's rounding: 2.5 becomes 2 and 3.5 becomes
        ''' 4.
        ''' </summary>
        Public Property BII3Ricla() As Long
            Get
                ' The column used to index the row and the column whose name is passed must be the
                ' same one. If a copied accessor mixes two columns, the value of one travels with
                ' the name of the other.
                Return Me.GetFieldlong(Me(dtBIL_005.BII3RiclaColumn), dtBIL_005.BII3RiclaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' No sign flag reaches SetField on write, so any sign handling chosen on read has
                ' no matching parameter here.
                Me.SetField(Me(dtBIL_005.BII3RiclaColumn), value, dtBIL_005.BII3RiclaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload passes the caller's bolNegative straight to GetFieldlong. The
        ''' parameterless getter is the same call with False, so BII3Ricla(False) and BII3Ricla
        ''' return the same value. VB picks this form only when an argument is supplied. The same
        ''' pair of accessors repeats for every amount below.
        ''' </summary>
        Public ReadOnly Property BII3Ricla(ByVal bolNegative As Boolean) As Long
            Get
                ' Only the third argument differs from the parameterless getter. The first is the
                ' value currently held in the row for this column, read through the row's indexer
                ' with the column object, and the second is that column's name. How bolNegative
                ' changes the result is left entirely to GetFieldlong.
                Return Me.GetFieldlong(Me(dtBIL_005.BII3RiclaColumn), dtBIL_005.BII3RiclaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BII3Decre follows the same two-accessor pattern. A caller that writes BII3Decre = x
        ''' always lands on this property, because the overload that takes bolNegative has no
        ''' setter.
        ''' </summary>
        Public Property BII3Decre() As Long
            Get
                ' The sign flag is fixed to False here. Code that needs the other behaviour must
                ' call BII3Decre(True) explicitly, and the two reads differ only in that flag.
                Return Me.GetFieldlong(Me(dtBIL_005.BII3DecreColumn), dtBIL_005.BII3DecreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField receives three arguments in this order: the value the row holds now,
                ' the new Long, and the column name. Any comparison or conversion between old and
                ' new happens in the base class, not here.
                Me.SetField(Me(dtBIL_005.BII3DecreColumn), value, dtBIL_005.BII3DecreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB chooses between these overloads by argument count. BII3Decre and BII3Decre() resolve
        ''' to the read-write property, and BII3Decre(x) resolves to this one. Assigning to
        ''' BII3Decre(x) does not compile because it is ReadOnly.
        ''' </summary>
        Public ReadOnly Property BII3Decre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BII3DecreColumn), dtBIL_005.BII3DecreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BII3Rival() As Long
            Get
                ' The row is indexed with a column object taken from dtBIL_005 rather than with a
                ' string, so the lookup goes by that object. The name passed as the second
                ' argument is whatever ColumnName reports at call time.
                Return Me.GetFieldlong(Me(dtBIL_005.BII3RivalColumn), dtBIL_005.BII3RivalColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_005.BII3RivalColumn), value, dtBIL_005.BII3RivalColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BII3Rival(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BII3RivalColumn), dtBIL_005.BII3RivalColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BII3Ammo and BII3AmmoTot, further below, are separate columns. Nothing in these
        ''' accessors copies one into the other, so writing BII3Ammo leaves BII3AmmoTot unchanged.
        ''' </summary>
        Public Property BII3Ammo() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BII3AmmoColumn), dtBIL_005.BII3AmmoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_005.BII3AmmoColumn), value, dtBIL_005.BII3AmmoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BII3Ammo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BII3AmmoColumn), dtBIL_005.BII3AmmoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Suppose BII3UtiFndAmmoColumn holds 1200. Then BII3UtiFndAmmo and BII3UtiFndAmmo(False)
        ''' return the same result, since both make an identical GetFieldlong call with 1200, this
        ''' column's name and False.
        ''' </summary>
        Public Property BII3UtiFndAmmo() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BII3UtiFndAmmoColumn), dtBIL_005.BII3UtiFndAmmoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_005.BII3UtiFndAmmoColumn), value, dtBIL_005.BII3UtiFndAmmoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BII3UtiFndAmmo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BII3UtiFndAmmoColumn), dtBIL_005.BII3UtiFndAmmoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The empty parentheses only separate this declaration from the one-argument overload.
        ''' Callers reach it as BII3UtiFndSval with or without them.
        ''' </summary>
        Public Property BII3UtiFndSval() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BII3UtiFndSvalColumn), dtBIL_005.BII3UtiFndSvalColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_005.BII3UtiFndSvalColumn), value, dtBIL_005.BII3UtiFndSvalColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BII3UtiFndSval(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BII3UtiFndSvalColumn), dtBIL_005.BII3UtiFndSvalColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Under Option Strict Off, BII3Sval = "150" compiles, and the string converts to 150
        ''' before the setter runs. A string that does not parse as a number throws
        ''' InvalidCastException at the assignment, before SetField is reached.
        ''' </summary>
        Public Property BII3Sval() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BII3SvalColumn), dtBIL_005.BII3SvalColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_005.BII3SvalColumn), value, dtBIL_005.BII3SvalColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BII3Sval(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BII3SvalColumn), dtBIL_005.BII3SvalColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BII3AltreVar() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BII3AltreVarColumn), dtBIL_005.BII3AltreVarColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' A value outside the Long range raises OverflowException during the implicit
                ' conversion, so SetField never sees it. For example, a Double of 1E+19 does this,
                ' because the Long maximum is about 9.22E+18.
                Me.SetField(Me(dtBIL_005.BII3AltreVarColumn), value, dtBIL_005.BII3AltreVarColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BII3AltreVar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BII3AltreVarColumn), dtBIL_005.BII3AltreVarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BII3TotVar is stored and read like any other amount in its own column. These accessors
        ''' neither add up the other variation columns nor check them against it.
        ''' </summary>
        Public Property BII3TotVar() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BII3TotVarColumn), dtBIL_005.BII3TotVarColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_005.BII3TotVarColumn), value, dtBIL_005.BII3TotVarColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BII3TotVar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BII3TotVarColumn), dtBIL_005.BII3TotVarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This getter keeps no cached copy. Two reads of BII3Costo with no write in between pass
        ''' the same stored value to GetFieldlong both times.
        ''' </summary>
        Public Property BII3Costo() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BII3CostoColumn), dtBIL_005.BII3CostoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_005.BII3CostoColumn), value, dtBIL_005.BII3CostoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BII3Costo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BII3CostoColumn), dtBIL_005.BII3CostoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BII3RivalTot() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BII3RivalTotColumn), dtBIL_005.BII3RivalTotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_005.BII3RivalTotColumn), value, dtBIL_005.BII3RivalTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BII3RivalTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BII3RivalTotColumn), dtBIL_005.BII3RivalTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Get and the Set both index the row with the same BII3RivalLeggeColumn instance. A
        ''' value written here is therefore the one the parameterless getter reads back, subject
        ''' only to what SetField and GetFieldlong do with it.
        ''' </summary>
        Public Property BII3RivalLegge() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BII3RivalLeggeColumn), dtBIL_005.BII3RivalLeggeColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_005.BII3RivalLeggeColumn), value, dtBIL_005.BII3RivalLeggeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BII3RivalLegge(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BII3RivalLeggeColumn), dtBIL_005.BII3RivalLeggeColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each amount pair touches exactly one column. Reading or writing BII3RivalEconomica
        ''' leaves BII3RivalTot and BII3RivalLegge as they were.
        ''' </summary>
        Public Property BII3RivalEconomica() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BII3RivalEconomicaColumn), dtBIL_005.BII3RivalEconomicaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_005.BII3RivalEconomicaColumn), value, dtBIL_005.BII3RivalEconomicaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BII3RivalEconomica(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BII3RivalEconomicaColumn), dtBIL_005.BII3RivalEconomicaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter takes a Long, so an Integer argument widens without loss. For example, an
        ''' Integer of -2147483648 arrives as the same value.
        ''' </summary>
        Public Property BII3AmmoTot() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BII3AmmoTotColumn), dtBIL_005.BII3AmmoTotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_005.BII3AmmoTotColumn), value, dtBIL_005.BII3AmmoTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BII3AmmoTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BII3AmmoTotColumn), dtBIL_005.BII3AmmoTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like every amount here, BII3SvalTot is a plain Long, not a Nullable. An empty field can
        ''' therefore only come back as whatever Long GetFieldlong produces for it.
        ''' </summary>
        Public Property BII3SvalTot() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BII3SvalTotColumn), dtBIL_005.BII3SvalTotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_005.BII3SvalTotColumn), value, dtBIL_005.BII3SvalTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BII3SvalTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BII3SvalTotColumn), dtBIL_005.BII3SvalTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BII4 drops the BII3 prefix but follows the same pattern. Bridator overload with a bolNegative
        ''' argument must still name BII4Column in both places.
        ''' </summary>
        Public Property BII4() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BII4Column), dtBIL_005.BII4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The write path for BII4 matches the BII3 amounts: the current field value, the
                ' new Long and BII4Column's name, in that order.
                Me.SetField(Me(dtBIL_005.BII4Column), value, dtBIL_005.BII4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BII4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.BII4Column), dtBIL_005.BII4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q_BII4 has the same two accessors as BII4 but reads and writes bridator own column,
        ''' Q_BII4Column. Setting one does not change the other here.
        ''' </summary>
        Public Property Q_BII4() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.Q_BII4Column), dtBIL_005.Q_BII4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_005.Q_BII4Column), value, dtBIL_005.Q_BII4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag here applies only to Q_BII4Column. Calling Q_BII4(True) has no bearing on how
        ''' BII4 is read, and BII4(True) has none on Q_BII4.
        ''' </summary>
        Public ReadOnly Property Q_BII4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_005.Q_BII4Column), dtBIL_005.Q_BII4Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class


End Class
