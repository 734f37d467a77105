' Extends a typed data set with a row class whose properties expose Decimal columns of its table.
' Every accessor finds its column through the row's dt760_086 reference and reads the current cell
' with Me.Item. It then hands that cell and the column's name to the base-class helpers:
' GetFieldDec for reads and SetField for writes. Every column except D_RX gets two overloads under
' one name. The first is a read-write property whose getter always passes False as the last
' argument. The second is a read-only property that forwards the caller's bolNegative flag
' instead.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_086
    Inherits DataSetBase

    Partial Public Class _760_086Row
        Inherits DataRowBase

        ''' <summary>
        ''' D_RX has no parameterless form here, so every read must supply bolNegative, and the
        ''' property cannot be assigned. The result is whatever GetFieldDec returns for this cell
        ''' and the given flag.
        ''' </summary>
        Public ReadOnly Property D_RX(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The same column is passed twice, once for bridator cell value and once for bridator
                ' name. Keep both pointing at the same column when copying this pattern, or
                ' one field's value would be reported under another field's name.
                Return GetFieldDec(Me.Item(Me.dt760_086.D_RXColumn), Me.dt760_086.D_RXColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The parameterless property and the bolNegative overload share one name, and Visual Basic
        ''' picks between them by argument count. row.D_AC reads or writes, and row.D_AC(True) reads
        ''' with the flag. row.D_AC(False) returns the same as row.D_AC, because both reach
        ''' GetFieldDec with identical arguments.
        ''' </summary>
        Public Property D_AC() As Decimal
            Get
                ' The flag is fixed at False, the same value every other parameterless getter in
                ' this class passes.
                Return GetFieldDec(Me.Item(Me.dt760_086.D_ACColumn), Me.dt760_086.D_ACColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' SetField takes the current cell first, the new value second and the column name
                ' third, while GetFieldDec takes the name second. Keep the orders apart when
                ' editing either call. If SetField declares its first parameter ByRef, Visual
                ' Basic copies the result back into the cell through the Item property after the
                ' call returns.
                Me.SetField(Me.Item(Me.dt760_086.D_ACColumn), Value, Me.dt760_086.D_ACColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Because this overload is ReadOnly, a statement such as row.D_AC(True) = 5 does not
        ''' compile. Writes have to go through the parameterless D_AC.
        ''' </summary>
        Public ReadOnly Property D_AC(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_ACColumn), Me.dt760_086.D_ACColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Example: if the D_NF cell holds 12.5, row.D_NF and row.D_NF(False) both pass that cell,
        ''' the column's name and False to GetFieldDec, so they give the same result. row.D_NF(True)
        ''' is the only form whose result may differ.
        ''' </summary>
        Public Property D_NF() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_NFColumn), Me.dt760_086.D_NFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt760_086.D_NFColumn), Value, Me.dt760_086.D_NFColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D_NF(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_NFColumn), Me.dt760_086.D_NFColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The column is looked up through Me.dt760_086 on every access, so D_NR always works on
        ''' the cell currently held in the row, not on a value cached in this class.
        ''' </summary>
        Public Property D_NR() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_NRColumn), Me.dt760_086.D_NRColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt760_086.D_NRColumn), Value, Me.dt760_086.D_NRColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D_NR(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_NRColumn), Me.dt760_086.D_NRColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The name argument comes from ColumnName rather than a literal string. Renaming the
        ''' column in the table therefore keeps the name given to GetFieldDec and SetField in step
        ''' with the cell being used.
        ''' </summary>
        Public Property D_NX() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_NXColumn), Me.dt760_086.D_NXColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt760_086.D_NXColumn), Value, Me.dt760_086.D_NXColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D_NX(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_NXColumn), Me.dt760_086.D_NXColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Nothing in D_NI converts or checks the cell itself. How an empty or DBNull cell becomes
        ''' a Decimal is left entirely to GetFieldDec.
        ''' </summary>
        Public Property D_NI() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_NIColumn), Me.dt760_086.D_NIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt760_086.D_NIColumn), Value, Me.dt760_086.D_NIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D_NI(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_NIColumn), Me.dt760_086.D_NIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The M-prefixed fields follow the same shape as the N-prefixed ones. Each property
        ''' reads and writes only bridator own column, so no field here is derived from another.
        ''' </summary>
        Public Property D_MF() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_MFColumn), Me.dt760_086.D_MFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt760_086.D_MFColumn), Value, Me.dt760_086.D_MFColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Both D_MF overloads must name the same column. Pointing this one elsewhere would make
        ''' row.D_MF and row.D_MF(False) return different cells.
        ''' </summary>
        Public ReadOnly Property D_MF(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_MFColumn), Me.dt760_086.D_MFColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property D_MR() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_MRColumn), Me.dt760_086.D_MRColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt760_086.D_MRColumn), Value, Me.dt760_086.D_MRColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D_MR(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_MRColumn), Me.dt760_086.D_MRColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' D_MX has the same pair as the other M columns. Its setter writes only the D_MX cell, and
        ''' its two readers differ only in the flag they pass.
        ''' </summary>
        Public Property D_MX() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_MXColumn), Me.dt760_086.D_MXColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt760_086.D_MXColumn), Value, Me.dt760_086.D_MXColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D_MX(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_MXColumn), Me.dt760_086.D_MXColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' D_CN, D_CS, D_CC and D_CK repeat the same three-accessor shape. Changing how one of
        ''' them reads means changing both bridator getter and bridator signed overload.
        ''' </summary>
        Public Property D_CN() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_CNColumn), Me.dt760_086.D_CNColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt760_086.D_CNColumn), Value, Me.dt760_086.D_CNColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D_CN(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_CNColumn), Me.dt760_086.D_CNColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The reference to Me.dt760_086.D_CSColumn compiles only while the table type declares
        ''' that member. A new column added in this style needs its matching Column member there
        ''' too.
        ''' </summary>
        Public Property D_CS() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_CSColumn), Me.dt760_086.D_CSColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt760_086.D_CSColumn), Value, Me.dt760_086.D_CSColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D_CS(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_CSColumn), Me.dt760_086.D_CSColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property D_NE() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_NEColumn), Me.dt760_086.D_NEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Value is handed over unchanged. Any rounding, range check or change notification
                ' is up to SetField, since nothing here inspects Value first.
                Me.SetField(Me.Item(Me.dt760_086.D_NEColumn), Value, Me.dt760_086.D_NEColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D_NE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_NEColumn), Me.dt760_086.D_NEColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property D_ME() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_MEColumn), Me.dt760_086.D_MEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt760_086.D_MEColumn), Value, Me.dt760_086.D_MEColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' As with the other flagged readers, row.D_ME(False) makes exactly the same GetFieldDec
        ''' call as the D_ME getter above.
        ''' </summary>
        Public ReadOnly Property D_ME(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_MEColumn), Me.dt760_086.D_MEColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property D_CC() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_CCColumn), Me.dt760_086.D_CCColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt760_086.D_CCColumn), Value, Me.dt760_086.D_CCColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D_CC(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_CCColumn), Me.dt760_086.D_CCColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property D_CK() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_CKColumn), Me.dt760_086.D_CKColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Within this class, this setter is the only place SetField is called for D_CK. A
                ' change to how D_CK is written does not require touching its two readers.
                Me.SetField(Me.Item(Me.dt760_086.D_CKColumn), Value, Me.dt760_086.D_CKColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D_CK(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_CKColumn), Me.dt760_086.D_CKColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' D_NC is typed Decimal with no nullable form. A caller cannot tell a missing value from
        ''' whatever GetFieldDec returns for an empty cell.
        ''' </summary>
        Public Property D_NC() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_NCColumn), Me.dt760_086.D_NCColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt760_086.D_NCColumn), Value, Me.dt760_086.D_NCColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D_NC(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_NCColumn), Me.dt760_086.D_NCColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' D_MC is the M counterpart of D_NC, yet the two read and write separate cells. Setting
        ''' one leaves the other unchanged.
        ''' </summary>
        Public Property D_MC() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_MCColumn), Me.dt760_086.D_MCColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt760_086.D_MCColumn), Value, Me.dt760_086.D_MCColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D_MC(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_MCColumn), Me.dt760_086.D_MCColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Unlike D_RX at the top, D_RA has the full pair. It can be assigned, read plainly, or
        ''' read with the bolNegative flag.
        ''' </summary>
        Public Property D_RA() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_RAColumn), Me.dt760_086.D_RAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt760_086.D_RAColumn), Value, Me.dt760_086.D_RAColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D_RA(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_RAColumn), Me.dt760_086.D_RAColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' D_RB repeats the D_RA shape. Only the column taken from Me.dt760_086 changes, in all
        ''' three accessors together.
        ''' </summary>
        Public Property D_RB() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_RBColumn), Me.dt760_086.D_RBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt760_086.D_RBColumn), Value, Me.dt760_086.D_RBColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D_RB(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_RBColumn), Me.dt760_086.D_RBColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' When copying this block for a new column, change the column in every one of its five
        ''' places: the getter's two, the setter's two and the overload's pair. Otherwise a value
        ''' could be read from one column and reported under another's name.
        ''' </summary>
        Public Property D_RH() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_086.D_RHColumn), Me.dt760_086.D_RHColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt760_086.D_RHColumn), Value, Me.dt760_086.D_RHColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D_RH(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Passing False here gives the same call as the D_RH getter above, and passing
                ' True is the only way to get the flagged read for this column.
                Return GetFieldDec(Me.Item(Me.dt760_086.D_RHColumn), Me.dt760_086.D_RHColumn.ColumnName, bolNegative)
            End Get
        End Property


    End Class

End Class
