' Gives typed access to row cells and table columns of a partial dataset: the IVA_011 row's
' accessors and the IVA_016 table's column fields, constructors and column binding. Every row
' property reads or writes one cell by passing this row's current value for a column, plus that
' column's name, to a base-class helper, and each numeric column also gets a read-only overload
' that forwards a Boolean to that helper. Both table constructors set the same five table
' settings, but only the parameterless one calls InitClass. The column fields stay Nothing until
' InitVars binds them by name, so InitVars must run after the columns exist in Columns.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IVA_011Row
        Inherits DataRowBase

#Region "Dichiarazione"
        ''' <summary>
        ''' Read-only accessor that forwards bolNegative to GetFieldLong. The column is reached
        ''' through dtIVA_011 on every call, so it always uses that table's current DataColumn
        ''' object.
        ''' </summary>
        Public ReadOnly Property F25_Studi_c3(bolNegative As Boolean) As Int64
            Get
                ' The same DataColumn supplies both the cell value (through Me(column)) and the
                ' name argument, so the two can never refer to different columns.
                Return Me.GetFieldLong(Me(Me.dtIVA_011.F25_Studi_c3Column), Me.dtIVA_011.F25_Studi_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Visual Basic allows a property to be overloaded by bridator parameters, so F26_Studi and
        ''' F26_Studi(bolNegative) read the same column. Only the parameterless form can write it.
        ''' </summary>
        Public Property F26_Studi As Int64
            Get
                ' No Boolean is passed here, so the result is whatever GetFieldLong gives for its
                ' shorter overload. For the same cell read with an explicit flag, use
                ' F26_Studi(bolNegative).
                Return Me.GetFieldLong(Me(Me.dtIVA_011.F26_StudiColumn), Me.dtIVA_011.F26_StudiColumn.ColumnName)
            End Get
            Set(Value As Int64)
                ' SetField receives the current cell value, the new value and the column name,
                ' rather than assigning Me(column) = Value directly.
                Me.SetField(Me(Me.dtIVA_011.F26_StudiColumn), Value, Me.dtIVA_011.F26_StudiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Reads the same cell as F26_Studi. The only difference is the Boolean forwarded to
        ''' GetFieldLong, so any flag-dependent result comes from that helper.
        ''' </summary>
        Public ReadOnly Property F26_Studi(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_011.F26_StudiColumn), Me.dtIVA_011.F26_StudiColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same read/write pattern as F26_Studi, on the F27_Studi column.
        ''' </summary>
        Public Property F27_Studi As Int64
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_011.F27_StudiColumn), Me.dtIVA_011.F27_StudiColumn.ColumnName)
            End Get
            Set(Value As Int64)
                Me.SetField(Me(Me.dtIVA_011.F27_StudiColumn), Value, Me.dtIVA_011.F27_StudiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag-forwarding read of the F27_Studi cell, kept read-only like the other Boolean
        ''' overloads.
        ''' </summary>
        Public ReadOnly Property F27_Studi(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_011.F27_StudiColumn), Me.dtIVA_011.F27_StudiColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The A16 columns alternate by type. A16c1, A16c3 and A16c5 are text read through
        ''' GetFieldString with no flag overload, while A16c2, A16c4 and A16c6 are Int64 with an
        ''' extra read-only Boolean overload.
        ''' </summary>
        Public Property A16c1 As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_011.A16c1Column), Me.dtIVA_011.A16c1Column.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dtIVA_011.A16c1Column), Value, Me.dtIVA_011.A16c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Numeric A16 column. Its getter and setter use GetFieldLong and SetField with the same
        ''' column object, as the other Int64 properties do.
        ''' </summary>
        Public Property A16c2 As Int64
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_011.A16c2Column), Me.dtIVA_011.A16c2Column.ColumnName)
            End Get
            Set(Value As Int64)
                Me.SetField(Me(Me.dtIVA_011.A16c2Column), Value, Me.dtIVA_011.A16c2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only Boolean overload for A16c2. Assigning needs the parameterless A16c2 property.
        ''' </summary>
        Public ReadOnly Property A16c2(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_011.A16c2Column), Me.dtIVA_011.A16c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Text column between two numeric ones, so it has no Boolean overload.
        ''' </summary>
        Public Property A16c3 As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_011.A16c3Column), Me.dtIVA_011.A16c3Column.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dtIVA_011.A16c3Column), Value, Me.dtIVA_011.A16c3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Numeric A16 column with the same getter/setter pairing as A16c2.
        ''' </summary>
        Public Property A16c4 As Int64
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_011.A16c4Column), Me.dtIVA_011.A16c4Column.ColumnName)
            End Get
            Set(Value As Int64)
                Me.SetField(Me(Me.dtIVA_011.A16c4Column), Value, Me.dtIVA_011.A16c4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Boolean read of A16c4, forwarded unchanged to GetFieldLong.
        ''' </summary>
        Public ReadOnly Property A16c4(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_011.A16c4Column), Me.dtIVA_011.A16c4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Text column read with GetFieldString and written with SetField.
        ''' </summary>
        Public Property A16c5 As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_011.A16c5Column), Me.dtIVA_011.A16c5Column.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dtIVA_011.A16c5Column), Value, Me.dtIVA_011.A16c5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Last numeric A16 column, following the A16c2 pattern.
        ''' </summary>
        Public Property A16c6 As Int64
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_011.A16c6Column), Me.dtIVA_011.A16c6Column.ColumnName)
            End Get
            Set(Value As Int64)
                Me.SetField(Me(Me.dtIVA_011.A16c6Column), Value, Me.dtIVA_011.A16c6Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Boolean read of A16c6, forwarded unchanged to GetFieldLong.
        ''' </summary>
        Public ReadOnly Property A16c6(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(Me.dtIVA_011.A16c6Column), Me.dtIVA_011.A16c6Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region


        ''' <summary>
        ''' The Sys_ properties sit outside the region and have no Boolean overloads. Sys_NumArc is
        ''' text, while Sys_Identity and Sys_NumDic are Integer.
        ''' </summary>
        Public Property Sys_NumArc As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_011.Sys_NumArcColumn), Me.dtIVA_011.Sys_NumArcColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dtIVA_011.Sys_NumArcColumn), Value, Me.dtIVA_011.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Typed as Integer through GetFieldInt rather than Int64. The property therefore cannot
        ''' carry a value outside the Integer range, even where the other numeric columns here use
        ''' Int64.
        ''' </summary>
        Public Property Sys_Identity As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dtIVA_011.Sys_IdentityColumn), Me.dtIVA_011.Sys_IdentityColumn.ColumnName)
            End Get
            Set(Value As Integer)
                Me.SetField(Me(Me.dtIVA_011.Sys_IdentityColumn), Value, Me.dtIVA_011.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same Integer pattern as Sys_Identity.
        ''' </summary>
        Public Property Sys_NumDic As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dtIVA_011.Sys_NumDicColumn), Me.dtIVA_011.Sys_NumDicColumn.ColumnName)
            End Get
            Set(Value As Integer)
                Me.SetField(Me(Me.dtIVA_011.Sys_NumDicColumn), Value, Me.dtIVA_011.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Navigates to the owning IVA_001 row through the relation named "IVA_001IVA_011" on this
        ''' row's table.
        ''' </summary>
        Public Property _IVA_001RowParent As _IVA_001Row
            Get
                ' The relation is looked up by name on every access. GetParentRow gives Nothing
                ' when no parent row matches this row's key, and CType fails if the parent row is
                ' not an _IVA_001Row.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("IVA_001IVA_011")), _IVA_001Row)
            End Get
            Set(Value As _IVA_001Row)
                ' SetParentRow links this row by writing the given row's key values into this
                ' row's child key columns of that relation.
                Me.SetParentRow(Value, Me.Table.ParentRelations("IVA_001IVA_011"))
            End Set
        End Property
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _IVA_016DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each dc field caches one column of the table, so accessors avoid a name lookup. All of
        ''' them are assigned only in InitVars.
        ''' </summary>
        Private dcFLAG As DataColumn

        Private dcDatVar As DataColumn

        Private dcOraVar As DataColumn

        Private dcFlagEdit As DataColumn

        Private dcChiavePadre As DataColumn

        Private dcChiaveCustom As DataColumn

        Private dcForzaDati As DataColumn

        Private dcCalcE As DataColumn

        ''' <summary>
        ''' E1 to E11 come as Imp/Iva column pairs, each pair sharing one numeric prefix.
        ''' </summary>
        Private dcE1Imp As DataColumn

        Private dcE1Iva As DataColumn

        Private dcE2Imp As DataColumn

        Private dcE2Iva As DataColumn

        Private dcE3Imp As DataColumn

        Private dcE3Iva As DataColumn

        Private dcE4Imp As DataColumn

        Private dcE4Iva As DataColumn

        Private dcE5Imp As DataColumn

        Private dcE5Iva As DataColumn

        Private dcE6Imp As DataColumn

        Private dcE6Iva As DataColumn

        Private dcE7Imp As DataColumn

        Private dcE7Iva As DataColumn

        Private dcE8Imp As DataColumn

        Private dcE8Iva As DataColumn

        Private dcE9Imp As DataColumn

        Private dcE9Iva As DataColumn

        Private dcE10Imp As DataColumn

        Private dcE10Iva As DataColumn

        Private dcE11Imp As DataColumn

        Private dcE11Iva As DataColumn

        ''' <summary>
        ''' From E20 on, some groups also carry Ins and Rip columns, and E24 holds the two
        ''' TotImpT/TotIvaT columns.
        ''' </summary>
        Private dcE20Ins As DataColumn

        Private dcE20Rip As DataColumn

        Private dcE20Imp As DataColumn

        Private dcE20Iva As DataColumn

        Private dcE21Imp As DataColumn

        Private dcE21Iva As DataColumn

        Private dcE22Ins As DataColumn

        Private dcE22Rip As DataColumn

        Private dcE22Imp As DataColumn

        Private dcE22Iva As DataColumn

        Private dcE23Ins As DataColumn

        Private dcE23Rip As DataColumn

        Private dcE23Imp As DataColumn

        Private dcE23Iva As DataColumn

        Private dcE24TotImpT As DataColumn

        Private dcE24TotIvaT As DataColumn

        Private dcE25 As DataColumn

        Private dcE25rip As DataColumn

        Private dcE26 As DataColumn

        Private dcCalcE30 As DataColumn

        Private dcE30 As DataColumn

        Private dcE30OpAssimilate As DataColumn

        Private dcE30Art8 As DataColumn

        Private dcE30CessIntr As DataColumn

        Private dcE30CessRSM As DataColumn

        Private dcE30BeniUsati As DataColumn

        Private dcE30Div As DataColumn

        Private dcE31 As DataColumn

        Private dcE32Ins As DataColumn

        Private dcE32Rip As DataColumn

        Private dcE32 As DataColumn

        Private dcE33 As DataColumn

        Private dcE34OpNoSogg As DataColumn

        Private dcE35 As DataColumn

        Private dcE35c2 As DataColumn

        Private dcE35c3 As DataColumn

        Private dcE35c4 As DataColumn

        Private dcE35c5 As DataColumn

        Private dcE35c6 As DataColumn

        Private dcE35c7 As DataColumn

        Private dcE35c8 As DataColumn

        Private dcE35c9 As DataColumn

        Private dcE36 As DataColumn

        Private dcE37Art32 As DataColumn

        Private dcE37Altre As DataColumn

        Private dcE37 As DataColumn

        Private dcE38 As DataColumn

        Private dcE39 As DataColumn

        Private dcE40 As DataColumn

        Private dcE50 As DataColumn

        ''' <summary>
        ''' The last three columns share the Sys_ names used by the row accessors above.
        ''' </summary>
        Private dcSys_NumArc As DataColumn

        Private dcSys_Identity As DataColumn

        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Uses the fixed table name "IVA_016" and runs InitClass before any of the settings below
        ''' are assigned.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IVA_016")
            Me.InitClass()

            ' These five assignments match the other constructor line for line. Changing one
            ' constructor without the other would give tables with different settings depending on
            ' how they were built.
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 2
            Me.ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' This constructor takes bridator name from the given table and, unlike the parameterless one,
        ''' does not call InitClass. The column fields stay unset until InitVars runs.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' The table name comes from the argument, so a table built this way is named after the
            ' passed DataTable, not "IVA_016".
            MyBase.New(table.TableName)

            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 2
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Columns are bound by name. The DataColumnCollection indexer returns Nothing for an
        ''' unknown name, so a misspelled or missing column leaves bridator field Nothing with no error
        ''' here. The failure shows up only when the field is first used.
        ''' </summary>
        Friend Sub InitVars()

            ' Each assignment is an independent lookup, so their order does not matter. Adding a
            ' column means adding both its field and its line here, or the field stays Nothing.
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadre = Me.Columns("ChiavePadre")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcForzaDati = Me.Columns("ForzaDati")
            Me.dcCalcE = Me.Columns("CalcE")
            Me.dcE1Imp = Me.Columns("E1Imp")
            Me.dcE1Iva = Me.Columns("E1Iva")
            Me.dcE2Imp = Me.Columns("E2Imp")
            Me.dcE2Iva = Me.Columns("E2Iva")
            Me.dcE3Imp = Me.Columns("E3Imp")
            Me.dcE3Iva = Me.Columns("E3Iva")
            Me.dcE4Imp = Me.Columns("E4Imp")
            Me.dcE4Iva = Me.Columns("E4Iva")
            Me.dcE5Imp = Me.Columns("E5Imp")
            Me.dcE5Iva = Me.Columns("E5Iva")
            Me.dcE6Imp = Me.Columns("E6Imp")
            Me.dcE6Iva = Me.Columns("E6Iva")
            Me.dcE7Imp = Me.Columns("E7Imp")
            Me.dcE7Iva = Me.Columns("E7Iva")
            Me.dcE8Imp = Me.Columns("E8Imp")
            Me.dcE8Iva = Me.Columns("E8Iva")
            Me.dcE9Imp = Me.Columns("E9Imp")
            Me.dcE9Iva = Me.Columns("E9Iva")
            Me.dcE10Imp = Me.Columns("E10Imp")
            Me.dcE10Iva = Me.Columns("E10Iva")
            Me.dcE11Imp = Me.Columns("E11Imp")
            Me.dcE11Iva = Me.Columns("E11Iva")
            Me.dcE20Ins = Me.Columns("E20Ins")
            Me.dcE20Rip = Me.Columns("E20Rip")
            Me.dcE20Imp = Me.Columns("E20Imp")
            Me.dcE20Iva = Me.Columns("E20Iva")
            Me.dcE21Imp = Me.Columns("E21Imp")
            Me.dcE21Iva = Me.Columns("E21Iva")
            Me.dcE22Ins = Me.Columns("E22Ins")
            Me.dcE22Rip = Me.Columns("E22Rip")
            Me.dcE22Imp = Me.Columns("E22Imp")
            Me.dcE22Iva = Me.Columns("E22Iva")
            Me.dcE23Ins = Me.Columns("E23Ins")
            Me.dcE23Rip = Me.Columns("E23Rip")
            Me.dcE23Imp = Me.Columns("E23Imp")
            Me.dcE23Iva = Me.Columns("E23Iva")
            Me.dcE24TotImpT = Me.Columns("E24TotImpT")
            Me.dcE24TotIvaT = Me.Columns("E24TotIvaT")
            Me.dcE25 = Me.Columns("E25")
            Me.dcE25rip = Me.Columns("E25rip")
            Me.dcE26 = Me.Columns("E26")
            Me.dcCalcE30 = Me.Columns("CalcE30")
            Me.dcE30 = Me.Columns("E30")
            Me.dcE30OpAssimilate = Me.Columns("E30OpAssimilate")
            Me.dcE30Art8 = Me.Columns("E30Art8")
            Me.dcE30CessIntr = Me.Columns("E30CessIntr")
            Me.dcE30CessRSM = Me.Columns("E30CessRSM")
            Me.dcE30BeniUsati = Me.Columns("E30BeniUsati")
            Me.dcE30Div = Me.Columns("E30Div")
            Me.dcE31 = Me.Columns("E31")
            Me.dcE32Ins = Me.Columns("E32Ins")
            Me.dcE32Rip = Me.Columns("E32Rip")
            Me.dcE32 = Me.Columns("E32")
            Me.dcE33 = Me.Columns("E33")
            Me.dcE34OpNoSogg = Me.Columns("E34OpNoSogg")
            Me.dcE35 = Me.Columns("E35")
            Me.dcE35c2 = Me.Columns("E35c2")
            Me.dcE35c3 = Me.Columns("E35c3")
            Me.dcE35c4 = Me.Columns("E35c4")
            Me.dcE35c5 = Me.Columns("E35c5")
            Me.dcE35c6 = Me.Columns("E35c6")
            Me.dcE35c7 = Me.Columns("E35c7")
            Me.dcE35c8 = Me.Columns("E35c8")
            Me.dcE35c9 = Me.Columns("E35c9")
            Me.dcE36 = Me.Columns("E36")
            Me.dcE37Art32 = Me.Columns("E37Art32")
            Me.dcE37Altre = Me.Columns("E37Altre")
            Me.dcE37 = Me.Columns("E37")
            Me.dcE38 = Me.Columns("E38")
            Me.dcE39 = Me.Columns("E39")
            Me.dcE40 = Me.Columns("E40")
            Me.dcE50 = Me.Columns("E50")
            ' The Sys_ columns are bound last, by the same name-based lookup as the others.
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

    End Class

End Class
