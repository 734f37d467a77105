Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Periodo
    Inherits DataSetBase

    Partial Public Class _BIL_001Row
        Inherits DataRowBase

        ''' <summary>
        ''' Filler10 reads and writes one String cell of the row through the column object that
        ''' dtBIL_001 exposes. Every property below has this same getter and setter shape. They
        ''' differ only in the column they use and in whether GetFieldString or GetFieldShort
        ''' converts the cell.
        ''' </summary>
        Public Property Filler10() As String
            Get
                ' The getter passes two things to GetFieldString: the raw cell object fetched by
                ' the row's column indexer, and the column's name. The conversion, including what
                ' comes back for an empty cell, is decided inside that helper and not in this
                ' property.
                Return GetFieldString(Me(Me.dtBIL_001.Filler10Column), Me.dtBIL_001.Filler10Column.ColumnName)
            End Get
            Set(value As String)
                ' The setter reads the current cell before it writes, so on a deleted row it
                ' throws DeletedRowInaccessibleException even though it only means to write. The
                ' cell and the column name come from the same column object; keep them paired when
                ' copying this pattern, or the property will read one field and name another.
                SetField(Me(Me.dtBIL_001.Filler10Column), value, Me.dtBIL_001.Filler10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Filler11 has the same shape as Filler10 over its own column. Nothing in this code gives
        ''' the filler names a meaning, so only the column object ties each filler property to its
        ''' field.
        ''' </summary>
        Public Property Filler11() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.Filler11Column), Me.dtBIL_001.Filler11Column.ColumnName)
            End Get
            Set(value As String)
                ' In every setter here, SetField gets the current cell value first, the new value
                ' second and the column name last. A new property therefore needs all three column
                ' references pointed at the same new column.
                SetField(Me(Me.dtBIL_001.Filler11Column), value, Me.dtBIL_001.Filler11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Filler12 is the last String filler; the two that follow switch to Short and to a
        ''' different conversion helper.
        ''' </summary>
        Public Property Filler12() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.Filler12Column), Me.dtBIL_001.Filler12Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dtBIL_001.Filler12Column), value, Me.dtBIL_001.Filler12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Filler13 and Filler14 are Short, unlike the String fillers before them. A value such as
        ''' 40000 lies outside -32768 to 32767 and fails the conversion to Short before the setter
        ''' runs.
        ''' </summary>
        Public Property Filler13() As Short
            Get
                ' GetFieldShort, not GetFieldString, converts this cell. If the column type ever
                ' changes, the property type, the getter helper and the setter value type must
                ' change together.
                Return GetFieldShort(Me(Me.dtBIL_001.Filler13Column), Me.dtBIL_001.Filler13Column.ColumnName)
            End Get
            Set(value As Short)
                ' The Short value reaches SetField already in range, because any narrowing
                ' happened where the caller converted to Short.
                SetField(Me(Me.dtBIL_001.Filler13Column), value, Me.dtBIL_001.Filler13Column.ColumnName)
            End Set
        End Property

        Public Property Filler14() As Short
            Get
                ' Filler14 mirrors Filler13 exactly, so a change to how one Short filler is read
                ' should be made to both.
                Return GetFieldShort(Me(Me.dtBIL_001.Filler14Column), Me.dtBIL_001.Filler14Column.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(Me.dtBIL_001.Filler14Column), value, Me.dtBIL_001.Filler14Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' EMail and NonInviareMail sit next to each other, but neither property reads or changes
        ''' the other. Any rule that links the address to the do-not-send flag has to live in the
        ''' callers.
        ''' </summary>
        Public Property EMail() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.EMailColumn), Me.dtBIL_001.EMailColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dtBIL_001.EMailColumn), value, Me.dtBIL_001.EMailColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This flag is a String, not a Boolean, so callers compare bridator text rather than testing
        ''' True or False.
        ''' </summary>
        Public Property NonInviareMail() As String
            Get
                ' The getter hands back whatever text was stored, with no mapping to a yes or no
                ' value.
                Return GetFieldString(Me(Me.dtBIL_001.NonInviareMailColumn), Me.dtBIL_001.NonInviareMailColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dtBIL_001.NonInviareMailColumn), value, Me.dtBIL_001.NonInviareMailColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TipoAmm is stored as a Short. The Cogn, Nome and CodAna columns below are separate and
        ''' are not checked against it here.
        ''' </summary>
        Public Property TipoAmm() As Short
            Get
                ' TipoAmm goes through GetFieldShort like the Short fillers, so it shares their
                ' conversion and range.
                Return GetFieldShort(Me(Me.dtBIL_001.TipoAmmColumn), Me.dtBIL_001.TipoAmmColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(Me.dtBIL_001.TipoAmmColumn), value, Me.dtBIL_001.TipoAmmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The change date and time are kept as two separate text fields, not a DateTime. These
        ''' properties do no parsing, so the format is whatever callers store, and nothing here
        ''' keeps the two fields in step.
        ''' </summary>
        Public Property DatVarAmm() As String
            Get
                ' The stored text comes back unchanged. Two callers that write different formats
                ' will both be accepted, and readers must cope with either.
                Return GetFieldString(Me(Me.dtBIL_001.DatVarAmmColumn), Me.dtBIL_001.DatVarAmmColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dtBIL_001.DatVarAmmColumn), value, Me.dtBIL_001.DatVarAmmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' OraVarAmm pairs with DatVarAmm. Setting one does not touch the other, so code that
        ''' updates the change stamp must write both, or the date and time will describe different
        ''' moments.
        ''' </summary>
        Public Property OraVarAmm() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.OraVarAmmColumn), Me.dtBIL_001.OraVarAmmColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dtBIL_001.OraVarAmmColumn), value, Me.dtBIL_001.OraVarAmmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CognAmm opens the Amm name group, with surname, first name and code in three independent
        ''' columns. Liq, Pres, AmmiDel and AmmiDis repeat this pattern.
        ''' </summary>
        Public Property CognAmm() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CognAmmColumn), Me.dtBIL_001.CognAmmColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dtBIL_001.CognAmmColumn), value, Me.dtBIL_001.CognAmmColumn.ColumnName)
            End Set
        End Property

        Public Property NomeAmm() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.NomeAmmColumn), Me.dtBIL_001.NomeAmmColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dtBIL_001.NomeAmmColumn), value, Me.dtBIL_001.NomeAmmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodAnaAmm is plain text like the name fields. No lookup or check ties the code to
        ''' CognAmm and NomeAmm, so the three can disagree.
        ''' </summary>
        Public Property CodAnaAmm() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CodAnaAmmColumn), Me.dtBIL_001.CodAnaAmmColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dtBIL_001.CodAnaAmmColumn), value, Me.dtBIL_001.CodAnaAmmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Liq group copies the Amm name fields but has no type code and no change date or time
        ''' of its own.
        ''' </summary>
        Public Property CognLiq() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CognLiqColumn), Me.dtBIL_001.CognLiqColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dtBIL_001.CognLiqColumn), value, Me.dtBIL_001.CognLiqColumn.ColumnName)
            End Set
        End Property

        Public Property NomeLiq() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.NomeLiqColumn), Me.dtBIL_001.NomeLiqColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dtBIL_001.NomeLiqColumn), value, Me.dtBIL_001.NomeLiqColumn.ColumnName)
            End Set
        End Property

        Public Property CodAnaLiq() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CodAnaLiqColumn), Me.dtBIL_001.CodAnaLiqColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dtBIL_001.CodAnaLiqColumn), value, Me.dtBIL_001.CodAnaLiqColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Pres group starts here. It is the first group with a fourth field, FirmaDocPDFPres,
        ''' placed between its name fields and its code.
        ''' </summary>
        Public Property CognPres() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CognPresColumn), Me.dtBIL_001.CognPresColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dtBIL_001.CognPresColumn), value, Me.dtBIL_001.CognPresColumn.ColumnName)
            End Set
        End Property

        Public Property NomePres() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.NomePresColumn), Me.dtBIL_001.NomePresColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dtBIL_001.NomePresColumn), value, Me.dtBIL_001.NomePresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only the Pres and AmmiDel groups have a FirmaDocPDF field. Amm, Liq and AmmiDis carry
        ''' only their Cogn, Nome and CodAna fields.
        ''' </summary>
        Public Property FirmaDocPDFPres() As String
            Get
                ' FirmaDocPDFPres is held as a String and passes through GetFieldString and
                ' SetField like the name fields, with no check on its content.
                Return GetFieldString(Me(Me.dtBIL_001.FirmaDocPDFPresColumn), Me.dtBIL_001.FirmaDocPDFPresColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dtBIL_001.FirmaDocPDFPresColumn), value, Me.dtBIL_001.FirmaDocPDFPresColumn.ColumnName)
            End Set
        End Property

        Public Property CodAnaPres() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CodAnaPresColumn), Me.dtBIL_001.CodAnaPresColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dtBIL_001.CodAnaPresColumn), value, Me.dtBIL_001.CodAnaPresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The AmmiDel group has the same four-field shape as Pres, with its FirmaDocPDF field
        ''' again placed before the code.
        ''' </summary>
        Public Property CognAmmiDel() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CognAmmiDelColumn), Me.dtBIL_001.CognAmmiDelColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dtBIL_001.CognAmmiDelColumn), value, Me.dtBIL_001.CognAmmiDelColumn.ColumnName)
            End Set
        End Property

        Public Property NomeAmmiDel() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.NomeAmmiDelColumn), Me.dtBIL_001.NomeAmmiDelColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dtBIL_001.NomeAmmiDelColumn), value, Me.dtBIL_001.NomeAmmiDelColumn.ColumnName)
            End Set
        End Property

        Public Property FirmaDocPDFAmmiDel() As String
            Get
                ' FirmaDocPDFAmmiDel is kept separately from FirmaDocPDFPres, so writing one
                ' group's value leaves the other group's value as it was.
                Return GetFieldString(Me(Me.dtBIL_001.FirmaDocPDFAmmiDelColumn), Me.dtBIL_001.FirmaDocPDFAmmiDelColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dtBIL_001.FirmaDocPDFAmmiDelColumn), value, Me.dtBIL_001.FirmaDocPDFAmmiDelColumn.ColumnName)
            End Set
        End Property

        Public Property CodAnaAmmiDel() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CodAnaAmmiDelColumn), Me.dtBIL_001.CodAnaAmmiDelColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dtBIL_001.CodAnaAmmiDelColumn), value, Me.dtBIL_001.CodAnaAmmiDelColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The AmmiDis group returns to the three-field shape of Amm and Liq.
        ''' </summary>
        Public Property CognAmmiDis() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CognAmmiDisColumn), Me.dtBIL_001.CognAmmiDisColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dtBIL_001.CognAmmiDisColumn), value, Me.dtBIL_001.CognAmmiDisColumn.ColumnName)
            End Set
        End Property

        Public Property NomeAmmiDis() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.NomeAmmiDisColumn), Me.dtBIL_001.NomeAmmiDisColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dtBIL_001.NomeAmmiDisColumn), value, Me.dtBIL_001.NomeAmmiDisColumn.ColumnName)
            End Set
        End Property

        Public Property CodAnaAmmiDis() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CodAnaAmmiDisColumn), Me.dtBIL_001.CodAnaAmmiDisColumn.ColumnName)
            End Get
            Set(value As String)
                ' Like every accessor in this class, this one looks up its column through
                ' Me.dtBIL_001 on each call. The row therefore has to be reachable through a
                ' dtBIL_001 that exposes these column members, or the call fails before
                ' GetFieldString or SetField runs.
                SetField(Me(Me.dtBIL_001.CodAnaAmmiDisColumn), value, Me.dtBIL_001.CodAnaAmmiDisColumn.ColumnName)
            End Set
        End Property


    End Class

End Class
