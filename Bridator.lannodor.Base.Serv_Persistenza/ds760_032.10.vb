Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_032
    Inherits DataSetBase


#Region " DataRow "


    Partial Public Class _760_032Row
        Inherits DataRowBase


#Region " Proprieta' "


        ' Pos  41-45    Importo
        Public ReadOnly Property Q17BS_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                ' This amount has only the flagged read form, so no property here writes it. Every
                ' read of it must supply bolNegative.
                Return GetFieldLong(Me(dt760_032.Q17BS_RimbColumn), dt760_032.Q17BS_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' Pos  46-50    Importo
        Public Property Q17BS_Comp As Long
            Get
                ' The column and the name passed with it come from the same column property.
                ' Renaming the column in the table therefore keeps both arguments in step.
                Return GetFieldLong(Me(dt760_032.Q17BS_CompColumn), dt760_032.Q17BS_CompColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Writing has no bolNegative variant. A negative value is handed to SetField the
                ' same way as a positive one.
                SetField(Me(dt760_032.Q17BS_CompColumn), Value, dt760_032.Q17BS_CompColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Visual Basic allows this read-only overload next to the read/write property of the same
        ''' name because it takes a parameter. Q17BS_Comp selects the plain form and
        ''' Q17BS_Comp(True) selects this one. Both read the same column, so they differ only in
        ''' what GetFieldLong does with bolNegative.
        ''' </summary>
        Public ReadOnly Property Q17BS_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is forwarded unchanged as the third argument, and this getter does no
                ' sign handling of its own. Any difference that True makes to the returned Long
                ' comes from GetFieldLong alone.
                Return GetFieldLong(Me(dt760_032.Q17BS_CompColumn), dt760_032.Q17BS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' Pos  51-55    Importo
        Public Property Q17BS_Ecc As Long
            Get
                ' The position ranges are inclusive and five positions wide, so 51-55 covers 51,
                ' 52, 53, 54 and 55.
                Return GetFieldLong(Me(dt760_032.Q17BS_EccColumn), dt760_032.Q17BS_EccColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Visual Basic evaluates the arguments left to right, so the current cell value is
                ' read through the DataRow indexer before SetField runs. The column object must
                ' belong to this row's table, otherwise the indexer throws ArgumentException.
                SetField(Me(dt760_032.Q17BS_EccColumn), Value, dt760_032.Q17BS_EccColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Because this form is ReadOnly and takes a parameter, it cannot be assigned:
        ''' row.Q17BS_Ecc(True) = 5 does not compile. Writes must go through the parameterless
        ''' Q17BS_Ecc.
        ''' </summary>
        Public ReadOnly Property Q17BS_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                ' Same column as the read/write Q17BS_Ecc above. Only the extra flag separates the
                ' two reads.
                Return GetFieldLong(Me(dt760_032.Q17BS_EccColumn), dt760_032.Q17BS_EccColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' Pos  56-60    Importo
        Public Property Q17BS_CredTra As Long
            Get
                ' Section 17 here has four fields of five positions each, starting at 41. So 41 +
                ' 4 × 5 − 1 = 60 is where this field, the last of the section, ends.
                Return GetFieldLong(Me(dt760_032.Q17BS_CredTraColumn), dt760_032.Q17BS_CredTraColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Each accessor names its column twice, once for the cell and once for ColumnName.
                ' Copying this block for a new field means replacing the column in both places, in
                ' the getter, the setter and the overload.
                SetField(Me(dt760_032.Q17BS_CredTraColumn), Value, dt760_032.Q17BS_CredTraColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The overload pairs with the read/write Q17BS_CredTra. Code that needs the flagged read
        ''' must pass the argument explicitly, since leaving out the parentheses selects the plain
        ''' property.
        ''' </summary>
        Public ReadOnly Property Q17BS_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                ' Every overload in this row has this shape: the twin's column, its ColumnName and
                ' the flag, in that order.
                Return GetFieldLong(Me(dt760_032.Q17BS_CredTraColumn), dt760_032.Q17BS_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' Pos  480-484    Importo
        Public Property Q18S_Deb As Long
            Get
                ' The position comments are not contiguous between sections. Section 17 ends at 60
                ' and section 18 starts at 480, so a new field's position cannot be found by
                ' counting on from the previous section.
                Return GetFieldLong(Me(dt760_032.Q18S_DebColumn), dt760_032.Q18S_DebColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Assigning a Long here writes only Q18S_DebColumn. No other section 18 column is
                ' recalculated by this setter.
                SetField(Me(dt760_032.Q18S_DebColumn), Value, dt760_032.Q18S_DebColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property Q18S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                ' Reads the same cell as the plain Q18S_Deb getter, so both see any value just set
                ' through the setter above.
                Return GetFieldLong(Me(dt760_032.Q18S_DebColumn), dt760_032.Q18S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' Pos  485-489    Importo
        Public Property Q18S_Cred As Long
            Get
                ' Q18S_Cred follows Q18S_Deb directly, 480-484 then 485-489, so section 18 has no
                ' gaps between its fields.
                Return GetFieldLong(Me(dt760_032.Q18S_CredColumn), dt760_032.Q18S_CredColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Writes only the Cred column. Q18S_Deb and Q18S_Cred are stored apart, so setting
                ' one never changes the other.
                SetField(Me(dt760_032.Q18S_CredColumn), Value, dt760_032.Q18S_CredColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property Q18S_Cred(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_032.Q18S_CredColumn), dt760_032.Q18S_CredColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' Pos  490-494    Importo
        Public Property Q18S_Rimb As Long
            Get
                ' Section 18 has seven five-position fields starting at 480. It therefore ends at
                ' 480 + 7 × 5 − 1 = 514, which is the end of Q18S_CredTra.
                Return GetFieldLong(Me(dt760_032.Q18S_RimbColumn), dt760_032.Q18S_RimbColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q18S_RimbColumn), Value, dt760_032.Q18S_RimbColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property Q18S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                ' Flagged read of the Rimb column. Section 17 has only this flagged form for its
                ' Rimb, while here the plain form exists as well.
                Return GetFieldLong(Me(dt760_032.Q18S_RimbColumn), dt760_032.Q18S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' Pos  495-499    Importo
        Public Property Q18S_Comp As Long
            Get
                ' Comp sits at 495-499, after Rimb, the same relative order that section 20 uses
                ' at 610-614.
                Return GetFieldLong(Me(dt760_032.Q18S_CompColumn), dt760_032.Q18S_CompColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q18S_CompColumn), Value, dt760_032.Q18S_CompColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The ReadOnly overload of Q18S_Comp. It reads the column without a setter, so the flag
        ''' affects only reading.
        ''' </summary>
        Public ReadOnly Property Q18S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_032.Q18S_CompColumn), dt760_032.Q18S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' Pos  500-504    Importo
        Public Property Q18S_Ecc As Long
            Get
                Return GetFieldLong(Me(dt760_032.Q18S_EccColumn), dt760_032.Q18S_EccColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Writes the Ecc column of section 18, a different column from Q17BS_Ecc, Q19S_Ecc
                ' and Q20S_Ecc, which share only the suffix.
                SetField(Me(dt760_032.Q18S_EccColumn), Value, dt760_032.Q18S_EccColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property Q18S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_032.Q18S_EccColumn), dt760_032.Q18S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' Pos  505-509    Importo
        Public Property Q18S_ImpDebito As Long
            Get
                ' This column is separate from Q18S_Deb (505-509 against 480-484), so setting one
                ' leaves the other unchanged.
                Return GetFieldLong(Me(dt760_032.Q18S_ImpDebitoColumn), dt760_032.Q18S_ImpDebitoColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Writes ImpDebito only. Q18S_Deb keeps whatever it held before.
                SetField(Me(dt760_032.Q18S_ImpDebitoColumn), Value, dt760_032.Q18S_ImpDebitoColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property Q18S_ImpDebito(ByVal bolNegative As Boolean) As Long
            Get
                ' Flagged read of the ImpDebito column, the sixth field of section 18 at 505-509.
                Return GetFieldLong(Me(dt760_032.Q18S_ImpDebitoColumn), dt760_032.Q18S_ImpDebitoColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' Pos  510-514    Importo
        Public Property Q18S_CredTra As Long
            Get
                ' Q18S_CredTra is the last field of section 18. The next field, Q19S_Deb, starts
                ' at 540, which leaves positions 515 to 539 unread by this class.
                Return GetFieldLong(Me(dt760_032.Q18S_CredTraColumn), dt760_032.Q18S_CredTraColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q18S_CredTraColumn), Value, dt760_032.Q18S_CredTraColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property Q18S_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                ' Last accessor of section 18. Its Q17BS_CredTra counterpart follows the same
                ' getter, setter and overload pattern.
                Return GetFieldLong(Me(dt760_032.Q18S_CredTraColumn), dt760_032.Q18S_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' Pos  540-544    Importo
        Public Property Q19S_Deb As Long
            Get
                ' Section 19 has only three fields: Deb, Rimb and Ecc. A caller cannot expect a
                ' Q19S_Comp, Q19S_Cred or Q19S_CredTra property on this row.
                Return GetFieldLong(Me(dt760_032.Q19S_DebColumn), dt760_032.Q19S_DebColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q19S_DebColumn), Value, dt760_032.Q19S_DebColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property Q19S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_032.Q19S_DebColumn), dt760_032.Q19S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' Pos  545-549    Importo
        Public Property Q19S_Rimb As Long
            Get
                ' Rimb sits at 545-549 directly after Deb. In section 18, by contrast, Cred lies
                ' between Deb and Rimb.
                Return GetFieldLong(Me(dt760_032.Q19S_RimbColumn), dt760_032.Q19S_RimbColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q19S_RimbColumn), Value, dt760_032.Q19S_RimbColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property Q19S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_032.Q19S_RimbColumn), dt760_032.Q19S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' Pos  550-554    Importo
        Public Property Q19S_Ecc As Long
            Get
                ' Q19S_Ecc closes section 19 at 540 + 3 × 5 − 1 = 554.
                Return GetFieldLong(Me(dt760_032.Q19S_EccColumn), dt760_032.Q19S_EccColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q19S_EccColumn), Value, dt760_032.Q19S_EccColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property Q19S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                ' Flagged read of the last section 19 field.
                Return GetFieldLong(Me(dt760_032.Q19S_EccColumn), dt760_032.Q19S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' Pos  600-604    Importo
        Public Property Q20S_Deb As Long
            Get
                ' Section 20 starts at 600 while section 19 ends at 554, which leaves positions
                ' 555 to 599 unread by this class.
                Return GetFieldLong(Me(dt760_032.Q20S_DebColumn), dt760_032.Q20S_DebColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Writes only the section 20 Deb column. Q18S_Deb and Q19S_Deb are separate
                ' columns with their own accessors.
                SetField(Me(dt760_032.Q20S_DebColumn), Value, dt760_032.Q20S_DebColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property Q20S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_032.Q20S_DebColumn), dt760_032.Q20S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' Pos  605-609    Importo
        Public Property Q20S_Rimb As Long
            Get
                ' Section 20 has five fields, Deb, Rimb, Comp, Ecc and CredTra, in consecutive
                ' five-position slots from 600. Unlike section 18, it has no Cred or ImpDebito.
                Return GetFieldLong(Me(dt760_032.Q20S_RimbColumn), dt760_032.Q20S_RimbColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q20S_RimbColumn), Value, dt760_032.Q20S_RimbColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property Q20S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_032.Q20S_RimbColumn), dt760_032.Q20S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' Pos  610-614    Importo
        Public Property Q20S_Comp As Long
            Get
                ' Comp at 610-614 lies between Rimb and Ecc, as it does in section 18.
                Return GetFieldLong(Me(dt760_032.Q20S_CompColumn), dt760_032.Q20S_CompColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q20S_CompColumn), Value, dt760_032.Q20S_CompColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property Q20S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_032.Q20S_CompColumn), dt760_032.Q20S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' Pos  615-619    Importo
        Public Property Q20S_Ecc As Long
            Get
                ' Read of Ecc at 615-619, the fourth of the five section 20 fields.
                Return GetFieldLong(Me(dt760_032.Q20S_EccColumn), dt760_032.Q20S_EccColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q20S_EccColumn), Value, dt760_032.Q20S_EccColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property Q20S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_032.Q20S_EccColumn), dt760_032.Q20S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' Pos  620-624    Importo
        Public Property Q20S_CredTra As Long
            Get
                ' Section 20 ends here at 600 + 5 × 5 − 1 = 624. This is the highest position any
                ' property of this row covers.
                Return GetFieldLong(Me(dt760_032.Q20S_CredTraColumn), dt760_032.Q20S_CredTraColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q20S_CredTraColumn), Value, dt760_032.Q20S_CredTraColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property Q20S_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                ' Last flagged overload. Like every other one in this row, it passes its flag
                ' unchanged to GetFieldLong and has no matching setter.
                Return GetFieldLong(Me(dt760_032.Q20S_CredTraColumn), dt760_032.Q20S_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property


#End Region

    End Class


#End Region

End Class
