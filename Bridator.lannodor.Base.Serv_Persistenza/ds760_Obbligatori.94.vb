' Adds typed Decimal accessors to the 032 row of the ds760_Obbligatori data set, one pair per
' column of the dt760_032 table. Each pair has a read/write property and a read-only overload that
' takes bolNegative. Both reads hand the raw cell from the row indexer and the column name to
' GetFieldDec, and the write hands the current raw cell, the new Decimal and the column name to
' SetField. The accessors keep no state of their own: every value lives in the underlying row, and
' each call looks its column up again through dt760_032.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_032Row
        Inherits DataRowBase

        ''' <summary>
        ''' The parameterless form is the one used for plain assignment and reading. It exists
        ''' alongside the bolNegative overload because VB lets properties with different parameter
        ''' lists share a name when both are marked Overloads.
        ''' </summary>
        Public Overloads Property TR3VRataTot_22() As Decimal
            Get
                ' Me(column) indexes the DataRow by column object, so GetFieldDec receives an
                ' Object that may hold DBNull. How such a cell becomes a Decimal is left entirely
                ' to GetFieldDec. The column name travels with it, and the third argument is fixed
                ' at False.
                Return GetFieldDec(Me(Me.dt760_032.TR3VRataTot_22Column), Me.dt760_032.TR3VRataTot_22Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The current raw cell is passed to SetField together with the new value rather
                ' than being overwritten here. Any comparison of old and new, and the actual write
                ' into the row, therefore happen inside SetField.
                SetField(Me(Me.dt760_032.TR3VRataTot_22Column), Value, Me.dt760_032.TR3VRataTot_22Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only because a property with an extra argument cannot be the target of a plain
        ''' assignment alongside the writable form. The caller's flag is forwarded unchanged, so
        ''' TR3VRataTot_22 and TR3VRataTot_22(False) make exactly the same GetFieldDec call and
        ''' return the same amount.
        ''' </summary>
        Public Overloads ReadOnly Property TR3VRataTot_22(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This must name the same column as the writable form above, otherwise the two
                ' overloads would disagree on which cell they read.
                Return GetFieldDec(Me(Me.dt760_032.TR3VRataTot_22Column), Me.dt760_032.TR3VRataTot_22Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same shape as the pair above, bound to the TR3IIIRataTot_Com_22 column. The getter, the
        ''' setter and the overload must all point at that one column.
        ''' </summary>
        Public Overloads Property TR3IIIRataTot_Com_22() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TR3IIIRataTot_Com_22Column), Me.dt760_032.TR3IIIRataTot_Com_22Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_032.TR3IIIRataTot_Com_22Column), Value, Me.dt760_032.TR3IIIRataTot_Com_22Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TR3IIIRataTot_Com_22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TR3IIIRataTot_Com_22Column), Me.dt760_032.TR3IIIRataTot_Com_22Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to TR3IVRataTot_Com_22. In this group only the roman numeral in the name tells it
        ''' apart from its neighbours, so check each column reference when editing it.
        ''' </summary>
        Public Overloads Property TR3IVRataTot_Com_22() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_Com_22Column), Me.dt760_032.TR3IVRataTot_Com_22Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_032.TR3IVRataTot_Com_22Column), Value, Me.dt760_032.TR3IVRataTot_Com_22Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TR3IVRataTot_Com_22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_Com_22Column), Me.dt760_032.TR3IVRataTot_Com_22Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to TR3VRataTot_Com_22, the third member of the Com group, which has the same three
        ''' numerals as the InF, SoF and Add groups below.
        ''' </summary>
        Public Overloads Property TR3VRataTot_Com_22() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TR3VRataTot_Com_22Column), Me.dt760_032.TR3VRataTot_Com_22Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_032.TR3VRataTot_Com_22Column), Value, Me.dt760_032.TR3VRataTot_Com_22Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TR3VRataTot_Com_22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TR3VRataTot_Com_22Column), Me.dt760_032.TR3VRataTot_Com_22Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The InF group repeats the III, IV and V pattern. Each of its six accessors reads or
        ''' writes only its own named column.
        ''' </summary>
        Public Overloads Property TR3IIIRataTot_InF_22() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TR3IIIRataTot_InF_22Column), Me.dt760_032.TR3IIIRataTot_InF_22Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_032.TR3IIIRataTot_InF_22Column), Value, Me.dt760_032.TR3IIIRataTot_InF_22Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TR3IIIRataTot_InF_22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TR3IIIRataTot_InF_22Column), Me.dt760_032.TR3IIIRataTot_InF_22Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to TR3IVRataTot_InF_22. The getter and setter must reference the same column so
        ''' that a value written here can be read back unchanged through either overload.
        ''' </summary>
        Public Overloads Property TR3IVRataTot_InF_22() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_InF_22Column), Me.dt760_032.TR3IVRataTot_InF_22Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_032.TR3IVRataTot_InF_22Column), Value, Me.dt760_032.TR3IVRataTot_InF_22Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TR3IVRataTot_InF_22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_InF_22Column), Me.dt760_032.TR3IVRataTot_InF_22Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to TR3VRataTot_InF_22, which closes the InF group.
        ''' </summary>
        Public Overloads Property TR3VRataTot_InF_22() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TR3VRataTot_InF_22Column), Me.dt760_032.TR3VRataTot_InF_22Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_032.TR3VRataTot_InF_22Column), Value, Me.dt760_032.TR3VRataTot_InF_22Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TR3VRataTot_InF_22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TR3VRataTot_InF_22Column), Me.dt760_032.TR3VRataTot_InF_22Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The SoF group follows, with the same accessor shape and column-per-name mapping as the
        ''' groups above.
        ''' </summary>
        Public Overloads Property TR3IIIRataTot_SoF_22() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TR3IIIRataTot_SoF_22Column), Me.dt760_032.TR3IIIRataTot_SoF_22Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_032.TR3IIIRataTot_SoF_22Column), Value, Me.dt760_032.TR3IIIRataTot_SoF_22Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TR3IIIRataTot_SoF_22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TR3IIIRataTot_SoF_22Column), Me.dt760_032.TR3IIIRataTot_SoF_22Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property TR3IVRataTot_SoF_22() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_SoF_22Column), Me.dt760_032.TR3IVRataTot_SoF_22Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_032.TR3IVRataTot_SoF_22Column), Value, Me.dt760_032.TR3IVRataTot_SoF_22Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TR3IVRataTot_SoF_22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_SoF_22Column), Me.dt760_032.TR3IVRataTot_SoF_22Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to TR3VRataTot_SoF_22, the last of the SoF group.
        ''' </summary>
        Public Overloads Property TR3VRataTot_SoF_22() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TR3VRataTot_SoF_22Column), Me.dt760_032.TR3VRataTot_SoF_22Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_032.TR3VRataTot_SoF_22Column), Value, Me.dt760_032.TR3VRataTot_SoF_22Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TR3VRataTot_SoF_22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TR3VRataTot_SoF_22Column), Me.dt760_032.TR3VRataTot_SoF_22Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Add group, with the same III, IV and V numerals as the Com, InF and SoF groups.
        ''' </summary>
        Public Overloads Property TR3IIIRataTot_Add_22() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TR3IIIRataTot_Add_22Column), Me.dt760_032.TR3IIIRataTot_Add_22Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_032.TR3IIIRataTot_Add_22Column), Value, Me.dt760_032.TR3IIIRataTot_Add_22Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TR3IIIRataTot_Add_22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TR3IIIRataTot_Add_22Column), Me.dt760_032.TR3IIIRataTot_Add_22Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to TR3IVRataTot_Add_22. Both overloads go through that column only.
        ''' </summary>
        Public Overloads Property TR3IVRataTot_Add_22() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_Add_22Column), Me.dt760_032.TR3IVRataTot_Add_22Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_032.TR3IVRataTot_Add_22Column), Value, Me.dt760_032.TR3IVRataTot_Add_22Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TR3IVRataTot_Add_22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_Add_22Column), Me.dt760_032.TR3IVRataTot_Add_22Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to TR3VRataTot_Add_22, the last of the TR3 rate columns in this row.
        ''' </summary>
        Public Overloads Property TR3VRataTot_Add_22() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TR3VRataTot_Add_22Column), Me.dt760_032.TR3VRataTot_Add_22Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_032.TR3VRataTot_Add_22Column), Value, Me.dt760_032.TR3VRataTot_Add_22Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TR3VRataTot_Add_22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TR3VRataTot_Add_22Column), Me.dt760_032.TR3VRataTot_Add_22Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike the TR3 columns, this name ends in _22_2 instead of _22. It still follows the
        ''' same read/write plus bolNegative pattern.
        ''' </summary>
        Public Overloads Property TotIIRata_22_2() As Decimal
            Get
                ' The plain read fixes bolNegative to False, like every other parameterless getter
                ' in this class.
                Return GetFieldDec(Me(Me.dt760_032.TotIIRata_22_2Column), Me.dt760_032.TotIIRata_22_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_032.TotIIRata_22_2Column), Value, Me.dt760_032.TotIIRata_22_2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Returns the same value as TotIIRata_22_2 when called with False. Any other flag value
        ''' only changes what GetFieldDec is told.
        ''' </summary>
        Public Overloads ReadOnly Property TotIIRata_22_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TotIIRata_22_2Column), Me.dt760_032.TotIIRata_22_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Substitute-tax amounts _2, _3 and _4 share one name stem and differ only by suffix. Each
        ''' maps to bridator own column, so copying a pair and forgetting to change every one of the four
        ''' column references would silently read or write the wrong amount.
        ''' </summary>
        Public Overloads Property ImpSos23_Q09_2() As Decimal
            Get
                ' Reads the _2 column with the flag fixed at False.
                Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q09_2Column), Me.dt760_032.ImpSos23_Q09_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Writes only to the _2 column. The _3 and _4 amounts are untouched by this
                ' setter.
                SetField(Me(Me.dt760_032.ImpSos23_Q09_2Column), Value, Me.dt760_032.ImpSos23_Q09_2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The caller's flag is passed straight through, with no extra handling for the
        ''' substitute-tax amounts.
        ''' </summary>
        Public Overloads ReadOnly Property ImpSos23_Q09_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q09_2Column), Me.dt760_032.ImpSos23_Q09_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to ImpSos23_Q09_3. Setting it has no effect on the _2 or _4 amounts.
        ''' </summary>
        Public Overloads Property ImpSos23_Q09_3() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q09_3Column), Me.dt760_032.ImpSos23_Q09_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_032.ImpSos23_Q09_3Column), Value, Me.dt760_032.ImpSos23_Q09_3Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property ImpSos23_Q09_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q09_3Column), Me.dt760_032.ImpSos23_Q09_3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to ImpSos23_Q09_4, the last column in this set of accessors.
        ''' </summary>
        Public Overloads Property ImpSos23_Q09_4() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q09_4Column), Me.dt760_032.ImpSos23_Q09_4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_032.ImpSos23_Q09_4Column), Value, Me.dt760_032.ImpSos23_Q09_4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last of the read-only overloads. Like all the others it only forwards bolNegative.
        ''' </summary>
        Public Overloads ReadOnly Property ImpSos23_Q09_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q09_4Column), Me.dt760_032.ImpSos23_Q09_4Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
