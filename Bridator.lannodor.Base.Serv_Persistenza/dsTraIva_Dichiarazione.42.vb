' Exposes the columns of one typed data row, reached through dtIVA_019, as typed properties that
' turn raw cell values into Decimal, Long or Short. Reads take the raw cell from the row's default
' indexer for a column object and pass it, with the column name, to the base helpers GetFieldDec,
' GetFieldlong or GetFieldShort. Writes pass the cell, the new value and the column name to
' SetField. Most numeric columns come as a pair: a read-write property that always passes False as
' the flag, and a read-only overload that forwards a flag the caller chooses. No state is kept
' beyond the row itself, so the properties can be called in any order. Option Strict Off lets
' implicit narrowing conversions compile in these getters and setters.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IVA_019Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read-only flagged accessor: bolNegative goes unchanged to GetFieldDec, so that helper
        ''' decides what the flag does to the returned Decimal.
        ''' </summary>
        Public ReadOnly Property AliMediaAcq(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The column object is fetched on each call and used twice: once to read the raw
                ' cell through the row indexer and once for its ColumnName. The helper therefore
                ' gets both the value, which may be DBNull when the cell is empty, and a name to
                ' go with it.
                Return Me.GetFieldDec(Me(Me.dtIVA_019.AliMediaAcqColumn), Me.dtIVA_019.AliMediaAcqColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VB lets this parameterless property share bridator name with the flagged overload below.
        ''' Writes are possible only here, because the flagged form has no setter.
        ''' </summary>
        Public Property AliMediaOpEff() As Decimal
            Get
                ' Same as AliMediaOpEff(False): both getters make the identical GetFieldDec call
                ' with False, so moving a caller between them changes nothing unless it passes a
                ' different flag.
                Return Me.GetFieldDec(Me(Me.dtIVA_019.AliMediaOpEffColumn), Me.dtIVA_019.AliMediaOpEffColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The setter does not assign the cell directly. It gives SetField the cell, the
                ' new Decimal and the column name, so any change tracking or validation happens in
                ' that base method.
                Me.SetField(Me(Me.dtIVA_019.AliMediaOpEffColumn), Value, Me.dtIVA_019.AliMediaOpEffColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AliMediaOpEff(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_019.AliMediaOpEffColumn), Me.dtIVA_019.AliMediaOpEffColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as AliMediaOpEff: reads pass False and writes go through SetField. If the
        ''' column is ever changed, both AliMediaMaggColumn references in each accessor must be
        ''' changed together.
        ''' </summary>
        Public Property AliMediaMagg() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_019.AliMediaMaggColumn), Me.dtIVA_019.AliMediaMaggColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dtIVA_019.AliMediaMaggColumn), Value, Me.dtIVA_019.AliMediaMaggColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Example: after AliMediaMagg = 12.5D, both AliMediaMagg and AliMediaMagg(False) reach
        ''' GetFieldDec with the same cell and False, so they return the same result. Only
        ''' AliMediaMagg(True) can differ.
        ''' </summary>
        Public ReadOnly Property AliMediaMagg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_019.AliMediaMaggColumn), Me.dtIVA_019.AliMediaMaggColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short-typed column with no flagged overload, because GetFieldShort takes only the cell
        ''' and the column name.
        ''' </summary>
        Public Property Riporto2() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_019.Riporto2Column), Me.dtIVA_019.Riporto2Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Value is a Short, so a caller holding an Integer or Long must narrow it before
                ' assigning. With Option Strict Off that conversion compiles implicitly, and an
                ' out-of-range value fails at run time rather than at compile time.
                Me.SetField(Me(Me.dtIVA_019.Riporto2Column), Value, Me.dtIVA_019.Riporto2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long-typed pair: GetFieldlong takes the same three arguments as GetFieldDec, with False
        ''' fixed for this read-write form.
        ''' </summary>
        Public Property AmmOpNoImpon() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.AmmOpNoImponColumn), Me.dtIVA_019.AmmOpNoImponColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIVA_019.AmmOpNoImponColumn), Value, Me.dtIVA_019.AmmOpNoImponColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with the Decimal pairs, this overload is read-only, so any assignment must go through
        ''' the parameterless AmmOpNoImpon.
        ''' </summary>
        Public ReadOnly Property AmmOpNoImpon(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.AmmOpNoImponColumn), Me.dtIVA_019.AmmOpNoImponColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AmmOpEff() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.AmmOpEffColumn), Me.dtIVA_019.AmmOpEffColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIVA_019.AmmOpEffColumn), Value, Me.dtIVA_019.AmmOpEffColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AmmOpEff(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.AmmOpEffColumn), Me.dtIVA_019.AmmOpEffColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Percentuale is stored as Decimal, unlike the Long amount columns around it, so
        ''' fractional values keep their digits through SetField and GetFieldDec.
        ''' </summary>
        Public Property Percentuale() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_019.PercentualeColumn), Me.dtIVA_019.PercentualeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dtIVA_019.PercentualeColumn), Value, Me.dtIVA_019.PercentualeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Percentuale(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_019.PercentualeColumn), Me.dtIVA_019.PercentualeColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpBeniAmmAnnua and ImpBeniAmmPrec are separate columns with identical accessor shapes.
        ''' A value set on one is never seen through the other.
        ''' </summary>
        Public Property ImpBeniAmmAnnua() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.ImpBeniAmmAnnuaColumn), Me.dtIVA_019.ImpBeniAmmAnnuaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIVA_019.ImpBeniAmmAnnuaColumn), Value, Me.dtIVA_019.ImpBeniAmmAnnuaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpBeniAmmAnnua(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.ImpBeniAmmAnnuaColumn), Me.dtIVA_019.ImpBeniAmmAnnuaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpBeniAmmPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.ImpBeniAmmPrecColumn), Me.dtIVA_019.ImpBeniAmmPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIVA_019.ImpBeniAmmPrecColumn), Value, Me.dtIVA_019.ImpBeniAmmPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpBeniAmmPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.ImpBeniAmmPrecColumn), Me.dtIVA_019.ImpBeniAmmPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpBeniStudi() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.ImpBeniStudiColumn), Me.dtIVA_019.ImpBeniStudiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIVA_019.ImpBeniStudiColumn), Value, Me.dtIVA_019.ImpBeniStudiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpBeniStudi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.ImpBeniStudiColumn), Me.dtIVA_019.ImpBeniStudiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property OpNoSoggEstero() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.OpNoSoggEsteroColumn), Me.dtIVA_019.OpNoSoggEsteroColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIVA_019.OpNoSoggEsteroColumn), Value, Me.dtIVA_019.OpNoSoggEsteroColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property OpNoSoggEstero(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.OpNoSoggEsteroColumn), Me.dtIVA_019.OpNoSoggEsteroColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like Riporto2, a Short column read with GetFieldShort and no flag.
        ''' </summary>
        Public Property Riporto3() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_019.Riporto3Column), Me.dtIVA_019.Riporto3Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtIVA_019.Riporto3Column), Value, Me.dtIVA_019.Riporto3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Every read goes back to the row, so a value written through IvaOpNoImp shows up on the
        ''' next get; this class keeps no cached copy.
        ''' </summary>
        Public Property IvaOpNoImp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.IvaOpNoImpColumn), Me.dtIVA_019.IvaOpNoImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIVA_019.IvaOpNoImpColumn), Value, Me.dtIVA_019.IvaOpNoImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IvaOpNoImp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.IvaOpNoImpColumn), Me.dtIVA_019.IvaOpNoImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IvaOpNoImpPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.IvaOpNoImpPrecColumn), Me.dtIVA_019.IvaOpNoImpPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIVA_019.IvaOpNoImpPrecColumn), Value, Me.dtIVA_019.IvaOpNoImpPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IvaOpNoImpPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.IvaOpNoImpPrecColumn), Me.dtIVA_019.IvaOpNoImpPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R3, R4, EccDetrAnnua and R5_c1 follow the same Long pair pattern. Each accessor names
        ''' its own column twice, and a mismatch between the two references would pair one column's
        ''' value with another column's name.
        ''' </summary>
        Public Property R3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.R3Column), Me.dtIVA_019.R3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIVA_019.R3Column), Value, Me.dtIVA_019.R3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.R3Column), Me.dtIVA_019.R3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.R4Column), Me.dtIVA_019.R4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIVA_019.R4Column), Value, Me.dtIVA_019.R4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.R4Column), Me.dtIVA_019.R4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccDetrAnnua() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.EccDetrAnnuaColumn), Me.dtIVA_019.EccDetrAnnuaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIVA_019.EccDetrAnnuaColumn), Value, Me.dtIVA_019.EccDetrAnnuaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccDetrAnnua(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.EccDetrAnnuaColumn), Me.dtIVA_019.EccDetrAnnuaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R5_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.R5_c1Column), Me.dtIVA_019.R5_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIVA_019.R5_c1Column), Value, Me.dtIVA_019.R5_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last flagged overload in the row class. Its getter body matches that of R5_c1, except
        ''' that the flag comes from the caller instead of being False.
        ''' </summary>
        Public ReadOnly Property R5_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.R5_c1Column), Me.dtIVA_019.R5_c1Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
