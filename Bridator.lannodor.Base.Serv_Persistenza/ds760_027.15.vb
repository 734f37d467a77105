Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_027
    Inherits DataSetBase

    Partial Public Class _760_027Row
        Inherits DataRowBase

        'Campi
        '---------------------------------------------------------------------------

        Public ReadOnly Property Q65PerPrec2(ByVal bolNegative As Boolean) As Long
            Get
                ' Every accessor in this row finds bridator column through dt760_027, so that field
                ' must refer to the owning table before any property is read or written. This
                ' overload passes bolNegative straight to GetField, so the caller chooses how
                ' negative amounts are handled on each read.
                Return GetField(Of Long)(Me(dt760_027.Q65PerPrec2Column), dt760_027.Q65PerPrec2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each amount column follows the same pattern: a read/write property whose getter fixes
        ''' the flag to False, plus a read-only overload that takes the flag. When adding or
        ''' renaming a column, keep both getters and the setter pointing at the same column object,
        ''' or the two reads will disagree.
        ''' </summary>
        Public Property Q65Prec() As Long
            Get
                ' Because False is fixed here, Q65Prec always returns the same result as
                ' Q65Prec(False). Only the overload can request True.
                Return GetField(Of Long)(Me(dt760_027.Q65PrecColumn), dt760_027.Q65PrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The column name comes from the column object rather than a string literal, so a
                ' rename in the table definition carries through to this call.
                SetField(Of Long)(Me(dt760_027.Q65PrecColumn), value, dt760_027.Q65PrecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic picks between the two Q65Prec properties by their argument list, so
        ''' Q65Prec(True) binds here and plain Q65Prec binds to the read/write form. The overload
        ''' has no setter, so writes must go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property Q65Prec(ByVal bolNegative As Boolean) As Long
            Get
                ' Both Q65Prec reads use the same column object and differ only in the flag.
                ' Q65Prec(False) hands GetField exactly what the parameterless getter does, so a
                ' caller who wants the other handling must pass True.
                Return GetField(Of Long)(Me(dt760_027.Q65PrecColumn), dt760_027.Q65PrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q65Pres copies the Q65Prec pattern onto its own column. If an edit leaves Q65PrecColumn
        ''' in any of its three accessors, that accessor reads or writes the neighbouring amount
        ''' without any error.
        ''' </summary>
        Public Property Q65Pres() As Long
            Get
                ' Me(column) looks up this row's cell by the column object. Because the cell and
                ' the name passed beside it come from the same field, they always describe one
                ' column.
                Return GetField(Of Long)(Me(dt760_027.Q65PresColumn), dt760_027.Q65PresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField takes the current cell first, the new value second and the column name
                ' last. GetField puts its flag last instead. Under Option Strict Off, a wrong
                ' argument order can still compile through implicit conversion, so keep this order
                ' when copying the line.
                SetField(Of Long)(Me(dt760_027.Q65PresColumn), value, dt760_027.Q65PresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload has no setter, so an assignment such as Q65Pres(True) = x will not
        ''' compile. Writes go through the parameterless Q65Pres.
        ''' </summary>
        Public ReadOnly Property Q65Pres(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag reaches GetField unchanged. Here this is the only difference from the
                ' read/write getter above.
                Return GetField(Of Long)(Me(dt760_027.Q65PresColumn), dt760_027.Q65PresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The type argument Of Long is repeated in the getter, the setter and the overload. If the
        ''' column's data type changes, all three must change together.
        ''' </summary>
        Public Property Q66IntPassNoDed() As Long
            Get
                ' Suppose the cell holds -500. Q66IntPassNoDed and Q66IntPassNoDed(False) then
                ' pass GetField identical arguments and return the same number. Only
                ' Q66IntPassNoDed(True) can give a different result.
                Return GetField(Of Long)(Me(dt760_027.Q66IntPassNoDedColumn), dt760_027.Q66IntPassNoDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The new value goes to SetField together with the cell it replaces. Any checks or
                ' change handling therefore sit in SetField, not in this property.
                SetField(Of Long)(Me(dt760_027.Q66IntPassNoDedColumn), value, dt760_027.Q66IntPassNoDedColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Calls such as Q66IntPassNoDed(x) with a Boolean x bind here. The parameterless form is
        ''' chosen only when no argument is written.
        ''' </summary>
        Public ReadOnly Property Q66IntPassNoDed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetField(Of Long)(Me(dt760_027.Q66IntPassNoDedColumn), dt760_027.Q66IntPassNoDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q66IntAttivi keeps the same three-accessor layout. Its column object appears in the
        ''' getter, setter and overload, and each must name Q66IntAttiviColumn.
        ''' </summary>
        Public Property Q66IntAttivi() As Long
            Get
                ' The value is returned as a Long, so amounts stored in this column are whole
                ' numbers as far as callers can see.
                Return GetField(Of Long)(Me(dt760_027.Q66IntAttiviColumn), dt760_027.Q66IntAttiviColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter has no return value and ignores the outcome of SetField. A caller
                ' that needs to know whether the write took effect must read the property back.
                SetField(Of Long)(Me(dt760_027.Q66IntAttiviColumn), value, dt760_027.Q66IntAttiviColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q66IntAttivi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetField(Of Long)(Me(dt760_027.Q66IntAttiviColumn), dt760_027.Q66IntAttiviColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q67ROLResiduo follows the same shape. The getter and setter must stay paired, or a value
        ''' written here would read back from another column.
        ''' </summary>
        Public Property Q67ROLResiduo() As Long
            Get
                Return GetField(Of Long)(Me(dt760_027.Q67ROLResiduoColumn), dt760_027.Q67ROLResiduoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The argument order is again cell, value, name, as on every setter in this row.
                SetField(Of Long)(Me(dt760_027.Q67ROLResiduoColumn), value, dt760_027.Q67ROLResiduoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q67ROLResiduo(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag is forwarded as is. Nothing in this class checks or changes
                ' it.
                Return GetField(Of Long)(Me(dt760_027.Q67ROLResiduoColumn), dt760_027.Q67ROLResiduoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q67IntPassivi repeats the pattern for its own column and shares no state with the other
        ''' properties except the dt760_027 table reference.
        ''' </summary>
        Public Property Q67IntPassivi() As Long
            Get
                Return GetField(Of Long)(Me(dt760_027.Q67IntPassiviColumn), dt760_027.Q67IntPassiviColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Assigning through this setter is the only write path for this column in this
                ' class. The flagged overload below is read-only.
                SetField(Of Long)(Me(dt760_027.Q67IntPassiviColumn), value, dt760_027.Q67IntPassiviColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q67IntPassivi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetField(Of Long)(Me(dt760_027.Q67IntPassiviColumn), dt760_027.Q67IntPassiviColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q67IntPassDed and Q67ROLEccedenza that follow use the same structure. When adding a
        ''' column, copying one of these blocks and replacing every column reference keeps the two
        ''' reads consistent.
        ''' </summary>
        Public Property Q67IntPassDed() As Long
            Get
                Return GetField(Of Long)(Me(dt760_027.Q67IntPassDedColumn), dt760_027.Q67IntPassDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_027.Q67IntPassDedColumn), value, dt760_027.Q67IntPassDedColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q67IntPassDed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetField(Of Long)(Me(dt760_027.Q67IntPassDedColumn), dt760_027.Q67IntPassDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q67ROLEccedenza is read and written through Q67ROLEccedenzaColumn alone. No property
        ''' here derives it from other columns.
        ''' </summary>
        Public Property Q67ROLEccedenza() As Long
            Get
                Return GetField(Of Long)(Me(dt760_027.Q67ROLEccedenzaColumn), dt760_027.Q67ROLEccedenzaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_027.Q67ROLEccedenzaColumn), value, dt760_027.Q67ROLEccedenzaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q67ROLEccedenza(ByVal bolNegative As Boolean) As Long
            Get
                Return GetField(Of Long)(Me(dt760_027.Q67ROLEccedenzaColumn), dt760_027.Q67ROLEccedenzaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The N1 properties (N1Dom_Ires, N1Agr_Ires, N1TrustDom_Ires, N1TrustAgr_Ires, N1_Ires)
        ''' are stored columns, each read and written separately. N1_Ires is not computed from the
        ''' other four in this class, so keeping them consistent is left to the code that sets them.
        ''' </summary>
        Public Property N1Dom_Ires() As Long
            Get
                Return GetField(Of Long)(Me(dt760_027.N1Dom_IresColumn), dt760_027.N1Dom_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writing N1Dom_Ires changes only its own column. Any total held in another
                ' column, such as N1_Ires, is not updated here.
                SetField(Of Long)(Me(dt760_027.N1Dom_IresColumn), value, dt760_027.N1Dom_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N1Dom_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetField(Of Long)(Me(dt760_027.N1Dom_IresColumn), dt760_027.N1Dom_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N1Agr_Ires() As Long
            Get
                Return GetField(Of Long)(Me(dt760_027.N1Agr_IresColumn), dt760_027.N1Agr_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_027.N1Agr_IresColumn), value, dt760_027.N1Agr_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N1Agr_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetField(Of Long)(Me(dt760_027.N1Agr_IresColumn), dt760_027.N1Agr_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The trust variants repeat the same pattern with their own column objects. They share
        ''' only the table reference with N1Dom_Ires and N1Agr_Ires.
        ''' </summary>
        Public Property N1TrustDom_Ires() As Long
            Get
                Return GetField(Of Long)(Me(dt760_027.N1TrustDom_IresColumn), dt760_027.N1TrustDom_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_027.N1TrustDom_IresColumn), value, dt760_027.N1TrustDom_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N1TrustDom_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetField(Of Long)(Me(dt760_027.N1TrustDom_IresColumn), dt760_027.N1TrustDom_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N1TrustAgr_Ires() As Long
            Get
                Return GetField(Of Long)(Me(dt760_027.N1TrustAgr_IresColumn), dt760_027.N1TrustAgr_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_027.N1TrustAgr_IresColumn), value, dt760_027.N1TrustAgr_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N1TrustAgr_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetField(Of Long)(Me(dt760_027.N1TrustAgr_IresColumn), dt760_027.N1TrustAgr_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N1_Ires is set directly like every other column here. A caller that changes the N1 parts
        ''' must write this column itself if it is meant to match them.
        ''' </summary>
        Public Property N1_Ires() As Long
            Get
                Return GetField(Of Long)(Me(dt760_027.N1_IresColumn), dt760_027.N1_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_027.N1_IresColumn), value, dt760_027.N1_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetField(Of Long)(Me(dt760_027.N1_IresColumn), dt760_027.N1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N2Trust_Ires and N2_Ires are two independent columns, each with its own getter, setter
        ''' and flagged overload.
        ''' </summary>
        Public Property N2Trust_Ires() As Long
            Get
                Return GetField(Of Long)(Me(dt760_027.N2Trust_IresColumn), dt760_027.N2Trust_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_027.N2Trust_IresColumn), value, dt760_027.N2Trust_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N2Trust_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetField(Of Long)(Me(dt760_027.N2Trust_IresColumn), dt760_027.N2Trust_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N2_Ires() As Long
            Get
                Return GetField(Of Long)(Me(dt760_027.N2_IresColumn), dt760_027.N2_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_027.N2_IresColumn), value, dt760_027.N2_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetField(Of Long)(Me(dt760_027.N2_IresColumn), dt760_027.N2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N3_Ires through N5_Ires continue the same layout, one column object per property.
        ''' </summary>
        Public Property N3_Ires() As Long
            Get
                Return GetField(Of Long)(Me(dt760_027.N3_IresColumn), dt760_027.N3_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_027.N3_IresColumn), value, dt760_027.N3_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetField(Of Long)(Me(dt760_027.N3_IresColumn), dt760_027.N3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each getter reads the cell at the moment of the call and holds no copy. Two reads with a
        ''' write between them can return different numbers.
        ''' </summary>
        Public Property N4_Ires() As Long
            Get
                Return GetField(Of Long)(Me(dt760_027.N4_IresColumn), dt760_027.N4_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_027.N4_IresColumn), value, dt760_027.N4_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N4_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetField(Of Long)(Me(dt760_027.N4_IresColumn), dt760_027.N4_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N5_Ires keeps the fixed-False getter and the flag-taking overload, like the other amount
        ''' columns.
        ''' </summary>
        Public Property N5_Ires() As Long
            Get
                Return GetField(Of Long)(Me(dt760_027.N5_IresColumn), dt760_027.N5_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_027.N5_IresColumn), value, dt760_027.N5_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetField(Of Long)(Me(dt760_027.N5_IresColumn), dt760_027.N5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N6_Ires uses the same fixed False flag on read as the other read/write properties.
        ''' </summary>
        Public Property N6_Ires() As Long
            Get
                ' The flag is fixed to False here as well, so this getter matches the other
                ' parameterless reads.
                Return GetField(Of Long)(Me(dt760_027.N6_IresColumn), dt760_027.N6_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter uses the same cell, value and name order as the others, all taken
                ' from N6_IresColumn.
                SetField(Of Long)(Me(dt760_027.N6_IresColumn), value, dt760_027.N6_IresColumn.ColumnName)
            End Set
        End Property
        '---------------------------------------------------------------------------

    End Class

End Class
