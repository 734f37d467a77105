' Exposes typed Long and String properties on the _BIL_006Row data row, each tied to one column of
' dtBIL_006. Every getter passes the row's cell for that column, together with the column's name,
' to a base helper: GetFieldlong or GetFieldString. Every setter passes the new value, the same
' cell and the same name to SetField. Numeric columns come in pairs: a read/write property that
' always reads with the flag False, and a read-only overload that forwards the caller's
' bolNegative flag to the same helper. No state is kept here, so each call goes straight to the
' value stored in the row.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_006Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read/write accessor for the RiepCopPerdIAVI8 column. Only the form without a parameter
        ''' has a setter, so every write to this column goes through it.
        ''' </summary>
        Public Property RiepCopPerdIAVI8() As Long
            Get
                ' False is fixed here, so reading RiepCopPerdIAVI8 gives the same result as
                ' reading RiepCopPerdIAVI8(False). Both pass the same cell, column name and flag
                ' to GetFieldlong.
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdIAVI8Column), dtBIL_006.RiepCopPerdIAVI8Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The cell and bridator column name both come from the same column object. Renaming
                ' the column in the table therefore needs no change here, and the name passed
                ' to SetField always matches the cell being written.
                Me.SetField(Me(dtBIL_006.RiepCopPerdIAVI8Column), value, dtBIL_006.RiepCopPerdIAVI8Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload shares its name with the property above, and Visual Basic picks
        ''' between them by whether an argument is given. It has no setter, so the flag can only
        ''' affect reads.
        ''' </summary>
        Public ReadOnly Property RiepCopPerdIAVI8(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag is passed on unchanged, and that is the only difference from
                ' the getter above. Both must keep pointing at the same column, or the two forms
                ' would report different cells.
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdIAVI8Column), dtBIL_006.RiepCopPerdIAVI8Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pattern for RiepCopPerdIIAVI8. When copying a pair for a new column, change all
        ''' four column references at once: cell and name in the getter, cell and name in the
        ''' setter. One leftover reference would read one column while writing to or naming another.
        ''' </summary>
        Public Property RiepCopPerdIIAVI8() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdIIAVI8Column), dtBIL_006.RiepCopPerdIIAVI8Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' For example, assigning 1200 calls SetField with the RiepCopPerdIIAVI8 cell, the
                ' value 1200 and that column's ColumnName, all taken from the same column object.
                Me.SetField(Me(dtBIL_006.RiepCopPerdIIAVI8Column), value, dtBIL_006.RiepCopPerdIIAVI8Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A read-only flag overload, like the RiepCopPerdIAVI8 one. It cannot change the stored
        ''' value whichever flag is passed.
        ''' </summary>
        Public ReadOnly Property RiepCopPerdIIAVI8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdIIAVI8Column), dtBIL_006.RiepCopPerdIIAVI8Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The I, II and III variants are separate columns. Each accessor names exactly one column,
        ''' so changing one variant never touches the others.
        ''' </summary>
        Public Property RiepCopPerdIIIAVI8() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdIIIAVI8Column), dtBIL_006.RiepCopPerdIIIAVI8Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepCopPerdIIIAVI8Column), value, dtBIL_006.RiepCopPerdIIIAVI8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepCopPerdIIIAVI8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdIIIAVI8Column), dtBIL_006.RiepCopPerdIIIAVI8Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' RiepAltreAVI8 starts the second AVI8 family. It is built the same way as the RiepCopPerd
        ''' family: a read/write property plus a read-only bolNegative overload.
        ''' </summary>
        Public Property RiepAltreAVI8() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepAltreAVI8Column), dtBIL_006.RiepAltreAVI8Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepAltreAVI8Column), value, dtBIL_006.RiepAltreAVI8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepAltreAVI8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepAltreAVI8Column), dtBIL_006.RiepAltreAVI8Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RiepAltreIAVI8() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepAltreIAVI8Column), dtBIL_006.RiepAltreIAVI8Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepAltreIAVI8Column), value, dtBIL_006.RiepAltreIAVI8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepAltreIAVI8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepAltreIAVI8Column), dtBIL_006.RiepAltreIAVI8Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RiepAltreIIAVI8() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepAltreIIAVI8Column), dtBIL_006.RiepAltreIIAVI8Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepAltreIIAVI8Column), value, dtBIL_006.RiepAltreIIAVI8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepAltreIIAVI8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepAltreIIAVI8Column), dtBIL_006.RiepAltreIIAVI8Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The last AVI8 column here. The AVI9 block that follows repeats the same layout with its
        ''' own columns.
        ''' </summary>
        Public Property RiepAltreIIIAVI8() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepAltreIIIAVI8Column), dtBIL_006.RiepAltreIIIAVI8Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepAltreIIIAVI8Column), value, dtBIL_006.RiepAltreIIIAVI8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepAltreIIIAVI8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepAltreIIIAVI8Column), dtBIL_006.RiepAltreIIIAVI8Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This text column is read through GetFieldString, which takes no flag. String columns
        ''' therefore get only the read/write form and no bolNegative overload.
        ''' </summary>
        Public Property OrigineAVI9() As String
            Get
                ' The cell is handed over exactly as the row stores it. Turning a missing or empty
                ' value into a String is left to GetFieldString.
                Return Me.GetFieldString(Me(dtBIL_006.OrigineAVI9Column), dtBIL_006.OrigineAVI9Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' String columns use the same SetField helper as the Long columns, so one base
                ' method handles writes for both types.
                Me.SetField(Me(dtBIL_006.OrigineAVI9Column), value, dtBIL_006.OrigineAVI9Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' PossibAVI9 is another text column with the same single read/write form as OrigineAVI9.
        ''' </summary>
        Public Property PossibAVI9() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_006.PossibAVI9Column), dtBIL_006.PossibAVI9Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtBIL_006.PossibAVI9Column), value, dtBIL_006.PossibAVI9Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' QuotaAVI9 returns to the numeric pattern, with its paired flag overload below.
        ''' </summary>
        Public Property QuotaAVI9() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.QuotaAVI9Column), dtBIL_006.QuotaAVI9Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.QuotaAVI9Column), value, dtBIL_006.QuotaAVI9Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passing True or False here only changes what GetFieldlong is asked to return for
        ''' QuotaAVI9. The cell itself is left as it is.
        ''' </summary>
        Public ReadOnly Property QuotaAVI9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.QuotaAVI9Column), dtBIL_006.QuotaAVI9Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' RiepCopPerdAVI9 has no I, II or III marker. It is a column of its own, separate from
        ''' RiepCopPerdIAVI9 below.
        ''' </summary>
        Public Property RiepCopPerdAVI9() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdAVI9Column), dtBIL_006.RiepCopPerdAVI9Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepCopPerdAVI9Column), value, dtBIL_006.RiepCopPerdAVI9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepCopPerdAVI9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdAVI9Column), dtBIL_006.RiepCopPerdAVI9Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The numbered AVI9 variants of RiepCopPerd follow. Each has the same getter, setter and
        ''' flag overload as its AVI8 counterpart, but points at its own column.
        ''' </summary>
        Public Property RiepCopPerdIAVI9() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdIAVI9Column), dtBIL_006.RiepCopPerdIAVI9Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepCopPerdIAVI9Column), value, dtBIL_006.RiepCopPerdIAVI9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepCopPerdIAVI9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdIAVI9Column), dtBIL_006.RiepCopPerdIAVI9Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RiepCopPerdIIAVI9() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdIIAVI9Column), dtBIL_006.RiepCopPerdIIAVI9Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepCopPerdIIAVI9Column), value, dtBIL_006.RiepCopPerdIIAVI9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepCopPerdIIAVI9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdIIAVI9Column), dtBIL_006.RiepCopPerdIIAVI9Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RiepCopPerdIIIAVI9() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdIIIAVI9Column), dtBIL_006.RiepCopPerdIIIAVI9Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepCopPerdIIIAVI9Column), value, dtBIL_006.RiepCopPerdIIIAVI9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepCopPerdIIIAVI9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdIIIAVI9Column), dtBIL_006.RiepCopPerdIIIAVI9Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The RiepAltre family for AVI9 matches the AVI8 family in structure. Every accessor names
        ''' the AVI9 column object directly.
        ''' </summary>
        Public Property RiepAltreAVI9() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepAltreAVI9Column), dtBIL_006.RiepAltreAVI9Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepAltreAVI9Column), value, dtBIL_006.RiepAltreAVI9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepAltreAVI9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepAltreAVI9Column), dtBIL_006.RiepAltreAVI9Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RiepAltreIAVI9() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepAltreIAVI9Column), dtBIL_006.RiepAltreIAVI9Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepAltreIAVI9Column), value, dtBIL_006.RiepAltreIAVI9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepAltreIAVI9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepAltreIAVI9Column), dtBIL_006.RiepAltreIAVI9Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' RiepAltreIIAVI9 follows the same read/write pattern, with False fixed in the getter.
        ''' </summary>
        Public Property RiepAltreIIAVI9() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepAltreIIAVI9Column), dtBIL_006.RiepAltreIIAVI9Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepAltreIIAVI9Column), value, dtBIL_006.RiepAltreIIAVI9Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The final flag overload. Like the others, it repeats the column reference of the
        ''' read/write property above, so the two must be kept in step.
        ''' </summary>
        Public ReadOnly Property RiepAltreIIAVI9(ByVal bolNegative As Boolean) As Long
            Get
                ' If the column reference here changed without the one above,
                ' RiepAltreIIAVI9(False) would stop matching RiepAltreIIAVI9.
                Return Me.GetFieldlong(Me(dtBIL_006.RiepAltreIIAVI9Column), dtBIL_006.RiepAltreIIAVI9Column.ColumnName, bolNegative)
            End Get
        End Property


    End Class

End Class
