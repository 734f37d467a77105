' Extends two typed ADO.NET table pieces of a dataset class. _BIL_001Row gains String and Short
' properties that read through GetFieldString or GetFieldShort and write through SetField, always
' naming the column through dtBIL_001. GetBIL_004Rows follows the BIL_001BIL_004 relation to that
' row's child rows. _BIL_004DataTable builds its seventeen columns and a composite primary key in
' InitClass and caches each column in a private field. Its copy constructor and Clone do not build
' columns, so InitVars must run before the column accessors return anything.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Periodo
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_001Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Every row property follows one pattern: the getter indexes the row by a column object
        ''' from dtBIL_001 and also passes that column's name, and the setter does the same with the
        ''' incoming value. Both arguments must come from the same column, or the value read or
        ''' written and the name passed along would disagree.
        ''' </summary>
        Public Property EMailAmmiCon5() As String
            Get
                Return GetFieldString(Me(dtBIL_001.EMailAmmiCon5Column), _
                    dtBIL_001.EMailAmmiCon5Column.ColumnName)
            End Get
            Set
                ' SetField receives the current cell value first, then the new value, then the
                ' column name; the base class decides how the cell is updated.
                SetField(Me(dtBIL_001.EMailAmmiCon5Column), value, _
                    dtBIL_001.EMailAmmiCon5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The next group of properties has the same getter/setter shape as EMailAmmiCon5 and
        ''' differs only in the column used.
        ''' </summary>
        Public Property CodFisPresDir() As String
            Get
                Return GetFieldString(Me(dtBIL_001.CodFisPresDirColumn), _
                    dtBIL_001.CodFisPresDirColumn.ColumnName)
            End Get
            Set
                SetField(Me(dtBIL_001.CodFisPresDirColumn), value, _
                    dtBIL_001.CodFisPresDirColumn.ColumnName)
            End Set
        End Property
        Public Property CodComResPresDir() As String
            Get
                Return GetFieldString(Me(dtBIL_001.CodComResPresDirColumn), _
                    dtBIL_001.CodComResPresDirColumn.ColumnName)
            End Get
            Set
                SetField(Me(dtBIL_001.CodComResPresDirColumn), value, _
                    dtBIL_001.CodComResPresDirColumn.ColumnName)
            End Set
        End Property
        Public Property ComResPresDir() As String
            Get
                Return GetFieldString(Me(dtBIL_001.ComResPresDirColumn), _
                    dtBIL_001.ComResPresDirColumn.ColumnName)
            End Get
            Set
                SetField(Me(dtBIL_001.ComResPresDirColumn), value, _
                    dtBIL_001.ComResPresDirColumn.ColumnName)
            End Set
        End Property
        Public Property PrResPresDir() As String
            Get
                Return GetFieldString(Me(dtBIL_001.PrResPresDirColumn), _
                    dtBIL_001.PrResPresDirColumn.ColumnName)
            End Get
            Set
                SetField(Me(dtBIL_001.PrResPresDirColumn), value, _
                    dtBIL_001.PrResPresDirColumn.ColumnName)
            End Set
        End Property
        Public Property CapResPresDir() As String
            Get
                Return GetFieldString(Me(dtBIL_001.CapResPresDirColumn), _
                    dtBIL_001.CapResPresDirColumn.ColumnName)
            End Get
            Set
                SetField(Me(dtBIL_001.CapResPresDirColumn), value, _
                    dtBIL_001.CapResPresDirColumn.ColumnName)
            End Set
        End Property
        Public Property IndResPresDir() As String
            Get
                Return GetFieldString(Me(dtBIL_001.IndResPresDirColumn), _
                    dtBIL_001.IndResPresDirColumn.ColumnName)
            End Get
            Set
                SetField(Me(dtBIL_001.IndResPresDirColumn), value, _
                    dtBIL_001.IndResPresDirColumn.ColumnName)
            End Set
        End Property
        Public Property TelefonoPresDir() As String
            Get
                Return GetFieldString(Me(dtBIL_001.TelefonoPresDirColumn), _
                    dtBIL_001.TelefonoPresDirColumn.ColumnName)
            End Get
            Set
                SetField(Me(dtBIL_001.TelefonoPresDirColumn), value, _
                    dtBIL_001.TelefonoPresDirColumn.ColumnName)
            End Set
        End Property
        Public Property EMailPresDir() As String
            Get
                Return GetFieldString(Me(dtBIL_001.EMailPresDirColumn), _
                    dtBIL_001.EMailPresDirColumn.ColumnName)
            End Get
            Set
                SetField(Me(dtBIL_001.EMailPresDirColumn), value, _
                    dtBIL_001.EMailPresDirColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This group of properties repeats the pattern of the previous group, one property per
        ''' column, all typed as String.
        ''' </summary>
        Public Property CodFisPresDel() As String
            Get
                Return GetFieldString(Me(dtBIL_001.CodFisPresDelColumn), _
                    dtBIL_001.CodFisPresDelColumn.ColumnName)
            End Get
            Set
                SetField(Me(dtBIL_001.CodFisPresDelColumn), value, _
                    dtBIL_001.CodFisPresDelColumn.ColumnName)
            End Set
        End Property
        Public Property CodComResPresDel() As String
            Get
                Return GetFieldString(Me(dtBIL_001.CodComResPresDelColumn), _
                    dtBIL_001.CodComResPresDelColumn.ColumnName)
            End Get
            Set
                SetField(Me(dtBIL_001.CodComResPresDelColumn), value, _
                    dtBIL_001.CodComResPresDelColumn.ColumnName)
            End Set
        End Property
        Public Property ComResPresDel() As String
            Get
                Return GetFieldString(Me(dtBIL_001.ComResPresDelColumn), _
                    dtBIL_001.ComResPresDelColumn.ColumnName)
            End Get
            Set
                SetField(Me(dtBIL_001.ComResPresDelColumn), value, _
                    dtBIL_001.ComResPresDelColumn.ColumnName)
            End Set
        End Property
        Public Property PrResPresDel() As String
            Get
                Return GetFieldString(Me(dtBIL_001.PrResPresDelColumn), _
                    dtBIL_001.PrResPresDelColumn.ColumnName)
            End Get
            Set
                SetField(Me(dtBIL_001.PrResPresDelColumn), value, _
                    dtBIL_001.PrResPresDelColumn.ColumnName)
            End Set
        End Property
        Public Property CapResPresDel() As String
            Get
                Return GetFieldString(Me(dtBIL_001.CapResPresDelColumn), _
                    dtBIL_001.CapResPresDelColumn.ColumnName)
            End Get
            Set
                SetField(Me(dtBIL_001.CapResPresDelColumn), value, _
                    dtBIL_001.CapResPresDelColumn.ColumnName)
            End Set
        End Property
        Public Property IndResPresDel() As String
            Get
                Return GetFieldString(Me(dtBIL_001.IndResPresDelColumn), _
                    dtBIL_001.IndResPresDelColumn.ColumnName)
            End Get
            Set
                SetField(Me(dtBIL_001.IndResPresDelColumn), value, _
                    dtBIL_001.IndResPresDelColumn.ColumnName)
            End Set
        End Property
        Public Property TelefonoPresDel() As String
            Get
                Return GetFieldString(Me(dtBIL_001.TelefonoPresDelColumn), _
                    dtBIL_001.TelefonoPresDelColumn.ColumnName)
            End Get
            Set
                SetField(Me(dtBIL_001.TelefonoPresDelColumn), value, _
                    dtBIL_001.TelefonoPresDelColumn.ColumnName)
            End Set
        End Property
        Public Property EMailPresDel() As String
            Get
                Return GetFieldString(Me(dtBIL_001.EMailPresDelColumn), _
                    dtBIL_001.EMailPresDelColumn.ColumnName)
            End Get
            Set
                SetField(Me(dtBIL_001.EMailPresDelColumn), value, _
                    dtBIL_001.EMailPresDelColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the only Short property here: the getter uses GetFieldShort, while the setter
        ''' uses the same SetField call as the string properties.
        ''' </summary>
        Public Property InsManProf() As Short
            Get
                Return GetFieldShort(Me(dtBIL_001.InsManProfColumn), _
                    dtBIL_001.InsManProfColumn.ColumnName)
            End Get
            Set
                SetField(Me(dtBIL_001.InsManProfColumn), value, _
                    dtBIL_001.InsManProfColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The value is kept as a String, not a Date, so callers get whatever text the column holds
        ''' and must parse it themselves.
        ''' </summary>
        Public Property DataUltimoPeriodo() As String
            Get
                Return GetFieldString(Me(dtBIL_001.DataUltimoPeriodoColumn), _
                    dtBIL_001.DataUltimoPeriodoColumn.ColumnName)
            End Get
            Set
                SetField(Me(dtBIL_001.DataUltimoPeriodoColumn), value, _
                    dtBIL_001.DataUltimoPeriodoColumn.ColumnName)
            End Set
        End Property
        Public Function GetBIL_004Rows() As _BIL_004Row()
            ' The relation is looked up by name in the owning table's ChildRelations. If that name
            ' is missing, the lookup yields Nothing and GetChildRows throws. A parent with no
            ' children gives an empty array. The CType succeeds only if the returned array really
            ' holds _BIL_004Row elements.
            Return CType(GetChildRows(Table.ChildRelations("BIL_001BIL_004")), _BIL_004Row())
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class _BIL_004DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' These fields cache the table's DataColumn objects. InitClass fills them when the
        ''' parameterless constructor runs, and InitVars fills them after Clone; the column accessor
        ''' properties return them unchanged.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcDataCloseBil As DataColumn
        Private dcDataOpenBil As DataColumn
        Private dcPeriodoCorrente As DataColumn
        Private dcSimulazione As DataColumn
        Private dcPeriodoChiuso As DataColumn
        Private dcTipoBilancio As DataColumn
        Private dcTipoNI As DataColumn
        Private dcConsorzi As DataColumn
        Private dcLinguaDocumenti As DataColumn
        Private dcRipCEE As DataColumn
        Private dcRipCons As DataColumn
        Private dcSys_Identity As DataColumn

        ''' <summary>
        ''' Friend, so only code in the same assembly can create the table. InitClass runs before
        ''' the metadata assignments, so the columns and the primary key exist as soon as
        ''' construction ends.
        ''' </summary>
        Friend Sub New()
            MyBase.New("BIL_004")

            InitClass()

            ' -------------------------------------
            '@@ChangeObbySaveXML Begin@@ verso =1.3
            ' -------------------------------------
            Me.NomeDatabase = "BNSTUDIO"
            ' These metadata values are set on base-class properties, and the copy constructor
            ' assigns the same values; both blocks must stay identical so tables built either way
            ' carry the same settings.
            Me.YearForDbUnico = "0000"
            Me.Schema = ""
            Me.OrdineAggiornamento = 1
            Me.ProgramNs = "lannodor"
            ' -------------------------------------
            '@@ChangeObbySaveXML End@@
            ' -------------------------------------
        End Sub

        ''' <summary>
        ''' Only the source table's name is used: no columns are copied and InitClass is not called.
        ''' On a table built this way, every column field and accessor stays Nothing until InitVars
        ''' runs on a table that already holds columns with the expected names.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            ' -------------------------------------
            '@@ChangeObbySaveXML Begin@@ verso =1.3
            ' -------------------------------------
            Me.NomeDatabase = "BNSTUDIO"
            Me.YearForDbUnico = "0000"
            Me.Schema = ""
            Me.OrdineAggiornamento = 1
            Me.ProgramNs = "lannodor"
            ' -------------------------------------
            '@@ChangeObbySaveXML End@@
            ' -------------------------------------

        End Sub

        ''' <summary>
        ''' Binds the same seventeen fields that InitClass creates. It can only find columns already
        ''' in Me.Columns, which is why Clone calls it after the schema has been copied.
        ''' </summary>
        Friend Sub InitVars()
            ' Fields are rebound by column name. A name that differs from the one used in
            ' InitClass leaves bridator field Nothing without raising an error.
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadre = Me.Columns("ChiavePadre")
            dcDataCloseBil = Me.Columns("DataCloseBil")
            dcDataOpenBil = Me.Columns("DataOpenBil")
            dcPeriodoCorrente = Me.Columns("PeriodoCorrente")
            dcSimulazione = Me.Columns("Simulazione")
            dcPeriodoChiuso = Me.Columns("PeriodoChiuso")
            dcTipoBilancio = Me.Columns("TipoBilancio")
            dcTipoNI = Me.Columns("TipoNI")
            dcConsorzi = Me.Columns("Consorzi")
            dcLinguaDocumenti = Me.Columns("LinguaDocumenti")
            dcRipCEE = Me.Columns("RipCEE")
            dcRipCons = Me.Columns("RipCons")
            dcSys_Identity = Me.Columns("Sys_Identity")
        End Sub

        ''' <summary>
        ''' Adding columns in this order fixes their ordinal positions. The unique constraint is
        ''' added last because its columns must already belong to the table when it is added.
        ''' </summary>
        Private Sub InitClass()
            ' MappingType.Element writes the column as an XML element. Because MaxLength is 1,
            ' setting a two-character string in FLAG throws an ArgumentException instead of
            ' truncating the value.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Six characters at most: a value such as seven characters is rejected when it is
            ' assigned to the row.
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The PK flag is only an extended property, which the framework can read. It does not
            ' change the DataTable's PrimaryKey, which is set by the constraint at the end of
            ' InitClass.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadre)
            dcDataCloseBil = New DataColumn("DataCloseBil", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataCloseBil.MaxLength = 8
            ' DataCloseBil and DataOpenBil hold up to eight characters of text, not DateTime
            ' values, and both carry the PK flag.
            dcDataCloseBil.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcDataCloseBil)
            dcDataOpenBil = New DataColumn("DataOpenBil", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataOpenBil.MaxLength = 8
            dcDataOpenBil.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcDataOpenBil)
            dcPeriodoCorrente = New DataColumn("PeriodoCorrente", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPeriodoCorrente.MaxLength = 1
            Me.Columns.Add(dcPeriodoCorrente)
            dcSimulazione = New DataColumn("Simulazione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSimulazione.MaxLength = 1
            ' Simulazione is the fourth and last column flagged PK, after ChiavePadre,
            ' DataCloseBil and DataOpenBil.
            dcSimulazione.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcSimulazione)
            dcPeriodoChiuso = New DataColumn("PeriodoChiuso", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPeriodoChiuso.MaxLength = 1
            Me.Columns.Add(dcPeriodoChiuso)
            ' MaxLength is not set on the Int16 columns, since it only limits string columns;
            ' range checks come from the Int16 type itself.
            dcTipoBilancio = New DataColumn("TipoBilancio", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTipoBilancio)
            dcTipoNI = New DataColumn("TipoNI", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTipoNI)
            dcConsorzi = New DataColumn("Consorzi", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcConsorzi.MaxLength = 1
            Me.Columns.Add(dcConsorzi)
            dcLinguaDocumenti = New DataColumn("LinguaDocumenti", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLinguaDocumenti)
            dcRipCEE = New DataColumn("RipCEE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRipCEE.MaxLength = 1
            Me.Columns.Add(dcRipCEE)
            dcRipCons = New DataColumn("RipCons", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRipCons.MaxLength = 1
            Me.Columns.Add(dcRipCons)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' AllowDBNull False together with AutoIncrement means a new row that leaves
            ' Sys_Identity unset gets the next generated number instead of being rejected.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            ' With seed 1 and step 1, the first three rows added to an empty table get
            ' Sys_Identity values 1, 2 and 3.
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            ' Passing True makes this UniqueConstraint the table's primary key on ChiavePadre and
            ' Sys_Identity, and primary key columns cannot hold null. Two rows with ChiavePadre
            ' "A" and Sys_Identity 5, for example after merging loaded data, raise a
            ' ConstraintException. The four PK-flagged columns are not part of this key.
            Me.Constraints.Add(New UniqueConstraint("UqcBIL_004", New DataColumn() {dcChiavePadre, dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' Each column accessor returns the cached field as it is. On a table built by the copy
        ''' constructor, it returns Nothing until InitVars has run.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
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

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property DataCloseBilColumn() As DataColumn
            Get
                Return dcDataCloseBil
            End Get
        End Property

        Public ReadOnly Property DataOpenBilColumn() As DataColumn
            Get
                Return dcDataOpenBil
            End Get
        End Property

        Public ReadOnly Property PeriodoCorrenteColumn() As DataColumn
            Get
                Return dcPeriodoCorrente
            End Get
        End Property

        Public ReadOnly Property SimulazioneColumn() As DataColumn
            Get
                Return dcSimulazione
            End Get
        End Property

        Public ReadOnly Property PeriodoChiusoColumn() As DataColumn
            Get
                Return dcPeriodoChiuso
            End Get
        End Property

        Public ReadOnly Property TipoBilancioColumn() As DataColumn
            Get
                Return dcTipoBilancio
            End Get
        End Property

        Public ReadOnly Property TipoNIColumn() As DataColumn
            Get
                Return dcTipoNI
            End Get
        End Property

        Public ReadOnly Property ConsorziColumn() As DataColumn
            Get
                Return dcConsorzi
            End Get
        End Property

        Public ReadOnly Property LinguaDocumentiColumn() As DataColumn
            Get
                Return dcLinguaDocumenti
            End Get
        End Property

        Public ReadOnly Property RipCEEColumn() As DataColumn
            Get
                Return dcRipCEE
            End Get
        End Property

        Public ReadOnly Property RipConsColumn() As DataColumn
            Get
                Return dcRipCons
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in Rows, including rows marked deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' An index outside Rows throws from the DataRowCollection. A row of another type in the
        ''' collection makes the CType throw InvalidCastException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _BIL_004Row
            Get
                Return CType(Me.Rows(index), _BIL_004Row)
            End Get
        End Property

        Public Overloads Overrides Function Clone() As DataTable
            ' MyBase.Clone copies the schema and constraints but no rows, and the result is cast
            ' back to this table type.
            Dim cln As _BIL_004DataTable = CType(MyBase.Clone(), _BIL_004DataTable)
            ' The clone has its own DataColumn objects, so InitVars binds the clone's fields to
            ' them by name; otherwise the clone's column accessors would not refer to the clone's
            ' own columns.
            cln.InitVars()
            Return cln
        End Function
    End Class

End Class
