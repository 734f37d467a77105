' Extends the typed row _760_029Row inside ds760_Obbligatori with typed accessors for instalment
' columns of the dt760_029 table. Each column gets two members with the same name: a read-write
' property that reads with the flag fixed at False and writes through SetField, and a read-only
' overload that passes a caller-chosen bolNegative flag to the same reader. Decimal columns are
' read through GetFieldDec and the two Long columns through GetFieldlong, both called on Me, so
' conversion and flag handling stay in those helpers. The file declares no fields. Every access
' finds its cell through a column object exposed by dt760_029 and also passes that column's
' ColumnName.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_029Row
        Inherits DataRowBase

        ''' <summary>
        ''' Overloads is written on both forms of TR_IIIRataInt because Visual Basic requires that,
        ''' once one overloaded declaration of a name carries it, all of them do. Removing it from
        ''' only one form stops the class compiling.
        ''' </summary>
        Public Overloads Property TR_IIIRataInt() As Decimal
            Get
                ' The row's default indexer, keyed by the column object, supplies the stored cell.
                ' The helper also receives the column name and a hard-coded False. Reading
                ' TR_IIIRataInt therefore makes the same call as reading TR_IIIRataInt(False).
                Return Me.GetFieldDec(Me(dt760_029.TR_IIIRataIntColumn), dt760_029.TR_IIIRataIntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' SetField gets three things in order: the cell's current content, the new
                ' Decimal, and the column name. The write is left to that helper rather than
                ' assigned to the indexer here, so any handling it applies is not bypassed.
                Me.SetField(Me(dt760_029.TR_IIIRataIntColumn), Value, dt760_029.TR_IIIRataIntColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only form exists only to expose the bolNegative argument of GetFieldDec. It
        ''' has no setter, so callers that pass a flag can read the column but cannot assign it.
        ''' </summary>
        Public Overloads ReadOnly Property TR_IIIRataInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_IIIRataIntColumn), dt760_029.TR_IIIRataIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This pair follows the TR_IIIRataInt pattern and targets TR_IIIRataTotColumn. If a column
        ''' is renamed, the member name and both references in each accessor must change together.
        ''' </summary>
        Public Overloads Property TR_IIIRataTot() As Decimal
            Get
                ' Column lookup and name both come from the same dt760_029 member. A mismatch
                ' between the indexer key and the name string cannot arise here unless one of the
                ' two references is edited alone.
                Return Me.GetFieldDec(Me(dt760_029.TR_IIIRataTotColumn), dt760_029.TR_IIIRataTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_029.TR_IIIRataTotColumn), Value, dt760_029.TR_IIIRataTotColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TR_IIIRataTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_IIIRataTotColumn), dt760_029.TR_IIIRataTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The IV group begins here with the plain instalment column. Its interest and total
        ''' partners follow in the next two pairs, each with its own column.
        ''' </summary>
        Public Overloads Property TR_IVRata() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_IVRataColumn), dt760_029.TR_IVRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_029.TR_IVRataColumn), Value, dt760_029.TR_IVRataColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' As with the other flagged overloads, True or False is passed through unchanged. Any
        ''' difference between TR_IVRata(True) and TR_IVRata is decided inside GetFieldDec.
        ''' </summary>
        Public Overloads ReadOnly Property TR_IVRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_IVRataColumn), dt760_029.TR_IVRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This member reads and writes TR_IVRataIntColumn only. Setting it leaves TR_IVRata and
        ''' TR_IVRataTot untouched, because no accessor here writes more than one column.
        ''' </summary>
        Public Overloads Property TR_IVRataInt() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_IVRataIntColumn), dt760_029.TR_IVRataIntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_029.TR_IVRataIntColumn), Value, dt760_029.TR_IVRataIntColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TR_IVRataInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_IVRataIntColumn), dt760_029.TR_IVRataIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The total is stored in its own column, TR_IVRataTotColumn, and is never computed here.
        ''' After changing the instalment or interest values, a caller that needs a consistent total
        ''' must assign this property as well.
        ''' </summary>
        Public Overloads Property TR_IVRataTot() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_IVRataTotColumn), dt760_029.TR_IVRataTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_029.TR_IVRataTotColumn), Value, dt760_029.TR_IVRataTotColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TR_IVRataTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_IVRataTotColumn), dt760_029.TR_IVRataTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The V group repeats the same three-column layout (instalment, interest, total) with its
        ''' own columns in dt760_029.
        ''' </summary>
        Public Overloads Property TR_VRata() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_VRataColumn), dt760_029.TR_VRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_029.TR_VRataColumn), Value, dt760_029.TR_VRataColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TR_VRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_VRataColumn), dt760_029.TR_VRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The getter and the flagged overload differ only in the third argument, a literal False
        ''' versus bolNegative. The setter is the only place where TR_VRataIntColumn is written.
        ''' </summary>
        Public Overloads Property TR_VRataInt() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_VRataIntColumn), dt760_029.TR_VRataIntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_029.TR_VRataIntColumn), Value, dt760_029.TR_VRataIntColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TR_VRataInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_VRataIntColumn), dt760_029.TR_VRataIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is the last Decimal pair before the two Long-typed columns. Its setter hands a
        ''' Decimal to SetField like every Decimal setter above.
        ''' </summary>
        Public Overloads Property TR_VRataTot() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_VRataTotColumn), dt760_029.TR_VRataTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_029.TR_VRataTotColumn), Value, dt760_029.TR_VRataTotColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TR_VRataTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_VRataTotColumn), dt760_029.TR_VRataTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TR_ImpRat_Com is typed Long, not Decimal, so it reads through GetFieldlong. Changing the
        ''' property type without switching the helper would leave a conversion that Option Strict
        ''' Off performs implicitly at run time.
        ''' </summary>
        Public Overloads Property TR_ImpRat_Com() As Long
            Get
                ' GetFieldlong is called with the same argument shape as GetFieldDec: cell, column
                ' name, then the flag, which is False here.
                Return Me.GetFieldlong(Me(dt760_029.TR_ImpRat_ComColumn), dt760_029.TR_ImpRat_ComColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The new value reaches SetField as a Long. Any narrowing a caller does before
                ' assigning, for example from a Decimal amount, happens on the caller's side under
                ' Option Strict Off.
                Me.SetField(Me(dt760_029.TR_ImpRat_ComColumn), Value, dt760_029.TR_ImpRat_ComColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged Long overload forwards bolNegative to GetFieldlong, matching the Decimal
        ''' overloads' contract.
        ''' </summary>
        Public Overloads ReadOnly Property TR_ImpRat_Com(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.TR_ImpRat_ComColumn), dt760_029.TR_ImpRat_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TR_Rata_Com is the second Long column and follows the same GetFieldlong and SetField
        ''' pattern as TR_ImpRat_Com.
        ''' </summary>
        Public Overloads Property TR_Rata_Com() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.TR_Rata_ComColumn), dt760_029.TR_Rata_ComColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.TR_Rata_ComColumn), Value, dt760_029.TR_Rata_ComColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TR_Rata_Com(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.TR_Rata_ComColumn), dt760_029.TR_Rata_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The members ending in _Com form the second series of the same rate, interest and total
        ''' values. Each one is backed by bridator own column, so writing a member of one series never
        ''' changes bridator counterpart in the other.
        ''' </summary>
        Public Overloads Property TR_IIRata_Com() As Decimal
            Get
                ' From here on the members return to Decimal and GetFieldDec, despite sharing the
                ' _Com suffix with the two Long members just above.
                Return Me.GetFieldDec(Me(dt760_029.TR_IIRata_ComColumn), dt760_029.TR_IIRata_ComColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_029.TR_IIRata_ComColumn), Value, dt760_029.TR_IIRata_ComColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TR_IIRata_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_IIRata_ComColumn), dt760_029.TR_IIRata_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This member reads and writes TR_IIRataInt_ComColumn, keyed the same way as the
        ''' unsuffixed pairs.
        ''' </summary>
        Public Overloads Property TR_IIRataInt_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_IIRataInt_ComColumn), dt760_029.TR_IIRataInt_ComColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_029.TR_IIRataInt_ComColumn), Value, dt760_029.TR_IIRataInt_ComColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TR_IIRataInt_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_IIRataInt_ComColumn), dt760_029.TR_IIRataInt_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Like every total here, TR_IIRataTot_Com is stored, not derived. Nothing in this class
        ''' keeps it equal to the instalment plus interest.
        ''' </summary>
        Public Overloads Property TR_IIRataTot_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_IIRataTot_ComColumn), dt760_029.TR_IIRataTot_ComColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_029.TR_IIRataTot_ComColumn), Value, dt760_029.TR_IIRataTot_ComColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TR_IIRataTot_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_IIRataTot_ComColumn), dt760_029.TR_IIRataTot_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The III series in the _Com set opens with the plain instalment column, followed by its
        ''' interest and total pairs.
        ''' </summary>
        Public Overloads Property TR_IIIRata_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_IIIRata_ComColumn), dt760_029.TR_IIIRata_ComColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_029.TR_IIIRata_ComColumn), Value, dt760_029.TR_IIIRata_ComColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TR_IIIRata_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_IIIRata_ComColumn), dt760_029.TR_IIIRata_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Both forms of TR_IIIRataInt_Com go through the same helper with the same column. Only
        ''' the flag argument varies between them.
        ''' </summary>
        Public Overloads Property TR_IIIRataInt_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_IIIRataInt_ComColumn), dt760_029.TR_IIIRataInt_ComColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_029.TR_IIIRataInt_ComColumn), Value, dt760_029.TR_IIIRataInt_ComColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TR_IIIRataInt_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_IIIRataInt_ComColumn), dt760_029.TR_IIIRataInt_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The setter writes TR_IIIRataTot_ComColumn alone. It does not touch the earlier
        ''' TR_IIIRataTot column.
        ''' </summary>
        Public Overloads Property TR_IIIRataTot_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_IIIRataTot_ComColumn), dt760_029.TR_IIIRataTot_ComColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_029.TR_IIIRataTot_ComColumn), Value, dt760_029.TR_IIIRataTot_ComColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TR_IIIRataTot_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_IIIRataTot_ComColumn), dt760_029.TR_IIIRataTot_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TR_IVRata_Com is the final pair in the class and follows the same read-write plus
        ''' flagged-read pattern.
        ''' </summary>
        Public Overloads Property TR_IVRata_Com() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_IVRata_ComColumn), dt760_029.TR_IVRata_ComColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' As in every setter, the current cell is read through the indexer before SetField
                ' runs. That read happens on each assignment, even when Value equals the stored
                ' content.
                Me.SetField(Me(dt760_029.TR_IVRata_ComColumn), Value, dt760_029.TR_IVRata_ComColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged read ends the class. A new column added here needs both forms, each with
        ''' Overloads, to keep the pattern that callers rely on.
        ''' </summary>
        Public Overloads ReadOnly Property TR_IVRata_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_IVRata_ComColumn), dt760_029.TR_IVRata_ComColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
