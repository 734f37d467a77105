Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_001
    Inherits DataSetBase

    Partial Public Class _760_001Row
        Inherits DataRowBase

        ''' <summary>
        ''' Text fields like this one go straight to SetField with no check. Only the Short coded
        ''' fields and Situaz are tested against an allowed list.
        ''' </summary>
        Public Property ProLeg() As String
            Get
                ' The getter takes the cell's current object through the DataRow indexer and hands
                ' it, along with the column name, to GetFieldString, whose result is returned as
                ' is. This getter does no null or DBNull test of its own, so what an empty cell
                ' yields depends on GetFieldString.
                Return GetFieldString(Me(dt760_001.ProLegColumn), dt760_001.ProLegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField receives three arguments: the cell's current object, the new Value and
                ' the column name. The setter assigns nothing itself, so writing the row, and any
                ' conversion of Nothing, is left to SetField.
                SetField(Me(dt760_001.ProLegColumn), Value, dt760_001.ProLegColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' IndLeg repeats the ProLeg accessor pattern, and so do the other text properties in this
        ''' class. Only the column object differs between them, so a copied block must have every
        ''' column reference changed in both accessors, or it will read or write the wrong cell.
        ''' </summary>
        Public Property IndLeg() As String
            Get
                ' The column's ColumnName is passed along with the cell, so GetFieldString can
                ' identify the field without a second lookup here.
                Return GetFieldString(Me(dt760_001.IndLegColumn), dt760_001.IndLegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.IndLegColumn), Value, dt760_001.IndLegColumn.ColumnName)
            End Set
        End Property

        Public Property CapLeg() As String
            Get
                ' CapLeg reads the same way as IndLeg. The column object is fetched from dt760_001
                ' on each call rather than cached in the row.
                Return GetFieldString(Me(dt760_001.CapLegColumn), dt760_001.CapLegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.CapLegColumn), Value, dt760_001.CapLegColumn.ColumnName)
            End Set
        End Property

        Public Property CodComFis() As String
            Get
                ' CodComFis and ComFis are separate columns, and no code here derives one from the
                ' other. Setting one leaves the other as it was.
                Return GetFieldString(Me(dt760_001.CodComFisColumn), dt760_001.CodComFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.CodComFisColumn), Value, dt760_001.CodComFisColumn.ColumnName)
            End Set
        End Property

        Public Property ComFis() As String
            Get
                Return GetFieldString(Me(dt760_001.ComFisColumn), dt760_001.ComFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.ComFisColumn), Value, dt760_001.ComFisColumn.ColumnName)
            End Set
        End Property

        Public Property ProFis() As String
            Get
                ' ProFis follows the same getter pattern. Its string comes entirely from
                ' GetFieldString.
                Return GetFieldString(Me(dt760_001.ProFisColumn), dt760_001.ProFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.ProFisColumn), Value, dt760_001.ProFisColumn.ColumnName)
            End Set
        End Property

        Public Property IndFis() As String
            Get
                Return GetFieldString(Me(dt760_001.IndFisColumn), dt760_001.IndFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.IndFisColumn), Value, dt760_001.IndFisColumn.ColumnName)
            End Set
        End Property

        Public Property CapFis() As String
            Get
                Return GetFieldString(Me(dt760_001.CapFisColumn), dt760_001.CapFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' CapFis is written through SetField as given, so any padding or length limit is
                ' up to SetField or the table column.
                SetField(Me(dt760_001.CapFisColumn), Value, dt760_001.CapFisColumn.ColumnName)
            End Set
        End Property

        Public Property CodReg_Irap() As String
            Get
                Return GetFieldString(Me(dt760_001.CodReg_IrapColumn), dt760_001.CodReg_IrapColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' CodReg_Irap closes the run of plain text fields before the first coded Short
                ' field.
                SetField(Me(dt760_001.CodReg_IrapColumn), Value, dt760_001.CodReg_IrapColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Natura accepts only codes that appear in the pipe-separated list. The list is not in
        ''' numeric order (61 comes before 30). That does not matter, because the test searches the
        ''' whole string as text.
        ''' </summary>
        Public Property Natura() As Short
            Get
                ' Natura is exposed as Short because GetFieldShort converts the cell. The getter
                ' applies no list check, so a value that reached the column by another route is
                ' returned unchanged.
                Return GetFieldShort(Me(dt760_001.NaturaColumn), dt760_001.NaturaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The code is turned into text and searched for in the literal. Adding or removing
                ' an allowed code means editing this string.
                If Not ("0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|29|50|51|52|53|54|55|56|57|58|59|61|30|31|32|33|35|36|37|38|39|40|41|42|43|44|45".Contains(Value.ToString)) Then
                    ' A rejected value only raises a modal message box. The setter then returns
                    ' normally, the column keeps bridator previous value, and the caller gets no
                    ' exception or result flag.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Natura della tabella 760_001", Value.ToString))
                Else
                    ' SetField is reached only when the substring test finds the text. For
                    ' example, 29 gives "29", which occurs between "22|" and "|50", so it is
                    ' stored. By contrast, 23 gives "23", which appears nowhere in the literal, so
                    ' the message is shown instead.
                    SetField(Me(dt760_001.NaturaColumn), Value, dt760_001.NaturaColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property Situaz() As String
            Get
                Return GetFieldString(Me(dt760_001.SituazColumn), dt760_001.SituazColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Situaz is a String, so Value.ToString is the value itself. A Nothing value
                ' skips the check and clears the column. An empty string is refused, because
                ' it is not a whole entry of the list.
                If Value IsNot Nothing AndAlso Not ("6|1|2|3|4|5|7".Split("|"c).Contains(Value.ToString)) Then
                    ' Value cannot be Nothing at this point, so formatting the message with
                    ' Value.ToString does not fail. For example, "8" equals none of the seven
                    ' split entries and ends up here, while "6" is accepted even though it comes
                    ' first in the list.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Situaz della tabella 760_001", Value.ToString))
                Else
                    ' Because the split array is searched entry by entry, the order of the codes
                    ' in the literal has no effect on which values pass.
                    SetField(Me(dt760_001.SituazColumn), Value, dt760_001.SituazColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' SituazCM follows the same pattern as Natura with codes 0, 1 and 2. Any other value is
        ''' reported and not stored.
        ''' </summary>
        Public Property SituazCM() As Short
            Get
                ' SituazCM reads through GetFieldShort, just as Natura does. The getter returns
                ' whatever Short the helper yields and does not check it against "0|1|2".
                Return GetFieldShort(Me(dt760_001.SituazCMColumn), dt760_001.SituazCMColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Traced examples of the test: 2 gives "2", which is found, so it is stored. 3
                ' gives "3", which is absent, so it is rejected. -1 gives "-1", which is also
                ' absent, so it is rejected.
                If Not ("0|1|2".Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SituazCM della tabella 760_001", Value.ToString))
                Else
                    SetField(Me(dt760_001.SituazCMColumn), Value, dt760_001.SituazCMColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' FisFus is a String column set directly, unlike the coded fields around it.
        ''' </summary>
        Public Property FisFus() As String
            Get
                Return GetFieldString(Me(dt760_001.FisFusColumn), dt760_001.FisFusColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.FisFusColumn), Value, dt760_001.FisFusColumn.ColumnName)
            End Set
        End Property

        Public Property EventiEcc() As Short
            Get
                Return GetFieldShort(Me(dt760_001.EventiEccColumn), dt760_001.EventiEccColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' 99 is allowed alongside 0 to 2, so the codes do not form a contiguous range. A
                ' simple range check would not be equivalent to this list.
                If Not ("0|1|2|99".Split("|"c).Contains(Value.ToString)) Then
                    ' The split here compares whole entries, so 9 gives "9", which equals none of
                    ' "0", "1", "2" or "99", and it reaches this message even though "99" contains
                    ' a 9.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna EventiEcc della tabella 760_001", Value.ToString))
                Else
                    ' 99 matches the fourth split entry exactly and is stored, as are 0, 1 and 2.
                    SetField(Me(dt760_001.EventiEccColumn), Value, dt760_001.EventiEccColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property EnteAss() As String
            Get
                ' EnteAss and GrandiContr are text columns written through SetField with no
                ' allowed-value list.
                Return GetFieldString(Me(dt760_001.EnteAssColumn), dt760_001.EnteAssColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.EnteAssColumn), Value, dt760_001.EnteAssColumn.ColumnName)
            End Set
        End Property

        Public Property GrandiContr() As String
            Get
                Return GetFieldString(Me(dt760_001.GrandiContrColumn), dt760_001.GrandiContrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.GrandiContrColumn), Value, dt760_001.GrandiContrColumn.ColumnName)
            End Set
        End Property

        Public Property CanoneRAI() As Short
            Get
                ' CanoneRAI is read as a Short. Its allowed codes are checked only on assignment.
                Return GetFieldShort(Me(dt760_001.CanoneRAIColumn), dt760_001.CanoneRAIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' CanoneRAI and Onlus both allow 0 to 3, but each has bridator own literal. Changing
                ' one list does not change the other.
                If Not ("0|1|2|3".Contains(Value.ToString)) Then
                    ' For example, 4 gives "4", which does not occur in "0|1|2|3", so this message
                    ' appears and the column keeps its earlier content.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CanoneRAI della tabella 760_001", Value.ToString))
                Else
                    SetField(Me(dt760_001.CanoneRAIColumn), Value, dt760_001.CanoneRAIColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property Onlus() As Short
            Get
                Return GetFieldShort(Me(dt760_001.OnlusColumn), dt760_001.OnlusColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Onlus uses the same substring test as CanoneRAI, so 0 through 3 are stored and,
                ' for example, 5 is refused.
                If Not ("0|1|2|3".Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Onlus della tabella 760_001", Value.ToString))
                Else
                    SetField(Me(dt760_001.OnlusColumn), Value, dt760_001.OnlusColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property CodSetAtt() As Short
            Get
                Return GetFieldShort(Me(dt760_001.CodSetAttColumn), dt760_001.CodSetAttColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' CodSetAtt allows codes 0 to 11. Each rejected assignment shows bridator own message
                ' box, so loading many bad rows raises one box per row.
                If Not ("0|1|2|3|4|5|6|7|8|9|10|11".Contains(Value.ToString)) Then
                    ' For example, 12 gives "12", which does not occur in the literal, so it is
                    ' refused. 10 and 11 occur as written and are stored.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CodSetAtt della tabella 760_001", Value.ToString))
                Else
                    SetField(Me(dt760_001.CodSetAttColumn), Value, dt760_001.CodSetAttColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property CodAnaR() As String
            Get
                ' CodAnaR is a plain string column, read and written through the same helper pair
                ' as the other text fields.
                Return GetFieldString(Me(dt760_001.CodAnaRColumn), dt760_001.CodAnaRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.CodAnaRColumn), Value, dt760_001.CodAnaRColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This setter stores date and time fields as plain strings and does no format check on the
        ''' text.
        ''' </summary>
        Public Property DatVarCarR() As String
            Get
                ' The value comes back as a String. Any parsing into a date is left to the caller.
                Return GetFieldString(Me(dt760_001.DatVarCarRColumn), dt760_001.DatVarCarRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.DatVarCarRColumn), Value, dt760_001.DatVarCarRColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarCarR() As String
            Get
                Return GetFieldString(Me(dt760_001.OraVarCarRColumn), dt760_001.OraVarCarRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Each date and time pair is held in two columns, and each setter writes only its
                ' own column. Nothing here keeps a date in step with its time.
                SetField(Me(dt760_001.OraVarCarRColumn), Value, dt760_001.OraVarCarRColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarAnaR() As String
            Get
                Return GetFieldString(Me(dt760_001.DatVarAnaRColumn), dt760_001.DatVarAnaRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' DatVarAnaR belongs to a second date and time pair, separate from the DatVarCarR
                ' pair, and the two pairs are set independently.
                SetField(Me(dt760_001.DatVarAnaRColumn), Value, dt760_001.DatVarAnaRColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarAnaR() As String
            Get
                Return GetFieldString(Me(dt760_001.OraVarAnaRColumn), dt760_001.OraVarAnaRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' OraVarAnaR is written as given, with no check of time format.
                SetField(Me(dt760_001.OraVarAnaRColumn), Value, dt760_001.OraVarAnaRColumn.ColumnName)
            End Set
        End Property

        Public Property DatCarOldR() As String
            Get
                Return GetFieldString(Me(dt760_001.DatCarOldRColumn), dt760_001.DatCarOldRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' DatCarOldR is another date held as text. It goes to SetField without any
                ' comparison to DatVarCarR.
                SetField(Me(dt760_001.DatCarOldRColumn), Value, dt760_001.DatCarOldRColumn.ColumnName)
            End Set
        End Property

        Public Property CodFisR() As String
            Get
                Return GetFieldString(Me(dt760_001.CodFisRColumn), dt760_001.CodFisRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' CodFisR is stored as given. The setter does no length or character check on the
                ' code.
                SetField(Me(dt760_001.CodFisRColumn), Value, dt760_001.CodFisRColumn.ColumnName)
            End Set
        End Property

        Public Property CodAnaSocR() As String
            Get
                Return GetFieldString(Me(dt760_001.CodAnaSocRColumn), dt760_001.CodAnaSocRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' CodAnaSocR uses the same getter and setter pairing as CodAnaR, each on its own
                ' column.
                SetField(Me(dt760_001.CodAnaSocRColumn), Value, dt760_001.CodAnaSocRColumn.ColumnName)
            End Set
        End Property

        Public Property CodFisSocDic_IRAP() As String
            Get
                Return GetFieldString(Me(dt760_001.CodFisSocDic_IRAPColumn), dt760_001.CodFisSocDic_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' CodFisSocDic_IRAP is the last column accessor in this part of the row class, and
                ' it applies no allowed-value list.
                SetField(Me(dt760_001.CodFisSocDic_IRAPColumn), Value, dt760_001.CodFisSocDic_IRAPColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
