' Gives typed Long access to the cells of a _BIL_006Row, each field read through GetFieldlong and
' written through SetField against a column object taken from dtBIL_006. Every field has two
' members: a read-write property whose getter passes False as the last argument, and a read-only
' overload that takes bolNegative and forwards the caller's flag instead. Both members of a pair
' address the same cell, so X and X(True) differ only in that flag. Writes go only through the
' parameterless property. None of these accessors holds a value of its own; each call reaches the
' row through Me(column).
Option Strict Off
Option Explicit On

Imports System

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_006Row
        Inherits DataRowBase

        ''' <summary>
        ''' The getter fixes the third argument of GetFieldlong at False, so AIVAttr always returns
        ''' the same as AIVAttr(False); a caller that wants the other flag must use the overload
        ''' below with True.
        ''' </summary>
        Public Property AIVAttr() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AIVAttrColumn), dtBIL_006.AIVAttrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' No setter takes bolNegative, so whichever flag a reader uses, a write hands
                ' Value to SetField unchanged, together with the cell and the name of the same
                ' dtBIL_006 column.
                SetField(Me(dtBIL_006.AIVAttrColumn), Value, dtBIL_006.AIVAttrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic tells the two AIVAttr members apart only by their argument count: AIVAttr
        ''' with no arguments binds to the read-write property, and AIVAttr(x) binds to this
        ''' read-only one. Adding another one-argument overload would make calls ambiguous.
        ''' </summary>
        Public ReadOnly Property AIVAttr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AIVAttrColumn), dtBIL_006.AIVAttrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AIVAltreDest() As Long
            Get
                ' Each accessor names bridator column twice: once for the cell and once for ColumnName.
                ' When a field is added by copying a pair, both references in the getter, the
                ' setter and the overload must change together, or the helper gets a value from
                ' one column and the name of another.
                Return GetFieldlong(Me(dtBIL_006.AIVAltreDestColumn), dtBIL_006.AIVAltreDestColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_006.AIVAltreDestColumn), Value, dtBIL_006.AIVAltreDestColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' For example, AIVAltreDest(False) and AIVAltreDest are interchangeable, because both
        ''' reach GetFieldlong with the same cell, the same column name and False.
        ''' </summary>
        Public ReadOnly Property AIVAltreDest(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AIVAltreDestColumn), dtBIL_006.AIVAltreDestColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AIVIncre follows the same pattern; its getter, setter and overload all name
        ''' AIVIncreColumn, and no other accessor in this class touches that column.
        ''' </summary>
        Public Property AIVIncre() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AIVIncreColumn), dtBIL_006.AIVIncreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_006.AIVIncreColumn), Value, dtBIL_006.AIVIncreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag passes straight through, so this overload adds no logic of its own beyond
        ''' choosing the third argument.
        ''' </summary>
        Public ReadOnly Property AIVIncre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AIVIncreColumn), dtBIL_006.AIVIncreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AIVDecre is a separate column from AIVIncre. Neither property reads or adjusts the
        ''' other, so any relation between the two values is kept by the callers, not here.
        ''' </summary>
        Public Property AIVDecre() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AIVDecreColumn), dtBIL_006.AIVDecreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_006.AIVDecreColumn), Value, dtBIL_006.AIVDecreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AIVDecre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AIVDecreColumn), dtBIL_006.AIVDecreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AIVRicla is read and written like the other AIV fields; the setter accepts any Long and
        ''' does no range check before calling SetField.
        ''' </summary>
        Public Property AIVRicla() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AIVRiclaColumn), dtBIL_006.AIVRiclaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_006.AIVRiclaColumn), Value, dtBIL_006.AIVRiclaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AIVRicla(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AIVRiclaColumn), dtBIL_006.AIVRiclaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AV starts a second run of fields whose suffixes (Attr, AltreDest, Incre, Decre, Ricla)
        ''' match the AIV run above. Each accessor names its own column property of dtBIL_006, so
        ''' writing AIVIncre does not change what AVIncre reads.
        ''' </summary>
        Public Property AV() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AVColumn), dtBIL_006.AVColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_006.AVColumn), Value, dtBIL_006.AVColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The pair for AV behaves exactly like the pair for AIVAttr: AV and AV(False) give the
        ''' same result.
        ''' </summary>
        Public ReadOnly Property AV(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AVColumn), dtBIL_006.AVColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q_AV is stored in bridator own column and is not computed from AV here, so setting one never
        ''' updates the other.
        ''' </summary>
        Public Property Q_AV() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.Q_AVColumn), dtBIL_006.Q_AVColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_006.Q_AVColumn), Value, dtBIL_006.Q_AVColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The overload reads Q_AVColumn, not AVColumn, so Q_AV(True) and AV(True) can return
        ''' different numbers even after only one of them is set.
        ''' </summary>
        Public ReadOnly Property Q_AV(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.Q_AVColumn), dtBIL_006.Q_AVColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AVAttr and AIVAttr share a suffix but use different column objects; renaming one column
        ''' property in dtBIL_006 affects only the accessors that reference it.
        ''' </summary>
        Public Property AVAttr() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AVAttrColumn), dtBIL_006.AVAttrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_006.AVAttrColumn), Value, dtBIL_006.AVAttrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AVAttr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AVAttrColumn), dtBIL_006.AVAttrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AVAltreDest() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AVAltreDestColumn), dtBIL_006.AVAltreDestColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_006.AVAltreDestColumn), Value, dtBIL_006.AVAltreDestColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every overload in this class, this one is read-only; assigning to AVAltreDest(True)
        ''' does not compile, so writes must use AVAltreDest.
        ''' </summary>
        Public ReadOnly Property AVAltreDest(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AVAltreDestColumn), dtBIL_006.AVAltreDestColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AVIncre() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AVIncreColumn), dtBIL_006.AVIncreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_006.AVIncreColumn), Value, dtBIL_006.AVIncreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' AVIncre(bolNegative) forwards the flag unchanged; for instance AVIncre(True) differs
        ''' from AVIncre only in passing True where the plain getter passes False.
        ''' </summary>
        Public ReadOnly Property AVIncre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AVIncreColumn), dtBIL_006.AVIncreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AVDecre() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AVDecreColumn), dtBIL_006.AVDecreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_006.AVDecreColumn), Value, dtBIL_006.AVDecreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AVDecre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AVDecreColumn), dtBIL_006.AVDecreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AVRicla is the last field of the AV run. Its setter has the same shape as the others and
        ''' leaves all other cells untouched.
        ''' </summary>
        Public Property AVRicla() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AVRiclaColumn), dtBIL_006.AVRiclaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_006.AVRiclaColumn), Value, dtBIL_006.AVRiclaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AVRicla(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AVRiclaColumn), dtBIL_006.AVRiclaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AVI1 starts a third run that repeats the suffix pattern, with the Q_ counterpart kept
        ''' right after it, as Q_AV is kept after AV.
        ''' </summary>
        Public Property AVI1() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AVI1Column), dtBIL_006.AVI1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_006.AVI1Column), Value, dtBIL_006.AVI1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AVI1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AVI1Column), dtBIL_006.AVI1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q_AVI1 is independent of AVI1 in the same way as Q_AV is of AV: each keeps bridator own
        ''' column and neither setter touches the other.
        ''' </summary>
        Public Property Q_AVI1() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.Q_AVI1Column), dtBIL_006.Q_AVI1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_006.Q_AVI1Column), Value, dtBIL_006.Q_AVI1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reading Q_AVI1 with either flag touches only Q_AVI1Column; the value in AVI1Column plays
        ''' no part in the result.
        ''' </summary>
        Public ReadOnly Property Q_AVI1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.Q_AVI1Column), dtBIL_006.Q_AVI1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AVI1Attr() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AVI1AttrColumn), dtBIL_006.AVI1AttrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_006.AVI1AttrColumn), Value, dtBIL_006.AVI1AttrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The AVI1Attr overload differs from its read-write property only in the third argument,
        ''' so AVI1Attr(False) and AVI1Attr always agree.
        ''' </summary>
        Public ReadOnly Property AVI1Attr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AVI1AttrColumn), dtBIL_006.AVI1AttrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AVI1AltreDest() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AVI1AltreDestColumn), dtBIL_006.AVI1AltreDestColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField gets the AVI1AltreDest cell and its column name from the same column
                ' object, which keeps the value and the name in step for this field.
                SetField(Me(dtBIL_006.AVI1AltreDestColumn), Value, dtBIL_006.AVI1AltreDestColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AVI1AltreDest(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AVI1AltreDestColumn), dtBIL_006.AVI1AltreDestColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AVI1Incre() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AVI1IncreColumn), dtBIL_006.AVI1IncreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_006.AVI1IncreColumn), Value, dtBIL_006.AVI1IncreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with every overload in this class, the flag is the only argument, and it reaches
        ''' GetFieldlong unchanged with the AVI1Incre cell and column name.
        ''' </summary>
        Public ReadOnly Property AVI1Incre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AVI1IncreColumn), dtBIL_006.AVI1IncreColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
