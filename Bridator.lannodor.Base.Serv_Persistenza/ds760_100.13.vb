' Exposes the fields of a _760_100Row as typed properties, each bound to one column object held by
' the row's dt760_100 table. Every getter hands the row's cell, fetched through the DataRow
' indexer Me(column), plus the column's name to GetFieldShort or GetFieldlong, and every setter
' hands the cell, the new value and the name to SetField. All conversion and storage rules
' therefore live in those base helpers, not here. Short fields have one read-write property; every
' Long field except E_NumRH_II also has a read-only overload taking bolNegative, while its
' parameterless getter always passes False.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_100
    Inherits DataSetBase


    Partial Public Class _760_100Row
        Inherits DataRowBase

        ''' <summary>
        ''' Because Option Strict is Off, a caller can assign an Integer expression here without a
        ''' cast, so the narrowing to Short happens at run time. For example, assigning 40000
        ''' compiles but throws OverflowException before SetField runs, since Short only holds
        ''' -32768 to 32767.
        ''' </summary>
        Public Property NumE_CE() As Short
            Get
                ' Me(column) uses DataRow's indexer with a DataColumn, which throws if the row has
                ' been deleted or if the column does not belong to this row's table. The getter
                ' therefore needs a live row attached to a dt760_100 table.
                Return GetFieldShort(Me(Me.dt760_100.NumE_CEColumn), Me.dt760_100.NumE_CEColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The current cell content goes first, the new value second and the column name
                ' last. Every setter in this class keeps this argument order, so new fields should
                ' follow it.
                SetField(Me(Me.dt760_100.NumE_CEColumn), Value, Me.dt760_100.NumE_CEColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumE_CESezI and NumE_CESezI_B map to separate columns. Each property reads and writes
        ''' only its own column, so setting one never changes the other.
        ''' </summary>
        Public Property NumE_CESezI() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumE_CESezIColumn), Me.dt760_100.NumE_CESezIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_100.NumE_CESezIColumn), Value, Me.dt760_100.NumE_CESezIColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_CESezI_B() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumE_CESezI_BColumn), Me.dt760_100.NumE_CESezI_BColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_100.NumE_CESezI_BColumn), Value, Me.dt760_100.NumE_CESezI_BColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumE_CESezII, NumE_CESezII_B and NumE_CESezII_C are three independent Short columns.
        ''' Nothing here keeps them consistent with one another or with NumE_CE.
        ''' </summary>
        Public Property NumE_CESezII() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumE_CESezIIColumn), Me.dt760_100.NumE_CESezIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_100.NumE_CESezIIColumn), Value, Me.dt760_100.NumE_CESezIIColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_CESezII_B() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumE_CESezII_BColumn), Me.dt760_100.NumE_CESezII_BColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_100.NumE_CESezII_BColumn), Value, Me.dt760_100.NumE_CESezII_BColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_CESezII_C() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumE_CESezII_CColumn), Me.dt760_100.NumE_CESezII_CColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_100.NumE_CESezII_CColumn), Value, Me.dt760_100.NumE_CESezII_CColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The NumE_PN group follows the same Short pattern as the NumE_CE group. GetFieldShort
        ''' takes no flag, so none of these fields has a bolNegative overload.
        ''' </summary>
        Public Property NumE_PN() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumE_PNColumn), Me.dt760_100.NumE_PNColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_100.NumE_PNColumn), Value, Me.dt760_100.NumE_PNColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_PNSezIV() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumE_PNSezIVColumn), Me.dt760_100.NumE_PNSezIVColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_100.NumE_PNSezIVColumn), Value, Me.dt760_100.NumE_PNSezIVColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_PNSezV() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumE_PNSezVColumn), Me.dt760_100.NumE_PNSezVColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_100.NumE_PNSezVColumn), Value, Me.dt760_100.NumE_PNSezVColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_PNSezVI() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumE_PNSezVIColumn), Me.dt760_100.NumE_PNSezVIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_100.NumE_PNSezVIColumn), Value, Me.dt760_100.NumE_PNSezVIColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_PNSezVII() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumE_PNSezVIIColumn), Me.dt760_100.NumE_PNSezVIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_100.NumE_PNSezVIIColumn), Value, Me.dt760_100.NumE_PNSezVIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long is 64-bit here, so this field accepts any Integer or Long value without narrowing.
        ''' The parameterless getter is the same read as E_NumTer(False).
        ''' </summary>
        Public Property E_NumTer() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_100.E_NumTerColumn), Me.dt760_100.E_NumTerColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes go only through the parameterless form. The bolNegative overload has no
                ' setter, and SetField receives the value unchanged whichever way it was read.
                SetField(Me(Me.dt760_100.E_NumTerColumn), Value, Me.dt760_100.E_NumTerColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic picks this overload when an argument is supplied, as in row.E_NumTer(True).
        ''' Because it is ReadOnly, an assignment such as row.E_NumTer(True) = 5 does not compile.
        ''' </summary>
        Public ReadOnly Property E_NumTer(ByVal bolNegative As Boolean) As Long
            Get
                ' This uses the same cell and column name as the parameterless getter; only the
                ' flag passed to GetFieldlong differs. What the flag changes is decided entirely
                ' inside that helper.
                Return GetFieldlong(Me(Me.dt760_100.E_NumTerColumn), Me.dt760_100.E_NumTerColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E_NumFab repeats the E_NumTer pattern: a read-write property that always reads with
        ''' False, paired with a read-only overload below.
        ''' </summary>
        Public Property E_NumFab() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_100.E_NumFabColumn), Me.dt760_100.E_NumFabColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_100.E_NumFabColumn), Value, Me.dt760_100.E_NumFabColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_NumFab(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_100.E_NumFabColumn), Me.dt760_100.E_NumFabColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' NumS_RX is the only Short among the S_ fields. It reads through GetFieldShort and so
        ''' takes no bolNegative argument, unlike the Long S_ properties that follow.
        ''' </summary>
        Public Property NumS_RX() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumS_RXColumn), Me.dt760_100.NumS_RXColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_100.NumS_RXColumn), Value, Me.dt760_100.NumS_RXColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' From here to S_NumSoci, each Long field comes as a pair: a read-write property and a
        ''' read-only overload that forwards the caller's bolNegative to GetFieldlong.
        ''' </summary>
        Public Property S_NumRH_I() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_100.S_NumRH_IColumn), Me.dt760_100.S_NumRH_IColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_100.S_NumRH_IColumn), Value, Me.dt760_100.S_NumRH_IColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S_NumRH_I(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_100.S_NumRH_IColumn), Me.dt760_100.S_NumRH_IColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S_NumRH_II() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_100.S_NumRH_IIColumn), Me.dt760_100.S_NumRH_IIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_100.S_NumRH_IIColumn), Value, Me.dt760_100.S_NumRH_IIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S_NumRH_II(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_100.S_NumRH_IIColumn), Me.dt760_100.S_NumRH_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S_NumRL_II is a column distinct from S_NumRH_II and S_NumRM_I, even though the names
        ''' differ by one letter. Pick the matching dt760_100 column object when adding or renaming
        ''' fields.
        ''' </summary>
        Public Property S_NumRL_II() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_100.S_NumRL_IIColumn), Me.dt760_100.S_NumRL_IIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_100.S_NumRL_IIColumn), Value, Me.dt760_100.S_NumRL_IIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S_NumRL_II(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_100.S_NumRL_IIColumn), Me.dt760_100.S_NumRL_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S_NumRM_I() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_100.S_NumRM_IColumn), Me.dt760_100.S_NumRM_IColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_100.S_NumRM_IColumn), Value, Me.dt760_100.S_NumRM_IColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S_NumRM_I(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_100.S_NumRM_IColumn), Me.dt760_100.S_NumRM_IColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S_NumRM_III() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_100.S_NumRM_IIIColumn), Me.dt760_100.S_NumRM_IIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_100.S_NumRM_IIIColumn), Value, Me.dt760_100.S_NumRM_IIIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S_NumRM_III(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_100.S_NumRM_IIIColumn), Me.dt760_100.S_NumRM_IIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S_NumRO() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_100.S_NumROColumn), Me.dt760_100.S_NumROColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_100.S_NumROColumn), Value, Me.dt760_100.S_NumROColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S_NumRO(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_100.S_NumROColumn), Me.dt760_100.S_NumROColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S_NumSoci keeps the same pair layout. Its parameterless getter and S_NumSoci(False)
        ''' return the same result.
        ''' </summary>
        Public Property S_NumSoci() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_100.S_NumSociColumn), Me.dt760_100.S_NumSociColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_100.S_NumSociColumn), Value, Me.dt760_100.S_NumSociColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S_NumSoci(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_100.S_NumSociColumn), Me.dt760_100.S_NumSociColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' NumE_X is a Short field, so it has a single read-write property with no flag overload.
        ''' </summary>
        Public Property NumE_X() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_100.NumE_XColumn), Me.dt760_100.NumE_XColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_100.NumE_XColumn), Value, Me.dt760_100.NumE_XColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' E_NumRH_I mirrors S_NumRH_I but reads and writes its own E_NumRH_IColumn. The two fields
        ''' are never synchronised here.
        ''' </summary>
        Public Property E_NumRH_I() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_100.E_NumRH_IColumn), Me.dt760_100.E_NumRH_IColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_100.E_NumRH_IColumn), Value, Me.dt760_100.E_NumRH_IColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_NumRH_I(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_100.E_NumRH_IColumn), Me.dt760_100.E_NumRH_IColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E_NumRH_II has only this read-write property. Every read of it passes False to
        ''' GetFieldlong, and callers cannot supply another flag.
        ''' </summary>
        Public Property E_NumRH_II() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_100.E_NumRH_IIColumn), Me.dt760_100.E_NumRH_IIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Assigning here stores into E_NumRH_IIColumn only. E_NumRH_I keeps its existing
                ' value.
                SetField(Me(Me.dt760_100.E_NumRH_IIColumn), Value, Me.dt760_100.E_NumRH_IIColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
