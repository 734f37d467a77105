' Typed accessors on the _760_001Row row class of ds760_001 read and write the Inc3 and Inc4
' columns of the dt760_001 table. Each getter takes the raw cell through the row's column indexer
' and passes it, with the column name, to a DataRowBase helper (GetFieldString or GetFieldShort)
' that returns it as the property type. Each setter hands the cell, the new value and the column
' name to SetField. Every column except TipoSoggInc3 is a plain string passed through unchanged,
' including the date and time columns. Three setters, SessoInc3, SessoInc4 and TipoSoggInc3, first
' check the value against a fixed list of combo codes, and on a refusal they show an Italian
' message box instead of writing.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_001
    Inherits DataSetBase

    Partial Public Class _760_001Row
        Inherits DataRowBase


        Public Property CodAnaInc3() As String
            Get
                ' The row indexer, given the typed column object, fetches the stored cell, and the
                ' column name goes along as a second argument; every other getter in this class
                ' uses the same two-argument form, so a change to GetFieldString's signature
                ' touches all of them.
                Return MyBase.GetFieldString(Me(Me.dt760_001.CodAnaInc3Column), Me.dt760_001.CodAnaInc3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Writing goes through SetField rather than assigning Me(column) directly, so
                ' whatever the base row does on a write applies alike to every column here; the
                ' arguments are the cell, the new value and the column name, in that order.
                MyBase.SetField(Me(Me.dt760_001.CodAnaInc3Column), value, Me.dt760_001.CodAnaInc3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Dates and times such as DatVarCarInc3 and OraVarCarInc3 are typed String, so this layer
        ''' does no parsing or format check; whatever text the caller gives reaches SetField as is.
        ''' </summary>
        Public Property DatVarCarInc3() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.DatVarCarInc3Column), Me.dt760_001.DatVarCarInc3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_001.DatVarCarInc3Column), value, Me.dt760_001.DatVarCarInc3Column.ColumnName)
            End Set
        End Property

        Public Property OraVarCarInc3() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.OraVarCarInc3Column), Me.dt760_001.OraVarCarInc3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_001.OraVarCarInc3Column), value, Me.dt760_001.OraVarCarInc3Column.ColumnName)
            End Set
        End Property

        Public Property DatVarAnaInc3() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.DatVarAnaInc3Column), Me.dt760_001.DatVarAnaInc3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_001.DatVarAnaInc3Column), value, Me.dt760_001.DatVarAnaInc3Column.ColumnName)
            End Set
        End Property

        Public Property OraVarAnaInc3() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.OraVarAnaInc3Column), Me.dt760_001.OraVarAnaInc3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_001.OraVarAnaInc3Column), value, Me.dt760_001.OraVarAnaInc3Column.ColumnName)
            End Set
        End Property

        Public Property CodFisInc3() As String
            Get
                ' No length or character check is made here; any string, Nothing included, is
                ' passed straight to SetField.
                Return MyBase.GetFieldString(Me(Me.dt760_001.CodFisInc3Column), Me.dt760_001.CodFisInc3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_001.CodFisInc3Column), value, Me.dt760_001.CodFisInc3Column.ColumnName)
            End Set
        End Property

        Public Property CognomeInc3() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.CognomeInc3Column), Me.dt760_001.CognomeInc3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_001.CognomeInc3Column), value, Me.dt760_001.CognomeInc3Column.ColumnName)
            End Set
        End Property

        Public Property NomeInc3() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.NomeInc3Column), Me.dt760_001.NomeInc3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_001.NomeInc3Column), value, Me.dt760_001.NomeInc3Column.ColumnName)
            End Set
        End Property

        Public Property SessoInc3() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.SessoInc3Column), Me.dt760_001.SessoInc3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The value must equal one of the items in " |M|F", which are a blank, M and F.
                ' Nothing skips the check and clears the column without showing the message.
                If value IsNot Nothing AndAlso Not " |M|F".Split("|"c).Contains(value.ToString()) Then
                    ' A refused value only raises a modal message box. The setter then returns
                    ' without writing, so the column keeps bridator previous content and the caller
                    ' gets no exception or return flag.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SessoInc3 della tabella 760_001", value.ToString()))
                Else
                    ' This branch is reached both for a listed code and for Nothing. Matching is
                    ' exact and case-sensitive, because Contains compares whole array items: "M"
                    ' is written, while "m" or "MF" raises the message and leaves the cell
                    ' unchanged.
                    MyBase.SetField(Me(Me.dt760_001.SessoInc3Column), value, Me.dt760_001.SessoInc3Column.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The birth date is free text as well; unlike SessoInc3, no list or format test guards it.
        ''' </summary>
        Public Property DatNasInc3() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.DatNasInc3Column), Me.dt760_001.DatNasInc3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_001.DatNasInc3Column), value, Me.dt760_001.DatNasInc3Column.ColumnName)
            End Set
        End Property

        Public Property CodComNasInc3() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.CodComNasInc3Column), Me.dt760_001.CodComNasInc3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_001.CodComNasInc3Column), value, Me.dt760_001.CodComNasInc3Column.ColumnName)
            End Set
        End Property

        Public Property ComNasInc3() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.ComNasInc3Column), Me.dt760_001.ComNasInc3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_001.ComNasInc3Column), value, Me.dt760_001.ComNasInc3Column.ColumnName)
            End Set
        End Property

        Public Property ProNasInc3() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.ProNasInc3Column), Me.dt760_001.ProNasInc3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_001.ProNasInc3Column), value, Me.dt760_001.ProNasInc3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TipoSoggInc3 is the only numeric property here: GetFieldShort reads the cell as a Short
        ''' and the setter takes a Short, so callers cannot hand it text.
        ''' </summary>
        Public Property TipoSoggInc3() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_001.TipoSoggInc3Column), Me.dt760_001.TipoSoggInc3Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Unlike the Sesso setters, this is a substring search on the whole string rather
                ' than a split, yet it still accepts just 0 to 4. A Short's text is digits with an
                ' optional minus sign, and no two-digit run or minus sign occurs in "0|1|2|3|4".
                ' For example, 3 gives "3", which is found, so it is written; 7 or 12 is not found
                ' and triggers the message.
                If Not "0|1|2|3|4".Contains(value.ToString()) Then
                    ' MsgBox is modal, so a refused value stops the calling thread until the user
                    ' closes the box, which also happens when rows are filled in a loop. The
                    ' column keeps its old value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSoggInc3 della tabella 760_001", value.ToString()))
                Else
                    ' Because Short is a value type, assigning Nothing from VB arrives here as 0,
                    ' which passes the test and is written as 0; this setter therefore cannot
                    ' clear the column.
                    MyBase.SetField(Me(Me.dt760_001.TipoSoggInc3Column), value, Me.dt760_001.TipoSoggInc3Column.ColumnName)
                End If
            End Set
        End Property

        Public Property CodComResInc3() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.CodComResInc3Column), Me.dt760_001.CodComResInc3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_001.CodComResInc3Column), value, Me.dt760_001.CodComResInc3Column.ColumnName)
            End Set
        End Property

        Public Property ComResInc3() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.ComResInc3Column), Me.dt760_001.ComResInc3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_001.ComResInc3Column), value, Me.dt760_001.ComResInc3Column.ColumnName)
            End Set
        End Property

        Public Property ProResInc3() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.ProResInc3Column), Me.dt760_001.ProResInc3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_001.ProResInc3Column), value, Me.dt760_001.ProResInc3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The address is stored as given, with no trimming or length limit applied in this layer.
        ''' </summary>
        Public Property IndResInc3() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.IndResInc3Column), Me.dt760_001.IndResInc3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_001.IndResInc3Column), value, Me.dt760_001.IndResInc3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Kept as a String, so leading zeros in the value survive where a numeric type would drop
        ''' them.
        ''' </summary>
        Public Property CapResInc3() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.CapResInc3Column), Me.dt760_001.CapResInc3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_001.CapResInc3Column), value, Me.dt760_001.CapResInc3Column.ColumnName)
            End Set
        End Property

        Public Property TelefonoInc3() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.TelefonoInc3Column), Me.dt760_001.TelefonoInc3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_001.TelefonoInc3Column), value, Me.dt760_001.TelefonoInc3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' From here the Inc4 properties repeat the Inc3 accessors against the Inc4 columns, with
        ''' the same helpers and the same shape. A change to how one set reads or writes needs the
        ''' matching change in the other to keep them alike.
        ''' </summary>
        Public Property CodAnaInc4() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.CodAnaInc4Column), Me.dt760_001.CodAnaInc4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_001.CodAnaInc4Column), value, Me.dt760_001.CodAnaInc4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with the Inc3 columns, this date and the following time are plain strings with no
        ''' parsing on either get or set.
        ''' </summary>
        Public Property DatVarCarInc4() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.DatVarCarInc4Column), Me.dt760_001.DatVarCarInc4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_001.DatVarCarInc4Column), value, Me.dt760_001.DatVarCarInc4Column.ColumnName)
            End Set
        End Property

        Public Property OraVarCarInc4() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.OraVarCarInc4Column), Me.dt760_001.OraVarCarInc4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_001.OraVarCarInc4Column), value, Me.dt760_001.OraVarCarInc4Column.ColumnName)
            End Set
        End Property

        Public Property DatVarAnaInc4() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.DatVarAnaInc4Column), Me.dt760_001.DatVarAnaInc4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_001.DatVarAnaInc4Column), value, Me.dt760_001.DatVarAnaInc4Column.ColumnName)
            End Set
        End Property

        Public Property OraVarAnaInc4() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.OraVarAnaInc4Column), Me.dt760_001.OraVarAnaInc4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_001.OraVarAnaInc4Column), value, Me.dt760_001.OraVarAnaInc4Column.ColumnName)
            End Set
        End Property

        Public Property CodFisInc4() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.CodFisInc4Column), Me.dt760_001.CodFisInc4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_001.CodFisInc4Column), value, Me.dt760_001.CodFisInc4Column.ColumnName)
            End Set
        End Property

        Public Property CognomeInc4() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.CognomeInc4Column), Me.dt760_001.CognomeInc4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_001.CognomeInc4Column), value, Me.dt760_001.CognomeInc4Column.ColumnName)
            End Set
        End Property

        Public Property NomeInc4() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.NomeInc4Column), Me.dt760_001.NomeInc4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_001.NomeInc4Column), value, Me.dt760_001.NomeInc4Column.ColumnName)
            End Set
        End Property

        Public Property SessoInc4() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.SessoInc4Column), Me.dt760_001.SessoInc4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' This uses the same test and the same handling of Nothing as SessoInc3. If
                ' the allowed values change, both lists need to change together so the two parties
                ' accept the same codes.
                If value IsNot Nothing AndAlso Not " |M|F".Split("|"c).Contains(value.ToString()) Then
                    ' This line is reached only when value is not Nothing, so value.ToString()
                    ' cannot fail on a null reference here. An entry such as "m" ends here and the
                    ' cell is left unchanged.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SessoInc4 della tabella 760_001", value.ToString()))
                Else
                    ' Nothing and the three listed codes all land here and are written through
                    ' SetField.
                    MyBase.SetField(Me(Me.dt760_001.SessoInc4Column), value, Me.dt760_001.SessoInc4Column.ColumnName)
                End If
            End Set
        End Property

    End Class

End Class
