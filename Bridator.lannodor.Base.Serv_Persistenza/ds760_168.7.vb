' Extends the typed row of a dataset with strongly typed accessors for numeric columns of the
' table it reaches through dt760_168. Each Long column gets two members: a read/write property
' whose getter calls GetFieldlong with its flag fixed at False and whose setter calls SetField,
' and a read-only overload that passes a caller-chosen bolNegative flag to the same getter. Every
' accessor reads the cell with the row indexer on the column object and also hands the base helper
' that column's name. One Short column is read through GetFieldShort instead and has no flagged
' overload. Option Strict Off lets implicit narrowing conversions compile anywhere in the file.
Option Strict Off
Option Explicit On

Partial Public Class ds760_168
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_168Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Calling the parameterless getter gives the same result as GN15PrecDich(False), because
        ''' the flag is hard-coded to False. The setter stores the given Long with no flag, so
        ''' whatever GetFieldlong does with the flag happens only on reads.
        ''' </summary>
        Public Property GN15PrecDich() As Long
            Get
                ' Me(column) reads the row's default version through the DataRow indexer. On a row
                ' already marked Deleted, that read throws before GetFieldlong is reached.
                Return GetFieldlong(Me(Me.dt760_168.GN15PrecDichColumn), Me.dt760_168.GN15PrecDichColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField gets three things: the cell's value as it stands before the write, the
                ' new value and the column name. Any comparison or change tracking between the old
                ' and new values therefore belongs to the base row class, not to this property.
                SetField(Me(Me.dt760_168.GN15PrecDichColumn), value, Me.dt760_168.GN15PrecDichColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB tells the two members apart by the Boolean argument. GN15PrecDich resolves to the
        ''' read/write property, and GN15PrecDich(True) resolves to this one. This overload has no
        ''' setter, so assigning through it fails to compile.
        ''' </summary>
        Public ReadOnly Property GN15PrecDich(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN15PrecDichColumn), Me.dt760_168.GN15PrecDichColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same two-member pattern as above, bound to GN15AltriOneriColumn. When adding a Long
        ''' column, add both members so each one keeps a flagged overload.
        ''' </summary>
        Public Property GN15AltriOneri() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN15AltriOneriColumn), Me.dt760_168.GN15AltriOneriColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_168.GN15AltriOneriColumn), value, Me.dt760_168.GN15AltriOneriColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN15AltriOneri(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN15AltriOneriColumn), Me.dt760_168.GN15AltriOneriColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Reads and writes GN16TotEneColumn only. Nothing in this class links it to GN15PrecDich
        ''' or GN15AltriOneri, so changing those fields does not change this one.
        ''' </summary>
        Public Property GN16TotEne() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN16TotEneColumn), Me.dt760_168.GN16TotEneColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_168.GN16TotEneColumn), value, Me.dt760_168.GN16TotEneColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN16TotEne(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN16TotEneColumn), Me.dt760_168.GN16TotEneColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Bound to its own GN16TotSisColumn and independent of GN16TotEne. Keep each property's
        ''' column reference identical in the getter, the setter and the overload, because a
        ''' mismatch would read one cell and write another.
        ''' </summary>
        Public Property GN16TotSis() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN16TotSisColumn), Me.dt760_168.GN16TotSisColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_168.GN16TotSisColumn), value, Me.dt760_168.GN16TotSisColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN16TotSis(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN16TotSisColumn), Me.dt760_168.GN16TotSisColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The attachment count is the only Short field and has no sign overload. GetFieldShort
        ''' takes no flag, so it can never be read with bridator sign handled as negative. Under Option
        ''' Strict Off a wider number assigned here is converted implicitly, and a value outside
        ''' -32768 to 32767 throws OverflowException before SetField runs.
        ''' </summary>
        Public Property NumMod_IV() As Short
            Get
                ' The raw cell content, including DBNull, goes straight to GetFieldShort. Any
                ' conversion or null handling happens there, not in this getter.
                Return GetFieldShort(Me(Me.dt760_168.NumMod_IVColumn), Me.dt760_168.NumMod_IVColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_168.NumMod_IVColumn), value, Me.dt760_168.NumMod_IVColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The underscore in GN17_DaRS is part of the name, both here and on its column property.
        ''' The matching GN18DaRS and GN19DaRS fields have no underscore, so callers must use each
        ''' spelling exactly as it stands.
        ''' </summary>
        Public Property GN17_DaRS() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN17_DaRSColumn), Me.dt760_168.GN17_DaRSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_168.GN17_DaRSColumn), value, Me.dt760_168.GN17_DaRSColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN17_DaRS(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN17_DaRSColumn), Me.dt760_168.GN17_DaRSColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Follows the same Long pattern, bound to GN17DaRFColumn.
        ''' </summary>
        Public Property GN17DaRF() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN17DaRFColumn), Me.dt760_168.GN17DaRFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_168.GN17DaRFColumn), value, Me.dt760_168.GN17DaRFColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN17DaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN17DaRFColumn), Me.dt760_168.GN17DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Bound to GN17AltriCredColumn. A flagged read leaves the stored value as it is, since the
        ''' overload has no setter and only returns what GetFieldlong gives back.
        ''' </summary>
        Public Property GN17AltriCred() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN17AltriCredColumn), Me.dt760_168.GN17AltriCredColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_168.GN17AltriCredColumn), value, Me.dt760_168.GN17AltriCredColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN17AltriCred(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN17AltriCredColumn), Me.dt760_168.GN17AltriCredColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' GN17 is its own column, separate from GN17_DaRS, GN17DaRF and GN17AltriCred. This class
        ''' computes nothing from them, so setting those parts leaves GN17 unchanged until something
        ''' else writes it.
        ''' </summary>
        Public Property GN17() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN17Column), Me.dt760_168.GN17Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_168.GN17Column), value, Me.dt760_168.GN17Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN17(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN17Column), Me.dt760_168.GN17Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Bound to GN18DaRFColumn, separate from the GN17 and GN19 fields with similar names.
        ''' </summary>
        Public Property GN18DaRF() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN18DaRFColumn), Me.dt760_168.GN18DaRFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_168.GN18DaRFColumn), value, Me.dt760_168.GN18DaRFColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN18DaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN18DaRFColumn), Me.dt760_168.GN18DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Bound to GN18AltriCredColumn. Like every Long getter here, the plain form always passes
        ''' False.
        ''' </summary>
        Public Property GN18AltriCred() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN18AltriCredColumn), Me.dt760_168.GN18AltriCredColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_168.GN18AltriCredColumn), value, Me.dt760_168.GN18AltriCredColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN18AltriCred(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN18AltriCredColumn), Me.dt760_168.GN18AltriCredColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Bound to GN18_AbruzzoColumn. The underscore is part of the member and column names, as
        ''' with GN17_DaRS.
        ''' </summary>
        Public Property GN18_Abruzzo() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN18_AbruzzoColumn), Me.dt760_168.GN18_AbruzzoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_168.GN18_AbruzzoColumn), value, Me.dt760_168.GN18_AbruzzoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN18_Abruzzo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN18_AbruzzoColumn), Me.dt760_168.GN18_AbruzzoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Bound to GN18_AlloggiSocColumn, in the same two-member pattern.
        ''' </summary>
        Public Property GN18_AlloggiSoc() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN18_AlloggiSocColumn), Me.dt760_168.GN18_AlloggiSocColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_168.GN18_AlloggiSocColumn), value, Me.dt760_168.GN18_AlloggiSocColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN18_AlloggiSoc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN18_AlloggiSocColumn), Me.dt760_168.GN18_AlloggiSocColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' GN18DaRS has no underscore, unlike GN17_DaRS, and maps to GN18DaRSColumn.
        ''' </summary>
        Public Property GN18DaRS() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN18DaRSColumn), Me.dt760_168.GN18DaRSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_168.GN18DaRSColumn), value, Me.dt760_168.GN18DaRSColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN18DaRS(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN18DaRSColumn), Me.dt760_168.GN18DaRSColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' GN18 is stored as its own column, as GN17 is. Writing the GN18 parts through the
        ''' properties above does not update it.
        ''' </summary>
        Public Property GN18() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN18Column), Me.dt760_168.GN18Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_168.GN18Column), value, Me.dt760_168.GN18Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN18(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN18Column), Me.dt760_168.GN18Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Bound to GN19DaRSColumn. It starts the GN19 group, which has no property of its own for
        ''' a GN19 total.
        ''' </summary>
        Public Property GN19DaRS() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN19DaRSColumn), Me.dt760_168.GN19DaRSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_168.GN19DaRSColumn), value, Me.dt760_168.GN19DaRSColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN19DaRS(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN19DaRSColumn), Me.dt760_168.GN19DaRSColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Bound to GN19DaRFColumn. This is a different cell from GN19DaRF68 below, even though the
        ''' names share a prefix.
        ''' </summary>
        Public Property GN19DaRF() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN19DaRFColumn), Me.dt760_168.GN19DaRFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_168.GN19DaRFColumn), value, Me.dt760_168.GN19DaRFColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN19DaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN19DaRFColumn), Me.dt760_168.GN19DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The 68 suffix is part of the member name and of its column property. Reading GN19DaRF
        ''' never returns this value.
        ''' </summary>
        Public Property GN19DaRF68() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN19DaRF68Column), Me.dt760_168.GN19DaRF68Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_168.GN19DaRF68Column), value, Me.dt760_168.GN19DaRF68Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN19DaRF68(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN19DaRF68Column), Me.dt760_168.GN19DaRF68Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Bound to GN19AltreRitColumn, following the same read/write and flagged-read pattern.
        ''' </summary>
        Public Property GN19AltreRit() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN19AltreRitColumn), Me.dt760_168.GN19AltreRitColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_168.GN19AltreRitColumn), value, Me.dt760_168.GN19AltreRitColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The last flagged overload. Like the others, it forwards bolNegative unchanged and never
        ''' writes.
        ''' </summary>
        Public ReadOnly Property GN19AltreRit(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_168.GN19AltreRitColumn), Me.dt760_168.GN19AltreRitColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
