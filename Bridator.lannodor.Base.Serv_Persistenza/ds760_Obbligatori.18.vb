' Typed accessors for one row of the dt760_027 table, each exposing a column as a Long. Every
' getter passes GetFieldlong three things: the cell's current value from the DataRow indexer, the
' column's name and a Boolean flag. Every setter passes SetField the current cell value, the new
' value and the name. No property computes, checks or converts anything itself. Each column except
' ReddMin_DaRF has a read-write property that always passes False as the flag and a read-only
' overload that takes the flag from the caller; they share only the row, so they can be called in
' any order.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_027Row
        Inherits DataRowBase

#Region " 760_027Row "

        ''' <summary>
        ''' VB allows a property to be overloaded by bridator parameter list. N6 and N6(flag) are two
        ''' views of one column, so a rename or a column change must touch both.
        ''' </summary>
        Public Property N6() As Long
            Get
                ' The same column object from dt760_027 is used twice, once to index the row and
                ' once for its ColumnName, so the value and the name handed on always describe the
                ' same column, even after a rename.
                Return GetFieldlong(Me(dt760_027.N6Column), dt760_027.N6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter takes no flag, so this class passes the value to SetField unchanged,
                ' whatever bridator sign. The flag only affects reads.
                SetField(Me(dt760_027.N6Column), value, dt760_027.N6Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Calling N6(False) makes exactly the same GetFieldlong call as the parameterless getter
        ''' above, so both return the same result for the same row. Only N6(True) can differ, and
        ''' how it differs is decided entirely inside GetFieldlong.
        ''' </summary>
        Public ReadOnly Property N6(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N6Column), dt760_027.N6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair pattern as N6: the parameterless getter is the flagged overload with False
        ''' fixed, and only this form can be assigned to.
        ''' </summary>
        Public Property N7DaRG() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N7DaRGColumn), dt760_027.N7DaRGColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' A value such as -120 reaches SetField as -120. Nothing here rejects negatives,
                ' zero or the extremes of the Long range, so any limits come from SetField or from
                ' the column definition.
                SetField(Me(dt760_027.N7DaRGColumn), value, dt760_027.N7DaRGColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Code that wants the flagged reading of this column must use this overload, and cannot
        ''' assign through it because it is ReadOnly.
        ''' </summary>
        Public ReadOnly Property N7DaRG(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N7DaRGColumn), dt760_027.N7DaRGColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This value has bridator own column, separate from N7 and N7DaRG. Setting one of the three
        ''' never changes the others here.
        ''' </summary>
        Public Property N7_S184c2() As Long
            Get
                ' The column is reached through its named column property on dt760_027, not by
                ' ordinal position, so reordering the table's columns does not change which cell
                ' this reads.
                Return GetFieldlong(Me(dt760_027.N7_S184c2Column), dt760_027.N7_S184c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_027.N7_S184c2Column), value, dt760_027.N7_S184c2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The caller's flag goes straight through, so N7_S184c2(False) and the parameterless
        ''' getter are interchangeable.
        ''' </summary>
        Public ReadOnly Property N7_S184c2(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N7_S184c2Column), dt760_027.N7_S184c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Although its name is the shortest of the three N7 variants, N7 has no special role: it
        ''' is read and written exactly like N7DaRG and N7_S184c2.
        ''' </summary>
        Public Property N7() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N7Column), dt760_027.N7Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_027.N7Column), value, dt760_027.N7Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passing True here affects only the value returned; the stored cell is not changed by a
        ''' read.
        ''' </summary>
        Public ReadOnly Property N7(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N7Column), dt760_027.N7Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter uses N8DaRHColumn, while ReddMin_DaRH further down uses ReddMin_DaRHColumn.
        ''' The suffixes match but the columns differ, so a change to one does not touch the other.
        ''' </summary>
        Public Property N8DaRH() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N8DaRHColumn), dt760_027.N8DaRHColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_027.N8DaRHColumn), value, dt760_027.N8DaRHColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of N8DaRH; it is the only way to pass True for this column.
        ''' </summary>
        Public ReadOnly Property N8DaRH(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N8DaRHColumn), dt760_027.N8DaRHColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This value has bridator own column, separate from N8 and N8DaRH. Writing any one of them
        ''' leaves the other two untouched.
        ''' </summary>
        Public Property N8_S184c3() As Long
            Get
                ' This is read and written on N8_S184c3Column alone, mirroring N7_S184c2 for the
                ' N8 group.
                Return GetFieldlong(Me(dt760_027.N8_S184c3Column), dt760_027.N8_S184c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_027.N8_S184c3Column), value, dt760_027.N8_S184c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N8_S184c3(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N8_S184c3Column), dt760_027.N8_S184c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A change to the column name in dt760_027 must be matched here and in the overload below,
        ''' since both name N8Column separately.
        ''' </summary>
        Public Property N8() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N8Column), dt760_027.N8Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_027.N8Column), value, dt760_027.N8Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' For the same row, N8(False) and N8 make identical calls and so return the same result.
        ''' </summary>
        Public ReadOnly Property N8(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N8Column), dt760_027.N8Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N9 has no DaR or S184 variants. Its column is the only one read or written by this pair.
        ''' </summary>
        Public Property N9() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N9Column), dt760_027.N9Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_027.N9Column), value, dt760_027.N9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N9(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N9Column), dt760_027.N9Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' When changing the column type of N10, both this property and its flagged overload still
        ''' pass the cell through GetFieldlong and declare Long, so the Long return type must still
        ''' fit.
        ''' </summary>
        Public Property N10() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N10Column), dt760_027.N10Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_027.N10Column), value, dt760_027.N10Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N10(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N10Column), dt760_027.N10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N11_DaRTA and N11_DaRTC use the underscore form, unlike N7DaRG and N8DaRH. The property
        ''' names must keep matching the column property names on dt760_027 exactly.
        ''' </summary>
        Public Property N11_DaRTA() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N11_DaRTAColumn), dt760_027.N11_DaRTAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_027.N11_DaRTAColumn), value, dt760_027.N11_DaRTAColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of N11_DaRTA; the flag is not checked here before being passed on.
        ''' </summary>
        Public ReadOnly Property N11_DaRTA(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N11_DaRTAColumn), dt760_027.N11_DaRTAColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is a separate column from N11_DaRTA and N11, even though the names differ by a
        ''' single letter.
        ''' </summary>
        Public Property N11_DaRTC() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N11_DaRTCColumn), dt760_027.N11_DaRTCColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_027.N11_DaRTCColumn), value, dt760_027.N11_DaRTCColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N11_DaRTC(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N11_DaRTCColumn), dt760_027.N11_DaRTCColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N11 is the plain column of the N11 group and is read and written independently of
        ''' N11_DaRTA and N11_DaRTC.
        ''' </summary>
        Public Property N11() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N11Column), dt760_027.N11Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_027.N11Column), value, dt760_027.N11Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N11(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N11Column), dt760_027.N11Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N12 is the last of the N lines and follows the same pattern with no variants.
        ''' </summary>
        Public Property N12() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N12Column), dt760_027.N12Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_027.N12Column), value, dt760_027.N12Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N12(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N12Column), dt760_027.N12Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The total is stored in bridator own column like any other field. Nothing in this class
        ''' derives it from the N lines above, so changing those lines leaves this value as it was.
        ''' </summary>
        Public Property TotRedditi() As Long
            Get
                ' Setting TotRedditi to 1000 while N6 through N12 add up to 900 leaves both as
                ' they are. Keeping the total consistent falls to whoever writes the row.
                Return GetFieldlong(Me(dt760_027.TotRedditiColumn), dt760_027.TotRedditiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_027.TotRedditiColumn), value, dt760_027.TotRedditiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag applies to reading the stored total only and does not recompute anything.
        ''' </summary>
        Public ReadOnly Property TotRedditi(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.TotRedditiColumn), dt760_027.TotRedditiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The ReddMin_ fields follow the same read and write pattern as the N lines, each on bridator
        ''' own column. ReddMin_DaRF at the end is the only one without the flagged overload.
        ''' </summary>
        Public Property ReddMin_DaRH() As Long
            Get
                ' The ReddMin_DaRH getter reads ReddMin_DaRHColumn, not N8DaRHColumn. The matching
                ' suffix does not link the two values.
                Return GetFieldlong(Me(dt760_027.ReddMin_DaRHColumn), dt760_027.ReddMin_DaRHColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_027.ReddMin_DaRHColumn), value, dt760_027.ReddMin_DaRHColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddMin_DaRH(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.ReddMin_DaRHColumn), dt760_027.ReddMin_DaRHColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ReddMin_DaRS and ReddMin_DaRS_G below are two columns, so setting one leaves the other
        ''' as it was.
        ''' </summary>
        Public Property ReddMin_DaRS() As Long
            Get
                Return GetFieldlong(Me(dt760_027.ReddMin_DaRSColumn), dt760_027.ReddMin_DaRSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_027.ReddMin_DaRSColumn), value, dt760_027.ReddMin_DaRSColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddMin_DaRS(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.ReddMin_DaRSColumn), dt760_027.ReddMin_DaRSColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _G column is reached through ReddMin_DaRS_GColumn. A rename must update the getter,
        ''' the setter and the flagged overload.
        ''' </summary>
        Public Property ReddMin_DaRS_G() As Long
            Get
                Return GetFieldlong(Me(dt760_027.ReddMin_DaRS_GColumn), dt760_027.ReddMin_DaRS_GColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_027.ReddMin_DaRS_GColumn), value, dt760_027.ReddMin_DaRS_GColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddMin_DaRS_G(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.ReddMin_DaRS_GColumn), dt760_027.ReddMin_DaRS_GColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ReddMin_DaRS164 is stored in its own column and shares nothing with ReddMin_DaRS beyond
        ''' the name prefix.
        ''' </summary>
        Public Property ReddMin_DaRS164() As Long
            Get
                Return GetFieldlong(Me(dt760_027.ReddMin_DaRS164Column), dt760_027.ReddMin_DaRS164Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_027.ReddMin_DaRS164Column), value, dt760_027.ReddMin_DaRS164Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddMin_DaRS164(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.ReddMin_DaRS164Column), dt760_027.ReddMin_DaRS164Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' There is no flagged overload for this column, so the getter here, which always passes
        ''' False, is the only read this class offers for it.
        ''' </summary>
        Public Property ReddMin_DaRF() As Long
            Get
                Return GetFieldlong(Me(dt760_027.ReddMin_DaRFColumn), dt760_027.ReddMin_DaRFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' As in every setter here, Me(column) is evaluated before SetField runs, so the
                ' cell's current value is read even on assignment.
                SetField(Me(dt760_027.ReddMin_DaRFColumn), value, dt760_027.ReddMin_DaRFColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class
