' Gives typed access to the cells of one dt760_029 row: each column has a read/write property and
' a read-only overload that takes a Boolean flag. Reads fetch the cell through the DataRow indexer
' using the table's column object, then pass it with that column's name to GetFieldDec or
' GetFieldlong on DataRowBase. Writes pass the cell, the new value and the name to SetField. The
' properties keep no state of their own, so no call order is needed. Option Strict Off lets Object
' cells and Long/Decimal mismatches reach the helpers without compile-time checks.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.SqlTypes
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_029
    Inherits DataSetBase

    Partial Public Class _760_029Row
        Inherits DataRowBase


        ''' <summary>
        ''' This overload differs from a plain read only by the flag. The same cell and column name
        ''' go to GetFieldDec with bolNegative as a third argument, and there is no setter, so it
        ''' cannot be used to write.
        ''' </summary>
        Public Overloads ReadOnly Property TR_IIIRataTot(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The cell and bridator column name are both taken from the same column object. Keep
                ' them paired when editing, or the helper receives a value from one column under
                ' the name of another.
                Return Me.GetFieldDec(Me.Item(Me.dt760_029.TR_IIIRataTotColumn), Me.dt760_029.TR_IIIRataTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The two TR_IVRata overloads are told apart by argument count. Plain row.TR_IVRata reads
        ''' and writes through the two-argument helper path, while row.TR_IVRata(True) or (False)
        ''' only reads, through the three-argument path; both reach the same cell.
        ''' </summary>
        Public Overloads Property TR_IVRata() As Decimal
            Get
                ' The DataRow indexer returns the current cell as Object, which can be DBNull for
                ' an empty cell; what the getter returns in that case is decided inside
                ' GetFieldDec, not here.
                Return Me.GetFieldDec(Me.Item(Me.dt760_029.TR_IVRataColumn), Me.dt760_029.TR_IVRataColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                ' SetField takes the value between the cell and the column name, whereas the
                ' getters put the name straight after the cell; keep that order when adding
                ' columns.
                Me.SetField(Me.Item(Me.dt760_029.TR_IVRataColumn), Value, Me.dt760_029.TR_IVRataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Because this overload is ReadOnly, assigning through it is a compile error, so code that
        ''' stores a value must use the parameterless TR_IVRata.
        ''' </summary>
        Public Overloads ReadOnly Property TR_IVRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_029.TR_IVRataColumn), Me.dt760_029.TR_IVRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Int and Tot columns are stored apart from TR_IVRata, and none of these accessors
        ''' derives one from the others, so any relation between them has to be kept by the caller.
        ''' </summary>
        Public Overloads Property TR_IVRataInt() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_029.TR_IVRataIntColumn), Me.dt760_029.TR_IVRataIntColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                ' This write changes only TR_IVRataIntColumn; TR_IVRataTot keeps its previous cell
                ' value until it is set on its own.
                Me.SetField(Me.Item(Me.dt760_029.TR_IVRataIntColumn), Value, Me.dt760_029.TR_IVRataIntColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TR_IVRataInt(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This reads the same cell as the parameterless getter above; only the extra
                ' bolNegative argument to GetFieldDec differs.
                Return Me.GetFieldDec(Me.Item(Me.dt760_029.TR_IVRataIntColumn), Me.dt760_029.TR_IVRataIntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Fourth-instalment total. If this column is renamed or retyped in the table, change both
        ''' overloads together, since each names TR_IVRataTotColumn on bridator own.
        ''' </summary>
        Public Overloads Property TR_IVRataTot() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_029.TR_IVRataTotColumn), Me.dt760_029.TR_IVRataTotColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                ' Setting the total does not spread any amount back into TR_IVRata or
                ' TR_IVRataInt; those cells keep whatever they held.
                Me.SetField(Me.Item(Me.dt760_029.TR_IVRataTotColumn), Value, Me.dt760_029.TR_IVRataTotColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TR_IVRataTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_029.TR_IVRataTotColumn), Me.dt760_029.TR_IVRataTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The TR_V accessors repeat the TR_IV layout column for column: amount, Int and Tot, each
        ''' a Decimal read/write property with a flagged read-only overload.
        ''' </summary>
        Public Overloads Property TR_VRata() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_029.TR_VRataColumn), Me.dt760_029.TR_VRataColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt760_029.TR_VRataColumn), Value, Me.dt760_029.TR_VRataColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TR_VRata(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Example: after row.TR_VRata = 100D, both row.TR_VRata and row.TR_VRata(True)
                ' read the cell SetField wrote in TR_VRataColumn. Any difference between their
                ' results comes only from how GetFieldDec uses the flag.
                Return Me.GetFieldDec(Me.Item(Me.dt760_029.TR_VRataColumn), Me.dt760_029.TR_VRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property TR_VRataInt() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_029.TR_VRataIntColumn), Me.dt760_029.TR_VRataIntColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                ' As with the TR_IV group, writing the Int column leaves TR_VRataTot untouched.
                Me.SetField(Me.Item(Me.dt760_029.TR_VRataIntColumn), Value, Me.dt760_029.TR_VRataIntColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TR_VRataInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_029.TR_VRataIntColumn), Me.dt760_029.TR_VRataIntColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property TR_VRataTot() As Decimal
            Get
                ' The total is read straight from its stored cell; no sum of TR_VRata and
                ' TR_VRataInt is formed here.
                Return Me.GetFieldDec(Me.Item(Me.dt760_029.TR_VRataTotColumn), Me.dt760_029.TR_VRataTotColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt760_029.TR_VRataTotColumn), Value, Me.dt760_029.TR_VRataTotColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TR_VRataTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_029.TR_VRataTotColumn), Me.dt760_029.TR_VRataTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike the other amounts in this row, this one is typed Long and read through
        ''' GetFieldlong. Bridator getter, setter and flagged overload must stay on the same type;
        ''' switching only one of them to Decimal makes them disagree.
        ''' </summary>
        Public Overloads Property TR_ImpRat_Com() As Long
            Get
                ' GetFieldlong is the read path for the Long columns, so swapping in GetFieldDec
                ' here would also change the type the helper hands back.
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.TR_ImpRat_ComColumn), Me.dt760_029.TR_ImpRat_ComColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' With Option Strict Off, a Decimal assigned to this Long property is converted
                ' implicitly at the call site, and the compiler does not reject it. VB's
                ' conversion rounds half to even, so 10.5 reaches SetField as 10 and 11.5 as 12.
                Me.SetField(Me.Item(Me.dt760_029.TR_ImpRat_ComColumn), Value, Me.dt760_029.TR_ImpRat_ComColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TR_ImpRat_Com(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged read also goes through GetFieldlong, so both overloads return Long
                ' and agree on type.
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.TR_ImpRat_ComColumn), Me.dt760_029.TR_ImpRat_ComColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TR_Rata_Com shares the Long typing and GetFieldlong path of TR_ImpRat_Com, while the
        ''' numbered _Com columns that follow are Decimal.
        ''' </summary>
        Public Overloads Property TR_Rata_Com() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.TR_Rata_ComColumn), Me.dt760_029.TR_Rata_ComColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' The implicit narrowing described for TR_ImpRat_Com applies here too: a
                ' fractional value is rounded half to even before SetField receives it.
                Me.SetField(Me.Item(Me.dt760_029.TR_Rata_ComColumn), Value, Me.dt760_029.TR_Rata_ComColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TR_Rata_Com(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.TR_Rata_ComColumn), Me.dt760_029.TR_Rata_ComColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' First of the communicated (_Com) instalment values. These are separate columns from the
        ''' plain ones; setting one never updates bridator non-_Com counterpart.
        ''' </summary>
        Public Overloads Property TR_IIRata_Com() As Decimal
            Get
                ' This is Decimal while TR_Rata_Com is Long, so caller arithmetic that combines
                ' them widens the Long to Decimal and keeps any fractional part of this value.
                Return Me.GetFieldDec(Me.Item(Me.dt760_029.TR_IIRata_ComColumn), Me.dt760_029.TR_IIRata_ComColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt760_029.TR_IIRata_ComColumn), Value, Me.dt760_029.TR_IIRata_ComColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TR_IIRata_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_029.TR_IIRata_ComColumn), Me.dt760_029.TR_IIRata_ComColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property TR_IIRataInt_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_029.TR_IIRataInt_ComColumn), Me.dt760_029.TR_IIRataInt_ComColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt760_029.TR_IIRataInt_ComColumn), Value, Me.dt760_029.TR_IIRataInt_ComColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TR_IIRataInt_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_029.TR_IIRataInt_ComColumn), Me.dt760_029.TR_IIRataInt_ComColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TR_IIRataTot_Com is read and written on its own; setting TR_IIRata_Com or
        ''' TR_IIRataInt_Com never changes it.
        ''' </summary>
        Public Overloads Property TR_IIRataTot_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_029.TR_IIRataTot_ComColumn), Me.dt760_029.TR_IIRataTot_ComColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt760_029.TR_IIRataTot_ComColumn), Value, Me.dt760_029.TR_IIRataTot_ComColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TR_IIRataTot_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_029.TR_IIRataTot_ComColumn), Me.dt760_029.TR_IIRataTot_ComColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The III and IV _Com groups repeat the II layout: amount, Int and Tot, each read with
        ''' GetFieldDec, written with SetField, and given a flagged read-only overload.
        ''' </summary>
        Public Overloads Property TR_IIIRata_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_029.TR_IIIRata_ComColumn), Me.dt760_029.TR_IIIRata_ComColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt760_029.TR_IIIRata_ComColumn), Value, Me.dt760_029.TR_IIIRata_ComColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TR_IIIRata_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_029.TR_IIIRata_ComColumn), Me.dt760_029.TR_IIIRata_ComColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property TR_IIIRataInt_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_029.TR_IIIRataInt_ComColumn), Me.dt760_029.TR_IIIRataInt_ComColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt760_029.TR_IIIRataInt_ComColumn), Value, Me.dt760_029.TR_IIIRataInt_ComColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' bolNegative is only forwarded; no accessor in this row branches on it or keeps it.
        ''' </summary>
        Public Overloads ReadOnly Property TR_IIIRataInt_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_029.TR_IIIRataInt_ComColumn), Me.dt760_029.TR_IIIRataInt_ComColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property TR_IIIRataTot_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_029.TR_IIIRataTot_ComColumn), Me.dt760_029.TR_IIIRataTot_ComColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt760_029.TR_IIIRataTot_ComColumn), Value, Me.dt760_029.TR_IIIRataTot_ComColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TR_IIIRataTot_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_029.TR_IIIRataTot_ComColumn), Me.dt760_029.TR_IIIRataTot_ComColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each _Com getter names its own column object for both the cell and the name, as
        ''' TR_IVRata_ComColumn does here, so editing one group does not touch another.
        ''' </summary>
        Public Overloads Property TR_IVRata_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_029.TR_IVRata_ComColumn), Me.dt760_029.TR_IVRata_ComColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt760_029.TR_IVRata_ComColumn), Value, Me.dt760_029.TR_IVRata_ComColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TR_IVRata_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_029.TR_IVRata_ComColumn), Me.dt760_029.TR_IVRata_ComColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property TR_IVRataInt_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_029.TR_IVRataInt_ComColumn), Me.dt760_029.TR_IVRataInt_ComColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt760_029.TR_IVRataInt_ComColumn), Value, Me.dt760_029.TR_IVRataInt_ComColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TR_IVRataInt_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_029.TR_IVRataInt_ComColumn), Me.dt760_029.TR_IVRataInt_ComColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Tot_Com cell holds whatever was last set here; it is not recomputed when
        ''' TR_IVRata_Com or TR_IVRataInt_Com changes.
        ''' </summary>
        Public Overloads Property TR_IVRataTot_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_029.TR_IVRataTot_ComColumn), Me.dt760_029.TR_IVRataTot_ComColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt760_029.TR_IVRataTot_ComColumn), Value, Me.dt760_029.TR_IVRataTot_ComColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TR_IVRataTot_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_029.TR_IVRataTot_ComColumn), Me.dt760_029.TR_IVRataTot_ComColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Communicated fifth-instalment amount.
        ''' </summary>
        Public Overloads Property TR_VRata_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_029.TR_VRata_ComColumn), Me.dt760_029.TR_VRata_ComColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                ' As with every setter in this row class, the write targets the same column the
                ' getter reads, so a value set here is what the next TR_VRata_Com read passes to
                ' GetFieldDec.
                Me.SetField(Me.Item(Me.dt760_029.TR_VRata_ComColumn), Value, Me.dt760_029.TR_VRata_ComColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
