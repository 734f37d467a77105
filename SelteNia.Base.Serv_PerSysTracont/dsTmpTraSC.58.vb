' Extends the typed data set dsTmpTraSC with two nested classes: a row class that exposes columns
' of dtX827FOSoc as strongly typed properties, and a data table class for X830IRPubb that keeps
' its columns in fields. Every row property follows one rule both ways. A read that cannot cast
' the stored value, as with DBNull, yields 0 or an empty string. A write of 0 or an empty string
' clears the column to DBNull. So a stored null and a stored zero look the same to callers. On the
' table side, the constructors set the table name and base properties, and InitVars then looks up
' each column by name and caches it in its field.
Imports System.Data.Common
Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.Framework.Base.Serv_DefBase.DataSetBase
Imports Bridator.Framework.Base.Serv_DefBase.TableDefDictionary
Imports System.Math

Partial Public Class dsTmpTraSC
    Inherits DataSetBase

    Partial Public Class X827FOSocRow
        Inherits DataRow

        ''' <summary>
        ''' Decimal accessor for the X827_A2021_Imm column; the read and write pattern here is
        ''' repeated by every Decimal property of this row class.
        ''' </summary>
        Public Property X827_A2021_Imm As Decimal
            Get
                ' CType of DBNull to Decimal throws InvalidCastException, so a null column reads
                ' as 0 instead of failing; other exceptions, such as reading a deleted row, are
                ' not caught and still propagate.
                Try
                    Return CType(Me(dtX827FOSoc.X827_A2021_ImmColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Zero is written as DBNull rather than 0, so an empty cell and an explicit zero
                ' are stored the same way; setting 0 and reading back gives 0 through the catch
                ' branch above.
                If value = 0 Then
                    Me(dtX827FOSoc.X827_A2021_ImmColumn) = Convert.DBNull
                Else
                    ' Any non-zero value is stored unchanged, including negatives; for example
                    ' 1250.75 is written as 1250.75.
                    Me(dtX827FOSoc.X827_A2021_ImmColumn) = value
                End If
            End Set
        End Property


        ''' <summary>
        ''' Same null-as-zero mapping as the Imm column, applied to its ImmA10 counterpart for the
        ''' same A2021 group.
        ''' </summary>
        Public Property X827_A2021_ImmA10 As Decimal
            Get
                Try
                    Return CType(Me(dtX827FOSoc.X827_A2021_ImmA10Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Because 0 becomes DBNull, a later check for a null column on this row is true
                ' both for never-set values and for values explicitly set to zero.
                If value = 0 Then
                    Me(dtX827FOSoc.X827_A2021_ImmA10Column) = Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_A2021_ImmA10Column) = value
                End If
            End Set
        End Property


        Public Property X827_A2021_ImmAb As Decimal
            Get
                Try
                    ' The cast works only when the cell holds a value convertible to Decimal;
                    ' DBNull is the expected failing case that falls to 0.
                    Return CType(Me(dtX827FOSoc.X827_A2021_ImmAbColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(dtX827FOSoc.X827_A2021_ImmAbColumn) = Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_A2021_ImmAbColumn) = value
                End If
            End Set
        End Property


        ''' <summary>
        ''' Follows the A2021 pattern; the A2022 group further down has a property with the same
        ''' suffix for each A2021 one, and each column is read and written independently.
        ''' </summary>
        Public Property X827_A2021_Altre As Decimal
            Get
                Try
                    Return CType(Me(dtX827FOSoc.X827_A2021_AltreColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Null-aware aggregates on the table, such as a DataTable.Compute sum, skip DBNull
                ' cells, so zeros written here do not reach them as values.
                If value = 0 Then
                    Me(dtX827FOSoc.X827_A2021_AltreColumn) = Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_A2021_AltreColumn) = value
                End If
            End Set
        End Property


        Public Property X827_A2021_Comuni As Decimal
            Get
                Try
                    ' Reads through the column object exposed by dtX827FOSoc, so the column must
                    ' exist on the table when this runs.
                    Return CType(Me(dtX827FOSoc.X827_A2021_ComuniColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(dtX827FOSoc.X827_A2021_ComuniColumn) = Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_A2021_ComuniColumn) = value
                End If
            End Set
        End Property


        Public Property X827_A2021_Ricavi As Decimal
            Get
                ' A missing value comes back as 0, so callers summing these properties across rows
                ' add 0 rather than handling null themselves.
                Try
                    Return CType(Me(dtX827FOSoc.X827_A2021_RicaviColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(dtX827FOSoc.X827_A2021_RicaviColumn) = Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_A2021_RicaviColumn) = value
                End If
            End Set
        End Property


        ''' <summary>
        ''' Same Decimal read and write rule; a value such as -300 is kept as written, since only an
        ''' exact 0 clears the cell.
        ''' </summary>
        Public Property X827_A2021_IncRim As Decimal
            Get
                Try
                    Return CType(Me(dtX827FOSoc.X827_A2021_IncRimColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(dtX827FOSoc.X827_A2021_IncRimColumn) = Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_A2021_IncRimColumn) = value
                End If
            End Set
        End Property


        Public Property X827_A2021_Prov As Decimal
            Get
                Try
                    ' Decimal conversion from a stored numeric value of another numeric type also
                    ' goes through CType here, so only non-convertible contents hit the fallback.
                    Return CType(Me(dtX827FOSoc.X827_A2021_ProvColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(dtX827FOSoc.X827_A2021_ProvColumn) = Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_A2021_ProvColumn) = value
                End If
            End Set
        End Property


        ''' <summary>
        ''' The only String property in this class; it replaces the zero rule with an empty-string
        ''' rule and limits how much text is stored.
        ''' </summary>
        Public Property X827_A2022_GG As String
            Get
                Try
                    ' A DBNull cell fails the cast and is returned as an empty string, so callers
                    ' never receive Nothing from this getter.
                    Return CType(Me(dtX827FOSoc.X827_A2022_GGColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                ' In Visual Basic an equality test against an empty string is also true for
                ' Nothing, so both Nothing and an empty string clear the column to DBNull.
                If value = "" Then
                    Me(dtX827FOSoc.X827_A2022_GGColumn) = Convert.DBNull
                Else
                    ' Only the first three characters are kept; for example, setting "ABCDE"
                    ' stores "ABC", while "AB" is stored as is, so a value read back may be
                    ' shorter than the one written.
                    Me(dtX827FOSoc.X827_A2022_GGColumn) = Left(value, 3)
                End If
            End Set
        End Property


        ''' <summary>
        ''' Decimal property using the same mapping; it is the only Beni column here and has no
        ''' A2021 counterpart in this class.
        ''' </summary>
        Public Property X827_A2022_Beni As Decimal
            Get
                Try
                    Return CType(Me(dtX827FOSoc.X827_A2022_BeniColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(dtX827FOSoc.X827_A2022_BeniColumn) = Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_A2022_BeniColumn) = value
                End If
            End Set
        End Property


        Public Property X827_A2022_Imm As Decimal

            Get
                Try
                    ' The A2022 group mirrors the A2021 Decimal properties one for one, with the
                    ' same null handling.
                    Return CType(Me(dtX827FOSoc.X827_A2022_ImmColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(dtX827FOSoc.X827_A2022_ImmColumn) = Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_A2022_ImmColumn) = value
                End If
            End Set
        End Property


        Public Property X827_A2022_ImmA10 As Decimal
            Get
                Try
                    Return CType(Me(dtX827FOSoc.X827_A2022_ImmA10Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    ' Writing 0 to clear and then writing a non-zero value again restores a normal
                    ' cell; no other state on the row is touched.
                    Me(dtX827FOSoc.X827_A2022_ImmA10Column) = Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_A2022_ImmA10Column) = value
                End If
            End Set
        End Property


        Public Property X827_A2022_ImmAb As Decimal
            Get
                Try
                    Return CType(Me(dtX827FOSoc.X827_A2022_ImmAbColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(dtX827FOSoc.X827_A2022_ImmAbColumn) = Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_A2022_ImmAbColumn) = value
                End If
            End Set
        End Property


        Public Property X827_A2022_Altre As Decimal
            Get
                Try
                    ' An unreadable value yields 0 just like the A2021 version of this property.
                    Return CType(Me(dtX827FOSoc.X827_A2022_AltreColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(dtX827FOSoc.X827_A2022_AltreColumn) = Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_A2022_AltreColumn) = value
                End If
            End Set
        End Property


        Public Property X827_A2022_Comuni As Decimal
            Get
                Try
                    Return CType(Me(dtX827FOSoc.X827_A2022_ComuniColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Because zero is never stored, a data source reading these cells sees null rather
                ' than 0 wherever zero was assigned.
                If value = 0 Then
                    Me(dtX827FOSoc.X827_A2022_ComuniColumn) = Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_A2022_ComuniColumn) = value
                End If
            End Set
        End Property


        Public Property X827_A2022_Ricavi As Decimal
            Get
                Try
                    Return CType(Me(dtX827FOSoc.X827_A2022_RicaviColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Same rule; a value of 0.00 equals 0 in Decimal comparison, so it is stored as
                ' DBNull too.
                If value = 0 Then
                    Me(dtX827FOSoc.X827_A2022_RicaviColumn) = Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_A2022_RicaviColumn) = value
                End If
            End Set
        End Property


        Public Property X827_A2022_IncRim As Decimal
            Get
                Try
                    Return CType(Me(dtX827FOSoc.X827_A2022_IncRimColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(dtX827FOSoc.X827_A2022_IncRimColumn) = Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_A2022_IncRimColumn) = value
                End If
            End Set
        End Property


        Public Property X827_A2022_Prov As Decimal
            Get
                Try
                    ' Last property of the A2022 group; it keeps the same cast fallback as the
                    ' rest.
                    Return CType(Me(dtX827FOSoc.X827_A2022_ProvColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(dtX827FOSoc.X827_A2022_ProvColumn) = Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_A2022_ProvColumn) = value
                End If
            End Set
        End Property


        ''' <summary>
        ''' Ungrouped Decimal property that keeps the same zero and null convention as the
        ''' year-grouped ones.
        ''' </summary>
        Public Property X827_RicVendPrest As Decimal
            Get
                Try
                    Return CType(Me(dtX827FOSoc.X827_RicVendPrestColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(dtX827FOSoc.X827_RicVendPrestColumn) = Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_RicVendPrestColumn) = value
                End If
            End Set
        End Property


        ''' <summary>
        ''' A negative variation, for example -150, is stored as given; only an exact 0 is turned
        ''' into DBNull.
        ''' </summary>
        Public Property X827_VarRimLav As Decimal
            Get
                Try
                    Return CType(Me(dtX827FOSoc.X827_VarRimLavColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(dtX827FOSoc.X827_VarRimLavColumn) = Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_VarRimLavColumn) = value
                End If
            End Set
        End Property


        ''' <summary>
        ''' Variation values may be positive or negative; the getter cannot tell a recorded zero
        ''' from an absent one.
        ''' </summary>
        Public Property X827_VarLavOrd As Decimal
            Get
                Try
                    Return CType(Me(dtX827FOSoc.X827_VarLavOrdColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(dtX827FOSoc.X827_VarLavOrdColumn) = Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_VarLavOrdColumn) = value
                End If
            End Set
        End Property


        Public Property X827_AltriRicavi As Decimal
            Get
                Try
                    ' Same cast with a 0 fallback; code reading this property needs no null check.
                    Return CType(Me(dtX827FOSoc.X827_AltriRicaviColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(dtX827FOSoc.X827_AltriRicaviColumn) = Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_AltriRicaviColumn) = value
                End If
            End Set
        End Property


        Public Property X827_ProventiFin As Decimal
            Get
                Try
                    ' Null and zero are merged on both read and write for this column as well.
                    Return CType(Me(dtX827FOSoc.X827_ProventiFinColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(dtX827FOSoc.X827_ProventiFinColumn) = Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_ProventiFinColumn) = value
                End If
            End Set
        End Property


        ''' <summary>
        ''' A negative variation such as -42.5 round-trips unchanged through this property.
        ''' </summary>
        Public Property X827_VarRimMatPrime As Decimal
            Get
                Try
                    Return CType(Me(dtX827FOSoc.X827_VarRimMatPrimeColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(dtX827FOSoc.X827_VarRimMatPrimeColumn) = Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_VarRimMatPrimeColumn) = value
                End If
            End Set
        End Property


        ''' <summary>
        ''' Last row property; it has the same null-as-zero behaviour, so new properties added after
        ''' it should keep this pattern for consistent behaviour.
        ''' </summary>
        Public Property X827_VarRimMerci As Decimal
            Get
                Try
                    Return CType(Me(dtX827FOSoc.X827_VarRimMerciColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(dtX827FOSoc.X827_VarRimMerciColumn) = Convert.DBNull
                Else
                    Me(dtX827FOSoc.X827_VarRimMerciColumn) = value
                End If
            End Set
        End Property

    End Class

    <System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class X830IRPubbDataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each field caches the column of the same name. Each stays Nothing until InitVars runs,
        ''' and also if the table has no column by that name.
        ''' </summary>
        Private dcX830_DB7602023TCO As DataColumn
        Private dcX830_FLAG As DataColumn
        Private dcX830_Chiave As DataColumn
        Private dcX830_CodFis As DataColumn
        Private dcX830_SubIns As DataColumn
        Private dcX830_IniPer As DataColumn
        Private dcX830_FinPer As DataColumn
        Private dcX830_Simulazione As DataColumn
        Private dcX830_TipoDich As DataColumn
        Private dcX830_TipoEnte As DataColumn
        Private dcX830_CodFisFunz As DataColumn
        Private dcX830_CodReg As DataColumn
        Private dcX830_AgevTerr As DataColumn
        Private dcX830_Aliquota As DataColumn
        Private dcX830_CredImposta As DataColumn
        Private dcX830_Eccedenza As DataColumn
        Private dcX830_EcceDiCui As DataColumn
        Private dcX830_TotAccDovuti As DataColumn
        Private dcX830_TotAcc As DataColumn
        Private dcX830_TotAccDiCui As DataColumn
        Private dcX830_VersF24 As DataColumn
        Private dcX830_VersInTeso As DataColumn
        Private dcX830_EcceVerSaldo As DataColumn

        ''' <summary>
        ''' Builds the table under the fixed name used to look up its columns, then calls InitClass
        ''' before setting the base-class properties.
        ''' </summary>
        Friend Sub New()

            MyBase.New("X830IRPubb")
            InitClass()
            ' Both constructors assign the same NomeDatabase and OrdineAggiornamento values, so a
            ' table built either way starts with identical base settings.
            MyBase.NomeDatabase = ""
            MyBase.OrdineAggiornamento = 0

        End Sub

        ''' <summary>
        ''' Takes only TableName from the given table; its columns and rows are not copied here, and
        ''' neither InitClass nor InitVars is called, so the column fields stay Nothing until
        ''' InitVars runs.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)

            MyBase.New(table.TableName)
            MyBase.NomeDatabase = ""
            MyBase.OrdineAggiornamento = 0

        End Sub

        ''' <summary>
        ''' Resolves each cached column by exact name; the DataColumnCollection string indexer
        ''' returns Nothing for an unknown name, so a renamed column leaves its field Nothing
        ''' without raising an error here.
        ''' </summary>
        Friend Sub InitVars()
            ' Call this only after the columns have been added to the table; otherwise every field
            ' is set to Nothing.
            dcX830_DB7602023TCO = MyBase.Columns("X830_DB7602023TCO")
            dcX830_FLAG = MyBase.Columns("X830_FLAG")
            dcX830_Chiave = MyBase.Columns("X830_Chiave")
            dcX830_CodFis = MyBase.Columns("X830_CodFis")
            dcX830_SubIns = MyBase.Columns("X830_SubIns")
            dcX830_IniPer = MyBase.Columns("X830_IniPer")
            dcX830_FinPer = MyBase.Columns("X830_FinPer")
            dcX830_Simulazione = MyBase.Columns("X830_Simulazione")
            dcX830_TipoDich = MyBase.Columns("X830_TipoDich")
            dcX830_TipoEnte = MyBase.Columns("X830_TipoEnte")
            dcX830_CodFisFunz = MyBase.Columns("X830_CodFisFunz")
            dcX830_CodReg = MyBase.Columns("X830_CodReg")
            dcX830_AgevTerr = MyBase.Columns("X830_AgevTerr")
            dcX830_Aliquota = MyBase.Columns("X830_Aliquota")
            dcX830_CredImposta = MyBase.Columns("X830_CredImposta")
            dcX830_Eccedenza = MyBase.Columns("X830_Eccedenza")
            dcX830_EcceDiCui = MyBase.Columns("X830_EcceDiCui")
            dcX830_TotAccDovuti = MyBase.Columns("X830_TotAccDovuti")
            dcX830_TotAcc = MyBase.Columns("X830_TotAcc")
            dcX830_TotAccDiCui = MyBase.Columns("X830_TotAccDiCui")
            dcX830_VersF24 = MyBase.Columns("X830_VersF24")
            dcX830_VersInTeso = MyBase.Columns("X830_VersInTeso")
            ' Last column looked up; each column added to the table later needs a field above and
            ' a lookup here to be cached the same way.
            dcX830_EcceVerSaldo = MyBase.Columns("X830_EcceVerSaldo")
        End Sub

    End Class
End Class
