' Adds typed properties to the _760_001Row class of dsAnagrafica760, each reading and writing one
' column of the table reached through dt760_001. Each getter passes the row's cell for that
' column, with the column name, to GetFieldString or GetFieldShort from DataRowBase. Each setter
' passes the value and the column name to SetField. Several Short setters, and the Situaz setter,
' first match the value's decimal text against a pipe-separated list of allowed codes. On a
' mismatch they show a message box and leave the column untouched. The other String properties
' write whatever they receive.
Imports System
Imports System.data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica760
    Inherits DataSetBase

    Partial Public Class _760_001Row
        Inherits DataRowBase

        ''' <summary>
        ''' Pattern shared by every unchecked String property below: the getter looks up the column
        ''' object on dt760_001 and reads the cell with Me(column). It then hands that cell and the
        ''' column's name to GetFieldString. The setter forwards the value unchanged to SetField, so
        ''' no length, format or Nothing check happens at this level.
        ''' </summary>
        Public Property CodComLeg As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CodComLegColumn), _
                 Me.dt760_001.CodComLegColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.CodComLegColumn), value, _
                 Me.dt760_001.CodComLegColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The properties ending in Leg and the ones ending in Fis form two parallel groups with
        ''' identical code. A change to one group's access pattern normally needs the same change in
        ''' the other.
        ''' </summary>
        Public Property ComLeg As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.ComLegColumn), _
                 Me.dt760_001.ComLegColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.ComLegColumn), value, _
                 Me.dt760_001.ComLegColumn.ColumnName)
            End Set
        End Property

        Public Property ProLeg As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.ProLegColumn), _
                 Me.dt760_001.ProLegColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.ProLegColumn), value, _
                 Me.dt760_001.ProLegColumn.ColumnName)
            End Set
        End Property

        Public Property IndLeg As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.IndLegColumn), _
                 Me.dt760_001.IndLegColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.IndLegColumn), value, _
                 Me.dt760_001.IndLegColumn.ColumnName)
            End Set
        End Property

        Public Property CapLeg As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CapLegColumn), _
                 Me.dt760_001.CapLegColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.CapLegColumn), value, _
                 Me.dt760_001.CapLegColumn.ColumnName)
            End Set
        End Property

        Public Property CodComFis As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CodComFisColumn), _
                 Me.dt760_001.CodComFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.CodComFisColumn), value, _
                 Me.dt760_001.CodComFisColumn.ColumnName)
            End Set
        End Property

        Public Property ComFis As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.ComFisColumn), _
                 Me.dt760_001.ComFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.ComFisColumn), value, _
                 Me.dt760_001.ComFisColumn.ColumnName)
            End Set
        End Property

        Public Property ProFis As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.ProFisColumn), _
                 Me.dt760_001.ProFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.ProFisColumn), value, _
                 Me.dt760_001.ProFisColumn.ColumnName)
            End Set
        End Property

        Public Property IndFis As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.IndFisColumn), _
                 Me.dt760_001.IndFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.IndFisColumn), value, _
                 Me.dt760_001.IndFisColumn.ColumnName)
            End Set
        End Property

        Public Property CapFis As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CapFisColumn), _
                 Me.dt760_001.CapFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.CapFisColumn), value, _
                 Me.dt760_001.CapFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A plain String column despite being a code: unlike Situaz, any text is accepted here,
        ''' including values outside any list.
        ''' </summary>
        Public Property CodReg_Irap As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CodReg_IrapColumn), _
                 Me.dt760_001.CodReg_IrapColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.CodReg_IrapColumn), value, _
                 Me.dt760_001.CodReg_IrapColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Natura is the first of the validated Short properties. The getter does no check, so a
        ''' value that reached the column without going through this setter is returned as stored.
        ''' </summary>
        Public Property Natura As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.NaturaColumn), _
                 Me.dt760_001.NaturaColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Allowed codes are 0 to 22, 29, 30 to 33, 35 to 45, 50 to 59 and 61. The order in
                ' the string has no effect on matching. For example, 34, 46 and 60 are rejected,
                ' while 61 passes. A negative value turns into text such as "-1", which is never
                ' in the list.
                Dim ammessi As String = "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|29|50|51|52|53|54|55|56|57|58|59|61|30|31|32|33|35|36|37|38|39|40|41|42|43|44|45"
                ' A rejected value is not written and no exception is raised, so the caller cannot
                ' tell it failed and the row keeps bridator previous Natura.
                If Not ammessi.Split("|"c).Contains(value.ToString()) Then
                    ' MsgBox is modal, so the setter does not return until the user presses OK.
                    ' Afterwards control falls out of the If without touching the row.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Natura della tabella 760_001", value.ToString()), MsgBoxStyle.OkOnly)
                Else
                    ' Only reached when the exact decimal text of the Short is in the list, so
                    ' this is the single write path for Natura.
                    Me.SetField(Me(Me.dt760_001.NaturaColumn), value, _
                     Me.dt760_001.NaturaColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Unlike the other validated properties, Situaz is a String, so the list check compares
        ''' text rather than numbers.
        ''' </summary>
        Public Property Situaz As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.SituazColumn), _
                 Me.dt760_001.SituazColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Situaz is a String, so the match is exact text. "01", " 1" or "1 " are rejected
                ' even though they read as 1, and a Nothing value skips the check and clears the
                ' column. Accepted values are "1" to "7"; the order here
                ' has no effect.
                Dim ammessi As String = "6|1|2|3|4|5|7"
                If value IsNot Nothing AndAlso Not ammessi.Split("|"c).Contains(value.ToString()) Then
                    ' Calling ToString on a String returns the same text, so the message shows the
                    ' value exactly as passed, including any spaces or leading zeros that caused
                    ' the rejection.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Situaz della tabella 760_001", value.ToString()), MsgBoxStyle.OkOnly)
                Else
                    Me.SetField(Me(Me.dt760_001.SituazColumn), value, _
                     Me.dt760_001.SituazColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same reject-with-message rule as Natura, with only three allowed codes.
        ''' </summary>
        Public Property SituazCM As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.SituazCMColumn), _
                 Me.dt760_001.SituazCMColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Accepts 0, 1 and 2 only. For example, setting 3 shows the message and leaves the
                ' previous SituazCM in place.
                Dim ammessi As String = "0|1|2"
                If Not ammessi.Split("|"c).Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SituazCM della tabella 760_001", value.ToString()), MsgBoxStyle.OkOnly)
                Else
                    Me.SetField(Me(Me.dt760_001.SituazCMColumn), value, _
                     Me.dt760_001.SituazCMColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' No allowed-value list here: the setter writes any text, including Nothing, through
        ''' SetField.
        ''' </summary>
        Public Property FisFus As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.FisFusColumn), _
                 Me.dt760_001.FisFusColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.FisFusColumn), value, _
                 Me.dt760_001.FisFusColumn.ColumnName)
            End Set
        End Property

        Public Property EventiEcc As Short
            Get
                ' Reads through GetFieldShort like the other Short properties. The getter applies
                ' no list, so it can return a code the setter would refuse.
                Return Me.GetFieldShort(Me(Me.dt760_001.EventiEccColumn), _
                 Me.dt760_001.EventiEccColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' 99 is accepted alongside 0 to 2, but 3 to 98 are rejected. Adding a code means
                ' adding bridator exact decimal text to this list.
                Dim ammessi As String = "0|1|2|99"
                If Not ammessi.Split("|"c).Contains(value.ToString()) Then
                    ' The rejected value is formatted back as text, so a refused 50 reads as "50"
                    ' in the message.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna EventiEcc della tabella 760_001", value.ToString()), MsgBoxStyle.OkOnly)
                Else
                    Me.SetField(Me(Me.dt760_001.EventiEccColumn), value, _
                     Me.dt760_001.EventiEccColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Free String column with no check in the setter.
        ''' </summary>
        Public Property EnteAss As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.EnteAssColumn), _
                 Me.dt760_001.EnteAssColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.EnteAssColumn), value, _
                 Me.dt760_001.EnteAssColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Free String column with no check in the setter.
        ''' </summary>
        Public Property GrandiContr As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.GrandiContrColumn), _
                 Me.dt760_001.GrandiContrColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.GrandiContrColumn), value, _
                 Me.dt760_001.GrandiContrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same validation shape as SituazCM, but the list runs from 0 to 3.
        ''' </summary>
        Public Property CanoneRAI As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.CanoneRAIColumn), _
                 Me.dt760_001.CanoneRAIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Accepts 0 to 3. For example, 4 is rejected and the column keeps its value.
                Dim ammessi As String = "0|1|2|3"
                If Not ammessi.Split("|"c).Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CanoneRAI della tabella 760_001", value.ToString()), MsgBoxStyle.OkOnly)
                Else
                    Me.SetField(Me(Me.dt760_001.CanoneRAIColumn), value, _
                     Me.dt760_001.CanoneRAIColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Shares the 0 to 3 list with CanoneRAI. The two lists are separate literals, so changing
        ''' one does not change the other.
        ''' </summary>
        Public Property Onlus As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.OnlusColumn), _
                 Me.dt760_001.OnlusColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Accepts 0 to 3. Any other Short, including negative ones, shows the message and
                ' is not written.
                Dim ammessi As String = "0|1|2|3"
                If Not ammessi.Split("|"c).Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Onlus della tabella 760_001", value.ToString()), MsgBoxStyle.OkOnly)
                Else
                    Me.SetField(Me(Me.dt760_001.OnlusColumn), value, _
                     Me.dt760_001.OnlusColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Last validated property in the class, with the widest contiguous range after Natura.
        ''' </summary>
        Public Property CodSetAtt As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.CodSetAttColumn), _
                 Me.dt760_001.CodSetAttColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Accepts 0 to 11 inclusive. For example, 11 passes and 12 shows the message,
                ' leaving the column unchanged.
                Dim ammessi As String = "0|1|2|3|4|5|6|7|8|9|10|11"
                If Not ammessi.Split("|"c).Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CodSetAtt della tabella 760_001", value.ToString()), MsgBoxStyle.OkOnly)
                Else
                    Me.SetField(Me(Me.dt760_001.CodSetAttColumn), value, _
                     Me.dt760_001.CodSetAttColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Free String column. This and the following properties ending in R all use the unchecked
        ''' pattern.
        ''' </summary>
        Public Property CodAnaR As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CodAnaRColumn), _
                 Me.dt760_001.CodAnaRColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.CodAnaRColumn), value, _
                 Me.dt760_001.CodAnaRColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Held as a String rather than a date type, so this setter applies no date format or range
        ''' check. Any text reaches SetField unchanged.
        ''' </summary>
        Public Property DatVarCarR As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.DatVarCarRColumn), _
                 Me.dt760_001.DatVarCarRColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.DatVarCarRColumn), value, _
                 Me.dt760_001.DatVarCarRColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Held as a String like DatVarCarR, with no time format check in the setter.
        ''' </summary>
        Public Property OraVarCarR As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.OraVarCarRColumn), _
                 Me.dt760_001.OraVarCarRColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.OraVarCarRColumn), value, _
                 Me.dt760_001.OraVarCarRColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String column with no format check: parsing, if any, is left to whatever reads the
        ''' value.
        ''' </summary>
        Public Property DatVarAnaR As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.DatVarAnaRColumn), _
                 Me.dt760_001.DatVarAnaRColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.DatVarAnaRColumn), value, _
                 Me.dt760_001.DatVarAnaRColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same unchecked String pattern as OraVarCarR.
        ''' </summary>
        Public Property OraVarAnaR As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.OraVarAnaRColumn), _
                 Me.dt760_001.OraVarAnaRColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.OraVarAnaRColumn), value, _
                 Me.dt760_001.OraVarAnaRColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last property of the row class. It is a String with no check and follows the same getter
        ''' and setter pattern as the others.
        ''' </summary>
        Public Property DatCarOldR As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.DatCarOldRColumn), _
                 Me.dt760_001.DatCarOldRColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.DatCarOldRColumn), value, _
                 Me.dt760_001.DatCarOldRColumn.ColumnName)
            End Set
        End Property

    End Class 'EndOf _760_001Row

End Class 'EndOf dsAnagrafica760
