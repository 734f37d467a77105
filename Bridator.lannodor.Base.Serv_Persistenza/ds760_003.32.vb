' Gives the row class of ds760_003 typed properties, so callers can read and write single columns
' by name instead of handling column objects and raw cell values. Each accessor takes a column
' object from dt760_003, reads the raw cell through the row's default indexer, and passes that
' cell and the column's ColumnName to a helper inherited from DataRowBase, which does the
' conversion or the store. Most Long fields come as a pair: a read/write property whose getter
' always passes False as the flag, and a read-only overload that lets the caller pick the flag.
' The properties hold no state of their own, so every read goes back to the row.
Imports System.Xml.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_003
    Inherits DataSetBase

    Partial Public Class _760_003Row
        Inherits DataRowBase

#Region " ReddEsenteCoop "
        ''' <summary>
        ''' Only the flagged read-only form is declared for this field. There is no setter and no
        ''' parameterless getter, so callers must pass the flag explicitly and cannot write this
        ''' value through this property.
        ''' </summary>
        Public ReadOnly Property ReddEsenteCoop(ByVal bolNegative As Boolean) As Long
            Get
                ' The column and bridator ColumnName are passed side by side and must name the
                ' same column. If an edit points them at different columns, one field's value is
                ' handled under another field's name.
                Return GetFieldlong(Me(dt760_003.ReddEsenteCoopColumn), dt760_003.ReddEsenteCoopColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " FontiRinno "
        ''' <summary>
        ''' String fields have a single read/write property with no flag. Getter and setter both
        ''' take ColumnName from the same column object at call time, so the name they pass can
        ''' never drift from the column.
        ''' </summary>
        Public Property FontiRinno() As String
            Get
                ' Me(column) returns the cell as an Object, which may be DBNull for a field never
                ' set. Turning that Object into a String is left entirely to GetFieldString.
                Return GetFieldString(Me(dt760_003.FontiRinnoColumn), dt760_003.FontiRinnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField gets the current cell contents, the new Value and the column name. The
                ' property itself does no trimming, length check or Nothing check before the call.
                SetField(Me(dt760_003.FontiRinnoColumn), Value, dt760_003.FontiRinnoColumn.ColumnName)
            End Set
        End Property
#End Region

#Region " SterilCoopAum "
        ''' <summary>
        ''' The parameterless getter is the overload below with the flag fixed to False.
        ''' SterilCoopAum and SterilCoopAum(False) therefore return the same number for any row, so
        ''' a change to one helper call must be mirrored in the other.
        ''' </summary>
        Public Property SterilCoopAum() As Long
            Get
                Return GetFieldlong(Me(dt760_003.SterilCoopAumColumn), dt760_003.SterilCoopAumColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter has no flag parameter, so the flag plays a part only in reads through
                ' GetFieldlong. A value written here is later read back in either form.
                SetField(Me(dt760_003.SterilCoopAumColumn), Value, dt760_003.SterilCoopAumColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic lets a parameterless property and a one-parameter property share a name, so
        ''' callers choose the form by whether they pass the Boolean. This overload forwards
        ''' bolNegative unchanged.
        ''' </summary>
        Public ReadOnly Property SterilCoopAum(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.SterilCoopAumColumn), dt760_003.SterilCoopAumColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " SterilCoopDim "
        ''' <summary>
        ''' Same shape as SterilCoopAum, only on its own column. Keep the two pairs in step when the
        ''' helper signature changes.
        ''' </summary>
        Public Property SterilCoopDim() As Long
            Get
                Return GetFieldlong(Me(dt760_003.SterilCoopDimColumn), dt760_003.SterilCoopDimColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_003.SterilCoopDimColumn), Value, dt760_003.SterilCoopDimColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged read for SterilCoopDim. With bolNegative = False it matches the
        ''' parameterless getter above.
        ''' </summary>
        Public ReadOnly Property SterilCoopDim(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.SterilCoopDimColumn), dt760_003.SterilCoopDimColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " RegForfSucc "
        ''' <summary>
        ''' A plain string field with no flagged variant. Reads and writes go through the same
        ''' GetFieldString and SetField pair as FontiRinno.
        ''' </summary>
        Public Property RegForfSucc() As String
            Get
                Return GetFieldString(Me(dt760_003.RegForfSuccColumn), dt760_003.RegForfSuccColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_003.RegForfSuccColumn), Value, dt760_003.RegForfSuccColumn.ColumnName)
            End Set
        End Property
#End Region

