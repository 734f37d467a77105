' Extends the partial typed data set dsTmpTraSC with seven more Decimal properties on the
' X808IQEnti row class and the column fields of the X812ECSoc table class. The row properties read
' and write through the row indexer, using column objects held by the row's dtX808IQEnti
' reference. On write they store a zero as DBNull, and on read they return zero for any value that
' cannot be cast to Decimal, DBNull included. The table class keeps one private DataColumn field
' per column, and InitVars fills these by name from the base Columns collection. InitVars must
' therefore run after the columns exist and before anything reads those fields.
Option Explicit On
Option Strict On

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTmpTraSC
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class X808IQEntiRow
        Inherits System.Data.DataRow

        ''' <summary>
        ''' Zero and null are one state here. Setting 0 stores DBNull, and reading DBNull makes
        ''' CType throw InvalidCastException, so the getter returns New Decimal(), which is 0.
        ''' Setting 12.5 stores 12.5 and reads back 12.5. A caller cannot tell "never set" from "set
        ''' to zero" through this property; only a direct null check on the column can.
        ''' </summary>
        Public Property X808_Imp15AltVarDim() As Decimal
            Get
                Try
                    ' CType on an Object goes through the Visual Basic conversion rules, so a
                    ' numeric string stored in the column would also convert. Only
                    ' InvalidCastException is caught. Errors from the indexer itself, such as a
                    ' deleted row or a column field that is Nothing, still reach the caller.
                    Return CType(Me(Me.dtX808IQEnti.X808_Imp15AltVarDimColumn), Decimal)
                Catch e As InvalidCastException
                    ' New Decimal() is 0D, the same value the setter turns into DBNull, which
                    ' keeps the round trip consistent.
                    Return New Decimal()
                End Try
            End Get
            Set
                ' Decimal equality ignores scale, so 0.00D also matches here and is stored as
                ' DBNull. A tiny non-zero value such as 0.001D is kept as is.
                If value = 0 Then
                    Me(Me.dtX808IQEnti.X808_Imp15AltVarDimColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_Imp15AltVarDimColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Follows the same zero/DBNull mapping as X808_Imp15AltVarDim. Changing the mapping in one
        ''' property but not the others would make these columns behave differently for the same
        ''' input.
        ''' </summary>
        Public Property X808_Imp16AltVarDim() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX808IQEnti.X808_Imp16AltVarDimColumn), Decimal)
                Catch e As InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX808IQEnti.X808_Imp16AltVarDimColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_Imp16AltVarDimColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Typed Decimal and mapped exactly like its neighbours, so setting it to zero clears the
        ''' column to DBNull.
        ''' </summary>
        Public Property X808_Filler02() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX808IQEnti.X808_Filler02Column), Decimal)
                Catch e As InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX808IQEnti.X808_Filler02Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_Filler02Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' The properties are declared as Imp15, Imp16, Filler02, Imp17, Imp14, Imp18, Imp19.
        ''' Nothing in them depends on that order, because each one addresses its own column object.
        ''' </summary>
        Public Property X808_Imp17AltVarDim() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX808IQEnti.X808_Imp17AltVarDimColumn), Decimal)
                Catch e As InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX808IQEnti.X808_Imp17AltVarDimColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_Imp17AltVarDimColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' The only Aum-suffixed property in this group. It uses the same cast-failure-to-zero read
        ''' and zero-to-DBNull write as the Dim ones.
        ''' </summary>
        Public Property X808_Imp14AltVarAum() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX808IQEnti.X808_Imp14AltVarAumColumn), Decimal)
                Catch e As InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX808IQEnti.X808_Imp14AltVarAumColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_Imp14AltVarAumColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' A negative value such as -3.25 is stored unchanged, because only an exact zero is
        ''' redirected to DBNull.
        ''' </summary>
        Public Property X808_Imp18AltVarDim() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX808IQEnti.X808_Imp18AltVarDimColumn), Decimal)
                Catch e As InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX808IQEnti.X808_Imp18AltVarDimColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_Imp18AltVarDimColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Last of the seven. Every property here relies on dtX808IQEnti exposing a matching column
        ''' object, which the row indexer needs to locate the cell.
        ''' </summary>
        Public Property X808_Imp19AltVarDim() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX808IQEnti.X808_Imp19AltVarDimColumn), Decimal)
                Catch e As InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX808IQEnti.X808_Imp19AltVarDimColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_Imp19AltVarDimColumn) = value
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class X812ECSocDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' These fields stay Nothing until InitVars assigns them. Any member that reads them before
        ''' that point gets Nothing instead of a column.
        ''' </summary>
        Private dcX812_DB7602023TCO As System.Data.DataColumn

        Private dcX812_FLAG As System.Data.DataColumn

        Private dcX812_Chiave As System.Data.DataColumn

        Private dcX812_CodFis As System.Data.DataColumn

        Private dcX812_SubIns As System.Data.DataColumn

        Private dcX812_IniPer As System.Data.DataColumn

        Private dcX812_FinPer As System.Data.DataColumn

        Private dcX812_Simulazione As System.Data.DataColumn

        Private dcX812_TipoDich As System.Data.DataColumn

        ''' <summary>
        ''' The Bar columns come in three numbered blocks, EC1 to EC6, EC8 to EC11 and EC13 to EC18.
        ''' No EC7 or EC12 column is declared anywhere in this class.
        ''' </summary>
        Private dcX812_EC1_Bar As System.Data.DataColumn

        Private dcX812_EC2_Bar As System.Data.DataColumn

        Private dcX812_EC3_Bar As System.Data.DataColumn

        Private dcX812_EC4_Bar As System.Data.DataColumn

        Private dcX812_EC5_Bar As System.Data.DataColumn

        Private dcX812_EC6_Bar As System.Data.DataColumn

        ''' <summary>
        ''' In each numbered block, every EC number has an EccPreg and a Dec field declared as a
        ''' pair, following that block's Bar fields.
        ''' </summary>
        Private dcX812_EC1_EccPreg As System.Data.DataColumn

        Private dcX812_EC1_Dec As System.Data.DataColumn

        Private dcX812_EC2_EccPreg As System.Data.DataColumn

        Private dcX812_EC2_Dec As System.Data.DataColumn

        Private dcX812_EC3_EccPreg As System.Data.DataColumn

        Private dcX812_EC3_Dec As System.Data.DataColumn

        Private dcX812_EC4_EccPreg As System.Data.DataColumn

        Private dcX812_EC4_Dec As System.Data.DataColumn

        Private dcX812_EC5_EccPreg As System.Data.DataColumn

        Private dcX812_EC5_Dec As System.Data.DataColumn

        Private dcX812_EC6_EccPreg As System.Data.DataColumn

        Private dcX812_EC6_Dec As System.Data.DataColumn

        ''' <summary>
        ''' These two EccRes fields stand outside the numbered EC blocks and have no Bar, Dec or
        ''' value companion.
        ''' </summary>
        Private dcX812_Marchi_EccRes As System.Data.DataColumn

        Private dcX812_Avviam_EccRes As System.Data.DataColumn

        ''' <summary>
        ''' The second block repeats the Bar then EccPreg/Dec layout of the first, for EC8 to EC11.
        ''' </summary>
        Private dcX812_EC8_Bar As System.Data.DataColumn

        Private dcX812_EC9_Bar As System.Data.DataColumn

        Private dcX812_EC10_Bar As System.Data.DataColumn

        Private dcX812_EC11_Bar As System.Data.DataColumn

        Private dcX812_EC8_EccPreg As System.Data.DataColumn

        Private dcX812_EC8_Dec As System.Data.DataColumn

        Private dcX812_EC9_EccPreg As System.Data.DataColumn

        Private dcX812_EC9_Dec As System.Data.DataColumn

        Private dcX812_EC10_EccPreg As System.Data.DataColumn

        Private dcX812_EC10_Dec As System.Data.DataColumn

        Private dcX812_EC11_EccPreg As System.Data.DataColumn

        Private dcX812_EC11_Dec As System.Data.DataColumn

        ''' <summary>
        ''' The third block repeats the same layout for EC13 to EC18.
        ''' </summary>
        Private dcX812_EC13_Bar As System.Data.DataColumn

        Private dcX812_EC14_Bar As System.Data.DataColumn

        Private dcX812_EC15_Bar As System.Data.DataColumn

        Private dcX812_EC16_Bar As System.Data.DataColumn

        Private dcX812_EC17_Bar As System.Data.DataColumn

        Private dcX812_EC18_Bar As System.Data.DataColumn

        Private dcX812_EC13_EccPreg As System.Data.DataColumn

        Private dcX812_EC13_Dec As System.Data.DataColumn

        Private dcX812_EC14_EccPreg As System.Data.DataColumn

        Private dcX812_EC14_Dec As System.Data.DataColumn

        Private dcX812_EC15_EccPreg As System.Data.DataColumn

        Private dcX812_EC15_Dec As System.Data.DataColumn

        Private dcX812_EC16_EccPreg As System.Data.DataColumn

        Private dcX812_EC16_Dec As System.Data.DataColumn

        Private dcX812_EC17_EccPreg As System.Data.DataColumn

        Private dcX812_EC17_Dec As System.Data.DataColumn

        Private dcX812_EC18_EccPreg As System.Data.DataColumn

        Private dcX812_EC18_Dec As System.Data.DataColumn

        ''' <summary>
        ''' The ValCiv and ValFis pairs exist only for EC1 to EC6.
        ''' </summary>
        Private dcX812_EC1_ValCiv As System.Data.DataColumn

        Private dcX812_EC1_ValFis As System.Data.DataColumn

        Private dcX812_EC2_ValCiv As System.Data.DataColumn

        Private dcX812_EC2_ValFis As System.Data.DataColumn

        Private dcX812_EC3_ValCiv As System.Data.DataColumn

        Private dcX812_EC3_ValFis As System.Data.DataColumn

        Private dcX812_EC4_ValCiv As System.Data.DataColumn

        Private dcX812_EC4_ValFis As System.Data.DataColumn

        Private dcX812_EC5_ValCiv As System.Data.DataColumn

        Private dcX812_EC5_ValFis As System.Data.DataColumn

        Private dcX812_EC6_ValCiv As System.Data.DataColumn

        Private dcX812_EC6_ValFis As System.Data.DataColumn

        ''' <summary>
        ''' From EC8 onward, each ValFis is paired with a Man field instead of ValCiv. Code that
        ''' loops over EC numbers cannot assume the same column names in every block.
        ''' </summary>
        Private dcX812_EC8_Man As System.Data.DataColumn

        Private dcX812_EC8_ValFis As System.Data.DataColumn

        Private dcX812_EC9_Man As System.Data.DataColumn

        Private dcX812_EC9_ValFis As System.Data.DataColumn

        Private dcX812_EC10_Man As System.Data.DataColumn

        Private dcX812_EC10_ValFis As System.Data.DataColumn

        Private dcX812_EC11_Man As System.Data.DataColumn

        Private dcX812_EC11_ValFis As System.Data.DataColumn

        Private dcX812_EC13_Man As System.Data.DataColumn

        Private dcX812_EC13_ValFis As System.Data.DataColumn

        Private dcX812_EC14_Man As System.Data.DataColumn

        Private dcX812_EC14_ValFis As System.Data.DataColumn

        Private dcX812_EC15_Man As System.Data.DataColumn

        Private dcX812_EC15_ValFis As System.Data.DataColumn

        Private dcX812_EC16_Man As System.Data.DataColumn

        Private dcX812_EC16_ValFis As System.Data.DataColumn

        Private dcX812_EC17_Man As System.Data.DataColumn

        Private dcX812_EC17_ValFis As System.Data.DataColumn

        Private dcX812_EC18_Man As System.Data.DataColumn

        Private dcX812_EC18_ValFis As System.Data.DataColumn

        ''' <summary>
        ''' Used when the table is built from scratch. InitClass runs before the base properties are
        ''' set, so whatever it does sees them still unassigned by this constructor.
        ''' </summary>
        Friend Sub New()
            ' The fixed name passed here is also the prefix shared by every column name that
            ' InitVars looks up.
            MyBase.New("X812ECSoc")
            Me.InitClass()
            ' Both constructors give these two base properties the same values, so tables built
            ' either way start alike on those two properties.
            MyBase.NomeDatabase = ""
            MyBase.OrdineAggiornamento = 0
        End Sub

        ''' <summary>
        ''' Only the TableName string of the argument reaches the base constructor. Its columns,
        ''' rows and constraints are not read here, and InitClass is not called in this path.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = ""
            MyBase.OrdineAggiornamento = 0
        End Sub

        ''' <summary>
        ''' Looks up each column by name. DataColumnCollection returns Nothing for a name it does
        ''' not hold, so a renamed or missing column leaves bridator field Nothing with no error here.
        ''' The failure shows up later, at first use of that field. This must run after the columns
        ''' exist in the table.
        ''' </summary>
        Friend Sub InitVars()
            ' Assignments follow the field declaration order. Each string must match the column
            ' name exactly as DataColumnCollection compares names.
            Me.dcX812_DB7602023TCO = MyBase.Columns("X812_DB7602023TCO")
            Me.dcX812_FLAG = MyBase.Columns("X812_FLAG")
            Me.dcX812_Chiave = MyBase.Columns("X812_Chiave")
            Me.dcX812_CodFis = MyBase.Columns("X812_CodFis")
            Me.dcX812_SubIns = MyBase.Columns("X812_SubIns")
            Me.dcX812_IniPer = MyBase.Columns("X812_IniPer")
            Me.dcX812_FinPer = MyBase.Columns("X812_FinPer")
            Me.dcX812_Simulazione = MyBase.Columns("X812_Simulazione")
            Me.dcX812_TipoDich = MyBase.Columns("X812_TipoDich")
            Me.dcX812_EC1_Bar = MyBase.Columns("X812_EC1_Bar")
            Me.dcX812_EC2_Bar = MyBase.Columns("X812_EC2_Bar")
            Me.dcX812_EC3_Bar = MyBase.Columns("X812_EC3_Bar")
            Me.dcX812_EC4_Bar = MyBase.Columns("X812_EC4_Bar")
            Me.dcX812_EC5_Bar = MyBase.Columns("X812_EC5_Bar")
            Me.dcX812_EC6_Bar = MyBase.Columns("X812_EC6_Bar")
            Me.dcX812_EC1_EccPreg = MyBase.Columns("X812_EC1_EccPreg")
            Me.dcX812_EC1_Dec = MyBase.Columns("X812_EC1_Dec")
            Me.dcX812_EC2_EccPreg = MyBase.Columns("X812_EC2_EccPreg")
            Me.dcX812_EC2_Dec = MyBase.Columns("X812_EC2_Dec")
            Me.dcX812_EC3_EccPreg = MyBase.Columns("X812_EC3_EccPreg")
            Me.dcX812_EC3_Dec = MyBase.Columns("X812_EC3_Dec")
            Me.dcX812_EC4_EccPreg = MyBase.Columns("X812_EC4_EccPreg")
            Me.dcX812_EC4_Dec = MyBase.Columns("X812_EC4_Dec")
            Me.dcX812_EC5_EccPreg = MyBase.Columns("X812_EC5_EccPreg")
            Me.dcX812_EC5_Dec = MyBase.Columns("X812_EC5_Dec")
            Me.dcX812_EC6_EccPreg = MyBase.Columns("X812_EC6_EccPreg")
            Me.dcX812_EC6_Dec = MyBase.Columns("X812_EC6_Dec")
            ' These two EccRes lookups sit between the EC1 to EC6 block and the EC8 block,
            ' matching where their fields are declared.
            Me.dcX812_Marchi_EccRes = MyBase.Columns("X812_Marchi_EccRes")
            Me.dcX812_Avviam_EccRes = MyBase.Columns("X812_Avviam_EccRes")
            Me.dcX812_EC8_Bar = MyBase.Columns("X812_EC8_Bar")
            Me.dcX812_EC9_Bar = MyBase.Columns("X812_EC9_Bar")
            Me.dcX812_EC10_Bar = MyBase.Columns("X812_EC10_Bar")
            Me.dcX812_EC11_Bar = MyBase.Columns("X812_EC11_Bar")
            Me.dcX812_EC8_EccPreg = MyBase.Columns("X812_EC8_EccPreg")
            Me.dcX812_EC8_Dec = MyBase.Columns("X812_EC8_Dec")
            Me.dcX812_EC9_EccPreg = MyBase.Columns("X812_EC9_EccPreg")
            Me.dcX812_EC9_Dec = MyBase.Columns("X812_EC9_Dec")
            Me.dcX812_EC10_EccPreg = MyBase.Columns("X812_EC10_EccPreg")
            Me.dcX812_EC10_Dec = MyBase.Columns("X812_EC10_Dec")
            Me.dcX812_EC11_EccPreg = MyBase.Columns("X812_EC11_EccPreg")
            Me.dcX812_EC11_Dec = MyBase.Columns("X812_EC11_Dec")
            ' The EC13 to EC18 lookups mirror the EC1 to EC6 ones, with Bar names first and then
            ' EccPreg/Dec pairs.
            Me.dcX812_EC13_Bar = MyBase.Columns("X812_EC13_Bar")
            Me.dcX812_EC14_Bar = MyBase.Columns("X812_EC14_Bar")
            Me.dcX812_EC15_Bar = MyBase.Columns("X812_EC15_Bar")
            Me.dcX812_EC16_Bar = MyBase.Columns("X812_EC16_Bar")
            Me.dcX812_EC17_Bar = MyBase.Columns("X812_EC17_Bar")
            Me.dcX812_EC18_Bar = MyBase.Columns("X812_EC18_Bar")
            Me.dcX812_EC13_EccPreg = MyBase.Columns("X812_EC13_EccPreg")
            Me.dcX812_EC13_Dec = MyBase.Columns("X812_EC13_Dec")
            Me.dcX812_EC14_EccPreg = MyBase.Columns("X812_EC14_EccPreg")
            Me.dcX812_EC14_Dec = MyBase.Columns("X812_EC14_Dec")
            Me.dcX812_EC15_EccPreg = MyBase.Columns("X812_EC15_EccPreg")
            Me.dcX812_EC15_Dec = MyBase.Columns("X812_EC15_Dec")
            Me.dcX812_EC16_EccPreg = MyBase.Columns("X812_EC16_EccPreg")
            Me.dcX812_EC16_Dec = MyBase.Columns("X812_EC16_Dec")
            Me.dcX812_EC17_EccPreg = MyBase.Columns("X812_EC17_EccPreg")
            Me.dcX812_EC17_Dec = MyBase.Columns("X812_EC17_Dec")
            Me.dcX812_EC18_EccPreg = MyBase.Columns("X812_EC18_EccPreg")
            Me.dcX812_EC18_Dec = MyBase.Columns("X812_EC18_Dec")
            ' ValCiv/ValFis lookups are done only for EC1 to EC6, because no ValCiv field exists
            ' for the later blocks.
            Me.dcX812_EC1_ValCiv = MyBase.Columns("X812_EC1_ValCiv")
            Me.dcX812_EC1_ValFis = MyBase.Columns("X812_EC1_ValFis")
            Me.dcX812_EC2_ValCiv = MyBase.Columns("X812_EC2_ValCiv")
            Me.dcX812_EC2_ValFis = MyBase.Columns("X812_EC2_ValFis")
            Me.dcX812_EC3_ValCiv = MyBase.Columns("X812_EC3_ValCiv")
            Me.dcX812_EC3_ValFis = MyBase.Columns("X812_EC3_ValFis")
            Me.dcX812_EC4_ValCiv = MyBase.Columns("X812_EC4_ValCiv")
            Me.dcX812_EC4_ValFis = MyBase.Columns("X812_EC4_ValFis")
            Me.dcX812_EC5_ValCiv = MyBase.Columns("X812_EC5_ValCiv")
            Me.dcX812_EC5_ValFis = MyBase.Columns("X812_EC5_ValFis")
            Me.dcX812_EC6_ValCiv = MyBase.Columns("X812_EC6_ValCiv")
            Me.dcX812_EC6_ValFis = MyBase.Columns("X812_EC6_ValFis")
            ' From here to the end, each later EC number gets a Man lookup followed by its ValFis
            ' lookup.
            Me.dcX812_EC8_Man = MyBase.Columns("X812_EC8_Man")
            Me.dcX812_EC8_ValFis = MyBase.Columns("X812_EC8_ValFis")
            Me.dcX812_EC9_Man = MyBase.Columns("X812_EC9_Man")
            Me.dcX812_EC9_ValFis = MyBase.Columns("X812_EC9_ValFis")
            Me.dcX812_EC10_Man = MyBase.Columns("X812_EC10_Man")
            Me.dcX812_EC10_ValFis = MyBase.Columns("X812_EC10_ValFis")
            Me.dcX812_EC11_Man = MyBase.Columns("X812_EC11_Man")
            Me.dcX812_EC11_ValFis = MyBase.Columns("X812_EC11_ValFis")
            Me.dcX812_EC13_Man = MyBase.Columns("X812_EC13_Man")
            Me.dcX812_EC13_ValFis = MyBase.Columns("X812_EC13_ValFis")
            Me.dcX812_EC14_Man = MyBase.Columns("X812_EC14_Man")
            Me.dcX812_EC14_ValFis = MyBase.Columns("X812_EC14_ValFis")
            Me.dcX812_EC15_Man = MyBase.Columns("X812_EC15_Man")
            Me.dcX812_EC15_ValFis = MyBase.Columns("X812_EC15_ValFis")
            Me.dcX812_EC16_Man = MyBase.Columns("X812_EC16_Man")
            Me.dcX812_EC16_ValFis = MyBase.Columns("X812_EC16_ValFis")
            Me.dcX812_EC17_Man = MyBase.Columns("X812_EC17_Man")
            Me.dcX812_EC17_ValFis = MyBase.Columns("X812_EC17_ValFis")
            Me.dcX812_EC18_Man = MyBase.Columns("X812_EC18_Man")
            ' This is the final assignment. A column added to the table needs a new field
            ' declaration and a matching lookup in this method, or its field stays Nothing.
            Me.dcX812_EC18_ValFis = MyBase.Columns("X812_EC18_ValFis")
        End Sub

    End Class

End Class
