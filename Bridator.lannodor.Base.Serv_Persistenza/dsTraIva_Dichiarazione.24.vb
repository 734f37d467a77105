Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase
    Partial Public Class _IVA_016Row
        Inherits DataRowBase

#Region " Private Variables "

#End Region


#Region " Columns variables "

#Region "      E38     "


        ''' <summary>
        ''' The plain form always passes False as the flag, so it reads the same value as
        ''' E38(False). E39, E40 and E50 follow the same pattern.
        ''' </summary>
        Public Property E38() As Long
            Get
                ' Me(dtIVA_016.E38Column) reads the cell through the DataRow indexer. For an empty
                ' cell the indexer returns DBNull.Value instead of throwing, so GetFieldlong gets
                ' that raw Object plus the column name and decides how to produce a Long from it.
                ' The indexer itself throws when the row is deleted, when the column object is
                ' Nothing, or when the column belongs to another table.
                Return Me.GetFieldlong(Me(dtIVA_016.E38Column), dtIVA_016.E38Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The argument Me(dtIVA_016.E38Column) is evaluated before the call, so SetField
                ' receives the cell's current value, the new Value and the column name. The write
                ' goes through SetField rather than a plain indexer assignment, so whatever
                ' SetField adds to a write happens on every assignment of E38.
                Me.SetField(Me(dtIVA_016.E38Column), Value, dtIVA_016.E38Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that lets the caller choose the flag. Writes go only through the
        ''' plain E38 property, whose setter takes no flag.
        ''' </summary>
        Public ReadOnly Property E38(ByVal bolNegative As Boolean) As Long
            Get
                ' The same read as the plain getter, with bolNegative forwarded unchanged. For the
                ' same row state, E38(False) and E38 return the same value, so callers can switch
                ' between them without changing results.
                Return Me.GetFieldlong(Me(dtIVA_016.E38Column), dtIVA_016.E38Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region '      E38     

#Region "      E39     "


        ''' <summary>
        ''' E39 repeats the E38 template with only the column changed. Keep all three column
        ''' references pointing at the same column, or E39 and E39(False) would disagree.
        ''' </summary>
        Public Property E39() As Long
            Get
                Return Me.GetFieldlong(Me(dtIVA_016.E39Column), dtIVA_016.E39Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtIVA_016.E39Column), Value, dtIVA_016.E39Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic allows this overload beside the parameterless property because their
        ''' parameter lists differ. A call such as row.E39(True) resolves here, while row.E39
        ''' resolves to the read/write form.
        ''' </summary>
        Public ReadOnly Property E39(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtIVA_016.E39Column), dtIVA_016.E39Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region '      E39     

#Region "      E40     "


        ''' <summary>
        ''' E40 follows the same template. Both reads are tied to GetFieldlong and the return type
        ''' is Long, so changing the column type means editing the getter, the setter type and the
        ''' overload together.
        ''' </summary>
        Public Property E40() As Long
            Get
                Return Me.GetFieldlong(Me(dtIVA_016.E40Column), dtIVA_016.E40Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtIVA_016.E40Column), Value, dtIVA_016.E40Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E40(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtIVA_016.E40Column), dtIVA_016.E40Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region '      E40     

#Region "      E50     "


        ''' <summary>
        ''' E50 keeps the three-call shape of E38: two reads through GetFieldlong and one write
        ''' through SetField, all keyed by dtIVA_016.E50Column.
        ''' </summary>
        Public Property E50() As Long
            Get
                Return Me.GetFieldlong(Me(dtIVA_016.E50Column), dtIVA_016.E50Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtIVA_016.E50Column), Value, dtIVA_016.E50Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E50(ByVal bolNegative As Boolean) As Long
            Get
                ' This property has no setter, so passing True or False only changes what
                ' GetFieldlong is told while reading. Writes still go through the plain E50
                ' property.
                Return Me.GetFieldlong(Me(dtIVA_016.E50Column), dtIVA_016.E50Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region '      E50     

#Region "      Sys_NumArc     "


        ''' <summary>
        ''' The String and Integer fields use GetFieldString and GetFieldInt, which take no flag, so
        ''' they have no second overload.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                ' GetFieldString receives the raw cell, which may be DBNull.Value, along with the
                ' column name. How an empty cell turns into a String is decided inside that call,
                ' not here.
                Return Me.GetFieldString(Me(dtIVA_016.Sys_NumArcColumn), dtIVA_016.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' String is a reference type, so Value can be Nothing here. The property passes it
                ' to SetField as it is, with no check of its own.
                Me.SetField(Me(dtIVA_016.Sys_NumArcColumn), Value, dtIVA_016.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

#End Region '      Sys_NumArc     

#Region "      Sys_Identity     "


        ''' <summary>
        ''' Sys_Identity is read through GetFieldInt and typed Integer, so no value outside the
        ''' Int32 range can come back through this property.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(dtIVA_016.Sys_IdentityColumn), dtIVA_016.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Value is an Integer, so this setter cannot write a number outside the Int32
                ' range, whatever the width of the underlying column.
                Me.SetField(Me(dtIVA_016.Sys_IdentityColumn), Value, dtIVA_016.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

#End Region '      Sys_Identity     

#Region "      Sys_NumDic     "


        ''' <summary>
        ''' Sys_NumDic uses the same Integer pattern as Sys_Identity. Both, together with
        ''' Sys_NumArc, also have matching fields on the IVA_017 table below.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(dtIVA_016.Sys_NumDicColumn), dtIVA_016.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dtIVA_016.Sys_NumDicColumn), Value, dtIVA_016.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region '      Sys_NumDic     

#End Region


#Region " Relations "

#Region " Ritorna la riga genitore in IVA_001 "

        '''Ritorna _IVA_001Row - Riga genitore della tabella IVA_001
        Public Property _IVA_001RowParent() As dsTraIva_Dichiarazione._IVA_001Row
            Get
                ' The relation is looked up by the name "IVA_001IVA_016", which must match the
                ' relation defined in the dataset. When the row has no parent, GetParentRow
                ' returns Nothing and the cast passes it through; a parent row of another type
                ' makes the cast throw.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("IVA_001IVA_016")), dsTraIva_Dichiarazione._IVA_001Row)
            End Get
            Set(ByVal value As dsTraIva_Dichiarazione._IVA_001Row)
                ' SetParentRow copies the key of value into this row's linking columns. value must
                ' come from the relation's parent table, or the call throws.
                Me.SetParentRow(value, Me.Table.ParentRelations("IVA_001IVA_016"))
            End Set
        End Property

#End Region

#End Region

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _IVA_017DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region "  Column var and property  "

        ''' <summary>
        ''' InitVars fills each field from the column of the same name. A field added here needs bridator
        ''' line there too, or it stays Nothing.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcForzaDati As DataColumn
        Private dcCalcF As DataColumn
        ''' <summary>
        ''' The F1 to F13 fields come in Imp and Iva pairs declared side by side. InitVars assigns
        ''' them in the same order, so a field without a matching assignment is easy to spot by
        ''' comparing the two lists.
        ''' </summary>
        Private dcF1Imp As DataColumn
        Private dcF1Iva As DataColumn
        Private dcF2Imp As DataColumn
        Private dcF2Iva As DataColumn
        Private dcF3Imp As DataColumn
        Private dcF3Iva As DataColumn
        Private dcF4Imp As DataColumn
        Private dcF4Iva As DataColumn
        Private dcF5Imp As DataColumn
        Private dcF5Iva As DataColumn
        Private dcF6Imp As DataColumn
        Private dcF6Iva As DataColumn
        Private dcF7Imp As DataColumn
        Private dcF7Iva As DataColumn
        Private dcF8Imp As DataColumn
        Private dcF8Iva As DataColumn
        Private dcF9Imp As DataColumn
        Private dcF9Iva As DataColumn
        Private dcF10Imp As DataColumn
        Private dcF10Iva As DataColumn
        Private dcF11Imp As DataColumn
        Private dcF11Iva As DataColumn
        Private dcF12Imp As DataColumn
        Private dcF12Iva As DataColumn
        Private dcF13Imp As DataColumn
        Private dcF13Iva As DataColumn
        Private dcF17 As DataColumn
        Private dcF18Ins As DataColumn
        Private dcF18BeniUsati As DataColumn
        Private dcF18c1 As DataColumn
        Private dcF18c2 As DataColumn
        ''' <summary>
        ''' Several items come as a Man column next to a plain one: F19c1Man and F19c1, F19c2Man and
        ''' F19c2, F29c4Man and F29c4, F34c10Man and F34c10. Each is a separate DataColumn field, so
        ''' code that works with one does not reach the other.
        ''' </summary>
        Private dcF19c1Man As DataColumn
        Private dcF19c1BeniUsati As DataColumn
        Private dcF19c2Man As DataColumn
        Private dcF19c2BeniUsati As DataColumn
        Private dcF19c1 As DataColumn
        Private dcF19c2 As DataColumn
        Private dcF20 As DataColumn
        Private dcF21 As DataColumn
        Private dcF22 As DataColumn
        Private dcF23AltrAcq As DataColumn
        Private dcF23Art32 As DataColumn
        Private dcF23 As DataColumn
        Private dcF24 As DataColumn
        Private dcF25c1 As DataColumn
        Private dcF25c2 As DataColumn
        Private dcF26 As DataColumn
        Private dcF26rip As DataColumn
        Private dcF27 As DataColumn
        Private dcF28AcqC1 As DataColumn
        Private dcF28AcqC2 As DataColumn
        Private dcF28ImpC1 As DataColumn
        Private dcF28ImpC2 As DataColumn
        Private dcF28AcqRsmC1 As DataColumn
        Private dcF28AcqRsmC2 As DataColumn
        Private dcF29Diff As DataColumn
        Private dcF29c1 As DataColumn
        Private dcF29c2 As DataColumn
        Private dcF29c3 As DataColumn
        Private dcF29c4Man As DataColumn
        Private dcF29c4 As DataColumn
        ''' <summary>
        ''' Sections 4 to 10 have a CalSez and BarSez pair each. Sections 1 to 3 have only BarSez
        ''' fields, plus the single CalcSez3_4 declared before them.
        ''' </summary>
        Private dcCalcSez3_4 As DataColumn
        Private dcBarSez1 As DataColumn
        Private dcBarSez2 As DataColumn
        Private dcBarSez3 As DataColumn
        Private dcCalSez4 As DataColumn
        Private dcBarSez4 As DataColumn
        Private dcCalSez5 As DataColumn
        Private dcBarSez5 As DataColumn
        Private dcCalSez6 As DataColumn
        Private dcBarSez6 As DataColumn
        Private dcCalSez7 As DataColumn
        Private dcBarSez7 As DataColumn
        Private dcCalSez8 As DataColumn
        Private dcBarSez8 As DataColumn
        Private dcCalSez9 As DataColumn
        Private dcBarSez9 As DataColumn
        Private dcCalSez10 As DataColumn
        Private dcBarSez10 As DataColumn
        Private dcF31c1 As DataColumn
        Private dcF31c2 As DataColumn
        Private dcF32 As DataColumn
        Private dcF33 As DataColumn
        Private dcF34OpEsentiVE As DataColumn
        Private dcF34OpEsentiEsc As DataColumn
        Private dcF34c1 As DataColumn
        Private dcF34c2 As DataColumn
        Private dcF34c3 As DataColumn
        Private dcF34c4 As DataColumn
        Private dcF34c5 As DataColumn
        Private dcF34c6 As DataColumn
        Private dcF34c7 As DataColumn
        Private dcF34c8 As DataColumn
        Private dcF34c9 As DataColumn
        Private dcF34Calc10 As DataColumn
        Private dcF34c10Man As DataColumn
        Private dcF34c10 As DataColumn
        Private dcF35 As DataColumn
        Private dcF36 As DataColumn
        Private dcF37 As DataColumn
        Private dcRipDaVE As DataColumn
        Private dcF38c1 As DataColumn
        Private dcF38c2 As DataColumn
        Private dcF39c1 As DataColumn
        Private dcF39c2 As DataColumn
        Private dcF40c1 As DataColumn
        Private dcF40c2 As DataColumn
        Private dcF41c1 As DataColumn
        Private dcF41c2 As DataColumn
        Private dcF42c1 As DataColumn
        Private dcF42c2 As DataColumn
        Private dcF43c1 As DataColumn
        Private dcF43c2 As DataColumn
        Private dcF44c1 As DataColumn
        Private dcF44c2 As DataColumn
        Private dcF45c1 As DataColumn
        Private dcF45c2 As DataColumn
        Private dcF46c1 As DataColumn
        Private dcF46c2 As DataColumn
        Private dcF47c1 As DataColumn
        Private dcF47c2 As DataColumn
        Private dcF48c1 As DataColumn
        Private dcF48c2 As DataColumn
        Private dcF49c1 As DataColumn
        Private dcF49c2 As DataColumn
        Private dcF51Iva As DataColumn
        Private dcF51 As DataColumn
        Private dcF52c1 As DataColumn
        Private dcF52c2 As DataColumn
        Private dcF53 As DataColumn
        Private dcF54 As DataColumn
        Private dcF55 As DataColumn
        Private dcF60OpOcc As DataColumn
        Private dcF60 As DataColumn
        Private dcF61 As DataColumn
        Private dcF62c1 As DataColumn
        Private dcF62c2 As DataColumn
        Private dcF70 As DataColumn
        Private dcF71 As DataColumn
        ''' <summary>
        ''' The row class of IVA_016 also exposes Sys_NumArc, Sys_Identity and Sys_NumDic, typed
        ''' String, Integer and Integer.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#End Region

        ''' <summary>
        ''' InitClass runs before the settings below, so the column set exists first. This is the
        ''' path that builds the table from scratch.
        ''' </summary>
        Friend Sub New()
            ' Lookups of this table by name in the dataset depend on this string.
            MyBase.New("IVA_017")
            ' InitClass runs after MyBase.New has returned, so the table name is already "IVA_017"
            ' while InitClass builds the column set.
            InitClass()
            ' The database name and the year belong to one yearly build and are repeated in the
            ' other constructor. Change both pairs together, or the two construction paths will
            ' reach different databases.
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 3
            ' ProgramNs gets the same literal in both constructors, so a table built by either
            ' path reports the same value.
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Only the name of table is taken here. Bridator columns are not copied and InitClass is not
        ''' called, so the columns must already exist on this instance before InitVars runs.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' Unlike the parameterless constructor, the name comes from table, so the result may
            ' be registered under a name other than "IVA_017".
            MyBase.New(table.TableName)
            ' These assignments run after MyBase.New returns, so they replace whatever the base
            ' constructor assigned to the same properties.
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            ' This value is also set in the parameterless constructor; keep the two equal.
            OrdineAggiornamento = 3
            ProgramNs = "lannodor"
        End Sub


        ''' <summary>
        ''' Columns(name) returns Nothing for a name the table does not hold, so a renamed or
        ''' missing column does not fail here; it fails later, at the first use of bridator field. Run
        ''' this again whenever columns are added or replaced, because the fields keep column
        ''' objects, not names.
        ''' </summary>
        Friend Sub InitVars()
            ' The assignments are independent of one another, so their order has no effect on the
            ' result. Keeping the order equal to the field list makes omissions visible. A column
            ' whose name no longer matches leaves its field Nothing without raising an error here.
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadre = Me.Columns("ChiavePadre")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcForzaDati = Me.Columns("ForzaDati")
            dcCalcF = Me.Columns("CalcF")
            dcF1Imp = Me.Columns("F1Imp")
            dcF1Iva = Me.Columns("F1Iva")
            dcF2Imp = Me.Columns("F2Imp")
            dcF2Iva = Me.Columns("F2Iva")
            dcF3Imp = Me.Columns("F3Imp")
            dcF3Iva = Me.Columns("F3Iva")
            dcF4Imp = Me.Columns("F4Imp")
            dcF4Iva = Me.Columns("F4Iva")
            dcF5Imp = Me.Columns("F5Imp")
            dcF5Iva = Me.Columns("F5Iva")
            dcF6Imp = Me.Columns("F6Imp")
            dcF6Iva = Me.Columns("F6Iva")
            dcF7Imp = Me.Columns("F7Imp")
            dcF7Iva = Me.Columns("F7Iva")
            dcF8Imp = Me.Columns("F8Imp")
            dcF8Iva = Me.Columns("F8Iva")
            dcF9Imp = Me.Columns("F9Imp")
            dcF9Iva = Me.Columns("F9Iva")
            dcF10Imp = Me.Columns("F10Imp")
            dcF10Iva = Me.Columns("F10Iva")
            dcF11Imp = Me.Columns("F11Imp")
            dcF11Iva = Me.Columns("F11Iva")
            dcF12Imp = Me.Columns("F12Imp")
            dcF12Iva = Me.Columns("F12Iva")
            dcF13Imp = Me.Columns("F13Imp")
            dcF13Iva = Me.Columns("F13Iva")
            dcF17 = Me.Columns("F17")
            dcF18Ins = Me.Columns("F18Ins")
            dcF18BeniUsati = Me.Columns("F18BeniUsati")
            dcF18c1 = Me.Columns("F18c1")
            dcF18c2 = Me.Columns("F18c2")
            ' F19c1Man and F19c1 are fetched as two distinct columns. A field pointing at one
            ' gives no access to the values of the other.
            dcF19c1Man = Me.Columns("F19c1Man")
            dcF19c1BeniUsati = Me.Columns("F19c1BeniUsati")
            dcF19c2Man = Me.Columns("F19c2Man")
            dcF19c2BeniUsati = Me.Columns("F19c2BeniUsati")
            dcF19c1 = Me.Columns("F19c1")
            dcF19c2 = Me.Columns("F19c2")
            dcF20 = Me.Columns("F20")
            dcF21 = Me.Columns("F21")
            dcF22 = Me.Columns("F22")
            dcF23AltrAcq = Me.Columns("F23AltrAcq")
            dcF23Art32 = Me.Columns("F23Art32")
            dcF23 = Me.Columns("F23")
            dcF24 = Me.Columns("F24")
            dcF25c1 = Me.Columns("F25c1")
            dcF25c2 = Me.Columns("F25c2")
            dcF26 = Me.Columns("F26")
            dcF26rip = Me.Columns("F26rip")
            dcF27 = Me.Columns("F27")
            dcF28AcqC1 = Me.Columns("F28AcqC1")
            dcF28AcqC2 = Me.Columns("F28AcqC2")
            dcF28ImpC1 = Me.Columns("F28ImpC1")
            dcF28ImpC2 = Me.Columns("F28ImpC2")
            dcF28AcqRsmC1 = Me.Columns("F28AcqRsmC1")
            dcF28AcqRsmC2 = Me.Columns("F28AcqRsmC2")
            dcF29Diff = Me.Columns("F29Diff")
            dcF29c1 = Me.Columns("F29c1")
            dcF29c2 = Me.Columns("F29c2")
            dcF29c3 = Me.Columns("F29c3")
            dcF29c4Man = Me.Columns("F29c4Man")
            dcF29c4 = Me.Columns("F29c4")
            ' This name is spelled "CalcSez3_4", with Calc, while the next section uses "CalSez4"
            ' with Cal. A slip on either side leaves the field Nothing and only shows up when that
            ' field is first used.
            dcCalcSez3_4 = Me.Columns("CalcSez3_4")
            dcBarSez1 = Me.Columns("BarSez1")
            dcBarSez2 = Me.Columns("BarSez2")
            dcBarSez3 = Me.Columns("BarSez3")
            dcCalSez4 = Me.Columns("CalSez4")
            dcBarSez4 = Me.Columns("BarSez4")
            dcCalSez5 = Me.Columns("CalSez5")
            dcBarSez5 = Me.Columns("BarSez5")
            dcCalSez6 = Me.Columns("CalSez6")
            dcBarSez6 = Me.Columns("BarSez6")
            dcCalSez7 = Me.Columns("CalSez7")
            dcBarSez7 = Me.Columns("BarSez7")
            dcCalSez8 = Me.Columns("CalSez8")
            dcBarSez8 = Me.Columns("BarSez8")
            dcCalSez9 = Me.Columns("CalSez9")
            dcBarSez9 = Me.Columns("BarSez9")
            dcCalSez10 = Me.Columns("CalSez10")
            dcBarSez10 = Me.Columns("BarSez10")
            dcF31c1 = Me.Columns("F31c1")
            dcF31c2 = Me.Columns("F31c2")
            dcF32 = Me.Columns("F32")
            dcF33 = Me.Columns("F33")
            dcF34OpEsentiVE = Me.Columns("F34OpEsentiVE")
            dcF34OpEsentiEsc = Me.Columns("F34OpEsentiEsc")
            dcF34c1 = Me.Columns("F34c1")
            dcF34c2 = Me.Columns("F34c2")
            dcF34c3 = Me.Columns("F34c3")
            dcF34c4 = Me.Columns("F34c4")
            dcF34c5 = Me.Columns("F34c5")
            dcF34c6 = Me.Columns("F34c6")
            dcF34c7 = Me.Columns("F34c7")
            dcF34c8 = Me.Columns("F34c8")
            dcF34c9 = Me.Columns("F34c9")
            dcF34Calc10 = Me.Columns("F34Calc10")
            dcF34c10Man = Me.Columns("F34c10Man")
            dcF34c10 = Me.Columns("F34c10")
            dcF35 = Me.Columns("F35")
            dcF36 = Me.Columns("F36")
            dcF37 = Me.Columns("F37")
            ' RipDaVE sits between F37 and F38c1 both in the field list and here. Its position has
            ' no effect, because each lookup is by name only.
            dcRipDaVE = Me.Columns("RipDaVE")
            dcF38c1 = Me.Columns("F38c1")
            dcF38c2 = Me.Columns("F38c2")
            dcF39c1 = Me.Columns("F39c1")
            dcF39c2 = Me.Columns("F39c2")
            dcF40c1 = Me.Columns("F40c1")
            dcF40c2 = Me.Columns("F40c2")
            dcF41c1 = Me.Columns("F41c1")
            dcF41c2 = Me.Columns("F41c2")
            dcF42c1 = Me.Columns("F42c1")
            dcF42c2 = Me.Columns("F42c2")
            dcF43c1 = Me.Columns("F43c1")
            dcF43c2 = Me.Columns("F43c2")
            dcF44c1 = Me.Columns("F44c1")
            dcF44c2 = Me.Columns("F44c2")
            dcF45c1 = Me.Columns("F45c1")
            dcF45c2 = Me.Columns("F45c2")
            dcF46c1 = Me.Columns("F46c1")
            dcF46c2 = Me.Columns("F46c2")
            dcF47c1 = Me.Columns("F47c1")
            dcF47c2 = Me.Columns("F47c2")
            dcF48c1 = Me.Columns("F48c1")
            dcF48c2 = Me.Columns("F48c2")
            dcF49c1 = Me.Columns("F49c1")
            dcF49c2 = Me.Columns("F49c2")
            dcF51Iva = Me.Columns("F51Iva")
            dcF51 = Me.Columns("F51")
            dcF52c1 = Me.Columns("F52c1")
            dcF52c2 = Me.Columns("F52c2")
            dcF53 = Me.Columns("F53")
            dcF54 = Me.Columns("F54")
            dcF55 = Me.Columns("F55")
            dcF60OpOcc = Me.Columns("F60OpOcc")
            dcF60 = Me.Columns("F60")
            dcF61 = Me.Columns("F61")
            dcF62c1 = Me.Columns("F62c1")
            dcF62c2 = Me.Columns("F62c2")
            dcF70 = Me.Columns("F70")
            dcF71 = Me.Columns("F71")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            ' After this line every field holds either a column of this table or Nothing. Calling
            ' InitVars again simply reassigns each field from the current column set, replacing
            ' references to columns that were removed or swapped.
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

    End Class
End Class
