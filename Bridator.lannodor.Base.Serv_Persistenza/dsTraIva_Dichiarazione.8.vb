Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IVA_001Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "Field Properties Section Start"
        ''' <summary>
        ''' String columns have no length or format check in this class. Values go to SetField
        ''' unchanged, and reads go through GetFieldString together with the column name.
        ''' </summary>
        Public Property ProResInc() As String
            Get
                ' Nothing here handles a DBNull or missing cell. The result for such a cell is
                ' whatever GetFieldString returns.
                Return Me.GetFieldString(Me(Me.dtIVA_001.ProResIncColumn), Me.dtIVA_001.ProResIncColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField receives the current cell content as its first argument, evaluated
                ' before the call, then the new value and the column name. Value is passed on
                ' unchanged, including Nothing.
                Me.SetField(Me(Me.dtIVA_001.ProResIncColumn), Value, Me.dtIVA_001.ProResIncColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' IndResInc has a counterpart in the second group, IndResInc2, further down with identical
        ''' code.
        ''' </summary>
        Public Property IndResInc() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.IndResIncColumn), Me.dtIVA_001.IndResIncColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.IndResIncColumn), Value, Me.dtIVA_001.IndResIncColumn.ColumnName)
            End Set
        End Property


        Public Property CapResInc() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.CapResIncColumn), Me.dtIVA_001.CapResIncColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.CapResIncColumn), Value, Me.dtIVA_001.CapResIncColumn.ColumnName)
            End Set
        End Property


        Public Property TelefonoInc() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.TelefonoIncColumn), Me.dtIVA_001.TelefonoIncColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.TelefonoIncColumn), Value, Me.dtIVA_001.TelefonoIncColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' CodAnaInc2 starts a second block that repeats the Inc columns one for one with the
        ''' suffix 2. The SessoInc2 and TipoSoggInc2 checks are separate copies of the first block's
        ''' checks, so changing the allowed codes means editing both blocks.
        ''' </summary>
        Public Property CodAnaInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.CodAnaInc2Column), Me.dtIVA_001.CodAnaInc2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.CodAnaInc2Column), Value, Me.dtIVA_001.CodAnaInc2Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Change dates and times are held as strings. Nothing is parsed here, so any text is
        ''' passed on as given and ordering or validity is not checked.
        ''' </summary>
        Public Property DatVarCarInc2() As String
            Get
                ' Writing this date does not touch OraVarCarInc2, and neither value is compared
                ' with the first block's DatVarCarInc.
                Return Me.GetFieldString(Me(Me.dtIVA_001.DatVarCarInc2Column), Me.dtIVA_001.DatVarCarInc2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.DatVarCarInc2Column), Value, Me.dtIVA_001.DatVarCarInc2Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The time is kept as text with no check that it pairs with a date already stored in
        ''' DatVarCarInc2.
        ''' </summary>
        Public Property OraVarCarInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.OraVarCarInc2Column), Me.dtIVA_001.OraVarCarInc2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.OraVarCarInc2Column), Value, Me.dtIVA_001.OraVarCarInc2Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' DatVarAnaInc2 and OraVarAnaInc2 form a second date-time pair, kept apart from the
        ''' DatVarCarInc2 pair. No code here ties the two pairs together.
        ''' </summary>
        Public Property DatVarAnaInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.DatVarAnaInc2Column), Me.dtIVA_001.DatVarAnaInc2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.DatVarAnaInc2Column), Value, Me.dtIVA_001.DatVarAnaInc2Column.ColumnName)
            End Set
        End Property


        Public Property OraVarAnaInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.OraVarAnaInc2Column), Me.dtIVA_001.OraVarAnaInc2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.OraVarAnaInc2Column), Value, Me.dtIVA_001.OraVarAnaInc2Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The tax code has no checksum or length check in this setter.
        ''' </summary>
        Public Property CodFisInc2() As String
            Get
                ' The value goes to SetField exactly as supplied. An empty string or Nothing is
                ' written just like any other text.
                Return Me.GetFieldString(Me(Me.dtIVA_001.CodFisInc2Column), Me.dtIVA_001.CodFisInc2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.CodFisInc2Column), Value, Me.dtIVA_001.CodFisInc2Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' CognomeInc2 and NomeInc2 are separate cells. This code does not join or check them.
        ''' </summary>
        Public Property CognomeInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.CognomeInc2Column), Me.dtIVA_001.CognomeInc2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.CognomeInc2Column), Value, Me.dtIVA_001.CognomeInc2Column.ColumnName)
            End Set
        End Property


        Public Property NomeInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.NomeInc2Column), Me.dtIVA_001.NomeInc2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.NomeInc2Column), Value, Me.dtIVA_001.NomeInc2Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Same rule as SessoInc, but written the other way round: the refusal branch comes first
        ''' and the write sits in Else. Both setters accept exactly the same values.
        ''' </summary>
        Public Property SessoInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.SessoInc2Column), Me.dtIVA_001.SessoInc2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The value must equal one of the codes in " |M|F" split on "|", so only
                ' "M", "F" and a single space are accepted. A Nothing value skips the check and
                ' clears the column.
                If Value IsNot Nothing AndAlso Not (" |M|F".Split("|"c).Contains(Value.ToString)) Then
                    ' A refused value only shows a modal message box. No exception is raised
                    ' and the column keeps bridator previous value, so the caller cannot tell from
                    ' the setter whether the write happened.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SessoInc2 della tabella IVA_001", Value.ToString))
                Else
                    ' Reached for Nothing because AndAlso stops once Value IsNot Nothing is false,
                    ' so Value.ToString is never called on a null reference. Codes match exactly
                    ' and case-sensitively: "F" and "M" are written, while "f" or "M " is refused.
                    Me.SetField(Me(Me.dtIVA_001.SessoInc2Column), Value, Me.dtIVA_001.SessoInc2Column.ColumnName)
                End If
            End Set
        End Property


        ''' <summary>
        ''' Birth date is also a string column, with no date parsing in the setter.
        ''' </summary>
        Public Property DatNasInc2() As String
            Get
                ' Like DatNasInc, this property accepts any text, including a value that is not a
                ' date.
                Return Me.GetFieldString(Me(Me.dtIVA_001.DatNasInc2Column), Me.dtIVA_001.DatNasInc2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.DatNasInc2Column), Value, Me.dtIVA_001.DatNasInc2Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' CodComNasInc2 and ComNasInc2 are written independently, so setting one leaves the other
        ''' unchanged.
        ''' </summary>
        Public Property CodComNasInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.CodComNasInc2Column), Me.dtIVA_001.CodComNasInc2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.CodComNasInc2Column), Value, Me.dtIVA_001.CodComNasInc2Column.ColumnName)
            End Set
        End Property


        Public Property ComNasInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.ComNasInc2Column), Me.dtIVA_001.ComNasInc2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.ComNasInc2Column), Value, Me.dtIVA_001.ComNasInc2Column.ColumnName)
            End Set
        End Property


        Public Property ProNasInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.ProNasInc2Column), Me.dtIVA_001.ProNasInc2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.ProNasInc2Column), Value, Me.dtIVA_001.ProNasInc2Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Holds the same five codes as TipoSoggInc. The two setters share no constant, so the list
        ''' "0|1|2|3|4" must be kept equal by hand.
        ''' </summary>
        Public Property TipoSoggInc2() As Short
            Get
                ' This is the only numeric column in the block, so it is read through
                ' GetFieldShort rather than GetFieldString.
                Return Me.GetFieldShort(Me(Me.dtIVA_001.TipoSoggInc2Column), Me.dtIVA_001.TipoSoggInc2Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The Short is turned into text and looked up in "0|1|2|3|4". A Short never
                ' prints as text containing "|", so only the codes 0 to 4 pass. For example, 3
                ' is stored, while 5, 10 and -1 are refused.
                If Not ("0|1|2|3|4".Contains(Value.ToString)) Then
                    ' As with SessoInc2, the setter returns normally after the message and the
                    ' old code stays in the column.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSoggInc2 della tabella IVA_001", Value.ToString))
                Else
                    ' Reached only for 0 to 4. For 4, the text "4" is found in the list, and the
                    ' Short 4, not the text, is passed to SetField.
                    Me.SetField(Me(Me.dtIVA_001.TipoSoggInc2Column), Value, Me.dtIVA_001.TipoSoggInc2Column.ColumnName)
                End If
            End Set
        End Property


        ''' <summary>
        ''' The second block's residence columns repeat the first block's unchecked pattern, and
        ''' CodComResInc2 and ComResInc2 are written independently.
        ''' </summary>
        Public Property CodComResInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.CodComResInc2Column), Me.dtIVA_001.CodComResInc2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.CodComResInc2Column), Value, Me.dtIVA_001.CodComResInc2Column.ColumnName)
            End Set
        End Property


        Public Property ComResInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.ComResInc2Column), Me.dtIVA_001.ComResInc2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.ComResInc2Column), Value, Me.dtIVA_001.ComResInc2Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value from ProResInc is copied or compared here, so each block's residence fields
        ''' stand alone.
        ''' </summary>
        Public Property ProResInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.ProResInc2Column), Me.dtIVA_001.ProResInc2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.ProResInc2Column), Value, Me.dtIVA_001.ProResInc2Column.ColumnName)
            End Set
        End Property


        Public Property IndResInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.IndResInc2Column), Me.dtIVA_001.IndResInc2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.IndResInc2Column), Value, Me.dtIVA_001.IndResInc2Column.ColumnName)
            End Set
        End Property


        Public Property CapResInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.CapResInc2Column), Me.dtIVA_001.CapResInc2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.CapResInc2Column), Value, Me.dtIVA_001.CapResInc2Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' TelefonoInc2 takes any text, with no digit or length check in this setter.
        ''' </summary>
        Public Property TelefonoInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.TelefonoInc2Column), Me.dtIVA_001.TelefonoInc2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.TelefonoInc2Column), Value, Me.dtIVA_001.TelefonoInc2Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' CodAnaInc3 starts a third block with the suffix 3, in the same unchecked string pattern
        ''' as the first two.
        ''' </summary>
        Public Property CodAnaInc3() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.CodAnaInc3Column), Me.dtIVA_001.CodAnaInc3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.CodAnaInc3Column), Value, Me.dtIVA_001.CodAnaInc3Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' As in the first two blocks, the change date is stored as text with no link to a time
        ''' column in this setter.
        ''' </summary>
        Public Property DatVarCarInc3() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.DatVarCarInc3Column), Me.dtIVA_001.DatVarCarInc3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The cell's current value is read before SetField runs, so SetField, not this
                ' setter, sees the old and new DatVarCarInc3 together.
                Me.SetField(Me(Me.dtIVA_001.DatVarCarInc3Column), Value, Me.dtIVA_001.DatVarCarInc3Column.ColumnName)
            End Set
        End Property

#End Region

    End Class
End Class
