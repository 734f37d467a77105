' Exposes the columns of the 760_029 table as typed properties on its row class, so callers work
' with Decimal, Long and Short values instead of raw Object cells. Each getter reads its cell
' through the DataRow indexer, using a column object taken from dt760_029, and hands that cell and
' the column's name to a GetField helper of the base row class. For Decimal and Long columns, the
' parameterless form passes False as the last argument, and a same-named read-only overload passes
' the caller's bolNegative instead. Setters forward the cell, the new value and the column name to
' SetField. Only RipRF_QSezXVIII checks a value before writing it, and it admits just 0 or 1.
Partial Public Class ds760_029
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _760_029Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' This is a read-only overload, so no value can be written through it. The bolNegative
        ''' argument reaches GetFieldDec unchanged, and what it does to the result is decided inside
        ''' that helper.
        ''' </summary>
        Public Overloads ReadOnly Property TR_VRata_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Me(column) indexes the row by DataColumn object rather than by name. The column
                ' name is passed as a separate argument so the helper receives it as well as the
                ' cell value.
                Return GetFieldDec(Me(dt760_029.TR_VRata_ComColumn), dt760_029.TR_VRata_ComColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Most columns come as a pair. This read/write property fixes the flag to False. The
        ''' same-named overload with a Boolean parameter is read-only and forwards the caller's
        ''' flag.
        ''' </summary>
        Public Property TR_VRataInt_Com() As Decimal
            Get
                ' TR_VRataInt_Com and TR_VRataInt_Com(False) reach the same cell with the same
                ' arguments, so they return the same value.
                Return GetFieldDec(Me(dt760_029.TR_VRataInt_ComColumn), dt760_029.TR_VRataInt_ComColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The write goes through SetField instead of assigning Me(column) directly, so the
                ' base class's handling of writes applies. No range or sign check is made on this
                ' column before the call.
                SetField(Me(dt760_029.TR_VRataInt_ComColumn), Value, dt760_029.TR_VRataInt_ComColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overloads are resolved by argument count: TR_VRataInt_Com() binds to the property above,
        ''' while TR_VRataInt_Com(True) binds here.
        ''' </summary>
        Public ReadOnly Property TR_VRataInt_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.TR_VRataInt_ComColumn), dt760_029.TR_VRataInt_ComColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter stores the given total as is. This class never computes it from TR_VRata_Com
        ''' and TR_VRataInt_Com, so the three values are kept independently.
        ''' </summary>
        Public Property TR_VRataTot_Com() As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.TR_VRataTot_ComColumn), dt760_029.TR_VRataTot_ComColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Assigning TR_VRataTot_Com leaves the Rata and RataInt cells untouched, because
                ' SetField receives only this column.
                SetField(Me(dt760_029.TR_VRataTot_ComColumn), Value, dt760_029.TR_VRataTot_ComColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR_VRataTot_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.TR_VRataTot_ComColumn), dt760_029.TR_VRataTot_ComColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This column is typed Long rather than Decimal. Reads go through GetFieldlong and the
        ''' setter takes a Long, so fractional amounts cannot be stored through this property.
        ''' </summary>
        Public Property TR_ImpRat_Add() As Long
            Get
                ' GetFieldlong is called with the same argument order as GetFieldDec: the cell,
                ' the column name, then the flag.
                Return GetFieldlong(Me(dt760_029.TR_ImpRat_AddColumn), dt760_029.TR_ImpRat_AddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.TR_ImpRat_AddColumn), Value, dt760_029.TR_ImpRat_AddColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag overload for a Long column exists for the same reason as for the Decimal ones.
        ''' It forwards bolNegative to GetFieldlong instead of the fixed False.
        ''' </summary>
        Public ReadOnly Property TR_ImpRat_Add(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.TR_ImpRat_AddColumn), dt760_029.TR_ImpRat_AddColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the second and last Long column in the row. Every other numeric column below is
        ''' Decimal except the two Short columns at the end.
        ''' </summary>
        Public Property TR_Rata_Add() As Long
            Get
                Return GetFieldlong(Me(dt760_029.TR_Rata_AddColumn), dt760_029.TR_Rata_AddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.TR_Rata_AddColumn), Value, dt760_029.TR_Rata_AddColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR_Rata_Add(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.TR_Rata_AddColumn), dt760_029.TR_Rata_AddColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' From here the _Add columns repeat a Rata, RataInt, RataTot triple for II through V. All
        ''' twelve are Decimal and follow the same shape as the _Com triple.
        ''' </summary>
        Public Property TR_IIRata_Add() As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.TR_IIRata_AddColumn), dt760_029.TR_IIRata_AddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_029.TR_IIRata_AddColumn), Value, dt760_029.TR_IIRata_AddColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR_IIRata_Add(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.TR_IIRata_AddColumn), dt760_029.TR_IIRata_AddColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR_IIRataInt_Add() As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.TR_IIRataInt_AddColumn), dt760_029.TR_IIRataInt_AddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_029.TR_IIRataInt_AddColumn), Value, dt760_029.TR_IIRataInt_AddColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR_IIRataInt_Add(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.TR_IIRataInt_AddColumn), dt760_029.TR_IIRataInt_AddColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' As with the _Com total, nothing here links TR_IIRataTot_Add to TR_IIRata_Add or
        ''' TR_IIRataInt_Add. Each is read and written on its own cell.
        ''' </summary>
        Public Property TR_IIRataTot_Add() As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.TR_IIRataTot_AddColumn), dt760_029.TR_IIRataTot_AddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_029.TR_IIRataTot_AddColumn), Value, dt760_029.TR_IIRataTot_AddColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR_IIRataTot_Add(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.TR_IIRataTot_AddColumn), dt760_029.TR_IIRataTot_AddColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR_IIIRata_Add() As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.TR_IIIRata_AddColumn), dt760_029.TR_IIIRata_AddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_029.TR_IIIRata_AddColumn), Value, dt760_029.TR_IIIRata_AddColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR_IIIRata_Add(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.TR_IIIRata_AddColumn), dt760_029.TR_IIIRata_AddColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR_IIIRataInt_Add() As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.TR_IIIRataInt_AddColumn), dt760_029.TR_IIIRataInt_AddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_029.TR_IIIRataInt_AddColumn), Value, dt760_029.TR_IIIRataInt_AddColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR_IIIRataInt_Add(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.TR_IIIRataInt_AddColumn), dt760_029.TR_IIIRataInt_AddColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR_IIIRataTot_Add() As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.TR_IIIRataTot_AddColumn), dt760_029.TR_IIIRataTot_AddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_029.TR_IIIRataTot_AddColumn), Value, dt760_029.TR_IIIRataTot_AddColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR_IIIRataTot_Add(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.TR_IIIRataTot_AddColumn), dt760_029.TR_IIIRataTot_AddColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The IV triple matches II and III exactly. Only the column objects taken from dt760_029
        ''' differ.
        ''' </summary>
        Public Property TR_IVRata_Add() As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.TR_IVRata_AddColumn), dt760_029.TR_IVRata_AddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_029.TR_IVRata_AddColumn), Value, dt760_029.TR_IVRata_AddColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR_IVRata_Add(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.TR_IVRata_AddColumn), dt760_029.TR_IVRata_AddColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR_IVRataInt_Add() As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.TR_IVRataInt_AddColumn), dt760_029.TR_IVRataInt_AddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_029.TR_IVRataInt_AddColumn), Value, dt760_029.TR_IVRataInt_AddColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR_IVRataInt_Add(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.TR_IVRataInt_AddColumn), dt760_029.TR_IVRataInt_AddColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR_IVRataTot_Add() As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.TR_IVRataTot_AddColumn), dt760_029.TR_IVRataTot_AddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_029.TR_IVRataTot_AddColumn), Value, dt760_029.TR_IVRataTot_AddColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR_IVRataTot_Add(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.TR_IVRataTot_AddColumn), dt760_029.TR_IVRataTot_AddColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TR_VRata_Add sits beside TR_VRata_Com under a different suffix, and each reads its own
        ''' column, so a value set in one is not visible through the other.
        ''' </summary>
        Public Property TR_VRata_Add() As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.TR_VRata_AddColumn), dt760_029.TR_VRata_AddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_029.TR_VRata_AddColumn), Value, dt760_029.TR_VRata_AddColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR_VRata_Add(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.TR_VRata_AddColumn), dt760_029.TR_VRata_AddColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR_VRataInt_Add() As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.TR_VRataInt_AddColumn), dt760_029.TR_VRataInt_AddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_029.TR_VRataInt_AddColumn), Value, dt760_029.TR_VRataInt_AddColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR_VRataInt_Add(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.TR_VRataInt_AddColumn), dt760_029.TR_VRataInt_AddColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the last Decimal column of the row. It has the same pair of a fixed-False
        ''' property and a flag overload as the others.
        ''' </summary>
        Public Property TR_VRataTot_Add() As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.TR_VRataTot_AddColumn), dt760_029.TR_VRataTot_AddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_029.TR_VRataTot_AddColumn), Value, dt760_029.TR_VRataTot_AddColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR_VRataTot_Add(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.TR_VRataTot_AddColumn), dt760_029.TR_VRataTot_AddColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This Short column is read through GetFieldShort, which takes no sign flag, so it has no
        ''' bolNegative overload. Its setter accepts any Short without a check.
        ''' </summary>
        Public Property NumModZoneFranche() As Short
            Get
                ' Unlike the Decimal and Long getters, only the cell and the column name are
                ' passed here.
                Return GetFieldShort(Me(dt760_029.NumModZoneFrancheColumn), dt760_029.NumModZoneFrancheColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_029.NumModZoneFrancheColumn), Value, dt760_029.NumModZoneFrancheColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the one property in the row whose setter validates its input before writing.
        ''' </summary>
        Public Property RipRF_QSezXVIII() As Short
            Get
                Return GetFieldShort(Me(dt760_029.RipRF_QSezXVIIIColumn), dt760_029.RipRF_QSezXVIIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The check searches for the value's text inside "0|1". For 0 the text is "0" and
                ' for 1 it is "1", and both are found. For 2 the text is "2", for 10 it is "10"
                ' and for -1 it is "-1", and none of these occur. As a result only 0 and 1 pass.
                ' Widening the set means editing this literal, and since the test is a substring
                ' search, multi-digit entries would match their parts too.
                If Not "0|1".Contains(Value.ToString) Then
                    ' The Italian message names the rejected value and the column. MsgBox is
                    ' modal, so the assignment does not return to its caller until the box is
                    ' closed.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RipRF_QSezXVIII della tabella 760_029", Value.ToString))
                    ' Leaving here skips SetField, so the column keeps bridator previous value and no
                    ' exception reaches the caller. A rejected write can only be detected by
                    ' reading the property back.
                    Exit Property
                End If
                ' This line is reached only for 0 or 1, so through this property the stored value
                ' stays within those two options.
                SetField(Me(dt760_029.RipRF_QSezXVIIIColumn), Value, dt760_029.RipRF_QSezXVIIIColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