#Region " FlagAmmInded "
        ''' <summary>
        ''' The value is typed as Short rather than Boolean, and this property applies no range
        ''' check of bridator own. Whatever GetFieldShort and SetField accept passes straight
        ''' through.
        ''' </summary>
        Public Property FlagAmmInded() As Short
            Get
                ' Reads use GetFieldShort, the only Short helper called in this class. Unlike
                ' GetFieldlong, it takes no flag argument.
                Return GetFieldShort(Me(dt760_003.FlagAmmIndedColumn), dt760_003.FlagAmmIndedColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' SetField is called here with a Short, not a Long or String. The overload chosen
                ' follows from the type of Value.
                SetField(Me(dt760_003.FlagAmmIndedColumn), Value, dt760_003.FlagAmmIndedColumn.ColumnName)
            End Set
        End Property
#End Region

#Region " AltriAmmoInded "
        ''' <summary>
        ''' A Long pair like SterilCoopAum: the getter pins the flag to False and the overload below
        ''' exposes it.
        ''' </summary>
        Public Property AltriAmmoInded() As Long
            Get
                Return GetFieldlong(Me(dt760_003.AltriAmmoIndedColumn), dt760_003.AltriAmmoIndedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_003.AltriAmmoIndedColumn), Value, dt760_003.AltriAmmoIndedColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged read for AltriAmmoInded. It reads the same column as the parameterless
        ''' getter, so both see the latest value set through the setter above.
        ''' </summary>
        Public ReadOnly Property AltriAmmoInded(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.AltriAmmoIndedColumn), dt760_003.AltriAmmoIndedColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " VarAumCod43 "
        ''' <summary>
        ''' This field shares bridator numeric suffix with VarAumVal43 below, as each VarAumCodNN
        ''' does with bridator VarAumValNN. Add or remove the two together so the suffixes stay
        ''' matched.
        ''' </summary>
        Public Property VarAumCod43() As String
            Get
                Return GetFieldString(Me(dt760_003.VarAumCod43Column), dt760_003.VarAumCod43Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_003.VarAumCod43Column), Value, dt760_003.VarAumCod43Column.ColumnName)
            End Set
        End Property
#End Region

#Region " VarAumVal43 "
        ''' <summary>
        ''' The suffixes here are 43, 44 and 47 to 50, not one unbroken run. A caller that builds
        ''' property names from a counter must skip 45 and 46.
        ''' </summary>
        Public Property VarAumVal43() As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal43Column), dt760_003.VarAumVal43Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_003.VarAumVal43Column), Value, dt760_003.VarAumVal43Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged read for VarAumVal43. It takes the same column as the pair above, so it
        ''' always reflects the value stored by that setter.
        ''' </summary>
        Public ReadOnly Property VarAumVal43(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal43Column), dt760_003.VarAumVal43Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " VarAumCod44 "
        ''' <summary>
        ''' Code field for suffix 44. It is a String with no flag, like the other VarAumCodNN
        ''' fields.
        ''' </summary>
        Public Property VarAumCod44() As String
            Get
                Return GetFieldString(Me(dt760_003.VarAumCod44Column), dt760_003.VarAumCod44Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_003.VarAumCod44Column), Value, dt760_003.VarAumCod44Column.ColumnName)
            End Set
        End Property
#End Region

#Region " VarAumVal44 "
        ''' <summary>
        ''' Value field for suffix 44. It has the same read/write plus flagged-read layout as
        ''' VarAumVal43.
        ''' </summary>
        Public Property VarAumVal44() As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal44Column), dt760_003.VarAumVal44Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_003.VarAumVal44Column), Value, dt760_003.VarAumVal44Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarAumVal44(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal44Column), dt760_003.VarAumVal44Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " VarAumCod47 "
        ''' <summary>
        ''' Code field for suffix 47, the first one after the gap in the numbering.
        ''' </summary>
        Public Property VarAumCod47() As String
            Get
                Return GetFieldString(Me(dt760_003.VarAumCod47Column), dt760_003.VarAumCod47Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_003.VarAumCod47Column), Value, dt760_003.VarAumCod47Column.ColumnName)
            End Set
        End Property
#End Region

#Region " VarAumVal47 "
        ''' <summary>
        ''' Value field for suffix 47. Its getter passes False, as every parameterless Long getter
        ''' here does.
        ''' </summary>
        Public Property VarAumVal47() As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal47Column), dt760_003.VarAumVal47Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_003.VarAumVal47Column), Value, dt760_003.VarAumVal47Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarAumVal47(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal47Column), dt760_003.VarAumVal47Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " VarAumCod48 "
        ''' <summary>
        ''' Code field for suffix 48.
        ''' </summary>
        Public Property VarAumCod48() As String
            Get
                Return GetFieldString(Me(dt760_003.VarAumCod48Column), dt760_003.VarAumCod48Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_003.VarAumCod48Column), Value, dt760_003.VarAumCod48Column.ColumnName)
            End Set
        End Property
#End Region

