' Defines the schema of a typed ADO.NET DataTable nested in ds760_054 and routes every row it
' makes through one row class. InitClass creates string, Short, Long and Integer columns in a
' fixed order, stores each in a field, and finishes with a composite unique key. Each column
' property returns one of those fields. NewRowFromBuilder and GetRowType make every row a
' _760_054Row, which the indexer, New_760_054Row and the enumerator hand back. Add_760_054Row and
' Remove_760_054Row work directly on Rows, so the key and non-null rules are checked only when a
' row is added or a key value changes.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_054
    Inherits DataSetBase

    Partial Public Class _760_054DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Builds the whole schema in one pass: each column is created, given any length or null
        ''' rule, and added to the column collection. The constraint comes last because all three of
        ''' its columns must already be in the collection, or adding it throws. Column ordinals
        ''' follow the order of the Add calls, so FLAG is 0, DatVar 1, OraVar 2, FlagEdit 3,
        ''' ChiavePadre 4, ChiaveCustom 5, Calc_H 6 and TotMin_I 7. Inserting or moving a line here
        ''' shifts every later ordinal and changes what code reading values by position gets.
        ''' </summary>
        Private Sub InitClass()
            ' Every column is built with a null expression, so none is computed and each value
            ' exists only once code assigns it. MappingType.Element makes each column an XML
            ' element when the DataSet is written or read as XML.
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength applies to String columns. Assigning a longer string, such as "AB" where
            ' the limit is 1, throws an ArgumentException instead of truncating the value.
            dcFLAG.MaxLength = 1
            columns.Add(dcFLAG)
            ' DatVar and OraVar are text of at most six and four characters, not DateTime values.
            ' Sorting, Select filters and comparisons on them are therefore string comparisons,
            ' and no format is checked when they are set.
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            columns.Add(dcFlagEdit)
            ' ChiavePadre and ChiaveCustom start as ordinary nullable strings. They become
            ' non-nullable only when the constraint at the end of this method makes them part of
            ' the primary key, so that rule is not in force until InitClass has finished.
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' ExtendedProperties is a metadata bag that ADO.NET stores but never acts on, so no
            ' uniqueness or null check comes from this entry. Adding the same key twice to one
            ' column's ExtendedProperties throws, so this line must run only once per column.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            columns.Add(dcChiaveCustom)
            ' Calc_H is a 16-bit Short, so it holds -32768 through 32767. Assigning 40000 is
            ' rejected with an exception rather than wrapping around. Like the other value columns
            ' it accepts DBNull and starts as DBNull on a new row.
            dcCalc_H = New DataColumn("Calc_H", GetType(Short), Nothing, System.Data.MappingType.Element)
            columns.Add(dcCalc_H)
            ' All totals from here on are Long columns, so they hold whole numbers only. A value
            ' with a fractional part is converted when assigned and does not keep bridator decimals.
            dcTotMin_I = New DataColumn("TotMin_I", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' No DefaultValue is set, so a new row holds DBNull in every Long column, not 0. Code
            ' that adds these totals must test for DBNull first, because converting a DBNull field
            ' to Long throws.
            columns.Add(dcTotMin_I)
            dcTotRedPart_I = New DataColumn("TotRedPart_I", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcTotRedPart_I)
            dcTotPerPart_I = New DataColumn("TotPerPart_I", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcTotPerPart_I)
            dcTotPerdIll_I = New DataColumn("TotPerdIll_I", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcTotPerdIll_I)
            dcTotSocSemp_I = New DataColumn("TotSocSemp_I", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcTotSocSemp_I)
            dcTotRit_I = New DataColumn("TotRit_I", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcTotRit_I)
            dcTotCre_I = New DataColumn("TotCre_I", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcTotCre_I)
            dcTotOrd_I = New DataColumn("TotOrd_I", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcTotOrd_I)
            dcTotOne_I = New DataColumn("TotOne_I", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcTotOne_I)
            dcTotImpEst_I = New DataColumn("TotImpEst_I", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcTotImpEst_I)
            dcTotMin_II = New DataColumn("TotMin_II", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcTotMin_II)
            dcTotRedPart_II = New DataColumn("TotRedPart_II", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcTotRedPart_II)
            dcTotPerPart_II = New DataColumn("TotPerPart_II", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcTotPerPart_II)
            dcTotPerdIll_II = New DataColumn("TotPerdIll_II", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcTotPerdIll_II)
            dcTotRit_II = New DataColumn("TotRit_II", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcTotRit_II)
            dcTotOrd_II = New DataColumn("TotOrd_II", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcTotOrd_II)
            dcTotCre_II = New DataColumn("TotCre_II", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcTotCre_II)
            dcTotOne_II = New DataColumn("TotOne_II", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcTotOne_II)
            dcTotImpEst_II = New DataColumn("TotImpEst_II", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcTotImpEst_II)
            ' The H columns from here to H23Trust are independent stored values. No expression or
            ' constraint ties a Trust or _PN column to its base column, so nothing in the table
            ' keeps them consistent with one another.
            dcH7RedMin = New DataColumn("H7RedMin", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH7RedMin)
            dcH7 = New DataColumn("H7", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH7)
            dcH8 = New DataColumn("H8", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH8)
            dcH9PerdOrd = New DataColumn("H9PerdOrd", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH9PerdOrd)
            dcH9 = New DataColumn("H9", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH9)
            dcH9Trust = New DataColumn("H9Trust", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH9Trust)
            dcH10 = New DataColumn("H10", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH10)
            dcH11 = New DataColumn("H11", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH11)
            dcH12PerdPiena = New DataColumn("H12PerdPiena", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH12PerdPiena)
            dcH12 = New DataColumn("H12", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH12)
            dcH14 = New DataColumn("H14", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH14)
            dcH14_TrustPN = New DataColumn("H14_TrustPN", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH14_TrustPN)
            dcH15 = New DataColumn("H15", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH15)
            dcH16 = New DataColumn("H16", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH16)
            dcH16Trust = New DataColumn("H16Trust", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH16Trust)
            dcH17 = New DataColumn("H17", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH17)
            dcH17Trust = New DataColumn("H17Trust", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH17Trust)
            dcH18c1 = New DataColumn("H18c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH18c1)
            dcH18c2 = New DataColumn("H18c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH18c2)
            dcH18c1Trust = New DataColumn("H18c1Trust", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH18c1Trust)
            dcH18Trust_PN = New DataColumn("H18Trust_PN", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH18Trust_PN)
            dcH19Trust_PN = New DataColumn("H19Trust_PN", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH19Trust_PN)
            dcH19 = New DataColumn("H19", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH19)
            dcH20 = New DataColumn("H20", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH20)
            dcH21 = New DataColumn("H21", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH21)
            dcH22 = New DataColumn("H22", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH22)
            dcH22Trust_PN = New DataColumn("H22Trust_PN", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH22Trust_PN)
            dcH23 = New DataColumn("H23", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH23)
            dcH23Trust = New DataColumn("H23Trust", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH23Trust)
            dcTotReddOrd_I = New DataColumn("TotReddOrd_I", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcTotReddOrd_I)
            dcTotReddOrd_II = New DataColumn("TotReddOrd_II", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcTotReddOrd_II)
            dcTotPerdOrd_I = New DataColumn("TotPerdOrd_I", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcTotPerdOrd_I)
            dcTotPerdOrd_II = New DataColumn("TotPerdOrd_II", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcTotPerdOrd_II)
            dcTotPerdOrdPiena_I = New DataColumn("TotPerdOrdPiena_I", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcTotPerdOrdPiena_I)
            dcTotPerdOrdPiena_II = New DataColumn("TotPerdOrdPiena_II", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcTotPerdOrdPiena_II)
            ' Unlike its neighbours this column has no _I or _II suffix. It is a separate stored
            ' value, and nothing in the table derives it from TotPerdOrdPiena_I or
            ' TotPerdOrdPiena_II.
            dcTotPerdOrdPiena = New DataColumn("TotPerdOrdPiena", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcTotPerdOrdPiena)
            dcTotAccCed = New DataColumn("TotAccCed", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcTotAccCed)
            ' NumRS61, NumSezI and NumSezII are Short counters. Together with Calc_H they are the
            ' only Short columns, and each is limited to 32767.
            dcNumRS61 = New DataColumn("NumRS61", GetType(Short), Nothing, System.Data.MappingType.Element)
            columns.Add(dcNumRS61)
            dcNumSezI = New DataColumn("NumSezI", GetType(Short), Nothing, System.Data.MappingType.Element)
            columns.Add(dcNumSezI)
            dcNumSezII = New DataColumn("NumSezII", GetType(Short), Nothing, System.Data.MappingType.Element)
            columns.Add(dcNumSezII)
            ' The _Ires columns repeat many of the names above as separate values. Each one is
            ' independent and no expression links it to bridator counterpart.
            dcTotMin_I_Ires = New DataColumn("TotMin_I_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcTotMin_I_Ires)
            dcTotRedPart_I_Ires = New DataColumn("TotRedPart_I_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcTotRedPart_I_Ires)
            dcTotPerPart_I_Ires = New DataColumn("TotPerPart_I_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcTotPerPart_I_Ires)
            dcTotPerdIll_I_Ires = New DataColumn("TotPerdIll_I_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcTotPerdIll_I_Ires)
            dcTotSocSemp_I_Ires = New DataColumn("TotSocSemp_I_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcTotSocSemp_I_Ires)
            dcTotMin_II_Ires = New DataColumn("TotMin_II_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcTotMin_II_Ires)
            dcTotRedPart_II_Ires = New DataColumn("TotRedPart_II_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcTotRedPart_II_Ires)
            dcTotPerPart_II_Ires = New DataColumn("TotPerPart_II_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcTotPerPart_II_Ires)
            dcTotPerdIll_II_Ires = New DataColumn("TotPerdIll_II_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcTotPerdIll_II_Ires)
            dcH7RedMin_Ires = New DataColumn("H7RedMin_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH7RedMin_Ires)
            dcH7_Ires = New DataColumn("H7_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH7_Ires)
            dcH8_Ires = New DataColumn("H8_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH8_Ires)
            dcH9_Perd_Ires = New DataColumn("H9_Perd_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH9_Perd_Ires)
            dcH9PerdOrd_Ires = New DataColumn("H9PerdOrd_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH9PerdOrd_Ires)
            dcH9_Ires = New DataColumn("H9_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH9_Ires)
            ' This name ends in _Ire rather than _Ires like its neighbours, so any lookup by name
            ' string must use that exact spelling.
            dcH9PerditeResidue_Ire = New DataColumn("H9PerditeResidue_Ire", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH9PerditeResidue_Ire)
            dcH9_TrustIll_Ires = New DataColumn("H9_TrustIll_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH9_TrustIll_Ires)
            dcH10_Ires = New DataColumn("H10_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH10_Ires)
            dcH11_Ires = New DataColumn("H11_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH11_Ires)
            dcH12PerdPiena_Ires = New DataColumn("H12PerdPiena_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH12PerdPiena_Ires)
            dcH12_Ires = New DataColumn("H12_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH12_Ires)
            dcH14_Ires = New DataColumn("H14_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH14_Ires)
            dcH14_TrustPN_Ires = New DataColumn("H14_TrustPN_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH14_TrustPN_Ires)
            dcH15_Ires = New DataColumn("H15_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH15_Ires)
            dcH16Trust_Ires = New DataColumn("H16Trust_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH16Trust_Ires)
            dcH16_Ires = New DataColumn("H16_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            columns.Add(dcH16_Ires)
            ' BarStudiSezI and BarStudiSezII hold one character each. An empty string is a stored
            ' value distinct from DBNull, and a two-character string is rejected.
            dcBarStudiSezI = New DataColumn("BarStudiSezI", GetType(String), Nothing, System.Data.MappingType.Element)
            dcBarStudiSezI.MaxLength = 1
            columns.Add(dcBarStudiSezI)
            dcBarStudiSezII = New DataColumn("BarStudiSezII", GetType(String), Nothing, System.Data.MappingType.Element)
            dcBarStudiSezII.MaxLength = 1
            columns.Add(dcBarStudiSezII)
            ' Sys_NumArc is limited to three characters and becomes non-nullable once the key
            ' constraint includes it. A row therefore cannot be added without it, even though it
            ' is declared like the optional string columns.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            columns.Add(dcSys_NumArc)
            ' Sys_Identity is not part of the key; it is a counter generated by the table.
            ' AllowDBNull False does not block new rows, because AutoIncrement supplies a value
            ' for each one.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            ' With seed 1 and step 1, the first three rows this table creates get 1, 2 and 3. No
            ' constraint makes these values unique, so a value assigned explicitly can duplicate a
            ' generated one.
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            columns.Add(dcSys_Identity)
            ' Sys_NumDic has AllowDBNull False but no default and no auto-increment. A new row
            ' therefore holds DBNull here, and Add_760_054Row throws unless a value is assigned
            ' first.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            columns.Add(dcSys_NumDic)
            ' This constraint is also the primary key, because bridator last argument is True. The key
            ' is the three values ChiavePadre, ChiaveCustom and Sys_NumArc taken together, so two
            ' rows with the same ChiavePadre and ChiaveCustom can coexist if their Sys_NumArc
            ' differs. Only the first two columns carry the "PK" extended property, so anything
            ' reading that marker sees a narrower key than the one enforced here. Making these
            ' columns the primary key also sets AllowDBNull to False on all three. Adding a row
            ' that repeats a key, or that leaves one of the three null, throws. Rows.Find must be
            ' given the values in this column order. String comparison follows the table's
            ' CaseSensitive setting, which is off by default, so "ab" and "AB" count as the same
            ' key. The constraint name must be unique within the DataSet.
            Constraints.Add(New UniqueConstraint("Uqc760_054", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))
        End Sub

        '=============================== PROPRIETA =================================
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' Each column property returns the field assigned in InitClass. Code that holds
                ' one of these DataColumn objects must use it only with this table's rows, because
                ' a clone has bridator own column objects.
                Return dcFLAG
            End Get
        End Property
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property
        ''' <summary>
        ''' This and the ChiaveCustom and Sys_NumArc properties return the three key columns.
        ''' Changing one of their values on a row already in the table is checked against the unique
        ''' key at once, or at EndEdit if the row is being edited.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property
        Public ReadOnly Property Calc_HColumn() As DataColumn
            Get
                Return dcCalc_H
            End Get
        End Property
        Public ReadOnly Property TotMin_IColumn() As DataColumn
            Get
                Return dcTotMin_I
            End Get
        End Property
        Public ReadOnly Property TotRedPart_IColumn() As DataColumn
            Get
                Return dcTotRedPart_I
            End Get
        End Property
        Public ReadOnly Property TotPerPart_IColumn() As DataColumn
            Get
                Return dcTotPerPart_I
            End Get
        End Property
        Public ReadOnly Property TotPerdIll_IColumn() As DataColumn
            Get
                Return dcTotPerdIll_I
            End Get
        End Property
        Public ReadOnly Property TotSocSemp_IColumn() As DataColumn
            Get
                Return dcTotSocSemp_I
            End Get
        End Property
        Public ReadOnly Property TotRit_IColumn() As DataColumn
            Get
                Return dcTotRit_I
            End Get
        End Property
        Public ReadOnly Property TotCre_IColumn() As DataColumn
            Get
                Return dcTotCre_I
            End Get
        End Property
        Public ReadOnly Property TotOrd_IColumn() As DataColumn
            Get
                Return dcTotOrd_I
            End Get
        End Property
        Public ReadOnly Property TotOne_IColumn() As DataColumn
            Get
                Return dcTotOne_I
            End Get
        End Property
        Public ReadOnly Property TotImpEst_IColumn() As DataColumn
            Get
                Return dcTotImpEst_I
            End Get
        End Property
        Public ReadOnly Property TotMin_IIColumn() As DataColumn
            Get
                Return dcTotMin_II
            End Get
        End Property
        Public ReadOnly Property TotRedPart_IIColumn() As DataColumn
            Get
                Return dcTotRedPart_II
            End Get
        End Property
        Public ReadOnly Property TotPerPart_IIColumn() As DataColumn
            Get
                Return dcTotPerPart_II
            End Get
        End Property
        Public ReadOnly Property TotPerdIll_IIColumn() As DataColumn
            Get
                Return dcTotPerdIll_II
            End Get
        End Property
        Public ReadOnly Property TotRit_IIColumn() As DataColumn
            Get
                Return dcTotRit_II
            End Get
        End Property
        Public ReadOnly Property TotOrd_IIColumn() As DataColumn
            Get
                Return dcTotOrd_II
            End Get
        End Property
        Public ReadOnly Property TotCre_IIColumn() As DataColumn
            Get
                Return dcTotCre_II
            End Get
        End Property
        Public ReadOnly Property TotOne_IIColumn() As DataColumn
            Get
                Return dcTotOne_II
            End Get
        End Property
        Public ReadOnly Property TotImpEst_IIColumn() As DataColumn
            Get
                Return dcTotImpEst_II
            End Get
        End Property
        Public ReadOnly Property H7RedMinColumn() As DataColumn
            Get
                Return dcH7RedMin
            End Get
        End Property
        Public ReadOnly Property H7Column() As DataColumn
            Get
                Return dcH7
            End Get
        End Property
        Public ReadOnly Property H8Column() As DataColumn
            Get
                Return dcH8
            End Get
        End Property
        Public ReadOnly Property H9PerdOrdColumn() As DataColumn
            Get
                Return dcH9PerdOrd
            End Get
        End Property
        Public ReadOnly Property H9Column() As DataColumn
            Get
                Return dcH9
            End Get
        End Property
        Public ReadOnly Property H9TrustColumn() As DataColumn
            Get
                Return dcH9Trust
            End Get
        End Property
        Public ReadOnly Property H10Column() As DataColumn
            Get
                Return dcH10
            End Get
        End Property
        Public ReadOnly Property H11Column() As DataColumn
            Get
                Return dcH11
            End Get
        End Property
        Public ReadOnly Property H12PerdPienaColumn() As DataColumn
            Get
                Return dcH12PerdPiena
            End Get
        End Property
        Public ReadOnly Property H12Column() As DataColumn
            Get
                Return dcH12
            End Get
        End Property
        Public ReadOnly Property H14Column() As DataColumn
            Get
                Return dcH14
            End Get
        End Property
        Public ReadOnly Property H14_TrustPNColumn() As DataColumn
            Get
                Return dcH14_TrustPN
            End Get
        End Property
        Public ReadOnly Property H15Column() As DataColumn
            Get
                Return dcH15
            End Get
        End Property
        Public ReadOnly Property H16Column() As DataColumn
            Get
                Return dcH16
            End Get
        End Property
        Public ReadOnly Property H16TrustColumn() As DataColumn
            Get
                Return dcH16Trust
            End Get
        End Property
        Public ReadOnly Property H17Column() As DataColumn
            Get
                Return dcH17
            End Get
        End Property
        Public ReadOnly Property H17TrustColumn() As DataColumn
            Get
                Return dcH17Trust
            End Get
        End Property
        Public ReadOnly Property H18c1Column() As DataColumn
            Get
                Return dcH18c1
            End Get
        End Property
        Public ReadOnly Property H18c2Column() As DataColumn
            Get
                Return dcH18c2
            End Get
        End Property
        Public ReadOnly Property H18c1TrustColumn() As DataColumn
            Get
                Return dcH18c1Trust
            End Get
        End Property
        Public ReadOnly Property H18Trust_PNColumn() As DataColumn
            Get
                Return dcH18Trust_PN
            End Get
        End Property
        Public ReadOnly Property H19Trust_PNColumn() As DataColumn
            Get
                Return dcH19Trust_PN
            End Get
        End Property
        Public ReadOnly Property H19Column() As DataColumn
            Get
                Return dcH19
            End Get
        End Property
        Public ReadOnly Property H20Column() As DataColumn
            Get
                Return dcH20
            End Get
        End Property
        Public ReadOnly Property H21Column() As DataColumn
            Get
                Return dcH21
            End Get
        End Property
        Public ReadOnly Property H22Column() As DataColumn
            Get
                Return dcH22
            End Get
        End Property
        Public ReadOnly Property H22Trust_PNColumn() As DataColumn
            Get
                Return dcH22Trust_PN
            End Get
        End Property
        Public ReadOnly Property H23Column() As DataColumn
            Get
                Return dcH23
            End Get
        End Property
        Public ReadOnly Property H23TrustColumn() As DataColumn
            Get
                Return dcH23Trust
            End Get
        End Property
        Public ReadOnly Property TotReddOrd_IColumn() As DataColumn
            Get
                Return dcTotReddOrd_I
            End Get
        End Property
        Public ReadOnly Property TotReddOrd_IIColumn() As DataColumn
            Get
                Return dcTotReddOrd_II
            End Get
        End Property
        Public ReadOnly Property TotPerdOrd_IColumn() As DataColumn
            Get
                Return dcTotPerdOrd_I
            End Get
        End Property
        Public ReadOnly Property TotPerdOrd_IIColumn() As DataColumn
            Get
                Return dcTotPerdOrd_II
            End Get
        End Property
        Public ReadOnly Property TotPerdOrdPiena_IColumn() As DataColumn
            Get
                Return dcTotPerdOrdPiena_I
            End Get
        End Property
        Public ReadOnly Property TotPerdOrdPiena_IIColumn() As DataColumn
            Get
                Return dcTotPerdOrdPiena_II
            End Get
        End Property
        Public ReadOnly Property TotPerdOrdPienaColumn() As DataColumn
            Get
                Return dcTotPerdOrdPiena
            End Get
        End Property
        Public ReadOnly Property TotAccCedColumn() As DataColumn
            Get
                Return dcTotAccCed
            End Get
        End Property
        ''' <summary>
        ''' These Short columns accept only 16-bit values, so a number copied into them from one of
        ''' the Long totals must fit in that range or the assignment fails.
        ''' </summary>
        Public ReadOnly Property NumRS61Column() As DataColumn
            Get
                Return dcNumRS61
            End Get
        End Property
        Public ReadOnly Property NumSezIColumn() As DataColumn
            Get
                Return dcNumSezI
            End Get
        End Property
        Public ReadOnly Property NumSezIIColumn() As DataColumn
            Get
                Return dcNumSezII
            End Get
        End Property
        Public ReadOnly Property TotMin_I_IresColumn() As DataColumn
            Get
                Return dcTotMin_I_Ires
            End Get
        End Property
        Public ReadOnly Property TotRedPart_I_IresColumn() As DataColumn
            Get
                Return dcTotRedPart_I_Ires
            End Get
        End Property
        Public ReadOnly Property TotPerPart_I_IresColumn() As DataColumn
            Get
                Return dcTotPerPart_I_Ires
            End Get
        End Property
        Public ReadOnly Property TotPerdIll_I_IresColumn() As DataColumn
            Get
                Return dcTotPerdIll_I_Ires
            End Get
        End Property
        Public ReadOnly Property TotSocSemp_I_IresColumn() As DataColumn
            Get
                Return dcTotSocSemp_I_Ires
            End Get
        End Property
        Public ReadOnly Property TotMin_II_IresColumn() As DataColumn
            Get
                Return dcTotMin_II_Ires
            End Get
        End Property
        Public ReadOnly Property TotRedPart_II_IresColumn() As DataColumn
            Get
                Return dcTotRedPart_II_Ires
            End Get
        End Property
        Public ReadOnly Property TotPerPart_II_IresColumn() As DataColumn
            Get
                Return dcTotPerPart_II_Ires
            End Get
        End Property
        Public ReadOnly Property TotPerdIll_II_IresColumn() As DataColumn
            Get
                Return dcTotPerdIll_II_Ires
            End Get
        End Property
        Public ReadOnly Property H7RedMin_IresColumn() As DataColumn
            Get
                Return dcH7RedMin_Ires
            End Get
        End Property
        Public ReadOnly Property H7_IresColumn() As DataColumn
            Get
                Return dcH7_Ires
            End Get
        End Property
        Public ReadOnly Property H8_IresColumn() As DataColumn
            Get
                Return dcH8_Ires
            End Get
        End Property
        Public ReadOnly Property H9_Perd_IresColumn() As DataColumn
            Get
                Return dcH9_Perd_Ires
            End Get
        End Property
        Public ReadOnly Property H9PerdOrd_IresColumn() As DataColumn
            Get
                Return dcH9PerdOrd_Ires
            End Get
        End Property
        Public ReadOnly Property H9_IresColumn() As DataColumn
            Get
                Return dcH9_Ires
            End Get
        End Property
        Public ReadOnly Property H9PerditeResidue_IreColumn() As DataColumn
            Get
                Return dcH9PerditeResidue_Ire
            End Get
        End Property
        Public ReadOnly Property H9_TrustIll_IresColumn() As DataColumn
            Get
                Return dcH9_TrustIll_Ires
            End Get
        End Property
        Public ReadOnly Property H10_IresColumn() As DataColumn
            Get
                Return dcH10_Ires
            End Get
        End Property
        Public ReadOnly Property H11_IresColumn() As DataColumn
            Get
                Return dcH11_Ires
            End Get
        End Property
        Public ReadOnly Property H12PerdPiena_IresColumn() As DataColumn
            Get
                Return dcH12PerdPiena_Ires
            End Get
        End Property
        Public ReadOnly Property H12_IresColumn() As DataColumn
            Get
                Return dcH12_Ires
            End Get
        End Property
        Public ReadOnly Property H14_IresColumn() As DataColumn
            Get
                Return dcH14_Ires
            End Get
        End Property
        Public ReadOnly Property H14_TrustPN_IresColumn() As DataColumn
            Get
                Return dcH14_TrustPN_Ires
            End Get
        End Property
        Public ReadOnly Property H15_IresColumn() As DataColumn
            Get
                Return dcH15_Ires
            End Get
        End Property
        Public ReadOnly Property H16Trust_IresColumn() As DataColumn
            Get
                Return dcH16Trust_Ires
            End Get
        End Property
        Public ReadOnly Property H16_IresColumn() As DataColumn
            Get
                Return dcH16_Ires
            End Get
        End Property
        Public ReadOnly Property BarStudiSezIColumn() As DataColumn
            Get
                Return dcBarStudiSezI
            End Get
        End Property
        Public ReadOnly Property BarStudiSezIIColumn() As DataColumn
            Get
                Return dcBarStudiSezII
            End Get
        End Property
        ''' <summary>
        ''' The column returned here is part of the enforced key, even though it sits among the Sys_
        ''' columns at the end of the schema.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property
        ''' <summary>
        ''' This is the live schema column, so changing a property on it, such as AutoIncrementSeed,
        ''' changes how this table numbers the rows it creates afterwards.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        ''' <summary>
        ''' Callers can use this reference to set Sys_NumDic before adding a row. That step is
        ''' required because the column rejects DBNull.
        ''' </summary>
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count includes rows that Delete left in the Deleted state until AcceptChanges
        ''' removes them, so a loop from 0 to Count - 1 can meet such rows. A row taken out with
        ''' Remove_760_054Row lowers the count at once.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index runs from 0 to Count - 1, and anything outside that range throws. A row
        ''' returned here may be marked deleted, and reading bridator fields then throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_054Row
            Get
                ' The cast holds because every row this table creates comes from
                ' NewRowFromBuilder.
                Return CType(Rows(index), _760_054Row)
            End Get
        End Property

        ''' <summary>
        ''' Returns a table with the same columns and constraints but no rows.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone creates the copy as an instance of this same class, which is why the
            ' CType to _760_054DataTable succeeds.
            Dim cln As _760_054DataTable = CType(MyBase.Clone(), _760_054DataTable)
            ' InitVars is called on the copy, not on Me, so the returned table has gone through
            ' that call before any caller reads it.
            cln.InitVars()
            Return cln
        End Function


        '=============================== METODI =================================
        Public Function New_760_054Row() As _760_054Row
            ' NewRow builds a detached row through NewRowFromBuilder, with DBNull in the value
            ' columns and the next Sys_Identity value already set. The row is not in Rows, and
            ' Count does not change, until it is passed to Add_760_054Row.
            Return CType(NewRow(), _760_054Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out immediately instead of marking it Deleted, so no pending
        ''' delete is recorded. Where a tracked delete is wanted, the row's own Delete method does
        ''' that. Passing a row that is not in this table throws.
        ''' </summary>
        Public Sub Remove_760_054Row(ByVal row As _760_054Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Rows.Add is where the schema rules are checked. It throws if the row repeats an existing
        ''' ChiavePadre, ChiaveCustom and Sys_NumArc combination, leaves any of those or Sys_NumDic
        ''' null, or already belongs to a table. On success the row's state becomes Added and Count
        ''' rises by one.
        ''' </summary>
        Public Sub Add_760_054Row(ByVal row As _760_054Row)
            rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the DataRowCollection directly, so each item is returned as an Object that is
        ''' a _760_054Row, and callers cast it. Rows in the Deleted state are included, as they are
        ''' in Count.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' The base DataTable calls this whenever it creates a row, both for NewRow and for rows
        ''' loaded or imported into the table. This override makes every row a _760_054Row, which
        ''' lets the casts in Item and New_760_054Row succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _760_054Row(builder)
        End Function

        ''' <summary>
        ''' Must name the same type that NewRowFromBuilder creates. The base class uses this type
        ''' when it builds arrays of rows, so a mismatch with the override above would make those
        ''' arrays reject the rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_054Row)
        End Function

    End Class 'End Of DataTable Class


End Class
