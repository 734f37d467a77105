' Defines a typed ADO.NET data set that holds one table, "760_066", whose rows expose each column
' as a strongly typed property. The data set either builds the table through InitClass or, when
' deserialized, rebuilds it from a stored XML schema and then rebinds its column fields through
' InitVars. The table class creates the columns, sets a five-column primary key, and makes every
' row it creates an instance of the typed row class through NewRowFromBuilder. Each row property
' gets its column from the owning table and passes reads to the base-class GetField helpers and
' writes to SetField. Two Int16 setters check the value against a fixed list before writing.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase.DataTableBase

''' <summary>
''' Typed data set holding the single table "760_066". DebuggerStepThrough makes the debugger step
''' over bridator members rather than into them.
''' </summary>
<DebuggerStepThrough(), _
Serializable()> _
Public Class ds760_066
    Inherits DataSetBase


#Region "Tabel(e)a/Row(s)"

#Region "Tabel(e)a Defin_Tabelle [1]"

    '''--- Tabel(e)a [760_066] -------------------------------------------------
    <DebuggerStepThrough()> _
    Public Class _760_066DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Two methods fill these column fields. InitClass creates the columns, and InitVars looks
        ''' them up by name. Every ...Column property and every row accessor reads these fields, so
        ''' a field left Nothing makes those accessors fail when they index the row by a null
        ''' column.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_CE As DataColumn
        Private dcCodEst As DataColumn
        Private dcAnno As DataColumn
        Private dcReddEst As DataColumn
        Private dcImpEst As DataColumn
        Private dcReddcompl As DataColumn
        Private dcCredDiCui As DataColumn
        Private dcImpLorda As DataColumn
        Private dcAliq As DataColumn
        Private dcFlagEccNaz As DataColumn
        Private dcEccNaz As DataColumn
        Private dcEccEst As DataColumn
        Private dcEccNazPrec As DataColumn
        Private dcEccNazNegPrec As DataColumn
        Private dcCredCol10 As DataColumn
        Private dcEccEstPrec As DataColumn
        Private dcCredCol13 As DataColumn
        Private dcEccNazRes_Flag As DataColumn
        Private dcEccNazRes As DataColumn
        Private dcEccEstRes As DataColumn
        Private dcDebito As DataColumn
        Private dcCredIndir As DataColumn
        Private dcReddcompl_Acc As DataColumn
        Private dcImpLorda_Acc As DataColumn
        Private dcFlagEccNaz_Acc As DataColumn
        Private dcEccNaz_Acc As DataColumn
        Private dcEccEst_Acc As DataColumn
        Private dcEccNazRes_Flag_Acc As DataColumn
        Private dcEccNazRes_Acc As DataColumn
        Private dcEccEstRes_Acc As DataColumn
        Private dcDebito_Acc As DataColumn
        ''' <summary>
        ''' Sys_NumArc and Sys_Identity, together with the three Chiave columns, form the table's
        ''' primary key. Sys_NumDic is required but is not part of the key.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds a table with its full column set. InitClass runs before the base-class settings
        ''' are assigned. The second constructor assigns the same literal settings, so any change to
        ''' them must be made in both places.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_066")
            InitClass()
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Only the name of the given table is copied. No columns are created here. The
        ''' serialization constructor of the data set adds them afterwards through Merge and then
        ''' calls InitVars to fill the column fields.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Re-binds the column fields, by name, to columns already present in the table. This is
        ''' needed after Clone and after deserialization, where the columns were not created by
        ''' InitClass. A name missing from the table leaves bridator field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            ' The DataColumnCollection indexer matches the name case-sensitively first and then
            ' falls back to a case-insensitive match. A schema whose column names differ only in
            ' case still binds here.
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalc_CE = MyBase.Columns("Calc_CE")
            Me.dcCodEst = MyBase.Columns("CodEst")
            Me.dcAnno = MyBase.Columns("Anno")
            Me.dcReddEst = MyBase.Columns("ReddEst")
            Me.dcImpEst = MyBase.Columns("ImpEst")
            Me.dcReddcompl = MyBase.Columns("Reddcompl")
            Me.dcCredDiCui = MyBase.Columns("CredDiCui")
            Me.dcImpLorda = MyBase.Columns("ImpLorda")
            Me.dcAliq = MyBase.Columns("Aliq")
            Me.dcFlagEccNaz = MyBase.Columns("FlagEccNaz")
            Me.dcEccNaz = MyBase.Columns("EccNaz")
            Me.dcEccEst = MyBase.Columns("EccEst")
            Me.dcEccNazPrec = MyBase.Columns("EccNazPrec")
            Me.dcEccNazNegPrec = MyBase.Columns("EccNazNegPrec")
            Me.dcCredCol10 = MyBase.Columns("CredCol10")
            Me.dcEccEstPrec = MyBase.Columns("EccEstPrec")
            Me.dcCredCol13 = MyBase.Columns("CredCol13")
            Me.dcEccNazRes_Flag = MyBase.Columns("EccNazRes_Flag")
            Me.dcEccNazRes = MyBase.Columns("EccNazRes")
            Me.dcEccEstRes = MyBase.Columns("EccEstRes")
            Me.dcDebito = MyBase.Columns("Debito")
            Me.dcCredIndir = MyBase.Columns("CredIndir")
            Me.dcReddcompl_Acc = MyBase.Columns("Reddcompl_Acc")
            Me.dcImpLorda_Acc = MyBase.Columns("ImpLorda_Acc")
            Me.dcFlagEccNaz_Acc = MyBase.Columns("FlagEccNaz_Acc")
            Me.dcEccNaz_Acc = MyBase.Columns("EccNaz_Acc")
            Me.dcEccEst_Acc = MyBase.Columns("EccEst_Acc")
            Me.dcEccNazRes_Flag_Acc = MyBase.Columns("EccNazRes_Flag_Acc")
            Me.dcEccNazRes_Acc = MyBase.Columns("EccNazRes_Acc")
            Me.dcEccEstRes_Acc = MyBase.Columns("EccEstRes_Acc")
            Me.dcDebito_Acc = MyBase.Columns("Debito_Acc")
            ' If these key columns are missing from the table, FindByKey and the key row
            ' properties fail even when the other columns bind.
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates every column in a fixed order. That order sets each column's ordinal and the
        ''' element order used in XML. Each column uses MappingType.Element, so its values are
        ''' written as child elements rather than attributes.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is enforced by the DataTable on string columns. For example, assigning
            ' "AB" to FLAG, whose limit is 1, raises an ArgumentException instead of truncating
            ' the value.
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" entry is only metadata in ExtendedProperties, and DataTable itself does not
            ' act on it. Only the three Chiave columns carry it, while the actual key set in the
            ' last step of this method also includes Sys_NumArc and Sys_Identity.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            ' Calc_CE is stored as Int16. Its row setter accepts only 0 or 1, but the column
            ' itself has no such limit, so values written directly through the DataRow indexer are
            ' not checked.
            Me.dcCalc_CE = New DataColumn("Calc_CE", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_CE)
            Me.dcCodEst = New DataColumn("CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodEst.MaxLength = 3
            MyBase.Columns.Add(Me.dcCodEst)
            Me.dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnno.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnno)
            ' The amount columns from here on are Int64 and have no length or range limits. Aliq
            ' is the only Decimal column.
            Me.dcReddEst = New DataColumn("ReddEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcReddEst)
            Me.dcImpEst = New DataColumn("ImpEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpEst)
            Me.dcReddcompl = New DataColumn("Reddcompl", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcReddcompl)
            Me.dcCredDiCui = New DataColumn("CredDiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCredDiCui)
            Me.dcImpLorda = New DataColumn("ImpLorda", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpLorda)
            Me.dcAliq = New DataColumn("Aliq", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAliq)
            ' FlagEccNaz is Int16 like Calc_CE, but its row setter does no value check, so any
            ' Int16 is stored.
            Me.dcFlagEccNaz = New DataColumn("FlagEccNaz", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFlagEccNaz)
            Me.dcEccNaz = New DataColumn("EccNaz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcEccNaz)
            Me.dcEccEst = New DataColumn("EccEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcEccEst)
            Me.dcEccNazPrec = New DataColumn("EccNazPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcEccNazPrec)
            Me.dcEccNazNegPrec = New DataColumn("EccNazNegPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcEccNazNegPrec)
            Me.dcCredCol10 = New DataColumn("CredCol10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCredCol10)
            Me.dcEccEstPrec = New DataColumn("EccEstPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcEccEstPrec)
            Me.dcCredCol13 = New DataColumn("CredCol13", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCredCol13)
            Me.dcEccNazRes_Flag = New DataColumn("EccNazRes_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcEccNazRes_Flag)
            Me.dcEccNazRes = New DataColumn("EccNazRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcEccNazRes)
            Me.dcEccEstRes = New DataColumn("EccEstRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcEccEstRes)
            Me.dcDebito = New DataColumn("Debito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcDebito)
            ' CredIndir is Int16. Its row setter restricts it to 0, 1 or 2.
            Me.dcCredIndir = New DataColumn("CredIndir", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCredIndir)
            Me.dcReddcompl_Acc = New DataColumn("Reddcompl_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcReddcompl_Acc)
            Me.dcImpLorda_Acc = New DataColumn("ImpLorda_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpLorda_Acc)
            Me.dcFlagEccNaz_Acc = New DataColumn("FlagEccNaz_Acc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFlagEccNaz_Acc)
            Me.dcEccNaz_Acc = New DataColumn("EccNaz_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcEccNaz_Acc)
            Me.dcEccEst_Acc = New DataColumn("EccEst_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcEccEst_Acc)
            Me.dcEccNazRes_Flag_Acc = New DataColumn("EccNazRes_Flag_Acc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcEccNazRes_Flag_Acc)
            Me.dcEccNazRes_Acc = New DataColumn("EccNazRes_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcEccNazRes_Acc)
            Me.dcEccEstRes_Acc = New DataColumn("EccEstRes_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcEccEstRes_Acc)
            Me.dcDebito_Acc = New DataColumn("Debito_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcDebito_Acc)
            ' Sys_NumArc is a string key part limited to three characters. A longer value is
            ' rejected by MaxLength before the key is checked.
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' AutoIncrement gives each new row of this table instance the next number, starting at
            ' 1 and rising by 1, so the first three calls to NewRow give 1, 2 and 3. Because the
            ' column is part of the key, it keeps rows distinct that share the other four key
            ' values.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' Sys_NumDic has no default value and does not allow DBNull. A row added without
            ' setting it is refused with a NoNullAllowedException when it is added to the table.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' The last argument, True, makes this unique constraint the table's primary key, which
            ' Rows.Find and FindByKey need. For example, two rows equal in the three Chiave values
            ' and Sys_NumArc can both be added when their Sys_Identity values are 1 and 2. Equal
            ' values in all five columns raise a ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_066", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' These properties return the stored field. They stay Nothing until InitClass or InitVars
        ''' has run for this instance.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property Calc_CEColumn() As DataColumn
            Get
                Return Me.dcCalc_CE
            End Get
        End Property

        Public ReadOnly Property CodEstColumn() As DataColumn
            Get
                Return Me.dcCodEst
            End Get
        End Property

        Public ReadOnly Property AnnoColumn() As DataColumn
            Get
                Return Me.dcAnno
            End Get
        End Property

        Public ReadOnly Property ReddEstColumn() As DataColumn
            Get
                Return Me.dcReddEst
            End Get
        End Property

        Public ReadOnly Property ImpEstColumn() As DataColumn
            Get
                Return Me.dcImpEst
            End Get
        End Property

        Public ReadOnly Property ReddcomplColumn() As DataColumn
            Get
                Return Me.dcReddcompl
            End Get
        End Property

        Public ReadOnly Property CredDiCuiColumn() As DataColumn
            Get
                Return Me.dcCredDiCui
            End Get
        End Property

        Public ReadOnly Property ImpLordaColumn() As DataColumn
            Get
                Return Me.dcImpLorda
            End Get
        End Property

        Public ReadOnly Property AliqColumn() As DataColumn
            Get
                Return Me.dcAliq
            End Get
        End Property

        Public ReadOnly Property FlagEccNazColumn() As DataColumn
            Get
                Return Me.dcFlagEccNaz
            End Get
        End Property

        Public ReadOnly Property EccNazColumn() As DataColumn
            Get
                Return Me.dcEccNaz
            End Get
        End Property

        Public ReadOnly Property EccEstColumn() As DataColumn
            Get
                Return Me.dcEccEst
            End Get
        End Property

        Public ReadOnly Property EccNazPrecColumn() As DataColumn
            Get
                Return Me.dcEccNazPrec
            End Get
        End Property

        Public ReadOnly Property EccNazNegPrecColumn() As DataColumn
            Get
                Return Me.dcEccNazNegPrec
            End Get
        End Property

        Public ReadOnly Property CredCol10Column() As DataColumn
            Get
                Return Me.dcCredCol10
            End Get
        End Property

        Public ReadOnly Property EccEstPrecColumn() As DataColumn
            Get
                Return Me.dcEccEstPrec
            End Get
        End Property

        Public ReadOnly Property CredCol13Column() As DataColumn
            Get
                Return Me.dcCredCol13
            End Get
        End Property

        Public ReadOnly Property EccNazRes_FlagColumn() As DataColumn
            Get
                Return Me.dcEccNazRes_Flag
            End Get
        End Property

        Public ReadOnly Property EccNazResColumn() As DataColumn
            Get
                Return Me.dcEccNazRes
            End Get
        End Property

        Public ReadOnly Property EccEstResColumn() As DataColumn
            Get
                Return Me.dcEccEstRes
            End Get
        End Property

        Public ReadOnly Property DebitoColumn() As DataColumn
            Get
                Return Me.dcDebito
            End Get
        End Property

        Public ReadOnly Property CredIndirColumn() As DataColumn
            Get
                Return Me.dcCredIndir
            End Get
        End Property

        Public ReadOnly Property Reddcompl_AccColumn() As DataColumn
            Get
                Return Me.dcReddcompl_Acc
            End Get
        End Property

        Public ReadOnly Property ImpLorda_AccColumn() As DataColumn
            Get
                Return Me.dcImpLorda_Acc
            End Get
        End Property

        Public ReadOnly Property FlagEccNaz_AccColumn() As DataColumn
            Get
                Return Me.dcFlagEccNaz_Acc
            End Get
        End Property

        Public ReadOnly Property EccNaz_AccColumn() As DataColumn
            Get
                Return Me.dcEccNaz_Acc
            End Get
        End Property

        Public ReadOnly Property EccEst_AccColumn() As DataColumn
            Get
                Return Me.dcEccEst_Acc
            End Get
        End Property

        Public ReadOnly Property EccNazRes_Flag_AccColumn() As DataColumn
            Get
                Return Me.dcEccNazRes_Flag_Acc
            End Get
        End Property

        Public ReadOnly Property EccNazRes_AccColumn() As DataColumn
            Get
                Return Me.dcEccNazRes_Acc
            End Get
        End Property

        Public ReadOnly Property EccEstRes_AccColumn() As DataColumn
            Get
                Return Me.dcEccEstRes_Acc
            End Get
        End Property

        Public ReadOnly Property Debito_AccColumn() As DataColumn
            Get
                Return Me.dcDebito_Acc
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count includes rows marked Deleted until AcceptChanges removes them, so this can be
        ''' larger than the number of live rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast succeeds because NewRowFromBuilder makes every row of this table a _760_066Row.
        ''' An index outside 0 to Count - 1 raises IndexOutOfRangeException from the Rows
        ''' collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_066Row
            Get
                Return CType(Me.Rows(index), _760_066Row)
            End Get
        End Property

        ''' <summary>
        ''' The clone copies structure only, with no rows. Calling InitVars makes the clone's column
        ''' properties, and through them its rows' typed accessors, resolve against the clone's own
        ''' Columns collection.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim dt As _760_066DataTable = CType(MyBase.Clone(), _760_066DataTable)
            dt.InitVars()
            Return dt
        End Function

        ''' <summary>
        ''' The new row is detached. It already holds the next Sys_Identity value, so each call uses
        ''' up one number even if the row is never added. Add_760_066Row must be called before the
        ''' row belongs to the table.
        ''' </summary>
        Public Function New_760_066Row() As _760_066Row
            Return CType(Me.NewRow(), _760_066Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once, with the same effect as Delete
        ''' followed by AcceptChanges. No pending deletion is left for a later update to find.
        ''' </summary>
        Public Sub Remove_760_066Row(ByVal row As _760_066Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Rows.Add checks the primary key and the non-null rule on Sys_NumDic. A duplicate key
        ''' raises ConstraintException, and a missing Sys_NumDic raises NoNullAllowedException. In
        ''' both cases the row is not added.
        ''' </summary>
        Public Overloads Sub Add_760_066Row(ByVal row As _760_066Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumeration walks the Rows collection directly, including rows marked Deleted. Each item
        ''' is typed as Object and can be cast to _760_066Row.
        ''' </summary>
        Public Overloads Function GetEnumerator() As System.Collections.IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' DataTable calls this factory for every row it creates, whether through NewRow, Merge or
        ''' loading. This is why Item and New_760_066Row can cast without a type check.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_066Row(builder)
        End Function

        ''' <summary>
        ''' Returning the typed row class lets DataTable create arrays and rows of the right type
        ''' internally.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_066Row)
        End Function

        ''' <summary>
        ''' The values must follow the key column order: the three Chiave columns, Sys_NumArc, then
        ''' Sys_Identity. The result is Nothing when no row matches. Rows.Find raises
        ''' MissingPrimaryKeyException if the table has no primary key, which can happen when the
        ''' table was rebuilt from a schema that lacks one.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_066Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_066Row)
        End Function
    End Class

    <DebuggerStepThrough()> _
    Public Class _760_066Row
        Inherits DataRowBase

        ''' <summary>
        ''' The owning table is cached once so that each property reaches its column field without
        ''' casting Me.Table again.
        ''' </summary>
        Private dt760_066 As _760_066DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' A DataRow stays tied to the table that created it, so this cached reference remains
            ' valid for the row's whole life.
            Me.dt760_066 = CType(Me.Table, _760_066DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Getters pass the current cell value and the column name to a base-class helper,
                ' which turns the raw value into the property type. Each getter calls the helper
                ' that matches its column type: GetFieldString, GetFieldShort, GetFieldInt,
                ' GetFieldlong or GetFieldDec.
                Return GetFieldString(MyBase.Item(Me.dt760_066.FLAGColumn), Me.dt760_066.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The cell is passed as MyBase.Item(column). Visual Basic copies a property
                ' argument back only into a ByRef parameter, so writing the new value into the row
                ' depends on SetField declaring its first parameter that way.
                SetField(MyBase.Item(Me.dt760_066.FLAGColumn), value, Me.dt760_066.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt760_066.DatVarColumn), Me.dt760_066.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(MyBase.Item(Me.dt760_066.DatVarColumn), value, Me.dt760_066.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt760_066.OraVarColumn), Me.dt760_066.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(MyBase.Item(Me.dt760_066.OraVarColumn), value, Me.dt760_066.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt760_066.FlagEditColumn), Me.dt760_066.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(MyBase.Item(Me.dt760_066.FlagEditColumn), value, Me.dt760_066.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A change to a key column of a row already in the table is checked against the primary
        ''' key at once. A value that duplicates another row's key raises ConstraintException.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt760_066.ChiavePadreDicColumn), Me.dt760_066.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(MyBase.Item(Me.dt760_066.ChiavePadreDicColumn), value, Me.dt760_066.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt760_066.ChiavePadreCustomColumn), Me.dt760_066.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(MyBase.Item(Me.dt760_066.ChiavePadreCustomColumn), value, Me.dt760_066.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt760_066.ChiaveCustomColumn), Me.dt760_066.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(MyBase.Item(Me.dt760_066.ChiaveCustomColumn), value, Me.dt760_066.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calc_CE is the only Int16 property, apart from CredIndir, whose setter checks the value
        ''' before SetField.
        ''' </summary>
        Public Property Calc_CE() As Int16
            Get
                Return GetFieldShort(MyBase.Item(Me.dt760_066.Calc_CEColumn), Me.dt760_066.Calc_CEColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' The check searches for the value's text inside "0|1". For example, 1 gives "1",
                ' which is found, so the value is written, while 2 gives "2", which is not found.
                ' For an Int16, only 0 and 1 pass this test.
                If Not "0|1".Contains(value.ToString) Then
                    ' A rejected value only raises a message box. No exception is thrown and the
                    ' field keeps bridator previous value, so nothing in the setter's result tells the
                    ' caller the write was refused.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_CE della tabella 760_066", value.ToString))
                Else
                    SetField(MyBase.Item(Me.dt760_066.Calc_CEColumn), value, Me.dt760_066.Calc_CEColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property CodEst() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt760_066.CodEstColumn), Me.dt760_066.CodEstColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(MyBase.Item(Me.dt760_066.CodEstColumn), value, Me.dt760_066.CodEstColumn.ColumnName)
            End Set
        End Property

        Public Property Anno() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt760_066.AnnoColumn), Me.dt760_066.AnnoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(MyBase.Item(Me.dt760_066.AnnoColumn), value, Me.dt760_066.AnnoColumn.ColumnName)
            End Set
        End Property

        Public Property ReddEst() As Int64
            Get
                ' The plain property always passes False as the third argument to GetFieldlong.
                ' The read-only overload below passes the caller's flag instead, and the other
                ' Int64 and Decimal columns follow the same pair pattern.
                Return GetFieldlong(MyBase.Item(Me.dt760_066.ReddEstColumn), Me.dt760_066.ReddEstColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(MyBase.Item(Me.dt760_066.ReddEstColumn), value, Me.dt760_066.ReddEstColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload shares its name with the read-write property and differs only by the
        ''' Boolean parameter, so Visual Basic chooses it whenever an argument is supplied, as in
        ''' row.ReddEst(True).
        ''' </summary>
        Public ReadOnly Property ReddEst(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.ReddEstColumn), Me.dt760_066.ReddEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpEst() As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.ImpEstColumn), Me.dt760_066.ImpEstColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(MyBase.Item(Me.dt760_066.ImpEstColumn), value, Me.dt760_066.ImpEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpEst(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.ImpEstColumn), Me.dt760_066.ImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Reddcompl() As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.ReddcomplColumn), Me.dt760_066.ReddcomplColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(MyBase.Item(Me.dt760_066.ReddcomplColumn), value, Me.dt760_066.ReddcomplColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Reddcompl(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.ReddcomplColumn), Me.dt760_066.ReddcomplColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CredDiCui() As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.CredDiCuiColumn), Me.dt760_066.CredDiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(MyBase.Item(Me.dt760_066.CredDiCuiColumn), value, Me.dt760_066.CredDiCuiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredDiCui(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.CredDiCuiColumn), Me.dt760_066.CredDiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpLorda() As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.ImpLordaColumn), Me.dt760_066.ImpLordaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(MyBase.Item(Me.dt760_066.ImpLordaColumn), value, Me.dt760_066.ImpLordaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpLorda(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.ImpLordaColumn), Me.dt760_066.ImpLordaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Aliq reads through GetFieldDec rather than GetFieldlong, so it keeps its fraction. Like
        ''' the Int64 columns, it has a flagged read-only overload.
        ''' </summary>
        Public Property Aliq() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(Me.dt760_066.AliqColumn), Me.dt760_066.AliqColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(MyBase.Item(Me.dt760_066.AliqColumn), value, Me.dt760_066.AliqColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Aliq(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(Me.dt760_066.AliqColumn), Me.dt760_066.AliqColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' No value check is done here, unlike Calc_CE. Any Int16 reaches SetField.
        ''' </summary>
        Public Property FlagEccNaz() As Int16
            Get
                Return GetFieldShort(MyBase.Item(Me.dt760_066.FlagEccNazColumn), Me.dt760_066.FlagEccNazColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(MyBase.Item(Me.dt760_066.FlagEccNazColumn), value, Me.dt760_066.FlagEccNazColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' EccNaz and the Int64 properties that follow use the same getter, setter and
        ''' flagged-overload pattern as ReddEst, each bound to its own column.
        ''' </summary>
        Public Property EccNaz() As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.EccNazColumn), Me.dt760_066.EccNazColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(MyBase.Item(Me.dt760_066.EccNazColumn), value, Me.dt760_066.EccNazColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccNaz(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.EccNazColumn), Me.dt760_066.EccNazColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccEst() As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.EccEstColumn), Me.dt760_066.EccEstColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(MyBase.Item(Me.dt760_066.EccEstColumn), value, Me.dt760_066.EccEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccEst(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.EccEstColumn), Me.dt760_066.EccEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccNazPrec() As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.EccNazPrecColumn), Me.dt760_066.EccNazPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(MyBase.Item(Me.dt760_066.EccNazPrecColumn), value, Me.dt760_066.EccNazPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccNazPrec(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.EccNazPrecColumn), Me.dt760_066.EccNazPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccNazNegPrec() As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.EccNazNegPrecColumn), Me.dt760_066.EccNazNegPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(MyBase.Item(Me.dt760_066.EccNazNegPrecColumn), value, Me.dt760_066.EccNazNegPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccNazNegPrec(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.EccNazNegPrecColumn), Me.dt760_066.EccNazNegPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CredCol10() As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.CredCol10Column), Me.dt760_066.CredCol10Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(MyBase.Item(Me.dt760_066.CredCol10Column), value, Me.dt760_066.CredCol10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredCol10(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.CredCol10Column), Me.dt760_066.CredCol10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccEstPrec() As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.EccEstPrecColumn), Me.dt760_066.EccEstPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(MyBase.Item(Me.dt760_066.EccEstPrecColumn), value, Me.dt760_066.EccEstPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccEstPrec(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.EccEstPrecColumn), Me.dt760_066.EccEstPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CredCol13() As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.CredCol13Column), Me.dt760_066.CredCol13Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(MyBase.Item(Me.dt760_066.CredCol13Column), value, Me.dt760_066.CredCol13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredCol13(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.CredCol13Column), Me.dt760_066.CredCol13Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like FlagEccNaz, this Int16 flag has no flagged overload and no value check.
        ''' </summary>
        Public Property EccNazRes_Flag() As Int16
            Get
                Return GetFieldShort(MyBase.Item(Me.dt760_066.EccNazRes_FlagColumn), Me.dt760_066.EccNazRes_FlagColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(MyBase.Item(Me.dt760_066.EccNazRes_FlagColumn), value, Me.dt760_066.EccNazRes_FlagColumn.ColumnName)
            End Set
        End Property

        Public Property EccNazRes() As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.EccNazResColumn), Me.dt760_066.EccNazResColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(MyBase.Item(Me.dt760_066.EccNazResColumn), value, Me.dt760_066.EccNazResColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccNazRes(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.EccNazResColumn), Me.dt760_066.EccNazResColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccEstRes() As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.EccEstResColumn), Me.dt760_066.EccEstResColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(MyBase.Item(Me.dt760_066.EccEstResColumn), value, Me.dt760_066.EccEstResColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccEstRes(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.EccEstResColumn), Me.dt760_066.EccEstResColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Debito() As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.DebitoColumn), Me.dt760_066.DebitoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(MyBase.Item(Me.dt760_066.DebitoColumn), value, Me.dt760_066.DebitoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Debito(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.DebitoColumn), Me.dt760_066.DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CredIndir reads through GetFieldShort, like the other Int16 columns.
        ''' </summary>
        Public Property CredIndir() As Int16
            Get
                Return GetFieldShort(MyBase.Item(Me.dt760_066.CredIndirColumn), Me.dt760_066.CredIndirColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' The text of the value is searched inside "0|1|2". For example, 12 gives "12",
                ' which the list does not contain, so it is rejected. Only 0, 1 and 2 pass, and a
                ' rejected value leaves the cell unchanged.
                If Not "0|1|2".Contains(value.ToString) Then
                    ' MsgBox shows a modal box and blocks the calling thread until it is closed.
                    ' The setter then returns normally, without writing the value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CredIndir della tabella 760_066", value.ToString))
                Else
                    SetField(MyBase.Item(Me.dt760_066.CredIndirColumn), value, Me.dt760_066.CredIndirColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The _Acc properties mirror the plain ones column for column, with the same types and
        ''' overloads, but they read and write separate columns.
        ''' </summary>
        Public Property Reddcompl_Acc() As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.Reddcompl_AccColumn), Me.dt760_066.Reddcompl_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(MyBase.Item(Me.dt760_066.Reddcompl_AccColumn), value, Me.dt760_066.Reddcompl_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Reddcompl_Acc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.Reddcompl_AccColumn), Me.dt760_066.Reddcompl_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpLorda_Acc() As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.ImpLorda_AccColumn), Me.dt760_066.ImpLorda_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(MyBase.Item(Me.dt760_066.ImpLorda_AccColumn), value, Me.dt760_066.ImpLorda_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpLorda_Acc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.ImpLorda_AccColumn), Me.dt760_066.ImpLorda_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' As with FlagEccNaz, any Int16 is accepted without a check.
        ''' </summary>
        Public Property FlagEccNaz_Acc() As Int16
            Get
                Return GetFieldShort(MyBase.Item(Me.dt760_066.FlagEccNaz_AccColumn), Me.dt760_066.FlagEccNaz_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(MyBase.Item(Me.dt760_066.FlagEccNaz_AccColumn), value, Me.dt760_066.FlagEccNaz_AccColumn.ColumnName)
            End Set
        End Property

        Public Property EccNaz_Acc() As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.EccNaz_AccColumn), Me.dt760_066.EccNaz_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(MyBase.Item(Me.dt760_066.EccNaz_AccColumn), value, Me.dt760_066.EccNaz_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccNaz_Acc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.EccNaz_AccColumn), Me.dt760_066.EccNaz_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccEst_Acc() As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.EccEst_AccColumn), Me.dt760_066.EccEst_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(MyBase.Item(Me.dt760_066.EccEst_AccColumn), value, Me.dt760_066.EccEst_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccEst_Acc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.EccEst_AccColumn), Me.dt760_066.EccEst_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccNazRes_Flag_Acc() As Int16
            Get
                Return GetFieldShort(MyBase.Item(Me.dt760_066.EccNazRes_Flag_AccColumn), Me.dt760_066.EccNazRes_Flag_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(MyBase.Item(Me.dt760_066.EccNazRes_Flag_AccColumn), value, Me.dt760_066.EccNazRes_Flag_AccColumn.ColumnName)
            End Set
        End Property

        Public Property EccNazRes_Acc() As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.EccNazRes_AccColumn), Me.dt760_066.EccNazRes_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(MyBase.Item(Me.dt760_066.EccNazRes_AccColumn), value, Me.dt760_066.EccNazRes_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccNazRes_Acc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.EccNazRes_AccColumn), Me.dt760_066.EccNazRes_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccEstRes_Acc() As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.EccEstRes_AccColumn), Me.dt760_066.EccEstRes_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(MyBase.Item(Me.dt760_066.EccEstRes_AccColumn), value, Me.dt760_066.EccEstRes_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccEstRes_Acc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.EccEstRes_AccColumn), Me.dt760_066.EccEstRes_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Debito_Acc() As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.Debito_AccColumn), Me.dt760_066.Debito_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(MyBase.Item(Me.dt760_066.Debito_AccColumn), value, Me.dt760_066.Debito_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Debito_Acc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_066.Debito_AccColumn), Me.dt760_066.Debito_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is part of the primary key, so assigning it on a row already in the table
        ''' re-checks uniqueness. Its three-character limit also applies.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt760_066.Sys_NumArcColumn), Me.dt760_066.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(MyBase.Item(Me.dt760_066.Sys_NumArcColumn), value, Me.dt760_066.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Assigning Sys_Identity replaces the number given by AutoIncrement. The new value must
        ''' keep the five-column key unique, or the assignment raises ConstraintException.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(MyBase.Item(Me.dt760_066.Sys_IdentityColumn), Me.dt760_066.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                SetField(MyBase.Item(Me.dt760_066.Sys_IdentityColumn), value, Me.dt760_066.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic must hold a value before the row is added, because its column does not allow
        ''' DBNull.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return GetFieldInt(MyBase.Item(Me.dt760_066.Sys_NumDicColumn), Me.dt760_066.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                SetField(MyBase.Item(Me.dt760_066.Sys_NumDicColumn), value, Me.dt760_066.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class


#End Region

#End Region


    ''' <summary>
    ''' The table is kept in a field so that the _760_066 property avoids a lookup by name.
    ''' InitClass sets the field, and InitVars resets it.
    ''' </summary>
    Private dt760_066 As _760_066DataTable


    ''' <summary>
    ''' Builds an empty data set with its table already created and constraints enforced.
    ''' </summary>
    Public Sub New()
        Me.InitClass()
    End Sub

    ''' <summary>
    ''' Runs when the data set is deserialized through ISerializable. It rebuilds the structure
    ''' first and only then loads the stored data.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' GetValue raises SerializationException when there is no "XmlSchema" entry. The else
        ' branch runs only when the entry exists and holds Nothing.
        Dim schema As String = info.GetValue("XmlSchema", GetType(System.String))
        If (Not (schema) Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(schema)))
            ' The stored schema is read into a scratch DataSet. If that schema has no "760_066"
            ' table, no typed table is added, and InitVars later leaves the field Nothing.
            If (Not (ds.Tables("760_066")) Is Nothing) Then
                Me.Tables.Add(New _760_066DataTable(ds.Tables("760_066")))
            End If
            Me.DataSetName = ds.DataSetName
            ' The stored constraint setting is copied, so a data set saved with EnforceConstraints
            ' off comes back the same way, unlike one built by InitClass.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The schema copy holds no rows, so this merge brings over structure only.
            ' MissingSchemaAction.Add lets it add the columns to the typed table, which was
            ' created with just bridator name.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' After the merge the columns exist, so InitVars can bind both the table field and the
            ' table's column fields.
            Me.InitVars()
        Else
            ' With no stored schema, the standard structure is built as in the public constructor.
            Me.InitClass()
        End If
        ' DataSet.GetSerializationData loads the serialized row data. It has to run after the
        ' table and its columns exist so the values have columns to go into.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Looks the table up by name rather than trusting the field, because after Clone or
    ''' deserialization the table instance differs from the one InitClass created.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_066 = CType(Me.Tables("760_066"), _760_066DataTable)

        If Not Me.dt760_066 Is Nothing Then Me.dt760_066.InitVars()
    End Sub

    ''' <summary>
    ''' EnforceConstraints set to True makes Rows.Add and key edits check the primary key and
    ''' non-null rules right away.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_066"
        Me.EnforceConstraints = True
        Me.dt760_066 = New _760_066DataTable()
        Me.Tables.Add(Me.dt760_066)
    End Sub

    ''' <summary>
    ''' Returning False tells the serializer not to persist the Tables collection as a property. The
    ''' constructors rebuild the table instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' The data set defines no relations, and the False result keeps the Relations collection from
    ''' being persisted as a property.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' The comparison is on the exact runtime type, so a subclass of objtype does not match. The
    ''' first matching table is returned, and Nothing when no table matches.
    ''' </summary>
    Public Function GetTabellaByType(objtype As Type) As DataTableBase
        For Each dt As DataTable In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then
                Return dt
            End If
        Next
        Return Nothing
    End Function


    ''' <summary>
    ''' Returns Nothing if the table was absent from a deserialized schema.
    ''' </summary>
    Public ReadOnly Property _760_066() As _760_066DataTable
        Get
            Return Me.dt760_066
        End Get
    End Property

    ''' <summary>
    ''' The cloned data set gets the structure without rows. InitVars binds its field to the cloned
    ''' table and that table's column fields, so the clone's typed accessors do not point at this
    ''' instance.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim dsTmp As ds760_066 = CType(MyBase.Clone(), ds760_066)
        dsTmp.InitVars()
        Return dsTmp
    End Function

End Class
