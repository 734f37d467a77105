' Defines one table of the dsTraIva_Dichiarazione data set and a typed row class for it. InitClass
' builds the columns: short length-limited strings, two Int16 columns, many Int64 amount columns
' and three Sys_ columns. It also adds a unique key over ChiavePadre, ChiaveCustom and Sys_NumArc.
' The table's read-only properties return those column objects, and the row class reads and writes
' fields through them, passing each value and its column name to the base class helpers
' GetFieldString and SetField. The accessors only return what the dc fields hold, so InitClass, or
' InitVars on a clone, must have assigned them before any row is used. With Option Strict Off,
' conversion errors on these columns appear at run time, not at compile time.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
    '''<summary>
    ''' Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class _IVA_016DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
		
        ''' <summary>
        ''' Builds the schema in a fixed order. Each column is created, given its limits and then
        ''' added, so the order here is the table's column order. The unique constraint comes last
        ''' because all three of its columns must already belong to the table. Running this twice on
        ''' the same table fails, because Columns.Add rejects a second column with an existing name
        ''' (DuplicateNameException).
        ''' </summary>
        Private Sub InitClass()
        ' ADO.NET enforces MaxLength when a value is assigned. A two-character FLAG value such as
        ' "AB" is refused with an ArgumentException; it is not cut to one character. An empty
        ' string or DBNull passes, since no other limit is set.
        Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcFLAG.MaxLength = 1
        Me.Columns.Add(Me.dcFLAG)

        Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
        ' The same rule holds for each string column. DatVar takes up to 6 characters, so "123456"
        ' fits and "1234567" is refused. OraVar takes 4 characters, and FlagEdit and ForzaDati
        ' take 1 each.
        Me.dcDatVar.MaxLength = 6
        Me.Columns.Add(Me.dcDatVar)

        Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcOraVar.MaxLength = 4
        Me.Columns.Add(Me.dcOraVar)

        Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcFlagEdit.MaxLength = 1
        Me.Columns.Add(Me.dcFlagEdit)

        Me.dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcChiavePadre.MaxLength = 4
        ' The "PK" entry is only a tag in ExtendedProperties, left for code that reads it. ADO.NET
        ' itself ignores it. The table's real key comes from the constraint added at the end of
        ' InitClass.
        Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
        Me.Columns.Add(Me.dcChiavePadre)

        Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
        ' ChiaveCustom takes up to 7 characters. Together with ChiavePadre (4) and Sys_NumArc (3),
        ' it forms the three-part key that FindByKey searches.
        Me.dcChiaveCustom.MaxLength = 7
        Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
        Me.Columns.Add(Me.dcChiaveCustom)

        Me.dcForzaDati = New System.Data.DataColumn("ForzaDati", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcForzaDati.MaxLength = 1
        Me.Columns.Add(Me.dcForzaDati)

        ' CalcE is an Int16, so it accepts -32768 to 32767. Assigning 40000 makes the conversion
        ' fail with an exception; the value does not wrap around.
        Me.dcCalcE = New System.Data.DataColumn("CalcE", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcCalcE)

        ' Amount columns from here on are 64-bit integers, so they hold whole numbers only. With
        ' Option Strict Off, a decimal assigned to one is converted by ADO.NET and does not keep
        ' bridator fraction.
        Me.dcE1Imp = New System.Data.DataColumn("E1Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE1Imp)

        ' Like each amount column here, this one gets no default and allows DBNull. A new row
        ' therefore holds DBNull in it, not 0, until a value is assigned.
        Me.dcE1Iva = New System.Data.DataColumn("E1Iva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE1Iva)

        Me.dcE2Imp = New System.Data.DataColumn("E2Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE2Imp)

        Me.dcE2Iva = New System.Data.DataColumn("E2Iva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE2Iva)

        Me.dcE3Imp = New System.Data.DataColumn("E3Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE3Imp)

        Me.dcE3Iva = New System.Data.DataColumn("E3Iva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE3Iva)

        Me.dcE4Imp = New System.Data.DataColumn("E4Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE4Imp)

        Me.dcE4Iva = New System.Data.DataColumn("E4Iva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE4Iva)

        Me.dcE5Imp = New System.Data.DataColumn("E5Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE5Imp)

        Me.dcE5Iva = New System.Data.DataColumn("E5Iva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE5Iva)

        Me.dcE6Imp = New System.Data.DataColumn("E6Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE6Imp)

        Me.dcE6Iva = New System.Data.DataColumn("E6Iva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE6Iva)

        Me.dcE7Imp = New System.Data.DataColumn("E7Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE7Imp)

        Me.dcE7Iva = New System.Data.DataColumn("E7Iva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE7Iva)

        Me.dcE8Imp = New System.Data.DataColumn("E8Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE8Imp)

        Me.dcE8Iva = New System.Data.DataColumn("E8Iva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE8Iva)

        Me.dcE9Imp = New System.Data.DataColumn("E9Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE9Imp)

        Me.dcE9Iva = New System.Data.DataColumn("E9Iva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE9Iva)

        Me.dcE10Imp = New System.Data.DataColumn("E10Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE10Imp)

        Me.dcE10Iva = New System.Data.DataColumn("E10Iva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE10Iva)

        Me.dcE11Imp = New System.Data.DataColumn("E11Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE11Imp)

        Me.dcE11Iva = New System.Data.DataColumn("E11Iva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE11Iva)

        Me.dcE20Ins = New System.Data.DataColumn("E20Ins", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE20Ins)

        Me.dcE20Rip = New System.Data.DataColumn("E20Rip", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE20Rip)

        Me.dcE20Imp = New System.Data.DataColumn("E20Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE20Imp)

        Me.dcE20Iva = New System.Data.DataColumn("E20Iva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE20Iva)

        Me.dcE21Imp = New System.Data.DataColumn("E21Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE21Imp)

        Me.dcE21Iva = New System.Data.DataColumn("E21Iva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE21Iva)

        Me.dcE22Ins = New System.Data.DataColumn("E22Ins", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE22Ins)

        Me.dcE22Rip = New System.Data.DataColumn("E22Rip", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE22Rip)

        Me.dcE22Imp = New System.Data.DataColumn("E22Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE22Imp)

        Me.dcE22Iva = New System.Data.DataColumn("E22Iva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE22Iva)

        Me.dcE23Ins = New System.Data.DataColumn("E23Ins", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE23Ins)

        Me.dcE23Rip = New System.Data.DataColumn("E23Rip", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE23Rip)

        Me.dcE23Imp = New System.Data.DataColumn("E23Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE23Imp)

        Me.dcE23Iva = New System.Data.DataColumn("E23Iva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE23Iva)

        ' The expression argument is Nothing, so E24TotImpT and E24TotIvaT are plain stored
        ' columns. The table never sums the numbered rows above on its own, and these totals hold
        ' only what is written into them.
        Me.dcE24TotImpT = New System.Data.DataColumn("E24TotImpT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE24TotImpT)

        Me.dcE24TotIvaT = New System.Data.DataColumn("E24TotIvaT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE24TotIvaT)

        ' E25, E26 and the later single amounts have no Imp/Iva pair. As Int64 columns they hold
        ' whole numbers within the Long range, roughly plus or minus 9.2 quintillion. A larger
        ' value fails to convert and raises an exception.
        Me.dcE25 = New System.Data.DataColumn("E25", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE25)

        Me.dcE25rip = New System.Data.DataColumn("E25rip", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE25rip)

        Me.dcE26 = New System.Data.DataColumn("E26", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE26)

        ' CalcE30 is an Int16 like CalcE, with the same -32768 to 32767 range. It sits just before
        ' the E30 group in column order and is DBNull on a new row.
        Me.dcCalcE30 = New System.Data.DataColumn("CalcE30", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcCalcE30)

        Me.dcE30 = New System.Data.DataColumn("E30", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE30)

        Me.dcE30OpAssimilate = New System.Data.DataColumn("E30OpAssimilate", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE30OpAssimilate)

        Me.dcE30Art8 = New System.Data.DataColumn("E30Art8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE30Art8)

        Me.dcE30CessIntr = New System.Data.DataColumn("E30CessIntr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE30CessIntr)

        Me.dcE30CessRSM = New System.Data.DataColumn("E30CessRSM", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE30CessRSM)

        Me.dcE30BeniUsati = New System.Data.DataColumn("E30BeniUsati", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE30BeniUsati)

        Me.dcE30Div = New System.Data.DataColumn("E30Div", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE30Div)

        Me.dcE31 = New System.Data.DataColumn("E31", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE31)

        Me.dcE32Ins = New System.Data.DataColumn("E32Ins", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE32Ins)

        Me.dcE32Rip = New System.Data.DataColumn("E32Rip", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE32Rip)

        Me.dcE32 = New System.Data.DataColumn("E32", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE32)

        Me.dcE33 = New System.Data.DataColumn("E33", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE33)

        Me.dcE34OpNoSogg = New System.Data.DataColumn("E34OpNoSogg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE34OpNoSogg)

        Me.dcE35 = New System.Data.DataColumn("E35", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE35)

        Me.dcE35c2 = New System.Data.DataColumn("E35c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE35c2)

        Me.dcE35c3 = New System.Data.DataColumn("E35c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE35c3)

        Me.dcE35c4 = New System.Data.DataColumn("E35c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE35c4)

        Me.dcE35c5 = New System.Data.DataColumn("E35c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE35c5)

        Me.dcE35c6 = New System.Data.DataColumn("E35c6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE35c6)

        Me.dcE35c7 = New System.Data.DataColumn("E35c7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE35c7)

        Me.dcE35c8 = New System.Data.DataColumn("E35c8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE35c8)

        Me.dcE35c9 = New System.Data.DataColumn("E35c9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE35c9)

        Me.dcE36 = New System.Data.DataColumn("E36", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE36)

        Me.dcE37Art32 = New System.Data.DataColumn("E37Art32", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE37Art32)

        Me.dcE37Altre = New System.Data.DataColumn("E37Altre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE37Altre)

        Me.dcE37 = New System.Data.DataColumn("E37", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE37)

        Me.dcE38 = New System.Data.DataColumn("E38", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE38)

        Me.dcE39 = New System.Data.DataColumn("E39", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE39)

        Me.dcE40 = New System.Data.DataColumn("E40", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE40)

        Me.dcE50 = New System.Data.DataColumn("E50", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Me.Columns.Add(Me.dcE50)

        ' Sys_NumArc is the third key column and the only Sys_ column that is a string, limited to
        ' 3 characters.
        Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcSys_NumArc.MaxLength = 3
        Me.Columns.Add(Me.dcSys_NumArc)

        ' The table numbers Sys_Identity itself. With seed 1 and step 1, the first row made by
        ' NewRow gets 1, the next gets 2, and so on. The number is taken when the row is created,
        ' not when it is added: if rows 1, 2 and 3 are made and only 1 and 3 are added, the table
        ' holds 1 and 3.
        Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
        ' Auto-increment fills this column as each row is created, so the non-null rule is already
        ' met before Add is called.
        Me.dcSys_Identity.AllowDBNull = false
        Me.dcSys_Identity.AutoIncrement = true
        Me.dcSys_Identity.AutoIncrementSeed = 1
        Me.dcSys_Identity.AutoIncrementStep = 1
        Me.Columns.Add(Me.dcSys_Identity)

        Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
        ' Sys_NumDic has no default and does not allow DBNull. A row must have it set before
        ' Add_IVA_016Row, or Rows.Add throws NoNullAllowedException.
        Me.dcSys_NumDic.AllowDBNull = false
        Me.Columns.Add(Me.dcSys_NumDic)

        ' The final True makes this constraint the table's primary key. That lets Rows.Find in
        ' FindByKey work, and it makes ADO.NET mark all three columns as not allowing DBNull.
        ' Adding a second row with the same three values throws ConstraintException. "A"/"B"/"1"
        ' and "A"/"B"/"2" differ, so both may be stored. Whether "abc" and "ABC" count as equal
        ' depends on the table's CaseSensitive setting.
        Me.Constraints.Add(new System.Data.UniqueConstraint("UqcIVA_016", New System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, true))
        End Sub

        ''' <summary>
        ''' Each ...Column property returns the field as it stands; nothing is created here. The row
        ''' class uses these column objects, not name lookups, to reach its fields.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' ChiavePadreColumn, ChiaveCustomColumn and Sys_NumArcColumn give the key columns in key
        ''' order. FindByKey takes its arguments in this same order.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ForzaDatiColumn() As System.Data.DataColumn
            Get
                Return Me.dcForzaDati
            End Get
        End Property

        Public ReadOnly Property CalcEColumn() As System.Data.DataColumn
            Get
                Return Me.dcCalcE
            End Get
        End Property

        ''' <summary>
        ''' Reading an amount through this column from a row gives a boxed Long, or DBNull if the
        ''' field was never set. It does not give zero.
        ''' </summary>
        Public ReadOnly Property E1ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcE1Imp
            End Get
        End Property

        Public ReadOnly Property E1IvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcE1Iva
            End Get
        End Property

        Public ReadOnly Property E2ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcE2Imp
            End Get
        End Property

        Public ReadOnly Property E2IvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcE2Iva
            End Get
        End Property

        Public ReadOnly Property E3ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcE3Imp
            End Get
        End Property

        Public ReadOnly Property E3IvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcE3Iva
            End Get
        End Property

        Public ReadOnly Property E4ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcE4Imp
            End Get
        End Property

        Public ReadOnly Property E4IvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcE4Iva
            End Get
        End Property

        Public ReadOnly Property E5ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcE5Imp
            End Get
        End Property

        Public ReadOnly Property E5IvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcE5Iva
            End Get
        End Property

        Public ReadOnly Property E6ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcE6Imp
            End Get
        End Property

        Public ReadOnly Property E6IvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcE6Iva
            End Get
        End Property

        Public ReadOnly Property E7ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcE7Imp
            End Get
        End Property

        Public ReadOnly Property E7IvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcE7Iva
            End Get
        End Property

        Public ReadOnly Property E8ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcE8Imp
            End Get
        End Property

        Public ReadOnly Property E8IvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcE8Iva
            End Get
        End Property

        Public ReadOnly Property E9ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcE9Imp
            End Get
        End Property

        Public ReadOnly Property E9IvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcE9Iva
            End Get
        End Property

        Public ReadOnly Property E10ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcE10Imp
            End Get
        End Property

        Public ReadOnly Property E10IvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcE10Iva
            End Get
        End Property

        Public ReadOnly Property E11ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcE11Imp
            End Get
        End Property

        Public ReadOnly Property E11IvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcE11Iva
            End Get
        End Property

        Public ReadOnly Property E20InsColumn() As System.Data.DataColumn
            Get
                Return Me.dcE20Ins
            End Get
        End Property

        Public ReadOnly Property E20RipColumn() As System.Data.DataColumn
            Get
                Return Me.dcE20Rip
            End Get
        End Property

        Public ReadOnly Property E20ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcE20Imp
            End Get
        End Property

        Public ReadOnly Property E20IvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcE20Iva
            End Get
        End Property

        Public ReadOnly Property E21ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcE21Imp
            End Get
        End Property

        Public ReadOnly Property E21IvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcE21Iva
            End Get
        End Property

        Public ReadOnly Property E22InsColumn() As System.Data.DataColumn
            Get
                Return Me.dcE22Ins
            End Get
        End Property

        Public ReadOnly Property E22RipColumn() As System.Data.DataColumn
            Get
                Return Me.dcE22Rip
            End Get
        End Property

        Public ReadOnly Property E22ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcE22Imp
            End Get
        End Property

        Public ReadOnly Property E22IvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcE22Iva
            End Get
        End Property

        Public ReadOnly Property E23InsColumn() As System.Data.DataColumn
            Get
                Return Me.dcE23Ins
            End Get
        End Property

        Public ReadOnly Property E23RipColumn() As System.Data.DataColumn
            Get
                Return Me.dcE23Rip
            End Get
        End Property

        Public ReadOnly Property E23ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcE23Imp
            End Get
        End Property

        Public ReadOnly Property E23IvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcE23Iva
            End Get
        End Property

        Public ReadOnly Property E24TotImpTColumn() As System.Data.DataColumn
            Get
                Return Me.dcE24TotImpT
            End Get
        End Property

        Public ReadOnly Property E24TotIvaTColumn() As System.Data.DataColumn
            Get
                Return Me.dcE24TotIvaT
            End Get
        End Property

        Public ReadOnly Property E25Column() As System.Data.DataColumn
            Get
                Return Me.dcE25
            End Get
        End Property

        Public ReadOnly Property E25ripColumn() As System.Data.DataColumn
            Get
                Return Me.dcE25rip
            End Get
        End Property

        Public ReadOnly Property E26Column() As System.Data.DataColumn
            Get
                Return Me.dcE26
            End Get
        End Property

        Public ReadOnly Property CalcE30Column() As System.Data.DataColumn
            Get
                Return Me.dcCalcE30
            End Get
        End Property

        Public ReadOnly Property E30Column() As System.Data.DataColumn
            Get
                Return Me.dcE30
            End Get
        End Property

        Public ReadOnly Property E30OpAssimilateColumn() As System.Data.DataColumn
            Get
                Return Me.dcE30OpAssimilate
            End Get
        End Property

        Public ReadOnly Property E30Art8Column() As System.Data.DataColumn
            Get
                Return Me.dcE30Art8
            End Get
        End Property

        Public ReadOnly Property E30CessIntrColumn() As System.Data.DataColumn
            Get
                Return Me.dcE30CessIntr
            End Get
        End Property

        Public ReadOnly Property E30CessRSMColumn() As System.Data.DataColumn
            Get
                Return Me.dcE30CessRSM
            End Get
        End Property

        Public ReadOnly Property E30BeniUsatiColumn() As System.Data.DataColumn
            Get
                Return Me.dcE30BeniUsati
            End Get
        End Property

        Public ReadOnly Property E30DivColumn() As System.Data.DataColumn
            Get
                Return Me.dcE30Div
            End Get
        End Property

        Public ReadOnly Property E31Column() As System.Data.DataColumn
            Get
                Return Me.dcE31
            End Get
        End Property

        Public ReadOnly Property E32InsColumn() As System.Data.DataColumn
            Get
                Return Me.dcE32Ins
            End Get
        End Property

        Public ReadOnly Property E32RipColumn() As System.Data.DataColumn
            Get
                Return Me.dcE32Rip
            End Get
        End Property

        Public ReadOnly Property E32Column() As System.Data.DataColumn
            Get
                Return Me.dcE32
            End Get
        End Property

        Public ReadOnly Property E33Column() As System.Data.DataColumn
            Get
                Return Me.dcE33
            End Get
        End Property

        Public ReadOnly Property E34OpNoSoggColumn() As System.Data.DataColumn
            Get
                Return Me.dcE34OpNoSogg
            End Get
        End Property

        Public ReadOnly Property E35Column() As System.Data.DataColumn
            Get
                Return Me.dcE35
            End Get
        End Property

        Public ReadOnly Property E35c2Column() As System.Data.DataColumn
            Get
                Return Me.dcE35c2
            End Get
        End Property

        Public ReadOnly Property E35c3Column() As System.Data.DataColumn
            Get
                Return Me.dcE35c3
            End Get
        End Property

        Public ReadOnly Property E35c4Column() As System.Data.DataColumn
            Get
                Return Me.dcE35c4
            End Get
        End Property

        Public ReadOnly Property E35c5Column() As System.Data.DataColumn
            Get
                Return Me.dcE35c5
            End Get
        End Property

        Public ReadOnly Property E35c6Column() As System.Data.DataColumn
            Get
                Return Me.dcE35c6
            End Get
        End Property

        Public ReadOnly Property E35c7Column() As System.Data.DataColumn
            Get
                Return Me.dcE35c7
            End Get
        End Property

        Public ReadOnly Property E35c8Column() As System.Data.DataColumn
            Get
                Return Me.dcE35c8
            End Get
        End Property

        Public ReadOnly Property E35c9Column() As System.Data.DataColumn
            Get
                Return Me.dcE35c9
            End Get
        End Property

        Public ReadOnly Property E36Column() As System.Data.DataColumn
            Get
                Return Me.dcE36
            End Get
        End Property

        Public ReadOnly Property E37Art32Column() As System.Data.DataColumn
            Get
                Return Me.dcE37Art32
            End Get
        End Property

        Public ReadOnly Property E37AltreColumn() As System.Data.DataColumn
            Get
                Return Me.dcE37Altre
            End Get
        End Property

        Public ReadOnly Property E37Column() As System.Data.DataColumn
            Get
                Return Me.dcE37
            End Get
        End Property

        Public ReadOnly Property E38Column() As System.Data.DataColumn
            Get
                Return Me.dcE38
            End Get
        End Property

        Public ReadOnly Property E39Column() As System.Data.DataColumn
            Get
                Return Me.dcE39
            End Get
        End Property

        Public ReadOnly Property E40Column() As System.Data.DataColumn
            Get
                Return Me.dcE40
            End Get
        End Property

        Public ReadOnly Property E50Column() As System.Data.DataColumn
            Get
                Return Me.dcE50
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        ''' <summary>
        ''' This column gets its value from the table's counter at row creation. FindByKey does not
        ''' search on it.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Counts every DataRow in Rows, including rows marked Deleted that AcceptChanges has not
        ''' yet removed. Rows made by New_IVA_016Row but never added are not counted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_016Row
            Get
                ' Rows(index) throws IndexOutOfRangeException when the index is below 0, or at or
                ' beyond Count. The cast succeeds because NewRowFromBuilder makes every row of
                ' this table an _IVA_016Row.
                Return CType(Me.Rows(index), _IVA_016Row)
            End Get
        End Property

        ''' <summary>
        ''' Returns a table with the same columns and constraints but no rows.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim dt As _IVA_016DataTable
            ' The cast relies on MyBase.Clone creating an instance of this same class, not a plain
            ' DataTable.
            dt = CType(MyBase.Clone, _IVA_016DataTable)
            ' InitVars runs on the copy before it is returned, so the copy is ready to use through
            ' bridator typed accessors as soon as the caller gets it.
            dt.InitVars()
            Return dt
        End Function

        ''' <summary>
        ''' NewRow builds the row through NewRowFromBuilder, so the cast holds. The row starts with
        ''' DBNull in most columns and its Sys_Identity already filled in.
        ''' </summary>
        Public Function New_IVA_016Row() As _IVA_016Row
            ' The new row is detached and is not counted, found or enumerated until it is added.
            ' Bridator Sys_Identity value has already been used up at this point.
            Return CType(Me.NewRow, _IVA_016Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once. DataRow.Delete, by contrast,
        ''' only marks the row, so a removed row leaves no Deleted state behind for change tracking.
        ''' The row must belong to this table, or ADO.NET throws ArgumentException.
        ''' </summary>
        Public Sub Remove_IVA_016Row(ByVal row As _IVA_016Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Rows.Add checks the table's rules at this point. A missing Sys_NumDic gives
        ''' NoNullAllowedException, and a key triple already present gives ConstraintException. A
        ''' row that already belongs to a table gives ArgumentException. Once added, the row is in
        ''' Added state and counted by Count.
        ''' </summary>
        Public Sub Add_IVA_016Row(ByVal row As _IVA_016Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Walks Rows directly, so rows marked Deleted appear too. Adding or removing rows while
        ''' iterating throws InvalidOperationException. Each item comes back typed as Object and can
        ''' be cast to _IVA_016Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' ADO.NET calls this each time the table needs a row object, both from NewRow and when
        ''' loading data. The casts in Item, New_IVA_016Row and FindByKey depend on this.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _IVA_016Row(builder)
        End Function

        ''' <summary>
        ''' Tells ADO.NET which row type to use when it builds row arrays for this table, matching
        ''' the rows made by NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_016Row)
        End Function

        ''' <summary>
        ''' Rows.Find searches the primary key set by the constraint in InitClass, with values in
        ''' key order. If no row matches, it returns Nothing and the cast passes Nothing through, so
        ''' the caller must check the result. For example, FindByKey("A", "B", "1") finds the row
        ''' stored with those three values, not one whose Sys_NumArc is "2".
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _IVA_016Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _IVA_016Row)
        End Function
    End Class

    '''<summary>
    ''' Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _IVA_016Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
		
        ''' <summary>
        ''' Set in the constructor; each property accessor goes through it to reach its column. The
        ''' class's DebuggerStepThrough attribute makes the debugger step over these members instead
        ''' of into them.
        ''' </summary>
        Private dtIVA_016 As _IVA_016DataTable
		
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            ' MyBase.New must run first, because Me.Table is only set once the base DataRow has
            ' been built from rb.
            MyBase.New(rb)
            ' The owning table is stored once, so each accessor reaches bridator column without casting
            ' Me.Table on every call. The constructor is Friend, so rows are made only through the
            ' table's NewRow.
            Me.dtIVA_016 = CType(Me.Table, _IVA_016DataTable)
        End Sub

        ''' <summary>
        ''' Each row property reads the field through Me(column), which gives its current value, and
        ''' passes that value and the column name to GetFieldString. On a row marked Deleted,
        ''' Me(column) throws DeletedRowInaccessibleException before the helper is reached.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_016.FLAGColumn), Me.dtIVA_016.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter passes the field's current value, the new value and the column name
                ' to SetField. Any value that ends up in this column is still bound by its
                ' MaxLength of 1.
                SetField(Me(Me.dtIVA_016.FLAGColumn), Value, Me.dtIVA_016.FLAGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatVar follows the same read and write pattern as FLAG. Its column holds at most 6
        ''' characters, so the string read back is never longer.
        ''' </summary>
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_016.DatVarColumn), Me.dtIVA_016.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIVA_016.DatVarColumn), Value, Me.dtIVA_016.DatVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' OraVar follows the same pattern, with a 4-character limit on its column.
        ''' </summary>
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_016.OraVarColumn), Me.dtIVA_016.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIVA_016.OraVarColumn), Value, Me.dtIVA_016.OraVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' FlagEdit follows the same pattern as FLAG, with the same 1-character limit on its
        ''' column.
        ''' </summary>
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_016.FlagEditColumn), Me.dtIVA_016.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIVA_016.FlagEditColumn), Value, Me.dtIVA_016.FlagEditColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
