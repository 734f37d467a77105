' Gives typed Long access to the columns of one dt760_032 row, through the _760_032Row class
' nested inside the ds760_Obbligatori dataset. Each column follows one pattern: a read-write
' property whose getter calls GetFieldlong with the row's current cell, the column name and False,
' and whose setter hands the current cell, the new value and the column name to SetField. Most
' columns add a read-only overload that takes bolNegative and forwards it to GetFieldlong in place
' of False. The members keep no state of their own beyond the row, so they can be called in any
' order, and each read or write goes straight to the cell. Option Strict Off lets implicit
' narrowing conversions and late binding compile unchecked, so a type mismatch in these calls
' shows only at run time.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase
    
    Partial Public Class _760_032Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Parameterless read-write form of M_Comp. Reading row.M_Comp gives the same result as
        ''' row.M_Comp(False), because this getter hardcodes the flag that the overload below takes
        ''' from the caller.
        ''' </summary>
        Public Overloads Property M_Comp() As Long
            Get
                ' Me(column) is the DataRow indexer, which returns the cell's current value as
                ' Object. GetFieldlong receives that raw value and the column name, and the
                ' hardcoded False is the only difference from the overload below.
                Return Me.GetFieldlong(Me(Me.dt760_032.M_CompColumn), Me.dt760_032.M_CompColumn.ColumnName, False)
            End Get
            Set
				' The current cell value goes first, then the new value, then the column name.
				' Keep this argument order, since every setter in the class calls SetField the
				' same way.
				Me.SetField(Me(Me.dt760_032.M_CompColumn), value, Me.dt760_032.M_CompColumn.ColumnName)
			End Set
        End Property
        
        ''' <summary>
        ''' The overload is chosen by passing a Boolean, as in row.M_Comp(True). It has no setter,
        ''' so assignments must go through the parameterless form above.
        ''' </summary>
        Public Overloads ReadOnly Property M_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.M_CompColumn), Me.dt760_032.M_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' M_Ecc repeats the M_Comp pair with M_EccColumn swapped in. Both getters and the setter
        ''' must name the same column object, or reads and writes would land on different cells.
        ''' </summary>
        Public Overloads Property M_Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.M_EccColumn), Me.dt760_032.M_EccColumn.ColumnName, False)
            End Get
            Set
				Me.SetField(Me(Me.dt760_032.M_EccColumn), value, Me.dt760_032.M_EccColumn.ColumnName)
			End Set
        End Property
        
        Public Overloads ReadOnly Property M_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.M_EccColumn), Me.dt760_032.M_EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' M_ImpDaVers follows the same pattern. The value is exposed as Long exactly as
        ''' GetFieldlong returns it, and this class does no rounding or scaling on it.
        ''' </summary>
        Public Overloads Property M_ImpDaVers() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.M_ImpDaVersColumn), Me.dt760_032.M_ImpDaVersColumn.ColumnName, False)
            End Get
            Set
				Me.SetField(Me(Me.dt760_032.M_ImpDaVersColumn), value, Me.dt760_032.M_ImpDaVersColumn.ColumnName)
			End Set
        End Property
        
        Public Overloads ReadOnly Property M_ImpDaVers(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.M_ImpDaVersColumn), Me.dt760_032.M_ImpDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' M_CredTra closes the M_ block of four columns: Comp, Ecc, ImpDaVers and CredTra.
        ''' </summary>
        Public Overloads Property M_CredTra() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.M_CredTraColumn), Me.dt760_032.M_CredTraColumn.ColumnName, False)
            End Get
            Set
				Me.SetField(Me(Me.dt760_032.M_CredTraColumn), value, Me.dt760_032.M_CredTraColumn.ColumnName)
			End Set
        End Property
        
        Public Overloads ReadOnly Property M_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.M_CredTraColumn), Me.dt760_032.M_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The M3S_ block starts with a debit column, which the M_ block lacks, and then has Rimb,
        ''' Comp, Ecc and CredTra. The column object is fetched from dt760_032 on each access and is
        ''' not cached in the row.
        ''' </summary>
        Public Overloads Property M3S_Deb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.M3S_DebColumn), Me.dt760_032.M3S_DebColumn.ColumnName, False)
            End Get
            Set
				Me.SetField(Me(Me.dt760_032.M3S_DebColumn), value, Me.dt760_032.M3S_DebColumn.ColumnName)
			End Set
        End Property
        
        Public Overloads ReadOnly Property M3S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is passed through untouched, so row.M3S_Deb(True) and
                ' row.M3S_Deb(False) read the same cell. They differ only in the flag GetFieldlong
                ' receives.
                Return Me.GetFieldlong(Me(Me.dt760_032.M3S_DebColumn), Me.dt760_032.M3S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property M3S_Rimb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.M3S_RimbColumn), Me.dt760_032.M3S_RimbColumn.ColumnName, False)
            End Get
            Set
				Me.SetField(Me(Me.dt760_032.M3S_RimbColumn), value, Me.dt760_032.M3S_RimbColumn.ColumnName)
			End Set
        End Property
        
        Public Overloads ReadOnly Property M3S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.M3S_RimbColumn), Me.dt760_032.M3S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property M3S_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.M3S_CompColumn), Me.dt760_032.M3S_CompColumn.ColumnName, False)
            End Get
            Set
				Me.SetField(Me(Me.dt760_032.M3S_CompColumn), value, Me.dt760_032.M3S_CompColumn.ColumnName)
			End Set
        End Property
        
        Public Overloads ReadOnly Property M3S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.M3S_CompColumn), Me.dt760_032.M3S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property M3S_Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.M3S_EccColumn), Me.dt760_032.M3S_EccColumn.ColumnName, False)
            End Get
            Set
				Me.SetField(Me(Me.dt760_032.M3S_EccColumn), value, Me.dt760_032.M3S_EccColumn.ColumnName)
			End Set
        End Property
        
        Public Overloads ReadOnly Property M3S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.M3S_EccColumn), Me.dt760_032.M3S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' M3S_CredTra ends the M3S_ block, so the block has five columns against the M_ block's
        ''' four.
        ''' </summary>
        Public Overloads Property M3S_CredTra() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.M3S_CredTraColumn), Me.dt760_032.M3S_CredTraColumn.ColumnName, False)
            End Get
            Set
				Me.SetField(Me(Me.dt760_032.M3S_CredTraColumn), value, Me.dt760_032.M3S_CredTraColumn.ColumnName)
			End Set
        End Property
        
        Public Overloads ReadOnly Property M3S_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.M3S_CredTraColumn), Me.dt760_032.M3S_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Unlike the M_ and M3S_ blocks, the T_ block has separate debit and credit columns as
        ''' well as T_ImpSostDov. Each column still has bridator own pair of members, so adding one means
        ''' adding both members.
        ''' </summary>
        Public Overloads Property T_Deb() As Long
            Get
                ' Debit and credit are read from separate columns, and T_Deb and T_Cred are not
                ' netted against each other here. A caller that wants a balance must combine the
                ' two Longs itself.
                Return Me.GetFieldlong(Me(Me.dt760_032.T_DebColumn), Me.dt760_032.T_DebColumn.ColumnName, False)
            End Get
            Set
				Me.SetField(Me(Me.dt760_032.T_DebColumn), value, Me.dt760_032.T_DebColumn.ColumnName)
			End Set
        End Property
        
        Public Overloads ReadOnly Property T_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T_DebColumn), Me.dt760_032.T_DebColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' T_Cred mirrors T_Deb, reading and writing T_CredColumn.
        ''' </summary>
        Public Overloads Property T_Cred() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T_CredColumn), Me.dt760_032.T_CredColumn.ColumnName, False)
            End Get
            Set
				Me.SetField(Me(Me.dt760_032.T_CredColumn), value, Me.dt760_032.T_CredColumn.ColumnName)
			End Set
        End Property
        
        Public Overloads ReadOnly Property T_Cred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T_CredColumn), Me.dt760_032.T_CredColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' T_Rimb, T_Comp and T_Ecc that follow use the same getter and setter calls as their M3S_
        ''' counterparts, but on the dt760_032 columns with the T_ prefix.
        ''' </summary>
        Public Overloads Property T_Rimb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T_RimbColumn), Me.dt760_032.T_RimbColumn.ColumnName, False)
            End Get
            Set
				Me.SetField(Me(Me.dt760_032.T_RimbColumn), value, Me.dt760_032.T_RimbColumn.ColumnName)
			End Set
        End Property
        
        Public Overloads ReadOnly Property T_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T_RimbColumn), Me.dt760_032.T_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property T_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T_CompColumn), Me.dt760_032.T_CompColumn.ColumnName, False)
            End Get
            Set
				Me.SetField(Me(Me.dt760_032.T_CompColumn), value, Me.dt760_032.T_CompColumn.ColumnName)
			End Set
        End Property
        
        Public Overloads ReadOnly Property T_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T_CompColumn), Me.dt760_032.T_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property T_Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T_EccColumn), Me.dt760_032.T_EccColumn.ColumnName, False)
            End Get
            Set
				Me.SetField(Me(Me.dt760_032.T_EccColumn), value, Me.dt760_032.T_EccColumn.ColumnName)
			End Set
        End Property
        
        Public Overloads ReadOnly Property T_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T_EccColumn), Me.dt760_032.T_EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' T_ImpSostDov appears only in the T_ block. Like the other columns, it writes through
        ''' SetField and reads through GetFieldlong in both of its getters.
        ''' </summary>
        Public Overloads Property T_ImpSostDov() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T_ImpSostDovColumn), Me.dt760_032.T_ImpSostDovColumn.ColumnName, False)
            End Get
            Set
				Me.SetField(Me(Me.dt760_032.T_ImpSostDovColumn), value, Me.dt760_032.T_ImpSostDovColumn.ColumnName)
			End Set
        End Property
        
        Public Overloads ReadOnly Property T_ImpSostDov(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T_ImpSostDovColumn), Me.dt760_032.T_ImpSostDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' T_CredTra is the last column of the T_ block, which has seven columns in all.
        ''' </summary>
        Public Overloads Property T_CredTra() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T_CredTraColumn), Me.dt760_032.T_CredTraColumn.ColumnName, False)
            End Get
            Set
				Me.SetField(Me(Me.dt760_032.T_CredTraColumn), value, Me.dt760_032.T_CredTraColumn.ColumnName)
			End Set
        End Property
        
        Public Overloads ReadOnly Property T_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T_CredTraColumn), Me.dt760_032.T_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The T2_ block holds only debit, credit and Rimb columns, without the Comp, Ecc,
        ''' ImpSostDov and CredTra columns of the T_ block.
        ''' </summary>
        Public Overloads Property T2_Deb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2_DebColumn), Me.dt760_032.T2_DebColumn.ColumnName, False)
            End Get
            Set
				Me.SetField(Me(Me.dt760_032.T2_DebColumn), value, Me.dt760_032.T2_DebColumn.ColumnName)
			End Set
        End Property
        
        Public Overloads ReadOnly Property T2_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2_DebColumn), Me.dt760_032.T2_DebColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' T2_Cred keeps the same read-write and read-only pair as T2_Deb, so T2_Cred(True) is
        ''' available to callers.
        ''' </summary>
        Public Overloads Property T2_Cred() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2_CredColumn), Me.dt760_032.T2_CredColumn.ColumnName, False)
            End Get
            Set
				Me.SetField(Me(Me.dt760_032.T2_CredColumn), value, Me.dt760_032.T2_CredColumn.ColumnName)
			End Set
        End Property
        
        Public Overloads ReadOnly Property T2_Cred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2_CredColumn), Me.dt760_032.T2_CredColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' T2_Rimb is the only member with that name here, so it is declared without Overloads. Its
        ''' reads always pass False to GetFieldlong, and no bolNegative form exists to call.
        ''' </summary>
        Public Property T2_Rimb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2_RimbColumn), Me.dt760_032.T2_RimbColumn.ColumnName, False)
            End Get
            Set
				' Writes go through SetField with the current cell first, as in every other setter
				' in the class.
				Me.SetField(Me(Me.dt760_032.T2_RimbColumn), value, Me.dt760_032.T2_RimbColumn.ColumnName)
			End Set
        End Property
    End Class
    
End Class
