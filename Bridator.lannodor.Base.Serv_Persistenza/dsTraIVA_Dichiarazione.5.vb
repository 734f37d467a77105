' Gives typed access to the columns of one IVA_001 row by wrapping the base class's field helpers.
' Each getter indexes the row with a column object from dtIVA_001 to fetch the raw cell, then
' passes it with the column's name to GetFieldString or GetFieldShort. Each setter passes the
' current cell, the new value and the column name to SetField. Natura is the only property that
' checks its value: a value outside its allowed list is never stored, and a message box appears
' instead.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IVA_001Row
        Inherits DataRowBase

        ''' <summary>
        ''' Every property below follows this pattern: the row indexer fetches the raw cell for the
        ''' column, and GetFieldString decides what text comes back, including for an empty or null
        ''' cell.
        ''' </summary>
        Public Property EMail() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.EMailColumn), Me.dtIVA_001.EMailColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The current cell value goes to SetField together with the new value and the
                ' column name. Nothing here trims the value or checks its length, so any limit has
                ' to come from the column definition or from SetField.
                Me.SetField(Me(dtIVA_001.EMailColumn), value, dtIVA_001.EMailColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodEst and DesEst are separate columns, and writing one never updates the other. A
        ''' caller that changes the code must also set the description.
        ''' </summary>
        Public Property CodEst() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.CodEstColumn), Me.dtIVA_001.CodEstColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_001.CodEstColumn), value, dtIVA_001.CodEstColumn.ColumnName)
            End Set
        End Property

        Public Property DesEst() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.DesEstColumn), Me.dtIVA_001.DesEstColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_001.DesEstColumn), value, dtIVA_001.DesEstColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumIdIva is held as a String, so the setter does no digit or length check and stores the
        ''' text as supplied.
        ''' </summary>
        Public Property NumIdIva() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.NumIdIvaColumn), Me.dtIVA_001.NumIdIvaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_001.NumIdIvaColumn), value, dtIVA_001.NumIdIvaColumn.ColumnName)
            End Set
        End Property

        Public Property Cognome() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.CognomeColumn), Me.dtIVA_001.CognomeColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_001.CognomeColumn), value, dtIVA_001.CognomeColumn.ColumnName)
            End Set
        End Property

        Public Property Nome() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.NomeColumn), Me.dtIVA_001.NomeColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_001.NomeColumn), value, dtIVA_001.NomeColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The birth date is typed as String, so nothing here parses it or checks bridator format. The
        ''' stored text is whatever the caller supplies.
        ''' </summary>
        Public Property DatNas() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.DatNasColumn), Me.dtIVA_001.DatNasColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_001.DatNasColumn), value, dtIVA_001.DatNasColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sesso accepts any text, unlike Natura further down. No allowed-value check runs before
        ''' SetField.
        ''' </summary>
        Public Property Sesso() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.SessoColumn), Me.dtIVA_001.SessoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_001.SessoColumn), value, dtIVA_001.SessoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodComNas, ComNas and ProNas are three independent columns. Setting the code does not
        ''' fill in the name or the province, so each must be written separately.
        ''' </summary>
        Public Property CodComNas() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.CodComNasColumn), Me.dtIVA_001.CodComNasColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_001.CodComNasColumn), value, dtIVA_001.CodComNasColumn.ColumnName)
            End Set
        End Property

        Public Property ComNas() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.ComNasColumn), Me.dtIVA_001.ComNasColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_001.ComNasColumn), value, dtIVA_001.ComNasColumn.ColumnName)
            End Set
        End Property

        Public Property ProNas() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.ProNasColumn), Me.dtIVA_001.ProNasColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_001.ProNasColumn), value, dtIVA_001.ProNasColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RagSoc sits in its own column beside Cognome and Nome. Nothing here makes the two name
        ''' forms exclusive, so both can hold values at once.
        ''' </summary>
        Public Property RagSoc() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.RagSocColumn), Me.dtIVA_001.RagSocColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_001.RagSocColumn), value, dtIVA_001.RagSocColumn.ColumnName)
            End Set
        End Property

        Public Property Natura() As Short
            Get
                ' Natura is read through GetFieldShort rather than GetFieldString, so the getter
                ' returns a number and the conversion of the stored cell is handled inside that
                ' helper.
                Return Me.GetFieldShort(Me(Me.dtIVA_001.NaturaColumn), Me.dtIVA_001.NaturaColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The allowed values are kept as one pipe-separated string. They are not in
                ' numeric order: 61 comes before the 30–45 block.
                Dim lista As String = "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|29|50|51|52|53|54|55|56|57|58|59|61|30|31|32|33|35|36|37|38|39|40|41|42|43|44|45"
                ' Contains does a substring search on the decimal text of the value. No entry is
                ' longer than two digits, so a two-digit value matches only a whole entry. For
                ' example, 29 is found, while 34 and 60 are not and are rejected. Every single
                ' digit from 0 to 9 is found.
                If Not lista.Contains(value.ToString) Then
                    ' When a value is rejected, the message box blocks until it is dismissed. The
                    ' field keeps its previous value and no exception is raised, so a caller can
                    ' only detect the rejection by reading Natura back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Natura della tabella IVA_001", value.ToString))
                Else
                    ' This is the only path that writes Natura, and it runs only after the value
                    ' has matched the list above.
                    Me.SetField(Me(dtIVA_001.NaturaColumn), value, dtIVA_001.NaturaColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' IndFis, CapFis, CodComFis, ComFis and ProFis together make up one address. Each is
        ''' written on its own with no cross-check, for example that CapFis agrees with CodComFis.
        ''' </summary>
        Public Property IndFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.IndFisColumn), Me.dtIVA_001.IndFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_001.IndFisColumn), value, dtIVA_001.IndFisColumn.ColumnName)
            End Set
        End Property

        Public Property CapFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.CapFisColumn), Me.dtIVA_001.CapFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_001.CapFisColumn), value, dtIVA_001.CapFisColumn.ColumnName)
            End Set
        End Property

        Public Property CodComFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.CodComFisColumn), Me.dtIVA_001.CodComFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_001.CodComFisColumn), value, dtIVA_001.CodComFisColumn.ColumnName)
            End Set
        End Property

        Public Property ComFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.ComFisColumn), Me.dtIVA_001.ComFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_001.ComFisColumn), value, dtIVA_001.ComFisColumn.ColumnName)
            End Set
        End Property

        Public Property ProFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.ProFisColumn), Me.dtIVA_001.ProFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_001.ProFisColumn), value, dtIVA_001.ProFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The For columns repeat the shape of the Fis address group with their own columns.
        ''' Setting one group never copies values into the other.
        ''' </summary>
        Public Property CodComFor() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.CodComForColumn), Me.dtIVA_001.CodComForColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_001.CodComForColumn), value, dtIVA_001.CodComForColumn.ColumnName)
            End Set
        End Property

        Public Property ComFor() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.ComForColumn), Me.dtIVA_001.ComForColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_001.ComForColumn), value, dtIVA_001.ComForColumn.ColumnName)
            End Set
        End Property

        Public Property ProFor() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.ProForColumn), Me.dtIVA_001.ProForColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_001.ProForColumn), value, dtIVA_001.ProForColumn.ColumnName)
            End Set
        End Property

        Public Property IndFor() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.IndForColumn), Me.dtIVA_001.IndForColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_001.IndForColumn), value, dtIVA_001.IndForColumn.ColumnName)
            End Set
        End Property

        Public Property CapFor() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.CapForColumn), Me.dtIVA_001.CapForColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_001.CapForColumn), value, dtIVA_001.CapForColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Telefono and Fax are plain strings, so spaces, separators or a leading plus sign are
        ''' passed to SetField exactly as given.
        ''' </summary>
        Public Property Telefono() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.TelefonoColumn), Me.dtIVA_001.TelefonoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_001.TelefonoColumn), value, dtIVA_001.TelefonoColumn.ColumnName)
            End Set
        End Property

        Public Property Fax() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.FaxColumn), Me.dtIVA_001.FaxColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_001.FaxColumn), value, dtIVA_001.FaxColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DataCes, like DatNas, is a String column. No date parsing or range check happens before
        ''' the value reaches SetField.
        ''' </summary>
        Public Property DataCes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.DataCesColumn), Me.dtIVA_001.DataCesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_001.DataCesColumn), value, dtIVA_001.DataCesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodAnaD follows the same get and set pattern. Its value is stored as text with no check
        ''' against any other table.
        ''' </summary>
        Public Property CodAnaD() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.CodAnaDColumn), Me.dtIVA_001.CodAnaDColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_001.CodAnaDColumn), value, dtIVA_001.CodAnaDColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
