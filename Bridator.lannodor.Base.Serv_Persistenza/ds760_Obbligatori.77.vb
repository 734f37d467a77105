' Exposes the Long-valued columns of one row of the dt760_032 table as typed properties. Each
' property is a thin wrapper that hands the row's current cell and that column's name to the
' base-row helpers GetFieldlong and SetField. Almost every field comes as a pair. One is a
' read/write property whose getter passes False as the flag. The other is a read-only overload
' that takes bolNegative and forwards the caller's flag unchanged. With Option Strict Off,
' implicit narrowing conversions compile, so a mismatch between an Object cell value and Long
' shows up only at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _760_032Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region " Properties Semplificate col valore di default "
        ''' <summary>
        ''' Unlike the other fields, Q15S_Ecc has only the flagged read-only form in this block, and
        ''' it alone carries the Overloads modifier. With no setter here, this property cannot be
        ''' used to assign the value.
        ''' </summary>
        Public Overloads ReadOnly Property Q15S_Ecc(bolNegative As Boolean) As Long
            Get
                ' The cell is looked up by its DataColumn object rather than by name, so
                ' DataRow.Item throws if that column does not belong to this row's table. The name
                ' passed next comes from the same column object, so the two arguments always
                ' describe the same column.
                Return GetFieldlong(Me.Item(Me.dt760_032.Q15S_EccColumn), dt760_032.Q15S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q15RS_Deb, Q15RS_Rimb and Q15RS_Ecc form the Q15RS group. Each can be read and written
        ''' through its parameterless form, but only read through its flagged form.
        ''' </summary>
        Public Property Q15RS_Deb As Long
            Get
                ' The parameterless getter hard-codes False for the flag, so Q15RS_Deb and
                ' Q15RS_Deb(False) make the identical GetFieldlong call and return the same value.
                Return GetFieldlong(Me.Item(Me.dt760_032.Q15RS_DebColumn), dt760_032.Q15RS_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing through SetField, instead of assigning Me.Item directly, keeps every
                ' store on the same base-row path as the other properties here. SetField receives
                ' the current cell value, the new Long and the column name, in that order.
                SetField(Me.Item(Me.dt760_032.Q15RS_DebColumn), Value, dt760_032.Q15RS_DebColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged form has no setter, so code that assigns must use the parameterless
        ''' property; the flag only matters when reading.
        ''' </summary>
        Public ReadOnly Property Q15RS_Deb(bolNegative As Boolean) As Long
            Get
                ' bolNegative is passed straight through to GetFieldlong without being inspected,
                ' so any effect it has on the returned Long is decided there, not in this row
                ' class.
                Return GetFieldlong(Me.Item(Me.dt760_032.Q15RS_DebColumn), dt760_032.Q15RS_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A Rimb column appears in the Q15RS, I1, I2 and M groups, each with its own column
        ''' object, so writing one of them never changes another through this code.
        ''' </summary>
        Public Property Q15RS_Rimb As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.Q15RS_RimbColumn), dt760_032.Q15RS_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dt760_032.Q15RS_RimbColumn), Value, dt760_032.Q15RS_RimbColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like every flagged getter here, this reads the same column as the parameterless
        ''' Q15RS_Rimb and differs only in the third argument given to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property Q15RS_Rimb(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.Q15RS_RimbColumn), dt760_032.Q15RS_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q15RS_Ecc has a setter while Q15S_Ecc above does not, so within this block only the
        ''' Q15RS variant can be written.
        ''' </summary>
        Public Property Q15RS_Ecc As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.Q15RS_EccColumn), dt760_032.Q15RS_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dt760_032.Q15RS_EccColumn), Value, dt760_032.Q15RS_EccColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Calling this form with True is the only way, for this column, to make GetFieldlong
        ''' receive a True flag; the parameterless Q15RS_Ecc always sends False.
        ''' </summary>
        Public ReadOnly Property Q15RS_Ecc(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.Q15RS_EccColumn), dt760_032.Q15RS_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The I1 group is the widest in this block, with seven columns: Deb, Cred, Rimb, Comp,
        ''' Ecc, SaldoVersato and CredTra. Each has the same getter, setter and flagged-getter
        ''' layout.
        ''' </summary>
        Public Property I1_Deb As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.I1_DebColumn), dt760_032.I1_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dt760_032.I1_DebColumn), Value, dt760_032.I1_DebColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I1_Deb(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.I1_DebColumn), dt760_032.I1_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I1_Cred has a counterpart in M_Cred but none in the I2 group, which declares only Deb,
        ''' Rimb, Comp, Ecc and CredTra.
        ''' </summary>
        Public Property I1_Cred As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.I1_CredColumn), dt760_032.I1_CredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dt760_032.I1_CredColumn), Value, dt760_032.I1_CredColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I1_Cred(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.I1_CredColumn), dt760_032.I1_CredColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter passes only the I1_Rimb cell and name to SetField; nothing in this class
        ''' recomputes the other I1 columns when one changes, so any cross-column totals are left to
        ''' calling code.
        ''' </summary>
        Public Property I1_Rimb As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.I1_RimbColumn), dt760_032.I1_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dt760_032.I1_RimbColumn), Value, dt760_032.I1_RimbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I1_Rimb(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.I1_RimbColumn), dt760_032.I1_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I1_Comp and I2_Comp read different columns through otherwise identical code. When adding
        ''' a field by copying a pair, all three column references in each accessor must be changed,
        ''' because a missed one silently reads or writes the wrong column.
        ''' </summary>
        Public Property I1_Comp As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.I1_CompColumn), dt760_032.I1_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dt760_032.I1_CompColumn), Value, dt760_032.I1_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I1_Comp(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.I1_CompColumn), dt760_032.I1_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I1_Ecc As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.I1_EccColumn), dt760_032.I1_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dt760_032.I1_EccColumn), Value, dt760_032.I1_EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I1_Ecc(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.I1_EccColumn), dt760_032.I1_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I1_SaldoVersato exists only in the I1 group; no I2 or M property of that name is
        ''' declared here.
        ''' </summary>
        Public Property I1_SaldoVersato As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.I1_SaldoVersatoColumn), dt760_032.I1_SaldoVersatoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dt760_032.I1_SaldoVersatoColumn), Value, dt760_032.I1_SaldoVersatoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I1_SaldoVersato(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.I1_SaldoVersatoColumn), dt760_032.I1_SaldoVersatoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I1_CredTra and I2_CredTra are the only CredTra fields in this block, and the M group has
        ''' none.
        ''' </summary>
        Public Property I1_CredTra As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.I1_CredTraColumn), dt760_032.I1_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dt760_032.I1_CredTraColumn), Value, dt760_032.I1_CredTraColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I1_CredTra(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.I1_CredTraColumn), dt760_032.I1_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The I2 group follows the I1 layout but has five columns instead of seven, so code that
        ''' walks the groups by name cannot assume the same member set in each.
        ''' </summary>
        Public Property I2_Deb As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.I2_DebColumn), dt760_032.I2_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dt760_032.I2_DebColumn), Value, dt760_032.I2_DebColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I2_Deb(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.I2_DebColumn), dt760_032.I2_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I2_Rimb As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.I2_RimbColumn), dt760_032.I2_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dt760_032.I2_RimbColumn), Value, dt760_032.I2_RimbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I2_Rimb(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.I2_RimbColumn), dt760_032.I2_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I2_Comp As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.I2_CompColumn), dt760_032.I2_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dt760_032.I2_CompColumn), Value, dt760_032.I2_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I2_Comp(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.I2_CompColumn), dt760_032.I2_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I2_Ecc As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.I2_EccColumn), dt760_032.I2_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dt760_032.I2_EccColumn), Value, dt760_032.I2_EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I2_Ecc(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.I2_EccColumn), dt760_032.I2_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I2_CredTra As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.I2_CredTraColumn), dt760_032.I2_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dt760_032.I2_CredTraColumn), Value, dt760_032.I2_CredTraColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Worked case: row.I2_CredTra(True) becomes GetFieldlong(current I2_CredTra cell, its
        ''' column name, True). A plain row.I2_CredTra makes the same call with False as the last
        ''' argument.
        ''' </summary>
        Public ReadOnly Property I2_CredTra(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.I2_CredTraColumn), dt760_032.I2_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The M group closes the block with Deb, Cred and Rimb, using the same paired layout as
        ''' the other groups.
        ''' </summary>
        Public Property M_Deb As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.M_DebColumn), dt760_032.M_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dt760_032.M_DebColumn), Value, dt760_032.M_DebColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property M_Deb(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.M_DebColumn), dt760_032.M_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M_Cred As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.M_CredColumn), dt760_032.M_CredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dt760_032.M_CredColumn), Value, dt760_032.M_CredColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property M_Cred(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.M_CredColumn), dt760_032.M_CredColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M_Rimb As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.M_RimbColumn), dt760_032.M_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dt760_032.M_RimbColumn), Value, dt760_032.M_RimbColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' As with the rest, both forms read the current cell through GetFieldlong, so their
        ''' results can differ only because of the flag passed as the third argument.
        ''' </summary>
        Public ReadOnly Property M_Rimb(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_032.M_RimbColumn), dt760_032.M_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

    End Class

End Class
