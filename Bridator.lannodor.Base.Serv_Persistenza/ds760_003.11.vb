' Wraps one row of the dt760_003 table in typed properties, so callers read and write each column
' by name instead of through the untyped row indexer. Every amount getter passes the raw cell,
' taken with Me(column), and the column's name to the inherited GetFieldLong. Code columns go
' through GetFieldString, and every setter hands the new value and column name to SetField. Most
' amounts come as a read/write property that always passes False as the sign flag, plus a
' read-only overload that forwards the caller's flag. The only state touched is the row's own
' cells, indexed by the DataColumn objects that the dt760_003 table exposes.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_003
    Inherits DataSetBase

    Partial Public Class _760_003Row
        Inherits DataRowBase

        ''' <summary>
        ''' DiffCambiAum exists only in signed form, with no parameterless get/set pair. Code that
        ''' wants the plain reading must call DiffCambiAum(False), and nothing in this class writes
        ''' the column.
        ''' </summary>
        Public ReadOnly Property DiffCambiAum(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) is the DataRow indexer keyed by DataColumn, which ADO.NET only
                ' accepts for a column of this row's own table. The name travels with the value,
                ' so GetFieldLong receives both.
                Return GetFieldLong(Me(dt760_003.DiffCambiAumColumn), dt760_003.DiffCambiAumColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The parameterless getter fixes the flag at False. row.P_Rimanenza and
        ''' row.P_Rimanenza(False) therefore make an identical GetFieldLong call and return the same
        ''' number; only passing True can change the result.
        ''' </summary>
        Public Property P_Rimanenza() As Long
            Get
                Return GetFieldLong(Me(dt760_003.P_RimanenzaColumn), dt760_003.P_RimanenzaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter takes no sign flag, so whatever bolNegative selects happens only when
                ' reading. A stored value of 500 comes back unchanged from the parameterless
                ' getter, and any reversal appears only through the Boolean overload.
                SetField(Me(dt760_003.P_RimanenzaColumn), Value, dt760_003.P_RimanenzaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag is handed to GetFieldLong unchanged, and the overload adds no logic of bridator
        ''' own. Any change to how a reversed amount is produced belongs in GetFieldLong, not
        ''' here.
        ''' </summary>
        Public ReadOnly Property P_Rimanenza(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_003.P_RimanenzaColumn), dt760_003.P_RimanenzaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same trio as P_Rimanenza: the parameterless read passes False, the setter writes through
        ''' SetField, and the Boolean overload forwards the caller's flag. All three use
        ''' P_OpereColumn.
        ''' </summary>
        Public Property P_Opere() As Long
            Get
                Return GetFieldLong(Me(dt760_003.P_OpereColumn), dt760_003.P_OpereColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_003.P_OpereColumn), Value, dt760_003.P_OpereColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB picks the overload by argument list. row.P_Opere resolves to the read/write property,
        ''' and row.P_Opere(True) resolves to this read-only one, so assigning to P_Opere(True) does
        ''' not compile.
        ''' </summary>
        Public ReadOnly Property P_Opere(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_003.P_OpereColumn), dt760_003.P_OpereColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' P_SedeMan and P_Sede are backed by separate columns, P_SedeManColumn and P_SedeColumn,
        ''' so setting one leaves the other unchanged.
        ''' </summary>
        Public Property P_SedeMan() As Long
            Get
                Return GetFieldLong(Me(dt760_003.P_SedeManColumn), dt760_003.P_SedeManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_003.P_SedeManColumn), Value, dt760_003.P_SedeManColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P_SedeMan(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_003.P_SedeManColumn), dt760_003.P_SedeManColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Both accessors of P_Sede must keep pointing at P_SedeColumn. If they named different
        ''' columns, a value written here would not be the one read back.
        ''' </summary>
        Public Property P_Sede() As Long
            Get
                Return GetFieldLong(Me(dt760_003.P_SedeColumn), dt760_003.P_SedeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_003.P_SedeColumn), Value, dt760_003.P_SedeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P_Sede(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_003.P_SedeColumn), dt760_003.P_SedeColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VarDivAum and the amounts after it repeat the getter/setter/signed-getter trio. To add
        ''' an amount column, copy the trio and point all three at the same DataColumn; a mismatch
        ''' in one of them reads or writes a different cell than the other two.
        ''' </summary>
        Public Property VarDivAum() As Long
            Get
                Return GetFieldLong(Me(dt760_003.VarDivAumColumn), dt760_003.VarDivAumColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_003.VarDivAumColumn), Value, dt760_003.VarDivAumColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDivAum(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_003.VarDivAumColumn), dt760_003.VarDivAumColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SpeTrasfContab's setter stores any Long, including negatives. No range or sign check is
        ''' made in this class before SetField.
        ''' </summary>
        Public Property SpeTrasfContab() As Long
            Get
                Return GetFieldLong(Me(dt760_003.SpeTrasfContabColumn), dt760_003.SpeTrasfContabColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_003.SpeTrasfContabColumn), Value, dt760_003.SpeTrasfContabColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeTrasfContab(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_003.SpeTrasfContabColumn), dt760_003.SpeTrasfContabColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Property and column names are kept exactly as SpeTrasfArt95c4 in both accessors.
        ''' Renaming the property without the column, or the reverse, breaks the link only at this
        ''' one member.
        ''' </summary>
        Public Property SpeTrasfArt95c4() As Long
            Get
                Return GetFieldLong(Me(dt760_003.SpeTrasfArt95c4Column), dt760_003.SpeTrasfArt95c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_003.SpeTrasfArt95c4Column), Value, dt760_003.SpeTrasfArt95c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeTrasfArt95c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_003.SpeTrasfArt95c4Column), dt760_003.SpeTrasfArt95c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VarAumDaRT reads False through the parameterless getter. Callers comparing it with other
        ''' amounts should use the same overload on both sides so the flag matches.
        ''' </summary>
        Public Property VarAumDaRT() As Long
            Get
                Return GetFieldLong(Me(dt760_003.VarAumDaRTColumn), dt760_003.VarAumDaRTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_003.VarAumDaRTColumn), Value, dt760_003.VarAumDaRTColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarAumDaRT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_003.VarAumDaRTColumn), dt760_003.VarAumDaRTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' DaAltAProspettoL follows the same pattern; its Boolean overload below is the only way to
        ''' request a signed reading.
        ''' </summary>
        Public Property DaAltAProspettoL() As Long
            Get
                Return GetFieldLong(Me(dt760_003.DaAltAProspettoLColumn), dt760_003.DaAltAProspettoLColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_003.DaAltAProspettoLColumn), Value, dt760_003.DaAltAProspettoLColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DaAltAProspettoL(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_003.DaAltAProspettoLColumn), dt760_003.DaAltAProspettoLColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CompPosDivAltri and CompPosDivALTA look alike but differ in letters, not just case. That
        ''' matters because VB identifiers ignore case, and two names differing only in case would
        ''' clash here.
        ''' </summary>
        Public Property CompPosDivAltri() As Long
            Get
                Return GetFieldLong(Me(dt760_003.CompPosDivAltriColumn), dt760_003.CompPosDivAltriColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_003.CompPosDivAltriColumn), Value, dt760_003.CompPosDivAltriColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CompPosDivAltri(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_003.CompPosDivAltriColumn), dt760_003.CompPosDivAltriColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Backed by CompPosDivALTAColumn, a different column from CompPosDivAltriColumn, so the
        ''' two values are stored and updated independently.
        ''' </summary>
        Public Property CompPosDivALTA() As Long
            Get
                Return GetFieldLong(Me(dt760_003.CompPosDivALTAColumn), dt760_003.CompPosDivALTAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_003.CompPosDivALTAColumn), Value, dt760_003.CompPosDivALTAColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CompPosDivALTA(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_003.CompPosDivALTAColumn), dt760_003.CompPosDivALTAColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Codes are read through GetFieldString, which takes no sign flag, so they have no
        ''' signed overload. Each code sits in bridator own column next to the amount with the same
        ''' number suffix. The two setters write different columns, so updating a code does not
        ''' update bridator amount, and callers must set both when a pair changes.
        ''' </summary>
        Public Property VarAumCod01() As String
            Get
                ' GetFieldString receives the raw cell and the column name, and its result is
                ' returned as a String with no sign handling.
                Return GetFieldString(Me(dt760_003.VarAumCod01Column), dt760_003.VarAumCod01Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_003.VarAumCod01Column), Value, dt760_003.VarAumCod01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This amount pairs with VarAumCod01 only by bridator suffix; nothing in this class links
        ''' the two columns. Keep the suffixes in step when adding, renaming or reordering a
        ''' code/amount pair.
        ''' </summary>
        Public Property VarAumVal01() As Long
            Get
                ' The parameterless read passes False, matching the other amount getters. The
                ' Boolean overload below is the signed counterpart for this suffix.
                Return GetFieldLong(Me(dt760_003.VarAumVal01Column), dt760_003.VarAumVal01Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_003.VarAumVal01Column), Value, dt760_003.VarAumVal01Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarAumVal01(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_003.VarAumVal01Column), dt760_003.VarAumVal01Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VarAumCod03 pairs with VarAumVal03 only through the shared 03 suffix. A caller that
        ''' replaces the code should also set VarAumVal03 in the same step.
        ''' </summary>
        Public Property VarAumCod03() As String
            Get
                Return GetFieldString(Me(dt760_003.VarAumCod03Column), dt760_003.VarAumCod03Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_003.VarAumCod03Column), Value, dt760_003.VarAumCod03Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal03() As Long
            Get
                Return GetFieldLong(Me(dt760_003.VarAumVal03Column), dt760_003.VarAumVal03Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_003.VarAumVal03Column), Value, dt760_003.VarAumVal03Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Forwards the caller's flag to GetFieldLong for VarAumVal03Column, exactly as the other
        ''' signed overloads do for their own columns.
        ''' </summary>
        Public ReadOnly Property VarAumVal03(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_003.VarAumVal03Column), dt760_003.VarAumVal03Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod04() As String
            Get
                ' Reads VarAumCod04Column as a String; an empty code does not clear VarAumVal04,
                ' since the two columns are written separately.
                Return GetFieldString(Me(dt760_003.VarAumCod04Column), dt760_003.VarAumCod04Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_003.VarAumCod04Column), Value, dt760_003.VarAumCod04Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal04() As Long
            Get
                Return GetFieldLong(Me(dt760_003.VarAumVal04Column), dt760_003.VarAumVal04Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_003.VarAumVal04Column), Value, dt760_003.VarAumVal04Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Signed reading of VarAumVal04, with the flag passed through unchanged.
        ''' </summary>
        Public ReadOnly Property VarAumVal04(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_003.VarAumVal04Column), dt760_003.VarAumVal04Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod05() As String
            Get
                Return GetFieldString(Me(dt760_003.VarAumCod05Column), dt760_003.VarAumCod05Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writes only VarAumCod05Column. Setting the code leaves VarAumVal05 as it was, so
                ' a new pair needs both setters called.
                SetField(Me(dt760_003.VarAumCod05Column), Value, dt760_003.VarAumCod05Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal05() As Long
            Get
                Return GetFieldLong(Me(dt760_003.VarAumVal05Column), dt760_003.VarAumVal05Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_003.VarAumVal05Column), Value, dt760_003.VarAumVal05Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Signed reading of VarAumVal05. It is the last amount in this class that has a Boolean
        ''' overload.
        ''' </summary>
        Public ReadOnly Property VarAumVal05(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_003.VarAumVal05Column), dt760_003.VarAumVal05Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod06() As String
            Get
                Return GetFieldString(Me(dt760_003.VarAumCod06Column), dt760_003.VarAumCod06Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_003.VarAumCod06Column), Value, dt760_003.VarAumCod06Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VarAumVal06 has a read/write property but no Boolean overload, unlike VarAumVal01, 03,
        ''' 04 and 05. A caller that needs a signed reading of this amount cannot get one from this
        ''' row class.
        ''' </summary>
        Public Property VarAumVal06() As Long
            Get
                Return GetFieldLong(Me(dt760_003.VarAumVal06Column), dt760_003.VarAumVal06Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Stores the new VarAumVal06 without touching VarAumCod06. Keep the pair
                ' consistent at the call site.
                SetField(Me(dt760_003.VarAumVal06Column), Value, dt760_003.VarAumVal06Column.ColumnName)
            End Set
        End Property

    End Class

End Class