#Region " VarAumVal48 "
        ''' <summary>
        ''' Value field for suffix 48. Reads and writes address VarAumVal48Column only.
        ''' </summary>
        Public Property VarAumVal48() As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal48Column), dt760_003.VarAumVal48Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_003.VarAumVal48Column), Value, dt760_003.VarAumVal48Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarAumVal48(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal48Column), dt760_003.VarAumVal48Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " VarAumCod49 "
        ''' <summary>
        ''' Code field for suffix 49.
        ''' </summary>
        Public Property VarAumCod49() As String
            Get
                Return GetFieldString(Me(dt760_003.VarAumCod49Column), dt760_003.VarAumCod49Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_003.VarAumCod49Column), Value, dt760_003.VarAumCod49Column.ColumnName)
            End Set
        End Property
#End Region

#Region " VarAumVal49 "
        ''' <summary>
        ''' Value field for suffix 49, with the same False-pinned getter.
        ''' </summary>
        Public Property VarAumVal49() As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal49Column), dt760_003.VarAumVal49Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_003.VarAumVal49Column), Value, dt760_003.VarAumVal49Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarAumVal49(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal49Column), dt760_003.VarAumVal49Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " VarAumCod50 "
        ''' <summary>
        ''' Code field for suffix 50, the highest suffix in this class.
        ''' </summary>
        Public Property VarAumCod50() As String
            Get
                Return GetFieldString(Me(dt760_003.VarAumCod50Column), dt760_003.VarAumCod50Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_003.VarAumCod50Column), Value, dt760_003.VarAumCod50Column.ColumnName)
            End Set
        End Property
#End Region

#Region " VarAumVal50 "
        ''' <summary>
        ''' Value field for suffix 50. A new suffix pair would follow this same two-region pattern
        ''' and needs matching columns in dt760_003.
        ''' </summary>
        Public Property VarAumVal50() As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal50Column), dt760_003.VarAumVal50Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_003.VarAumVal50Column), Value, dt760_003.VarAumVal50Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarAumVal50(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal50Column), dt760_003.VarAumVal50Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " PlusvPartEs_DivSucc "
        ''' <summary>
        ''' PlusvPartEs_DivSucc and PlusvPartEs_BlackLis are separate columns with identical
        ''' accessor shapes. Check which column object each accessor names when editing.
        ''' </summary>
        Public Property PlusvPartEs_DivSucc() As Long
            Get
                Return GetFieldlong(Me(dt760_003.PlusvPartEs_DivSuccColumn), dt760_003.PlusvPartEs_DivSuccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_003.PlusvPartEs_DivSuccColumn), Value, dt760_003.PlusvPartEs_DivSuccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PlusvPartEs_DivSucc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.PlusvPartEs_DivSuccColumn), dt760_003.PlusvPartEs_DivSuccColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " PlusvPartEs_BlackLis "
        ''' <summary>
        ''' A read/write Long with a flagged overload, like the PlusvPartEs_DivSucc pair above.
        ''' </summary>
        Public Property PlusvPartEs_BlackLis() As Long
            Get
                Return GetFieldlong(Me(dt760_003.PlusvPartEs_BlackLisColumn), dt760_003.PlusvPartEs_BlackLisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_003.PlusvPartEs_BlackLisColumn), Value, dt760_003.PlusvPartEs_BlackLisColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PlusvPartEs_BlackLis(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.PlusvPartEs_BlackLisColumn), dt760_003.PlusvPartEs_BlackLisColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " DivEsclusi_DivSucc "
        ''' <summary>
        ''' Both forms exist here, unlike DivEsclusi_BlackList below. Code that treats the two
        ''' DivEsclusi fields alike must allow for that difference.
        ''' </summary>
        Public Property DivEsclusi_DivSucc() As Long
            Get
                Return GetFieldlong(Me(dt760_003.DivEsclusi_DivSuccColumn), dt760_003.DivEsclusi_DivSuccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_003.DivEsclusi_DivSuccColumn), Value, dt760_003.DivEsclusi_DivSuccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DivEsclusi_DivSucc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.DivEsclusi_DivSuccColumn), dt760_003.DivEsclusi_DivSuccColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " DivEsclusi_BlackList "
        ''' <summary>
        ''' Only the parameterless read/write form is declared for this field. Every read through it
        ''' passes False as the flag, and callers have no property here to read it with True.
        ''' </summary>
        Public Property DivEsclusi_BlackList() As Long
            Get
                ' The flag argument is the literal False, the same value the other parameterless
                ' Long getters pass.
                Return GetFieldlong(Me(dt760_003.DivEsclusi_BlackListColumn), dt760_003.DivEsclusi_BlackListColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_003.DivEsclusi_BlackListColumn), Value, dt760_003.DivEsclusi_BlackListColumn.ColumnName)
            End Set
        End Property
#End Region

    End Class 'class _760_003Row

End Class
