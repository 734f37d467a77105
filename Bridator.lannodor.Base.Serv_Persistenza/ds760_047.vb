' Defines a typed ADO.NET dataset that holds one table named "760_047". The table has sixteen
' typed columns and a six-column primary key, and each row class exposes those columns as
' properties. A new dataset builds its schema through InitClass. A deserialized dataset rebuilds
' the schema from a serialized XML schema string. A clone copies the schema from the source. After
' a clone or deserialization, InitVars must run so that the cached column fields point at the
' columns of the new instance. Rows are created through NewRow, which calls NewRowFromBuilder, so
' every row is a _760_047Row that caches its table and reaches its columns through it.
Imports system.Xml
Imports system.IO
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Typed dataset holding the single table 760_047 with bridator withholding rows.
''' </summary>
<Serializable(), DebuggerStepThrough()> _
Public Class ds760_047
    Inherits DataSetBase
    ''' <summary>
    ''' Cached reference to the table, kept so callers avoid a lookup by name. InitClass or InitVars
    ''' sets it. After deserialization it stays Nothing if the schema had no table named "760_047".
    ''' </summary>
    Private dt760_047 As _760_047DataTable

    ''' <summary>
    ''' Builds a fresh, empty schema. No rows are loaded.
    ''' </summary>
    Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. When the "XmlSchema" entry is present, the schema is read into
    ''' a temporary dataset and the typed table is rebuilt from it. Without that entry, the default
    ''' schema from InitClass is used. In both cases the serialized row data is loaded at the end.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim xmlSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        Dim dsTemp As DataSet
        If Not (xmlSchema Is Nothing) Then
            dsTemp = New DataSet
            dsTemp.ReadXmlSchema(New XmlTextReader(New StringReader(xmlSchema)))
            ' The typed table is added only if the schema contains a table with this exact name.
            ' If it does not, InitVars leaves dt760_047 as Nothing.
            If Not (dsTemp.Tables("760_047") Is Nothing) Then
                ' The table constructor used here copies only the name and creates no columns. The
                ' Merge below supplies the columns.
                Tables.Add(New _760_047DataTable(dsTemp.Tables("760_047")))
            End If
            DataSetName = dsTemp.DataSetName
            EnforceConstraints = dsTemp.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies the columns and constraints of the
            ' temporary schema into the empty typed table. It must run before InitVars, or every
            ' column field would bind to Nothing.
            Merge(dsTemp, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        ' Loads the serialized table data into the schema that now exists. This must come after
        ' the schema is built in either branch.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table and its column fields by name. Clone and the deserialization
    ''' constructor call it after the schema has been copied. If a table with this name exists but
    ''' is not a _760_047DataTable, the cast throws.
    ''' </summary>
    Friend Overloads Sub InitVars()
        dt760_047 = CType(Tables("760_047"), _760_047DataTable)
        If Not (dt760_047 Is Nothing) Then dt760_047.InitVars()
    End Sub

    ''' <summary>
    ''' Default schema. EnforceConstraints = True makes the unique constraint on the table reject
    ''' duplicate keys as soon as rows are added or changed.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds760_047"
        EnforceConstraints = True

        dt760_047 = New _760_047DataTable
        Tables.Add(dt760_047)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of property serialization.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returning False keeps the Relations collection out of property serialization. This dataset
    ''' defines no relations anyway.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function


    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype, or Nothing. The comparison
    ''' uses Is on Type objects, so subclasses do not match. For example, GetType(_760_047DataTable)
    ''' finds the table, but GetType(DataTableBase) returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Tables
            If dt.GetType Is objtype Then Return CType(dt, DataTableBase)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field without a lookup. It can be Nothing after deserializing a schema
    ''' that lacked the table.
    ''' </summary>
    Public ReadOnly Property _760_047() As _760_047DataTable
        Get
            Return dt760_047
        End Get
    End Property

    ''' <summary>
    ''' The base clone copies only the schema. InitVars then points the copy's cached fields at its
    ''' own table, not at the source.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim ds As ds760_047
        ds = CType(MyBase.Clone, ds760_047)
        ds.InitVars()
        Return ds
    End Function

    ''' <summary>
    ''' Typed table. Each column is held in a field, and the table can be enumerated directly over
    ''' its rows.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_047DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        ''' <summary>
        ''' The sixteen column fields are filled by InitClass for a new table, or by InitVars for a
        ''' cloned or deserialized one. The accessors of both the table and the rows read these
        ''' fields.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiavePadreMov As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcCausale As DataColumn
        Private dcSomme As DataColumn
        Private dcAli As DataColumn
        Private dcRiten As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Creates the table under its fixed name and builds all columns and the key. It then
        ''' assigns the same base-class settings as the other constructor.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_047")
            InitClass()
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the name of the given table and creates no columns. Callers must add the
        ''' columns and then call InitVars, as the deserialization constructor does through Merge.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Binds fields to existing columns by name. A missing column leaves bridator field Nothing, and
        ''' the matching accessors then fail.
        ''' </summary>
        Friend Overloads Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiavePadreMov = Columns("ChiavePadreMov")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcCalcolo = Columns("Calcolo")
            dcCausale = Columns("Causale")
            dcSomme = Columns("Somme")
            dcAli = Columns("Ali")
            dcRiten = Columns("Riten")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Builds the columns in a fixed order. Each MaxLength limits the string length, so a
        ''' longer value is rejected when it is assigned. The "PK" extended property is added only
        ''' to the four Chiave columns. The final unique constraint is created with isPrimaryKey
        ''' True, so it also becomes the table's PrimaryKey, which FindByKey depends on.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)

            Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)

            Columns.Add(dcChiavePadreCustom)
            dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreMov.MaxLength = 4
            dcChiavePadreMov.ExtendedProperties.Add("PK", True)

            Columns.Add(dcChiavePadreMov)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)

            Columns.Add(dcChiaveCustom)
            ' Calcolo, the only Int16 column, has no length limit.
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcolo)
            dcCausale = New DataColumn("Causale", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCausale.MaxLength = 1
            Columns.Add(dcCausale)
            ' Somme, Ali and Riten are Decimal columns read through GetFieldDec, which takes a
            ' bolNegative flag.
            dcSomme = New DataColumn("Somme", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSomme)
            dcAli = New DataColumn("Ali", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAli)
            dcRiten = New DataColumn("Riten", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRiten)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            ' Auto-increment numbers new rows within this table as 1, 2, 3 and so on. A new row
            ' therefore already has a Sys_Identity value before it is added.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            ' Sys_NumDic does not allow DBNull and has no default or auto-increment. A row must
            ' have it set before it can be added to the table.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)
            ' The composite primary key covers all four parent and custom keys, Sys_NumArc and
            ' Sys_Identity. Because the identity is part of it, rows with the same other key
            ' values stay distinct. FindByKey passes bridator values in this same column order.
            Constraints.Add(New UniqueConstraint("Uqc760_047", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiavePadreMov, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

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

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
            Get
                Return dcChiavePadreMov
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        Public ReadOnly Property CausaleColumn() As DataColumn
            Get
                Return dcCausale
            End Get
        End Property

        Public ReadOnly Property SommeColumn() As DataColumn
            Get
                Return dcSomme
            End Get
        End Property

        Public ReadOnly Property AliColumn() As DataColumn
            Get
                Return dcAli
            End Get
        End Property

        Public ReadOnly Property RitenColumn() As DataColumn
            Get
                Return dcRiten
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in the Rows collection, including rows marked deleted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position. An index outside 0 to Count - 1 fails in Rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_047Row
            Get
                Return CType(Rows(index), _760_047Row)
            End Get
        End Property

        ''' <summary>
        ''' Same rebinding as the dataset's Clone. Without InitVars, the copy's column fields would
        ''' still refer to the source table's columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim dt As _760_047DataTable
            dt = CType(MyBase.Clone, _760_047DataTable)
            dt.InitVars()
            Return dt
        End Function

        ''' <summary>
        ''' NewRow calls NewRowFromBuilder, so the cast always succeeds. The row is detached until
        ''' Add_760_047Row, but Sys_Identity is already assigned.
        ''' </summary>
        Public Function New_760_047Row() As _760_047Row
            Return CType(NewRow, _760_047Row)
        End Function

        ''' <summary>
        ''' Removes the row from the collection completely rather than marking it deleted.
        ''' </summary>
        Public Sub Remove_760_047Row(ByVal row As _760_047Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the primary key and non-null columns. A duplicate key or an unset
        ''' Sys_NumDic fails here while EnforceConstraints is True.
        ''' </summary>
        Public Sub Add_760_047Row(ByVal row As _760_047Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the Rows collection, so each item is a _760_047Row typed as Object.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' DataTable calls this hook whenever it creates a row, which is what makes every row
        ''' typed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_047Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row type to use when it builds rows itself, for example while
        ''' loading data.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_047Row)
        End Function

        ''' <summary>
        ''' Rows.Find searches the PrimaryKey set by the unique constraint, so the arguments must
        ''' follow its column order. If no row matches, it returns Nothing. For example,
        ''' ("A1","B","C1","D","01",3) finds only the row whose Sys_Identity is 3, even when other
        ''' rows share the first five values.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiavePadreMov As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _760_047Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_047Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row. Each property maps one column to the base-class field helpers, using the column
    ''' object and its name.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_047Row
        Inherits DataRowBase
        ''' <summary>
        ''' Cached typed table, set once in the constructor. Every accessor goes through it to reach
        ''' the column fields of the row's own table.
        ''' </summary>
        Private dt760_047 As _760_047DataTable

        ''' <summary>
        ''' Caches the typed table so each accessor can reach bridator column without casting.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_047 = CType(Table, _760_047DataTable)
        End Sub

        ''' <summary>
        ''' String accessors read through GetFieldString and write through SetField. Each passes the
        ''' column name as well as the value.
        ''' </summary>
        Public Property FLAG() As System.String
            Get
                Return GetFieldString(Me(dt760_047.FLAGColumn), dt760_047.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me(dt760_047.FLAGColumn), value, dt760_047.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Return GetFieldString(Me(dt760_047.DatVarColumn), dt760_047.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me(dt760_047.DatVarColumn), value, dt760_047.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Return GetFieldString(Me(dt760_047.OraVarColumn), dt760_047.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me(dt760_047.OraVarColumn), value, dt760_047.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Return GetFieldString(Me(dt760_047.FlagEditColumn), dt760_047.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me(dt760_047.FlagEditColumn), value, dt760_047.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As System.String
            Get
                Return GetFieldString(Me(dt760_047.ChiavePadreDicColumn), dt760_047.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me(dt760_047.ChiavePadreDicColumn), value, dt760_047.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As System.String
            Get
                Return GetFieldString(Me(dt760_047.ChiavePadreCustomColumn), dt760_047.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me(dt760_047.ChiavePadreCustomColumn), value, dt760_047.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreMov() As System.String
            Get
                Return GetFieldString(Me(dt760_047.ChiavePadreMovColumn), dt760_047.ChiavePadreMovColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me(dt760_047.ChiavePadreMovColumn), value, dt760_047.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As System.String
            Get
                Return GetFieldString(Me(dt760_047.ChiaveCustomColumn), dt760_047.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me(dt760_047.ChiaveCustomColumn), value, dt760_047.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calcolo reads through GetFieldShort, which matches its Int16 column type.
        ''' </summary>
        Public Property Calcolo() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_047.CalcoloColumn), dt760_047.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                SetField(Me(dt760_047.CalcoloColumn), value, dt760_047.CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property Causale() As System.String
            Get
                Return GetFieldString(Me(dt760_047.CausaleColumn), dt760_047.CausaleColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                ' The value is accepted when it equals a whole entry of this string, which includes
                ' a leading space. Otherwise a message box is shown and the field keeps bridator old
                ' value. A Nothing value skips the check and clears the column.
                If value IsNot Nothing AndAlso Not (" |A|B|C|E|F|G".Split("|"c).Contains(value.ToString) = True) Then
                    ' Split gives " ", "A", "B", "C", "E", "F" and "G", and Contains compares
                    ' whole strings. So "A" is stored, while "D", "a", "A " and "" show the
                    ' message and change nothing.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Causale della tabella 760_047", value.ToString))
                Else
                    SetField(Me(dt760_047.CausaleColumn), value, dt760_047.CausaleColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The parameterless getter always passes False for bolNegative. Callers that need the
        ''' other behavior use the overload below.
        ''' </summary>
        Public Property Somme() As System.Decimal
            Get
                Return GetFieldDec(Me(dt760_047.SommeColumn), dt760_047.SommeColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                SetField(Me(dt760_047.SommeColumn), value, dt760_047.SommeColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads the same column as the Somme property, but forwards the caller's bolNegative flag
        ''' to GetFieldDec. It is read-only.
        ''' </summary>
        Public ReadOnly Property Somme(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt760_047.SommeColumn), dt760_047.SommeColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as Somme: the plain getter passes False, and the overload below forwards
        ''' the flag.
        ''' </summary>
        Public Property Ali() As System.Decimal
            Get
                Return GetFieldDec(Me(dt760_047.AliColumn), dt760_047.AliColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                SetField(Me(dt760_047.AliColumn), value, dt760_047.AliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ali(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt760_047.AliColumn), dt760_047.AliColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as Somme: the plain getter passes False, and the overload below forwards
        ''' the flag.
        ''' </summary>
        Public Property Riten() As System.Decimal
            Get
                Return GetFieldDec(Me(dt760_047.RitenColumn), dt760_047.RitenColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                SetField(Me(dt760_047.RitenColumn), value, dt760_047.RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Riten(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt760_047.RitenColumn), dt760_047.RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is part of the primary key, so changing it on a row already in the table is
        ''' checked against the other rows.
        ''' </summary>
        Public Property Sys_NumArc() As System.String
            Get
                Return GetFieldString(Me(dt760_047.Sys_NumArcColumn), dt760_047.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me(dt760_047.Sys_NumArcColumn), value, dt760_047.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_Identity is auto-incremented and part of the primary key. Setting it overrides the
        ''' generated number, and a value already used by a row with the same other key values is
        ''' rejected.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                Return GetFieldInt(Me(dt760_047.Sys_IdentityColumn), dt760_047.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int32)
                SetField(Me(dt760_047.Sys_IdentityColumn), value, dt760_047.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic must be set before the row is added, because its column rejects DBNull and
        ''' has no default.
        ''' </summary>
        Public Property Sys_NumDic() As System.Int32
            Get
                Return GetFieldInt(Me(dt760_047.Sys_NumDicColumn), dt760_047.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int32)
                SetField(Me(dt760_047.Sys_NumDicColumn), value, dt760_047.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
