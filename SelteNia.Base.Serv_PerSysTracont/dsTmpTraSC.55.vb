' Typed row and table members for a partial dataset: the row class exposes decimal cells where an
' empty cell and zero are the same value, and the table class keeps references to its own columns.
' Each row getter casts the stored object to Decimal and turns a failed cast into zero. Each row
' setter turns zero back into DBNull, so a value round-trips as 0 to DBNull to 0. The table's
' parameterless constructor passes its fixed name to the base, calls InitClass and then sets two
' base properties. InitVars looks up each cached column by name, so it must run after the columns
' exist, and the fields stay Nothing until it does.
Imports System
Imports System.Collections
Imports System.Xml.Serialization
Imports System.Data
Imports System.Diagnostics
Imports System.Text
Imports Bridator.Framework.Base.Serv_DefBase



Partial Public Class dsTmpTraSC
    Inherits DataSetBase

    Partial Public Class X823RNAccRow
        Inherits DataRow

        ''' <summary>
        ''' Reads and writes one decimal cell of this row. A DBNull cell makes the cast fail, so the
        ''' getter reports 0, and writing 0 stores DBNull. For example, set 150.25 and 150.25 reads
        ''' back; set 0 and the cell becomes DBNull, which reads back as 0. Callers therefore cannot
        ''' tell a stored zero from an empty cell.
        ''' </summary>
        Public Property X823_Q49IIAccdovuto() As Decimal
            Get
                ' Only InvalidCastException is caught. Any other exception from the indexer still
                ' reaches the caller, such as the one thrown when reading a deleted row.
                Try
                    Return CType(Me(dtX823RNAcc.X823_Q49IIAccdovutoColumn), Decimal)
                Catch e As InvalidCastException
                    ' Nothing converted to Decimal is 0D, so an empty cell reads as zero rather
                    ' than raising an error.
                    Return Nothing
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Nothing here means 0D, so this is a plain zero test, and a zero is written as
                ' DBNull instead of a stored 0.
                If Value = Nothing Then
                    Me(dtX823RNAcc.X823_Q49IIAccdovutoColumn) = System.Convert.DBNull
                Else
                    ' Any non-zero amount is stored as given, negative ones included; for example,
                    ' -3.5 stays -3.5.
                    Me(dtX823RNAcc.X823_Q49IIAccdovutoColumn) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same zero-as-empty mapping: a cell holding 7 reads 7, and an empty cell reads 0.
        ''' </summary>
        Public Property X823_Q49EccF24() As Decimal
            Get
                Try
                    Return CType(Me(dtX823RNAcc.X823_Q49EccF24Column), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' 0.00, 0.0000 and -0 all equal zero, so any of them clears the cell whatever bridator
                ' scale.
                If Value = Nothing Then
                    Me(dtX823RNAcc.X823_Q49EccF24Column) = System.Convert.DBNull
                Else
                    Me(dtX823RNAcc.X823_Q49EccF24Column) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same mapping. Assigning 200 and then 0 clears the cell back to DBNull rather than
        ''' keeping a zero in it.
        ''' </summary>
        Public Property X823_Q62IAccDov() As Decimal
            Get
                Try
                    Return CType(Me(dtX823RNAcc.X823_Q62IAccDovColumn), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = Nothing Then
                    Me(dtX823RNAcc.X823_Q62IAccDovColumn) = System.Convert.DBNull
                Else
                    Me(dtX823RNAcc.X823_Q62IAccDovColumn) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same mapping for another column. Only an exact zero clears the cell, so setting 0.01
        ''' stores 0.01.
        ''' </summary>
        Public Property X823_Q62IIAccDov() As Decimal
            Get
                Try
                    Return CType(Me(dtX823RNAcc.X823_Q62IIAccDovColumn), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = Nothing Then
                    Me(dtX823RNAcc.X823_Q62IIAccDovColumn) = System.Convert.DBNull
                Else
                    Me(dtX823RNAcc.X823_Q62IIAccDovColumn) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Code that adds these properties gets 0 for an empty cell. For example, an empty cell
        ''' plus 40 gives 40 and never fails on DBNull.
        ''' </summary>
        Public Property X823_Q62EccF24() As Decimal
            Get
                Try
                    Return CType(Me(dtX823RNAcc.X823_Q62EccF24Column), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = Nothing Then
                    Me(dtX823RNAcc.X823_Q62EccF24Column) = System.Convert.DBNull
                Else
                    Me(dtX823RNAcc.X823_Q62EccF24Column) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' After setting 0, this getter gives 0 back, so the property round-trips even though the
        ''' cell itself holds DBNull.
        ''' </summary>
        Public Property X823_Q43IAccDov() As Decimal
            Get
                Try
                    Return CType(Me(dtX823RNAcc.X823_Q43IAccDovColumn), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = Nothing Then
                    Me(dtX823RNAcc.X823_Q43IAccDovColumn) = System.Convert.DBNull
                Else
                    Me(dtX823RNAcc.X823_Q43IAccDovColumn) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' A DBNull cell makes CType throw InvalidCastException, and that is the case the Catch
        ''' below turns into 0.
        ''' </summary>
        Public Property X823_Q43IIAccDov() As Decimal
            Get
                Try
                    Return CType(Me(dtX823RNAcc.X823_Q43IIAccDovColumn), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = Nothing Then
                    Me(dtX823RNAcc.X823_Q43IIAccDovColumn) = System.Convert.DBNull
                Else
                    Me(dtX823RNAcc.X823_Q43IIAccDovColumn) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Follows the same zero-as-empty rule as the amounts above, even though bridator name does not
        ''' follow their pattern.
        ''' </summary>
        Public Property X823_Q43c19() As Decimal
            Get
                Try
                    ' Same cast-and-catch read as the other amounts, so an empty cell gives 0 here
                    ' too.
                    Return CType(Me(dtX823RNAcc.X823_Q43c19Column), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = Nothing Then
                    Me(dtX823RNAcc.X823_Q43c19Column) = System.Convert.DBNull
                Else
                    Me(dtX823RNAcc.X823_Q43c19Column) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Zero is written as DBNull. If the column is defined to disallow nulls, setting this
        ''' property to 0 raises the table's null-not-allowed error instead of storing zero.
        ''' </summary>
        Public Property X823_Q48IAccdovuto() As Decimal
            Get
                Try
                    Return CType(Me(dtX823RNAcc.X823_Q48IAccdovutoColumn), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = Nothing Then
                    Me(dtX823RNAcc.X823_Q48IAccdovutoColumn) = System.Convert.DBNull
                Else
                    Me(dtX823RNAcc.X823_Q48IAccdovutoColumn) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Row filters and expressions on the table see DBNull where this property reports 0. A
        ''' filter such as the column equal to 0 therefore does not match rows that were set to
        ''' zero.
        ''' </summary>
        Public Property X823_Q48IIAccdovuto() As Decimal
            Get
                Try
                    Return CType(Me(dtX823RNAcc.X823_Q48IIAccdovutoColumn), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = Nothing Then
                    Me(dtX823RNAcc.X823_Q48IIAccdovutoColumn) = System.Convert.DBNull
                Else
                    Me(dtX823RNAcc.X823_Q48IIAccdovutoColumn) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' An Avg computed over the column skips the DBNull cells, while averaging the property
        ''' values counts them as 0. For example, 10 and an empty cell give 10 one way and 5 the
        ''' other.
        ''' </summary>
        Public Property X823_Q48EccF24() As Decimal
            Get
                Try
                    Return CType(Me(dtX823RNAcc.X823_Q48EccF24Column), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = Nothing Then
                    Me(dtX823RNAcc.X823_Q48EccF24Column) = System.Convert.DBNull
                Else
                    Me(dtX823RNAcc.X823_Q48EccF24Column) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Both accessors address the cell through the column object rather than by name, so no
        ''' name match happens on each access.
        ''' </summary>
        Public Property X823_RM_IAccdovuto() As Decimal
            Get
                Try
                    Return CType(Me(dtX823RNAcc.X823_RM_IAccdovutoColumn), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = Nothing Then
                    Me(dtX823RNAcc.X823_RM_IAccdovutoColumn) = System.Convert.DBNull
                Else
                    Me(dtX823RNAcc.X823_RM_IAccdovutoColumn) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same zero-as-empty mapping. A negative zero passed in also equals 0, so it clears the
        ''' cell as well.
        ''' </summary>
        Public Property X823_RM_IIAccdovuto() As Decimal
            Get
                Try
                    Return CType(Me(dtX823RNAcc.X823_RM_IIAccdovutoColumn), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = Nothing Then
                    Me(dtX823RNAcc.X823_RM_IIAccdovutoColumn) = System.Convert.DBNull
                Else
                    Me(dtX823RNAcc.X823_RM_IIAccdovutoColumn) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same mapping again. A row built with NewRow and never given this value reads as 0 when
        ''' the column's default is DBNull.
        ''' </summary>
        Public Property X823_RM_EccF24() As Decimal
            Get
                Try
                    Return CType(Me(dtX823RNAcc.X823_RM_EccF24Column), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = Nothing Then
                    Me(dtX823RNAcc.X823_RM_EccF24Column) = System.Convert.DBNull
                Else
                    Me(dtX823RNAcc.X823_RM_EccF24Column) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Last decimal property of the row, following the same read-as-zero and
        ''' write-zero-as-DBNull rules as the rest.
        ''' </summary>
        Public Property X823_T103c1() As Decimal
            Get
                Try
                    Return CType(Me(dtX823RNAcc.X823_T103c1Column), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = Nothing Then
                    Me(dtX823RNAcc.X823_T103c1Column) = System.Convert.DBNull
                Else
                    Me(dtX823RNAcc.X823_T103c1Column) = Value
                End If
            End Set
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class X827FOSocDataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' These fields hold the table's column objects once InitVars has run, so code can use a
        ''' column directly instead of looking it up by name. Before that, they are Nothing.
        ''' </summary>
        Private dcX827_DB7602023TCO As DataColumn
        Private dcX827_FLAG As DataColumn
        Private dcX827_Chiave As DataColumn
        Private dcX827_CodFis As DataColumn
        Private dcX827_SubIns As DataColumn
        Private dcX827_IniPer As DataColumn
        Private dcX827_FinPer As DataColumn
        Private dcX827_Simulazione As DataColumn
        Private dcX827_TipoDich As DataColumn
        Private dcX827_SocEnte As DataColumn
        Private dcX827_A_TipoTras As DataColumn
        ''' <summary>
        ''' Each year block lists the same ten suffixes in the same order, and InitVars keeps that
        ''' order, which makes a missing entry easy to spot when the blocks are compared.
        ''' </summary>
        Private dcX827_A2020_GG As DataColumn
        Private dcX827_A2020_Beni As DataColumn
        Private dcX827_A2020_Imm As DataColumn
        Private dcX827_A2020_ImmA10 As DataColumn
        Private dcX827_A2020_ImmAb As DataColumn
        Private dcX827_A2020_Altre As DataColumn
        Private dcX827_A2020_Comuni As DataColumn
        Private dcX827_A2020_Ricavi As DataColumn
        Private dcX827_A2020_IncRim As DataColumn
        Private dcX827_A2020_Prov As DataColumn
        Private dcX827_A2021_GG As DataColumn
        Private dcX827_A2021_Beni As DataColumn
        Private dcX827_A2021_Imm As DataColumn
        Private dcX827_A2021_ImmA10 As DataColumn
        Private dcX827_A2021_ImmAb As DataColumn
        Private dcX827_A2021_Altre As DataColumn
        Private dcX827_A2021_Comuni As DataColumn
        Private dcX827_A2021_Ricavi As DataColumn
        Private dcX827_A2021_IncRim As DataColumn
        Private dcX827_A2021_Prov As DataColumn
        Private dcX827_A2022_GG As DataColumn
        Private dcX827_A2022_Beni As DataColumn
        Private dcX827_A2022_Imm As DataColumn
        Private dcX827_A2022_ImmA10 As DataColumn
        Private dcX827_A2022_ImmAb As DataColumn
        Private dcX827_A2022_Altre As DataColumn
        Private dcX827_A2022_Comuni As DataColumn
        Private dcX827_A2022_Ricavi As DataColumn
        Private dcX827_A2022_IncRim As DataColumn
        Private dcX827_A2022_Prov As DataColumn
        ''' <summary>
        ''' The fields after the year blocks are single columns with no year in their names.
        ''' </summary>
        Private dcX827_RicVendPrest As DataColumn
        Private dcX827_VarRimLav As DataColumn
        Private dcX827_VarLavOrd As DataColumn
        Private dcX827_AltriRicavi As DataColumn
        Private dcX827_ProventiFin As DataColumn
        Private dcX827_VarRimMatPrime As DataColumn
        Private dcX827_VarRimMerci As DataColumn

        ''' <summary>
        ''' Builds the table under the fixed name X827FOSoc and runs InitClass before the two base
        ''' properties are set.
        ''' </summary>
        Friend Sub New()
            MyBase.New("X827FOSoc")

            ' InitClass runs before the assignments below, so whatever it puts in NomeDatabase or
            ' OrdineAggiornamento is replaced by the values set next.
            Call InitClass()

            MyBase.NomeDatabase = ""
            MyBase.OrdineAggiornamento = 0
        End Sub
        ''' <summary>
        ''' Only the name of the given table is used. Bridator columns, rows and constraints are not
        ''' copied, and neither InitClass nor InitVars is called here, so the column fields stay
        ''' Nothing on this path until InitVars runs.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' TableName is read before the base constructor runs, so a Nothing argument throws
            ' NullReferenceException at this point.
            MyBase.New(table.TableName)

            ' These are the same values the parameterless constructor sets, so both construction
            ' paths leave these two base properties identical.
            MyBase.NomeDatabase = ""
            MyBase.OrdineAggiornamento = 0

        End Sub

        ''' <summary>
        ''' This must run after the columns exist. A lookup for an absent name leaves bridator field as
        ''' Nothing with no error, so the failure only appears when that column is first used.
        ''' </summary>
        Friend Sub InitVars()
            ' The lookup is by name, so renaming a column in the schema means changing bridator string
            ' here too. The collection also matches a name that differs only in case, as long as
            ' that match is not ambiguous.
            Me.dcX827_DB7602023TCO = MyBase.Columns("X827_DB7602023TCO")
            Me.dcX827_FLAG = MyBase.Columns("X827_FLAG")
            Me.dcX827_Chiave = MyBase.Columns("X827_Chiave")
            Me.dcX827_CodFis = MyBase.Columns("X827_CodFis")
            Me.dcX827_SubIns = MyBase.Columns("X827_SubIns")
            Me.dcX827_IniPer = MyBase.Columns("X827_IniPer")
            Me.dcX827_FinPer = MyBase.Columns("X827_FinPer")
            Me.dcX827_Simulazione = MyBase.Columns("X827_Simulazione")
            Me.dcX827_TipoDich = MyBase.Columns("X827_TipoDich")
            Me.dcX827_SocEnte = MyBase.Columns("X827_SocEnte")
            Me.dcX827_A_TipoTras = MyBase.Columns("X827_A_TipoTras")
            ' Three blocks of ten lookups follow, one per year, in the same order as the field
            ' declarations.
            Me.dcX827_A2020_GG = MyBase.Columns("X827_A2020_GG")
            Me.dcX827_A2020_Beni = MyBase.Columns("X827_A2020_Beni")
            Me.dcX827_A2020_Imm = MyBase.Columns("X827_A2020_Imm")
            Me.dcX827_A2020_ImmA10 = MyBase.Columns("X827_A2020_ImmA10")
            Me.dcX827_A2020_ImmAb = MyBase.Columns("X827_A2020_ImmAb")
            Me.dcX827_A2020_Altre = MyBase.Columns("X827_A2020_Altre")
            Me.dcX827_A2020_Comuni = MyBase.Columns("X827_A2020_Comuni")
            Me.dcX827_A2020_Ricavi = MyBase.Columns("X827_A2020_Ricavi")
            Me.dcX827_A2020_IncRim = MyBase.Columns("X827_A2020_IncRim")
            Me.dcX827_A2020_Prov = MyBase.Columns("X827_A2020_Prov")
            ' Second year block. A column missing from the table leaves only its own field
            ' Nothing, and the rest of the lookups still run.
            Me.dcX827_A2021_GG = MyBase.Columns("X827_A2021_GG")
            Me.dcX827_A2021_Beni = MyBase.Columns("X827_A2021_Beni")
            Me.dcX827_A2021_Imm = MyBase.Columns("X827_A2021_Imm")
            Me.dcX827_A2021_ImmA10 = MyBase.Columns("X827_A2021_ImmA10")
            Me.dcX827_A2021_ImmAb = MyBase.Columns("X827_A2021_ImmAb")
            Me.dcX827_A2021_Altre = MyBase.Columns("X827_A2021_Altre")
            Me.dcX827_A2021_Comuni = MyBase.Columns("X827_A2021_Comuni")
            Me.dcX827_A2021_Ricavi = MyBase.Columns("X827_A2021_Ricavi")
            Me.dcX827_A2021_IncRim = MyBase.Columns("X827_A2021_IncRim")
            Me.dcX827_A2021_Prov = MyBase.Columns("X827_A2021_Prov")
            ' Third year block. Its names differ from the blocks above only in the year, so a typo
            ' in the year would silently pick up nothing.
            Me.dcX827_A2022_GG = MyBase.Columns("X827_A2022_GG")
            Me.dcX827_A2022_Beni = MyBase.Columns("X827_A2022_Beni")
            Me.dcX827_A2022_Imm = MyBase.Columns("X827_A2022_Imm")
            Me.dcX827_A2022_ImmA10 = MyBase.Columns("X827_A2022_ImmA10")
            Me.dcX827_A2022_ImmAb = MyBase.Columns("X827_A2022_ImmAb")
            Me.dcX827_A2022_Altre = MyBase.Columns("X827_A2022_Altre")
            Me.dcX827_A2022_Comuni = MyBase.Columns("X827_A2022_Comuni")
            Me.dcX827_A2022_Ricavi = MyBase.Columns("X827_A2022_Ricavi")
            Me.dcX827_A2022_IncRim = MyBase.Columns("X827_A2022_IncRim")
            Me.dcX827_A2022_Prov = MyBase.Columns("X827_A2022_Prov")
            ' The last lookups cover the columns with no year in their names. Any field added to
            ' the class needs its own line here, or it stays Nothing.
            Me.dcX827_RicVendPrest = MyBase.Columns("X827_RicVendPrest")
            Me.dcX827_VarRimLav = MyBase.Columns("X827_VarRimLav")
            Me.dcX827_VarLavOrd = MyBase.Columns("X827_VarLavOrd")
            Me.dcX827_AltriRicavi = MyBase.Columns("X827_AltriRicavi")
            Me.dcX827_ProventiFin = MyBase.Columns("X827_ProventiFin")
            Me.dcX827_VarRimMatPrime = MyBase.Columns("X827_VarRimMatPrime")
            Me.dcX827_VarRimMerci = MyBase.Columns("X827_VarRimMerci")
        End Sub
    End Class

End Class
