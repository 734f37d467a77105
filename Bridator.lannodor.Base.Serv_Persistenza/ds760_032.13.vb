Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_032
    Inherits DataSetBase

#Region "Strongly Typed DataRow"
    '''-----------------------------------------------------------------------------
    ''' <summary>
    ''' Rappresenta lo strongly typed DataRow di in relazione alla tabella <see cref="_760_032DataTable"></see>.
    ''' </summary>
    '''-----------------------------------------------------------------------------
    Partial Public Class _760_032Row
        Inherits DataRowBase


        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [I1_Ecc]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        Property I1_Ecc() As Long
            Get
                ' The plain getter passes False as the flag, so I1_Ecc always returns the same
                ' value as I1_Ecc(False). Keep the two forms in step if the flag's default ever
                ' changes.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.I1_EccColumn), Me.dt760_032.I1_EccColumn.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                ' SetField receives the cell's current value, read through the indexer before the
                ' write, along with the new value and the column name. The indexer column and the
                ' name must refer to the same column, or the value read and the name reported will
                ' not match.
                Me.SetField(Me.Item(Me.dt760_032.I1_EccColumn), Value, Me.dt760_032.I1_EccColumn.ColumnName)
            End Set
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [I1_Ecc]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        ReadOnly Property I1_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload differs from the writable property only by bridator parameter, and it
                ' has no setter. Writes always go through the parameterless form, which takes no
                ' flag.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.I1_EccColumn), Me.dt760_032.I1_EccColumn.ColumnName, bolNegative))
            End Get
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [I1_SaldoVersato]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        Property I1_SaldoVersato() As Long
            Get
                ' The I1 group has three amounts, Ecc, SaldoVersato and CredTra. SaldoVersato
                ' exists only in this group, and the group has no Deb, Rimb or Comp column.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.I1_SaldoVersatoColumn), Me.dt760_032.I1_SaldoVersatoColumn.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                ' A value read through the flagged overload and assigned back here is stored
                ' exactly as it was returned, because the setter applies no flag of bridator own.
                Me.SetField(Me.Item(Me.dt760_032.I1_SaldoVersatoColumn), Value, Me.dt760_032.I1_SaldoVersatoColumn.ColumnName)
            End Set
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [I1_SaldoVersato]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        ReadOnly Property I1_SaldoVersato(ByVal bolNegative As Boolean) As Long
            Get
                ' The same flag rule applies here as for I1_Ecc. Passing False gives the same
                ' value as the parameterless getter.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.I1_SaldoVersatoColumn), Me.dt760_032.I1_SaldoVersatoColumn.ColumnName, bolNegative))
            End Get
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [I1_CredTra]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        Property I1_CredTra() As Long
            Get
                ' CredTra appears in the I1, I2 and M groups but not in M3S, so code that loops
                ' over groups cannot assume every group has it.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.I1_CredTraColumn), Me.dt760_032.I1_CredTraColumn.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                ' Both arguments name I1_CredTraColumn. When this accessor is copied for a new
                ' field, both must be changed together.
                Me.SetField(Me.Item(Me.dt760_032.I1_CredTraColumn), Value, Me.dt760_032.I1_CredTraColumn.ColumnName)
            End Set
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [I1_CredTra]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        ReadOnly Property I1_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the read-only, flagged form of I1_CredTra. It forwards the caller's flag
                ' unchanged.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.I1_CredTraColumn), Me.dt760_032.I1_CredTraColumn.ColumnName, bolNegative))
            End Get
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [I2_Deb]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        Property I2_Deb() As Long
            Get
                ' I2 is the first group with a Deb column. I2 has no Cred column, and only the M
                ' group carries both Deb and Cred.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.I2_DebColumn), Me.dt760_032.I2_DebColumn.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                ' The indexer and ColumnName must both use I2_DebColumn. A mismatch would write to
                ' one column while reporting the other.
                Me.SetField(Me.Item(Me.dt760_032.I2_DebColumn), Value, Me.dt760_032.I2_DebColumn.ColumnName)
            End Set
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [I2_Deb]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        ReadOnly Property I2_Deb(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged read of I2_Deb. It has no setter counterpart.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.I2_DebColumn), Me.dt760_032.I2_DebColumn.ColumnName, bolNegative))
            End Get
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [I2_Rimb]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        Property I2_Rimb() As Long
            Get
                ' Rimb is present in I2, M and M3S but not in I1.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.I2_RimbColumn), Me.dt760_032.I2_RimbColumn.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                ' The write goes to the cell of I2_RimbColumn. The previous value is read first
                ' and handed to SetField.
                Me.SetField(Me.Item(Me.dt760_032.I2_RimbColumn), Value, Me.dt760_032.I2_RimbColumn.ColumnName)
            End Set
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [I2_Rimb]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        ReadOnly Property I2_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged read of I2_Rimb. With False it equals the plain getter.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.I2_RimbColumn), Me.dt760_032.I2_RimbColumn.ColumnName, bolNegative))
            End Get
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [I2_Comp]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        Property I2_Comp() As Long
            Get
                ' Comp is present in I2, M and M3S but not in I1.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.I2_CompColumn), Me.dt760_032.I2_CompColumn.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                ' Both arguments must reference I2_CompColumn.
                Me.SetField(Me.Item(Me.dt760_032.I2_CompColumn), Value, Me.dt760_032.I2_CompColumn.ColumnName)
            End Set
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [I2_Comp]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        ReadOnly Property I2_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged read of I2_Comp. It forwards the flag unchanged.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.I2_CompColumn), Me.dt760_032.I2_CompColumn.ColumnName, bolNegative))
            End Get
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [I2_Ecc]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        Property I2_Ecc() As Long
            Get
                ' Ecc is the only amount present in all four groups: I1, I2, M and M3S.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.I2_EccColumn), Me.dt760_032.I2_EccColumn.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                ' Both arguments must reference I2_EccColumn.
                Me.SetField(Me.Item(Me.dt760_032.I2_EccColumn), Value, Me.dt760_032.I2_EccColumn.ColumnName)
            End Set
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [I2_Ecc]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        ReadOnly Property I2_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged read of I2_Ecc. With False it equals the plain getter.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.I2_EccColumn), Me.dt760_032.I2_EccColumn.ColumnName, bolNegative))
            End Get
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [I2_CredTra]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        Property I2_CredTra() As Long
            Get
                ' I2_CredTra follows the same pattern as I1_CredTra but reads bridator own column. Keep
                ' the I1 and I2 column references distinct.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.I2_CredTraColumn), Me.dt760_032.I2_CredTraColumn.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                ' Both arguments must reference I2_CredTraColumn.
                Me.SetField(Me.Item(Me.dt760_032.I2_CredTraColumn), Value, Me.dt760_032.I2_CredTraColumn.ColumnName)
            End Set
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [I2_CredTra]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        ReadOnly Property I2_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged read of I2_CredTra. It has no setter counterpart.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.I2_CredTraColumn), Me.dt760_032.I2_CredTraColumn.ColumnName, bolNegative))
            End Get
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [M_Deb]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        Property M_Deb() As Long
            Get
                ' The M group is the widest: Deb, Cred, Rimb, Comp, Ecc, ImpDaVers and CredTra.
                ' Cred and ImpDaVers appear in no other group.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.M_DebColumn), Me.dt760_032.M_DebColumn.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                ' Both arguments must reference M_DebColumn.
                Me.SetField(Me.Item(Me.dt760_032.M_DebColumn), Value, Me.dt760_032.M_DebColumn.ColumnName)
            End Set
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [M_Deb]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        ReadOnly Property M_Deb(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged read of M_Deb. With False it equals the plain getter.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.M_DebColumn), Me.dt760_032.M_DebColumn.ColumnName, bolNegative))
            End Get
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [M_Cred]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        Property M_Cred() As Long
            Get
                ' M_Cred has no counterpart in the I1, I2 or M3S groups.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.M_CredColumn), Me.dt760_032.M_CredColumn.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                ' Both arguments must reference M_CredColumn.
                Me.SetField(Me.Item(Me.dt760_032.M_CredColumn), Value, Me.dt760_032.M_CredColumn.ColumnName)
            End Set
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [M_Cred]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        ReadOnly Property M_Cred(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged read of M_Cred. It forwards the flag unchanged.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.M_CredColumn), Me.dt760_032.M_CredColumn.ColumnName, bolNegative))
            End Get
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [M_Rimb]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        Property M_Rimb() As Long
            Get
                ' Both getters for M_Rimb read M_RimbColumn and differ only in the flag passed.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.M_RimbColumn), Me.dt760_032.M_RimbColumn.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                ' Both arguments must reference M_RimbColumn.
                Me.SetField(Me.Item(Me.dt760_032.M_RimbColumn), Value, Me.dt760_032.M_RimbColumn.ColumnName)
            End Set
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [M_Rimb]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        ReadOnly Property M_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged read of M_Rimb. It has no setter counterpart.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.M_RimbColumn), Me.dt760_032.M_RimbColumn.ColumnName, bolNegative))
            End Get
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [M_Comp]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        Property M_Comp() As Long
            Get
                ' Both getters for M_Comp read M_CompColumn and differ only in the flag passed.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.M_CompColumn), Me.dt760_032.M_CompColumn.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                ' Both arguments must reference M_CompColumn.
                Me.SetField(Me.Item(Me.dt760_032.M_CompColumn), Value, Me.dt760_032.M_CompColumn.ColumnName)
            End Set
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [M_Comp]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        ReadOnly Property M_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged read of M_Comp. With False it equals the plain getter.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.M_CompColumn), Me.dt760_032.M_CompColumn.ColumnName, bolNegative))
            End Get
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [M_Ecc]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        Property M_Ecc() As Long
            Get
                ' Both getters for M_Ecc read M_EccColumn and differ only in the flag passed.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.M_EccColumn), Me.dt760_032.M_EccColumn.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                ' Both arguments must reference M_EccColumn.
                Me.SetField(Me.Item(Me.dt760_032.M_EccColumn), Value, Me.dt760_032.M_EccColumn.ColumnName)
            End Set
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [M_Ecc]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        ReadOnly Property M_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged read of M_Ecc. It forwards the flag unchanged.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.M_EccColumn), Me.dt760_032.M_EccColumn.ColumnName, bolNegative))
            End Get
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [M_ImpDaVers]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        Property M_ImpDaVers() As Long
            Get
                ' M_ImpDaVers exists only in the M group.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.M_ImpDaVersColumn), Me.dt760_032.M_ImpDaVersColumn.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                ' Both arguments must reference M_ImpDaVersColumn.
                Me.SetField(Me.Item(Me.dt760_032.M_ImpDaVersColumn), Value, Me.dt760_032.M_ImpDaVersColumn.ColumnName)
            End Set
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [M_ImpDaVers]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        ReadOnly Property M_ImpDaVers(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged read of M_ImpDaVers. It has no setter counterpart.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.M_ImpDaVersColumn), Me.dt760_032.M_ImpDaVersColumn.ColumnName, bolNegative))
            End Get
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [M_CredTra]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        Property M_CredTra() As Long
            Get
                ' M_CredTra is the last CredTra column. The M3S group below has none.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.M_CredTraColumn), Me.dt760_032.M_CredTraColumn.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                ' Both arguments must reference M_CredTraColumn.
                Me.SetField(Me.Item(Me.dt760_032.M_CredTraColumn), Value, Me.dt760_032.M_CredTraColumn.ColumnName)
            End Set
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [M_CredTra]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        ReadOnly Property M_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged read of M_CredTra. With False it equals the plain getter.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.M_CredTraColumn), Me.dt760_032.M_CredTraColumn.ColumnName, bolNegative))
            End Get
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [M3S_Deb]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        Property M3S_Deb() As Long
            Get
                ' The M3S group has Deb, Rimb, Comp and Ecc, with no Cred, CredTra or ImpDaVers
                ' column.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.M3S_DebColumn), Me.dt760_032.M3S_DebColumn.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                ' Both arguments must reference M3S_DebColumn.
                Me.SetField(Me.Item(Me.dt760_032.M3S_DebColumn), Value, Me.dt760_032.M3S_DebColumn.ColumnName)
            End Set
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [M3S_Deb]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        ReadOnly Property M3S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged read of M3S_Deb. It forwards the flag unchanged.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.M3S_DebColumn), Me.dt760_032.M3S_DebColumn.ColumnName, bolNegative))
            End Get
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [M3S_Rimb]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        Property M3S_Rimb() As Long
            Get
                ' Both getters for M3S_Rimb read M3S_RimbColumn and differ only in the flag
                ' passed.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.M3S_RimbColumn), Me.dt760_032.M3S_RimbColumn.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                ' Both arguments must reference M3S_RimbColumn.
                Me.SetField(Me.Item(Me.dt760_032.M3S_RimbColumn), Value, Me.dt760_032.M3S_RimbColumn.ColumnName)
            End Set
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [M3S_Rimb]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        ReadOnly Property M3S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged read of M3S_Rimb. It has no setter counterpart.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.M3S_RimbColumn), Me.dt760_032.M3S_RimbColumn.ColumnName, bolNegative))
            End Get
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [M3S_Comp]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        Property M3S_Comp() As Long
            Get
                ' Both getters for M3S_Comp read M3S_CompColumn and differ only in the flag
                ' passed.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.M3S_CompColumn), Me.dt760_032.M3S_CompColumn.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                ' Both arguments must reference M3S_CompColumn.
                Me.SetField(Me.Item(Me.dt760_032.M3S_CompColumn), Value, Me.dt760_032.M3S_CompColumn.ColumnName)
            End Set
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [M3S_Comp]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        ReadOnly Property M3S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged read of M3S_Comp. With False it equals the plain getter.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.M3S_CompColumn), Me.dt760_032.M3S_CompColumn.ColumnName, bolNegative))
            End Get
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [M3S_Ecc]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        Property M3S_Ecc() As Long
            Get
                ' Both getters for M3S_Ecc read M3S_EccColumn and differ only in the flag passed.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.M3S_EccColumn), Me.dt760_032.M3S_EccColumn.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                ' Both arguments must reference M3S_EccColumn.
                Me.SetField(Me.Item(Me.dt760_032.M3S_EccColumn), Value, Me.dt760_032.M3S_EccColumn.ColumnName)
            End Set
        End Property

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' Get: Imposta o restituisce il contenuto del campo [M3S_Ecc]. 
        ''' </summary>
        '''-----------------------------------------------------------------------------
        ReadOnly Property M3S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged read of M3S_Ecc. It forwards the flag unchanged.
                Return (Me.GetFieldlong(Me.Item(Me.dt760_032.M3S_EccColumn), Me.dt760_032.M3S_EccColumn.ColumnName, bolNegative))
            End Get
        End Property

    End Class
#End Region

End Class
