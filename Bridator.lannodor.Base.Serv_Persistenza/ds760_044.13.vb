' Exposes the cells of one row of the 760_044 table as typed properties by adding members to the
' partial row class nested in the ds760_044 data set. Every property reads or writes through the
' DataRowBase helpers, never through the DataRow directly. The first three amounts are Decimal and
' go through GetFieldDec, and all the rest are Long and go through GetFieldlong. Each column name
' passed to a helper is taken from the table's column object, so the cell and the name passed
' always refer to the same column.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_044
    Inherits DataSetBase

    Partial Public Class _760_044Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each bolNegative overload is read-only. VB tells it apart from the plain property only
        ''' by bridator parameter list, so every write goes through the parameterless setter. The flag is
        ''' passed as is to GetFieldDec or GetFieldlong, and that helper decides how a negative
        ''' stored value comes back.
        ''' </summary>
        Public ReadOnly Property RitProv(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The cell value is read with me(column) and handed over together with the column
                ' name. The conversion and the treatment of the sign are left to GetFieldDec, so
                ' this getter adds no rounding or null handling of its own.
                Return GetFieldDec(me(dt760_044.RitProvColumn), dt760_044.RitProvColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The plain overload is the only way to write RitAtt. Reading it is the same as calling
        ''' the flagged overload without the flag, so the two overloads can differ only in what
        ''' GetFieldDec does with the extra argument.
        ''' </summary>
        Public Property RitAtt() As Decimal
            Get
                ' Uses the two-argument GetFieldDec, so whatever default that helper applies to
                ' the sign is used here.
                Return GetFieldDec(me(dt760_044.RitAttColumn), dt760_044.RitAttColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                ' SetField gets the current cell expression, the new value and the column name.
                ' The row stores whatever SetField does with them, and this setter neither
                ' validates nor clamps the amount.
                SetField(me(dt760_044.RitAttColumn), Value, dt760_044.RitAttColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same column as RitAtt. Only the bolNegative argument is added, so RitAtt(True) and
        ''' RitAtt(False) can differ only for values GetFieldDec treats as negative.
        ''' </summary>
        Public ReadOnly Property RitAtt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(me(dt760_044.RitAttColumn), dt760_044.RitAttColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' RitBonifici is the third and last Decimal column in this row. Every property after it is
        ''' Long.
        ''' </summary>
        Public Property RitBonifici() As Decimal
            Get
                Return GetFieldDec(me(dt760_044.RitBonificiColumn), dt760_044.RitBonificiColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(me(dt760_044.RitBonificiColumn), Value, dt760_044.RitBonificiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RitBonifici(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(me(dt760_044.RitBonificiColumn), dt760_044.RitBonificiColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TotRitenute is Long, while RitAtt and RitBonifici are Decimal. A caller that stores a
        ''' Decimal total here goes through a narrowing conversion, and the VB rules round half to
        ''' even: CLng(2.5D) gives 2 and CLng(3.5D) gives 4. With Option Strict On such an
        ''' assignment needs an explicit conversion.
        ''' </summary>
        Public Property TotRitenute() As Long
            Get
                ' GetFieldlong mirrors GetFieldDec for integer columns, taking the cell value and
                ' its column name.
                Return GetFieldlong(me(dt760_044.TotRitenuteColumn), dt760_044.TotRitenuteColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Value is a Long here, so any rounding happens at the caller, before SetField is
                ' reached.
                SetField(me(dt760_044.TotRitenuteColumn), Value, dt760_044.TotRitenuteColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only. Writing TotRitenute always goes through the parameterless property above.
        ''' </summary>
        Public ReadOnly Property TotRitenute(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(me(dt760_044.TotRitenuteColumn), dt760_044.TotRitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ReddTrustPN and TotRitenutePN are separate columns from TotRitenute. Setting one leaves
        ''' the others unchanged.
        ''' </summary>
        Public Property ReddTrustPN() As Long
            Get
                Return GetFieldlong(me(dt760_044.ReddTrustPNColumn), dt760_044.ReddTrustPNColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(me(dt760_044.ReddTrustPNColumn), Value, dt760_044.ReddTrustPNColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddTrustPN(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(me(dt760_044.ReddTrustPNColumn), dt760_044.ReddTrustPNColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TotRitenutePN is not derived from TotRitenute or from the retention amounts. It holds
        ''' only what a caller assigns.
        ''' </summary>
        Public Property TotRitenutePN() As Long
            Get
                Return GetFieldlong(me(dt760_044.TotRitenutePNColumn), dt760_044.TotRitenutePNColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(me(dt760_044.TotRitenutePNColumn), Value, dt760_044.TotRitenutePNColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotRitenutePN(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(me(dt760_044.TotRitenutePNColumn), dt760_044.TotRitenutePNColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The AV_ amounts come in C1 and Trust pairs. Each half is bridator own column with bridator own
        ''' getter and setter, and nothing in this row keeps the two halves consistent.
        ''' </summary>
        Public Property AV_CreFondC1() As Long
            Get
                ' Reads only the C1 column. AV_CreFondTrust is never consulted.
                Return GetFieldlong(me(dt760_044.AV_CreFondC1Column), dt760_044.AV_CreFondC1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Writes the C1 half alone. A caller that changes both halves must set
                ' AV_CreFondTrust separately.
                SetField(me(dt760_044.AV_CreFondC1Column), Value, dt760_044.AV_CreFondC1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same column as AV_CreFondC1. The flag only selects how GetFieldlong returns a negative
        ''' stored value.
        ''' </summary>
        Public ReadOnly Property AV_CreFondC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(me(dt760_044.AV_CreFondC1Column), dt760_044.AV_CreFondC1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Trust half of the AV_CreFond pair, stored in its own column.
        ''' </summary>
        Public Property AV_CreFondTrust() As Long
            Get
                Return GetFieldlong(me(dt760_044.AV_CreFondTrustColumn), dt760_044.AV_CreFondTrustColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(me(dt760_044.AV_CreFondTrustColumn), Value, dt760_044.AV_CreFondTrustColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AV_CreFondTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(me(dt760_044.AV_CreFondTrustColumn), dt760_044.AV_CreFondTrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' AV_CreEstero follows the same C1 and Trust layout as AV_CreFond, with each half going
        ''' through GetFieldlong and SetField independently.
        ''' </summary>
        Public Property AV_CreEsteroC1() As Long
            Get
                Return GetFieldlong(me(dt760_044.AV_CreEsteroC1Column), dt760_044.AV_CreEsteroC1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(me(dt760_044.AV_CreEsteroC1Column), Value, dt760_044.AV_CreEsteroC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AV_CreEsteroC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(me(dt760_044.AV_CreEsteroC1Column), dt760_044.AV_CreEsteroC1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Trust half of AV_CreEstero. Its setter does not touch AV_CreEsteroC1.
        ''' </summary>
        Public Property AV_CreEsteroTrust() As Long
            Get
                Return GetFieldlong(me(dt760_044.AV_CreEsteroTrustColumn), dt760_044.AV_CreEsteroTrustColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(me(dt760_044.AV_CreEsteroTrustColumn), Value, dt760_044.AV_CreEsteroTrustColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AV_CreEsteroTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(me(dt760_044.AV_CreEsteroTrustColumn), dt760_044.AV_CreEsteroTrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' AV_RitC1 is Long, unlike the Decimal RitAtt and RitBonifici, so values copied between
        ''' them need a conversion.
        ''' </summary>
        Public Property AV_RitC1() As Long
            Get
                Return GetFieldlong(me(dt760_044.AV_RitC1Column), dt760_044.AV_RitC1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(me(dt760_044.AV_RitC1Column), Value, dt760_044.AV_RitC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AV_RitC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(me(dt760_044.AV_RitC1Column), dt760_044.AV_RitC1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Trust half of AV_Rit, kept in its own column.
        ''' </summary>
        Public Property AV_RitTrust() As Long
            Get
                Return GetFieldlong(me(dt760_044.AV_RitTrustColumn), dt760_044.AV_RitTrustColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(me(dt760_044.AV_RitTrustColumn), Value, dt760_044.AV_RitTrustColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AV_RitTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(me(dt760_044.AV_RitTrustColumn), dt760_044.AV_RitTrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' AV_EccTrasC1 stands alone: this row declares no AV_EccTrasTrust column next to it, so
        ''' only a C1 value exists for this amount.
        ''' </summary>
        Public Property AV_EccTrasC1() As Long
            Get
                Return GetFieldlong(me(dt760_044.AV_EccTrasC1Column), dt760_044.AV_EccTrasC1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(me(dt760_044.AV_EccTrasC1Column), Value, dt760_044.AV_EccTrasC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AV_EccTrasC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(me(dt760_044.AV_EccTrasC1Column), dt760_044.AV_EccTrasC1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' AV_CreAltri resumes the C1 and Trust pairing, with two columns and four properties.
        ''' </summary>
        Public Property AV_CreAltriC1() As Long
            Get
                Return GetFieldlong(me(dt760_044.AV_CreAltriC1Column), dt760_044.AV_CreAltriC1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(me(dt760_044.AV_CreAltriC1Column), Value, dt760_044.AV_CreAltriC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AV_CreAltriC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(me(dt760_044.AV_CreAltriC1Column), dt760_044.AV_CreAltriC1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Trust half of AV_CreAltri. Its read and write paths are the same as for every other Long
        ''' column.
        ''' </summary>
        Public Property AV_CreAltriTrust() As Long
            Get
                Return GetFieldlong(me(dt760_044.AV_CreAltriTrustColumn), dt760_044.AV_CreAltriTrustColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(me(dt760_044.AV_CreAltriTrustColumn), Value, dt760_044.AV_CreAltriTrustColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AV_CreAltriTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(me(dt760_044.AV_CreAltriTrustColumn), dt760_044.AV_CreAltriTrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' AV_AccTras is paired, unlike AV_EccTras above it, which has only a C1 column.
        ''' </summary>
        Public Property AV_AccTrasC1() As Long
            Get
                Return GetFieldlong(me(dt760_044.AV_AccTrasC1Column), dt760_044.AV_AccTrasC1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(me(dt760_044.AV_AccTrasC1Column), Value, dt760_044.AV_AccTrasC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AV_AccTrasC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(me(dt760_044.AV_AccTrasC1Column), dt760_044.AV_AccTrasC1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Trust half of AV_AccTras. Assigning it leaves AV_AccTrasC1 unchanged.
        ''' </summary>
        Public Property AV_AccTrasTrust() As Long
            Get
                Return GetFieldlong(me(dt760_044.AV_AccTrasTrustColumn), dt760_044.AV_AccTrasTrustColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(me(dt760_044.AV_AccTrasTrustColumn), Value, dt760_044.AV_AccTrasTrustColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AV_AccTrasTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(me(dt760_044.AV_AccTrasTrustColumn), dt760_044.AV_AccTrasTrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' AV_ImpEstere is the last C1 and Trust pair in the row.
        ''' </summary>
        Public Property AV_ImpEstereC1() As Long
            Get
                Return GetFieldlong(me(dt760_044.AV_ImpEstereC1Column), dt760_044.AV_ImpEstereC1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(me(dt760_044.AV_ImpEstereC1Column), Value, dt760_044.AV_ImpEstereC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AV_ImpEstereC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(me(dt760_044.AV_ImpEstereC1Column), dt760_044.AV_ImpEstereC1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Trust half of AV_ImpEstere, stored and read independently of AV_ImpEstereC1.
        ''' </summary>
        Public Property AV_ImpEstereTrust() As Long
            Get
                Return GetFieldlong(me(dt760_044.AV_ImpEstereTrustColumn), dt760_044.AV_ImpEstereTrustColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(me(dt760_044.AV_ImpEstereTrustColumn), Value, dt760_044.AV_ImpEstereTrustColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The last accessor in the row. Like every other flagged overload, it forwards bolNegative
        ''' unchanged and reads the same column as its plain counterpart.
        ''' </summary>
        Public ReadOnly Property AV_ImpEstereTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(me(dt760_044.AV_ImpEstereTrustColumn), dt760_044.AV_ImpEstereTrustColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class
    
End Class
