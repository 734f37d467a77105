' Defines a typed ADO.NET table and row pair inside the partial dsTmpTraSC dataset:
' X827FOSocDataTable exposes its columns, row creation, add, remove and enumeration, and
' X827FOSocRow wraps each column in a typed property. A row is created by NewX827FOSocRow, where
' NewRow calls NewRowFromBuilder to build the typed row; it is then filled through the property
' setters and put into the table with AddX827FOSocRow. Each row caches its owning table when it is
' built and reaches every column through that table's column properties, so those column fields
' must be set before any row value is read or written. The setters store DBNull for a blank, zero,
' False or New Date(0) value. The getters turn that DBNull back into the same default by catching
' InvalidCastException, so a default value and an unset one read alike.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraSC
    Inherits DataSetBase

#Region "Strutture"
    Partial Public Class X827FOSocDataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each column property returns a cached column field, not a lookup by name. The row
        ''' properties index their values through these properties, and the Ext* properties read
        ''' metadata from the column passed in, so a Nothing field would make every access to that
        ''' column fail.
        ''' </summary>
        Public ReadOnly Property X827_DB7602023TCOColumn() As DataColumn
            Get
                Return dcX827_DB7602023TCO
            End Get
        End Property
        Public ReadOnly Property X827_FLAGColumn() As DataColumn
            Get
                Return dcX827_FLAG
            End Get
        End Property
        Public ReadOnly Property X827_ChiaveColumn() As DataColumn
            Get
                Return dcX827_Chiave
            End Get
        End Property
        Public ReadOnly Property X827_CodFisColumn() As DataColumn
            Get
                Return dcX827_CodFis
            End Get
        End Property
        Public ReadOnly Property X827_SubInsColumn() As DataColumn
            Get
                Return dcX827_SubIns
            End Get
        End Property
        Public ReadOnly Property X827_IniPerColumn() As DataColumn
            Get
                Return dcX827_IniPer
            End Get
        End Property
        Public ReadOnly Property X827_FinPerColumn() As DataColumn
            Get
                Return dcX827_FinPer
            End Get
        End Property
        Public ReadOnly Property X827_SimulazioneColumn() As DataColumn
            Get
                Return dcX827_Simulazione
            End Get
        End Property
        Public ReadOnly Property X827_TipoDichColumn() As DataColumn
            Get
                Return dcX827_TipoDich
            End Get
        End Property
        Public ReadOnly Property X827_SocEnteColumn() As DataColumn
            Get
                Return dcX827_SocEnte
            End Get
        End Property
        Public ReadOnly Property X827_A_TipoTrasColumn() As DataColumn
            Get
                Return dcX827_A_TipoTras
            End Get
        End Property
        ''' <summary>
        ''' The columns come in three groups, X827_A2020_*, X827_A2021_* and X827_A2022_*. Each
        ''' group repeats the same ten suffixes in the same order, from GG to Prov, so a change to
        ''' one group's column usually needs the matching change in the other two.
        ''' </summary>
        Public ReadOnly Property X827_A2020_GGColumn() As DataColumn
            Get
                Return dcX827_A2020_GG
            End Get
        End Property
        Public ReadOnly Property X827_A2020_BeniColumn() As DataColumn
            Get
                Return dcX827_A2020_Beni
            End Get
        End Property
        Public ReadOnly Property X827_A2020_ImmColumn() As DataColumn
            Get
                Return dcX827_A2020_Imm
            End Get
        End Property
        Public ReadOnly Property X827_A2020_ImmA10Column() As DataColumn
            Get
                Return dcX827_A2020_ImmA10
            End Get
        End Property
        Public ReadOnly Property X827_A2020_ImmAbColumn() As DataColumn
            Get
                Return dcX827_A2020_ImmAb
            End Get
        End Property
        Public ReadOnly Property X827_A2020_AltreColumn() As DataColumn
            Get
                Return dcX827_A2020_Altre
            End Get
        End Property
        Public ReadOnly Property X827_A2020_ComuniColumn() As DataColumn
            Get
                Return dcX827_A2020_Comuni
            End Get
        End Property
        Public ReadOnly Property X827_A2020_RicaviColumn() As DataColumn
            Get
                Return dcX827_A2020_Ricavi
            End Get
        End Property
        Public ReadOnly Property X827_A2020_IncRimColumn() As DataColumn
            Get
                Return dcX827_A2020_IncRim
            End Get
        End Property
        Public ReadOnly Property X827_A2020_ProvColumn() As DataColumn
            Get
                Return dcX827_A2020_Prov
            End Get
        End Property
        Public ReadOnly Property X827_A2021_GGColumn() As DataColumn
            Get
                Return dcX827_A2021_GG
            End Get
        End Property
        Public ReadOnly Property X827_A2021_BeniColumn() As DataColumn
            Get
                Return dcX827_A2021_Beni
            End Get
        End Property
        Public ReadOnly Property X827_A2021_ImmColumn() As DataColumn
            Get
                Return dcX827_A2021_Imm
            End Get
        End Property
        Public ReadOnly Property X827_A2021_ImmA10Column() As DataColumn
            Get
                Return dcX827_A2021_ImmA10
            End Get
        End Property
        Public ReadOnly Property X827_A2021_ImmAbColumn() As DataColumn
            Get
                Return dcX827_A2021_ImmAb
            End Get
        End Property
        Public ReadOnly Property X827_A2021_AltreColumn() As DataColumn
            Get
                Return dcX827_A2021_Altre
            End Get
        End Property
        Public ReadOnly Property X827_A2021_ComuniColumn() As DataColumn
            Get
                Return dcX827_A2021_Comuni
            End Get
        End Property
        Public ReadOnly Property X827_A2021_RicaviColumn() As DataColumn
            Get
                Return dcX827_A2021_Ricavi
            End Get
        End Property
        Public ReadOnly Property X827_A2021_IncRimColumn() As DataColumn
            Get
                Return dcX827_A2021_IncRim
            End Get
        End Property
        Public ReadOnly Property X827_A2021_ProvColumn() As DataColumn
            Get
                Return dcX827_A2021_Prov
            End Get
        End Property
        Public ReadOnly Property X827_A2022_GGColumn() As DataColumn
            Get
                Return dcX827_A2022_GG
            End Get
        End Property
        Public ReadOnly Property X827_A2022_BeniColumn() As DataColumn
            Get
                Return dcX827_A2022_Beni
            End Get
        End Property
        Public ReadOnly Property X827_A2022_ImmColumn() As DataColumn
            Get
                Return dcX827_A2022_Imm
            End Get
        End Property
        Public ReadOnly Property X827_A2022_ImmA10Column() As DataColumn
            Get
                Return dcX827_A2022_ImmA10
            End Get
        End Property
        Public ReadOnly Property X827_A2022_ImmAbColumn() As DataColumn
            Get
                Return dcX827_A2022_ImmAb
            End Get
        End Property
        Public ReadOnly Property X827_A2022_AltreColumn() As DataColumn
            Get
                Return dcX827_A2022_Altre
            End Get
        End Property
        Public ReadOnly Property X827_A2022_ComuniColumn() As DataColumn
            Get
                Return dcX827_A2022_Comuni
            End Get
        End Property
        Public ReadOnly Property X827_A2022_RicaviColumn() As DataColumn
            Get
                Return dcX827_A2022_Ricavi
            End Get
        End Property
        Public ReadOnly Property X827_A2022_IncRimColumn() As DataColumn
            Get
                Return dcX827_A2022_IncRim
            End Get
        End Property
        Public ReadOnly Property X827_A2022_ProvColumn() As DataColumn
            Get
                Return dcX827_A2022_Prov
            End Get
        End Property
        ''' <summary>
        ''' The columns from here on stand outside the three groups. Only their accessors appear
        ''' here, and X827FOSocRow below has no typed property for them, so their values are read
        ''' and written through the row indexer with these columns.
        ''' </summary>
        Public ReadOnly Property X827_RicVendPrestColumn() As DataColumn
            Get
                Return dcX827_RicVendPrest
            End Get
        End Property
        Public ReadOnly Property X827_VarRimLavColumn() As DataColumn
            Get
                Return dcX827_VarRimLav
            End Get
        End Property
        Public ReadOnly Property X827_VarLavOrdColumn() As DataColumn
            Get
                Return dcX827_VarLavOrd
            End Get
        End Property
        Public ReadOnly Property X827_AltriRicaviColumn() As DataColumn
            Get
                Return dcX827_AltriRicavi
            End Get
        End Property
        Public ReadOnly Property X827_ProventiFinColumn() As DataColumn
            Get
                Return dcX827_ProventiFin
            End Get
        End Property
        Public ReadOnly Property X827_VarRimMatPrimeColumn() As DataColumn
            Get
                Return dcX827_VarRimMatPrime
            End Get
        End Property
        Public ReadOnly Property X827_VarRimMerciColumn() As DataColumn
            Get
                Return dcX827_VarRimMerci
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count also counts rows that are marked Deleted but not yet accepted, so it can be
        ''' larger than the number of rows whose values can still be read.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is zero-based and goes straight to Rows, so an index outside 0 to Count - 1
        ''' throws instead of returning Nothing. The cast always succeeds, because NewRowFromBuilder
        ''' builds every row in this table as X827FOSocRow.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As X827FOSocRow
            Get
                Return CType(Rows(index), X827FOSocRow)
            End Get
        End Property

        ''' <summary>
        ''' The base clone copies the schema without rows. InitVars is then run on the copy, not on
        ''' Me, so the copy's column properties refer to bridator own columns before it is returned.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim tab As X827FOSocDataTable
            tab = CType(MyBase.Clone, X827FOSocDataTable)
            tab.InitVars()
            Return tab
        End Function

        ''' <summary>
        ''' A new row is detached until AddX827FOSocRow is called, and bridator columns start as DBNull.
        ''' Bridator properties therefore read as "", 0, False or New Date(0) until set.
        ''' </summary>
        Public Function NewX827FOSocRow() As X827FOSocRow
            Return CType(NewRow(), X827FOSocRow)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted.
        ''' No deletion is left for a later update to see, and the row becomes detached.
        ''' </summary>
        Public Sub RemoveX827FOSocRow(ByVal row As X827FOSocRow)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Rows.Add throws if the row already belongs to this or another table. It also runs the
        ''' table's constraint checks, so a row that breaks one is not added.
        ''' </summary>
        Public Sub AddX827FOSocRow(ByVal row As X827FOSocRow)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The enumerator yields the rows as Object, so a For Each over the table needs
        ''' X827FOSocRow as its loop variable type to reach the typed properties.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' NewRow calls this override, and it is why the cast in NewX827FOSocRow succeeds.
        ''' Returning a plain DataRow here would break every typed cast in this class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New X827FOSocRow(builder)
        End Function

        ''' <summary>
        ''' Tells the DataTable which row type it holds, so the arrays the framework builds for this
        ''' table, such as Select results, are typed as X827FOSocRow.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(X827FOSocRow)
        End Function

        ''' <summary>
        ''' Reads the value stored under "ExtTipoCampoOrg" in the column's ExtendedProperties and
        ''' converts it to Integer. A missing key gives Nothing, which converts to 0, so a column
        ''' without the key cannot be told apart from one that stores 0.
        ''' </summary>
        Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                Return dc.ExtendedProperties("ExtTipoCampoOrg")
            End Get
        End Property

        ''' <summary>
        ''' Follows the same pattern with the "ExtLenCampoOrg" key: a missing key reads as 0, and a
        ''' stored value that cannot convert to Integer throws.
        ''' </summary>
        Public ReadOnly Property ExtLenCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                Return dc.ExtendedProperties("ExtLenCampoOrg")
            End Get
        End Property

        ''' <summary>
        ''' Reads "ExtLenDec" from the given column's ExtendedProperties. Any DataColumn can be
        ''' passed in, including one from another table, because only the column's own metadata is
        ''' read.
        ''' </summary>
        Public ReadOnly Property ExtLenDec(ByVal dc As DataColumn) As Integer
            Get
                Return dc.ExtendedProperties("ExtLenDec")
            End Get
        End Property

        ''' <summary>
        ''' Reads "ExtTipoValidita" in the same way as the other Ext* properties, with 0 returned
        ''' when the key is absent.
        ''' </summary>
        Public ReadOnly Property ExtTipoValidita(ByVal dc As DataColumn) As Integer
            Get
                Return dc.ExtendedProperties("ExtTipoValidita")
            End Get
        End Property

        ''' <summary>
        ''' Returns a fixed value that is not computed from the columns, so adding, removing or
        ''' resizing a column leaves it unchanged.
        ''' </summary>
        Public ReadOnly Property RetLenTab() As Integer
            Get
                Return 452
            End Get
        End Property
        ''' <summary>
        ''' Unlike the Integer Ext* properties, a missing "ExtDescrizioneOrg" key comes back as
        ''' Nothing, not "", so callers that concatenate or compare the result should allow for
        ''' Nothing.
        ''' </summary>
        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As DataColumn) As String
            Get
                Return dc.ExtendedProperties("ExtDescrizioneOrg")
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class X827FOSocRow
        Inherits DataRow

        ''' <summary>
        ''' Set once in the constructor and never changed. If the row's Table is ever not an
        ''' X827FOSocDataTable, that constructor cast throws and no row is built.
        ''' </summary>
        Private dtX827FOSoc As X827FOSocDataTable

        ''' <summary>
        ''' The builder has already attached the row to bridator table, so Me.Table can be cast to the
        ''' typed table here. The cast result is cached, and every property reaches bridator column
        ''' through that cached table.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            dtX827FOSoc = CType(Me.Table, X827FOSocDataTable)
        End Sub

        ''' <summary>
        ''' Every property below follows one pattern. The getter converts the stored value and
        ''' returns a type default when the value is DBNull, and the setter stores DBNull for that
        ''' same default, so the default never reaches the column as a real value.
        ''' </summary>
        Public Property X827_DB7602023TCO() As String
            Get
                ' Only InvalidCastException is caught. Other errors, such as reading a row that is
                ' marked Deleted, still reach the caller.
                Try
                    Return CStr(Me(dtX827FOSoc.X827_DB7602023TCOColumn))
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                ' In Visual Basic, = "" is also True for Nothing, so assigning Nothing to any of
                ' these string properties clears the column to DBNull instead of throwing.
                If value = "" Then
                    Me(dtX827FOSoc.X827_DB7602023TCOColumn) = System.Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_DB7602023TCOColumn) = Left(value, 0)
                End If
            End Set
        End Property
        Public Property X827_FLAG() As String
            Get
                Try
                    Return CStr(Me(dtX827FOSoc.X827_FLAGColumn))
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                ' A non-blank value is cut to bridator first character, so "XY" is stored as "X". The
                ' other one-character setters below follow the same rule.
                If value = "" Then
                    Me(dtX827FOSoc.X827_FLAGColumn) = System.Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_FLAGColumn) = Left(value, 1)
                End If
            End Set
        End Property
        ''' <summary>
        ''' The setter keeps at most two characters: "ABC" is stored as "AB", and "A" is stored
        ''' unchanged, because Left returns the whole string when it is shorter than the given
        ''' length.
        ''' </summary>
        Public Property X827_Chiave() As String
            Get
                Try
                    Return CStr(Me(dtX827FOSoc.X827_ChiaveColumn))
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(dtX827FOSoc.X827_ChiaveColumn) = System.Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_ChiaveColumn) = Left(value, 2)
                End If
            End Set
        End Property
        Public Property X827_CodFis() As String
            Get
                ' When the column holds DBNull the getter returns "". A value that was cut by the
                ' setter reads back at its cut length, not as originally assigned.
                Try
                    Return CStr(Me(dtX827FOSoc.X827_CodFisColumn))
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(dtX827FOSoc.X827_CodFisColumn) = System.Convert.DBNull
                Else
                    ' A non-blank value is cut to 11 characters, so a 14-character input keeps
                    ' only bridator first 11. Nothing here checks the content or pads a short value.
                    Me(dtX827FOSoc.X827_CodFisColumn) = Left(value, 11)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Works like X827_FLAG, keeping one character, so "S" and "Si" are both stored as "S".
        ''' </summary>
        Public Property X827_SubIns() As String
            Get
                Try
                    Return CStr(Me(dtX827FOSoc.X827_SubInsColumn))
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(dtX827FOSoc.X827_SubInsColumn) = System.Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_SubInsColumn) = Left(value, 1)
                End If
            End Set
        End Property
        ''' <summary>
        ''' New Date(0) is Date.MinValue. It is the value the getter returns for DBNull and the
        ''' value the setter turns into DBNull, so Date.MinValue itself can never be stored in this
        ''' column.
        ''' </summary>
        Public Property X827_IniPer() As Date
            Get
                Try
                    Return CDate(Me(dtX827FOSoc.X827_IniPerColumn))
                Catch e As InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set(ByVal value As Date)
                ' Only an exact match with New Date(0) clears the column. A date one tick later is
                ' stored as a real value.
                If value = New Date(0) Then
                    Me(dtX827FOSoc.X827_IniPerColumn) = System.Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_IniPerColumn) = value
                End If
            End Set
        End Property
        Public Property X827_FinPer() As Date
            Get
                Try
                    Return CDate(Me(dtX827FOSoc.X827_FinPerColumn))
                Catch e As InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set(ByVal value As Date)
                ' X827_FinPer keeps the same MinValue rule as X827_IniPer, and nothing here checks
                ' the two dates against each other, so an end before the start is stored as given.
                If value = New Date(0) Then
                    Me(dtX827FOSoc.X827_FinPerColumn) = System.Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_FinPerColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' False and unset both read as False, because the setter stores DBNull for False and the
        ''' getter returns False for DBNull. Only True is ever written to the column.
        ''' </summary>
        Public Property X827_Simulazione() As Boolean
            Get
                Try
                    Return CBool(Me(dtX827FOSoc.X827_SimulazioneColumn))
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                If value = False Then
                    Me(dtX827FOSoc.X827_SimulazioneColumn) = System.Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_SimulazioneColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Another one-character text column: a non-blank value keeps only its first character, and
        ''' "" or Nothing clears it.
        ''' </summary>
        Public Property X827_TipoDich() As String
            Get
                Try
                    Return CStr(Me(dtX827FOSoc.X827_TipoDichColumn))
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(dtX827FOSoc.X827_TipoDichColumn) = System.Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_TipoDichColumn) = Left(value, 1)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Setting 0 clears the column to DBNull, and reading DBNull gives 0. Setting 12.5 stores
        ''' 12.5, while setting 0 afterwards removes the value instead of storing zero.
        ''' </summary>
        Public Property X827_SocEnte() As Decimal
            Get
                Try
                    Return CDec(Me(dtX827FOSoc.X827_SocEnteColumn))
                Catch e As InvalidCastException
                    Return CDec(0)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = CDec(0) Then
                    Me(dtX827FOSoc.X827_SocEnteColumn) = System.Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_SocEnteColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same one-character rule as X827_FLAG: "AB" is stored as "A".
        ''' </summary>
        Public Property X827_A_TipoTras() As String
            Get
                Try
                    Return CStr(Me(dtX827FOSoc.X827_A_TipoTrasColumn))
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(dtX827FOSoc.X827_A_TipoTrasColumn) = System.Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_A_TipoTrasColumn) = Left(value, 1)
                End If
            End Set
        End Property
        ''' <summary>
        ''' When the column holds DBNull the getter returns "", so callers that parse this text as a
        ''' number must handle the empty string.
        ''' </summary>
        Public Property X827_A2020_GG() As String
            Get
                Try
                    Return CStr(Me(dtX827FOSoc.X827_A2020_GGColumn))
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(dtX827FOSoc.X827_A2020_GGColumn) = System.Convert.DBNull
                Else
                    ' A non-blank value is cut to three characters, so "1234" is stored as "123".
                    ' The value stays text, and bridator digits are not checked.
                    Me(dtX827FOSoc.X827_A2020_GGColumn) = Left(value, 3)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Each Decimal amount in the year groups follows the X827_SocEnte rule: 0 and unset read
        ''' alike as 0, and any non-zero value, negatives included, is stored as given.
        ''' </summary>
        Public Property X827_A2020_Beni() As Decimal
            Get
                Try
                    Return CDec(Me(dtX827FOSoc.X827_A2020_BeniColumn))
                Catch e As InvalidCastException
                    Return CDec(0)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = CDec(0) Then
                    Me(dtX827FOSoc.X827_A2020_BeniColumn) = System.Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_A2020_BeniColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' CDec also converts other numeric types the column might hold. Only a value that cannot
        ''' be converted, such as DBNull, falls into the catch and reads as 0.
        ''' </summary>
        Public Property X827_A2020_Imm() As Decimal
            Get
                Try
                    Return CDec(Me(dtX827FOSoc.X827_A2020_ImmColumn))
                Catch e As InvalidCastException
                    Return CDec(0)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = CDec(0) Then
                    Me(dtX827FOSoc.X827_A2020_ImmColumn) = System.Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_A2020_ImmColumn) = value
                End If
            End Set
        End Property
        Public Property X827_A2020_ImmA10() As Decimal
            Get
                Try
                    Return CDec(Me(dtX827FOSoc.X827_A2020_ImmA10Column))
                Catch e As InvalidCastException
                    Return CDec(0)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = CDec(0) Then
                    Me(dtX827FOSoc.X827_A2020_ImmA10Column) = System.Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_A2020_ImmA10Column) = value
                End If
            End Set
        End Property
        Public Property X827_A2020_ImmAb() As Decimal
            Get
                Try
                    Return CDec(Me(dtX827FOSoc.X827_A2020_ImmAbColumn))
                Catch e As InvalidCastException
                    Return CDec(0)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = CDec(0) Then
                    Me(dtX827FOSoc.X827_A2020_ImmAbColumn) = System.Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_A2020_ImmAbColumn) = value
                End If
            End Set
        End Property
        Public Property X827_A2020_Altre() As Decimal
            Get
                Try
                    Return CDec(Me(dtX827FOSoc.X827_A2020_AltreColumn))
                Catch e As InvalidCastException
                    Return CDec(0)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = CDec(0) Then
                    Me(dtX827FOSoc.X827_A2020_AltreColumn) = System.Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_A2020_AltreColumn) = value
                End If
            End Set
        End Property
        Public Property X827_A2020_Comuni() As Decimal
            Get
                Try
                    Return CDec(Me(dtX827FOSoc.X827_A2020_ComuniColumn))
                Catch e As InvalidCastException
                    Return CDec(0)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = CDec(0) Then
                    Me(dtX827FOSoc.X827_A2020_ComuniColumn) = System.Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_A2020_ComuniColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Like the other amounts, this value is stored with no range or scale check, so any
        ''' rounding to the column's decimal metadata has to happen before the setter is called.
        ''' </summary>
        Public Property X827_A2020_Ricavi() As Decimal
            Get
                Try
                    Return CDec(Me(dtX827FOSoc.X827_A2020_RicaviColumn))
                Catch e As InvalidCastException
                    Return CDec(0)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = CDec(0) Then
                    Me(dtX827FOSoc.X827_A2020_RicaviColumn) = System.Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_A2020_RicaviColumn) = value
                End If
            End Set
        End Property
        Public Property X827_A2020_IncRim() As Decimal
            Get
                Try
                    Return CDec(Me(dtX827FOSoc.X827_A2020_IncRimColumn))
                Catch e As InvalidCastException
                    Return CDec(0)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = CDec(0) Then
                    Me(dtX827FOSoc.X827_A2020_IncRimColumn) = System.Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_A2020_IncRimColumn) = value
                End If
            End Set
        End Property
        Public Property X827_A2020_Prov() As Decimal
            Get
                Try
                    Return CDec(Me(dtX827FOSoc.X827_A2020_ProvColumn))
                Catch e As InvalidCastException
                    Return CDec(0)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = CDec(0) Then
                    Me(dtX827FOSoc.X827_A2020_ProvColumn) = System.Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_A2020_ProvColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Keeps the same three-character text rule as X827_A2020_GG: "0456" is stored as "045".
        ''' </summary>
        Public Property X827_A2021_GG() As String
            Get
                Try
                    Return CStr(Me(dtX827FOSoc.X827_A2021_GGColumn))
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(dtX827FOSoc.X827_A2021_GGColumn) = System.Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_A2021_GGColumn) = Left(value, 3)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same zero-as-DBNull rule as the X827_A2020_* amounts: setting 0 clears the value and
        ''' reading an unset value returns 0.
        ''' </summary>
        Public Property X827_A2021_Beni() As Decimal
            Get
                Try
                    Return CDec(Me(dtX827FOSoc.X827_A2021_BeniColumn))
                Catch e As InvalidCastException
                    Return CDec(0)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = CDec(0) Then
                    Me(dtX827FOSoc.X827_A2021_BeniColumn) = System.Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_A2021_BeniColumn) = value
                End If
            End Set
        End Property
    End Class

#End Region ' Strutture

End Class
