' Defines a typed DataSet for table 760_245, with its typed table and row classes built on
' DataSetBase, DataTableBase and DataRowBase. A new instance builds the fifteen columns in code. A
' deserialized one rebuilds them from the XML schema held in the serialization info, when present,
' and then binds the column fields by name through InitVars. The row class reads every column
' through its table's column fields, so those fields must be bound before rows are read or
' written. KeyPrg with Sys_NumArc forms the primary key that FindByKey searches, and Sys_Identity
' numbers new rows automatically.
Imports System.Runtime.Serialization
Imports Bridator.Framework
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Typed DataSet holding the single table 760_245. Bridator Tables property returns that table already
''' typed.
''' </summary>
<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds760_245
    Inherits DataSetBase

    'stub di tabella

    Private dt760_245 As _760_245DataTable


    ''' <summary>
    ''' Builds the schema in code through InitClass, which fills both the table field and the
    ''' table's column fields directly, so no InitVars call is needed on this path.
    ''' </summary>
    Public Sub New()
        MyBase.new()
        InitClass()
    End Sub


    ' Utilizzato durante la deserializzazione
    Protected Sub New(ByVal info As  SerializationInfo, ByVal context As StreamingContext)

        ' The schema string is looked up under the key XmlSchema. When it is Nothing, the columns
        ' are built from scratch by InitClass instead of being read from the stream.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not strSchema Is Nothing Then 'Inizializza gli schemi
            Dim ds As New System.Data.DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            'ora controlla gli schemi delle tabelle.
            If Not ds.Tables("760_245") Is Nothing Then Me.Tables.Add(New _760_245DataTable(ds.Tables("760_245")))
           
            ' Name and constraint setting come from the stored schema, replacing the defaults that
            ' InitClass would have set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add fills the empty typed table with the columns and
            ' rows read from the schema. The table has to be added before this step, or Merge
            ' would add a plain DataTable in bridator place.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' Merge has only now created the columns, so the dataset and table fields can be bound
            ' here and not earlier. If the schema held no table named 760_245, the lookup returns
            ' Nothing and dt760_245 stays Nothing.
            InitVars()
        Else
            InitClass()
        End If
        ' Loads the serialized row data into the tables prepared above. It runs on both branches
        ' and must come after the schema is in place.
        GetSerializationData(info, context)

    End Sub


    ''' <summary>
    ''' Rebinds the dataset's table field by name and then lets the table bind its own column
    ''' fields. It serves the paths where the objects were not built by InitClass, such as Merge and
    ''' Clone.
    ''' </summary>
    Friend Sub InitVars()

        dt760_245 = CType(Me.Tables("760_245"), _760_245DataTable)

        If Not dt760_245 Is Nothing Then
            dt760_245.InitVars()
        End If
     
    End Sub


    ''' <summary>
    ''' Sets the dataset defaults and creates the typed table, whose own InitClass adds the columns
    ''' and key.
    ''' </summary>
    Private Sub InitClass()

        Me.DataSetName = "ds760_245"
        Me.EnforceConstraints = True

        dt760_245 = New _760_245DataTable
        Me.Tables.Add(dt760_245)

    End Sub


    ' Controlla che, durante la serializzazione, lo schema non sia incluso in DataSet
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function


    ' Controlla che, durante la serializzazione, lo schema non sia incluso in DataSet
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Compares exact runtime types, so a table of a subclass of objtype does not match. Returns
    ''' the first match, or Nothing when none is found. objtype should name a DataTableBase type,
    ''' otherwise a match cannot be cast and throws.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

        Dim dtcur As DataTable

        For Each dtcur In Me.Tables
            If Object.Equals(dtcur.GetType(), objtype) Then
                Return CType(dtcur, DataTableBase)
            End If
        Next

        Return Nothing

    End Function


    ''' <summary>
    ''' Returns the cached table field. After deserialization of a schema without this table, it is
    ''' Nothing.
    ''' </summary>
    Public ReadOnly Property _760_245() As _760_245DataTable
        Get
            Return dt760_245
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_245 = CType(MyBase.Clone, ds760_245)
        ' The copy needs bridator own column references. Without this call, the typed accessors on the
        ' copy would not point at the copy's tables.
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table for 760_245. It exposes each column through a property, row access by index, row
    ''' creation as _760_245Row and lookup by the two-column primary key.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_245DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Filled either by InitClass, which creates the columns, or by InitVars, which looks them
        ''' up by name. Every row property reads its column through one of these fields.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcKeyPrg As DataColumn
        Private dcDescr As DataColumn
        Private dcDataProd As DataColumn
        Private dcDiretta As DataColumn
        Private dcConDir As DataColumn
        Private dcKEYCAF As DataColumn
        Private dcCafSost As DataColumn
        Private dcOrdinam As DataColumn
        Private dcSocOrdini As DataColumn
        Private dcAccolta As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn

        Friend Sub New()
            MyBase.New("760_245")
            InitClass()
            ' The same five settings appear in the other constructor. Change both together so a
            ' table behaves alike whether it is built new or deserialized.
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Builds no columns of bridator own, so the column fields stay Nothing until InitVars runs.
        ''' Used by deserialization, where the columns arrive through the later Merge.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' Only the name of the given table is used. Its columns are not copied here.
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Binds each field by column name. A column missing from the table leaves bridator field
        ''' Nothing, and the matching row property then fails.
        ''' </summary>
        Friend Sub InitVars()

            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcKeyPrg = MyBase.Columns("KeyPrg")
            dcDescr = MyBase.Columns("Descr")
            dcDataProd = MyBase.Columns("DataProd")
            dcDiretta = MyBase.Columns("Diretta")
            dcConDir = MyBase.Columns("ConDir")
            dcKEYCAF = MyBase.Columns("KEYCAF")
            dcCafSost = MyBase.Columns("CafSost")
            dcOrdinam = MyBase.Columns("Ordinam")
            dcSocOrdini = MyBase.Columns("SocOrdini")
            dcAccolta = MyBase.Columns("Accolta")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")

        End Sub

        Private Sub InitClass()
            ' Every string column has a MaxLength, and a longer value is rejected when it is
            ' stored. For example, a 41-character Descr fails against bridator limit of 40.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)

            dcKeyPrg = New DataColumn("KeyPrg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcKeyPrg.MaxLength = 3
            ' Marks KeyPrg with an extended property named PK. The key that Rows.Find searches is
            ' the two-column constraint added at the end of this method.
            dcKeyPrg.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcKeyPrg)

            dcDescr = New DataColumn("Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDescr.MaxLength = 40
            MyBase.Columns.Add(dcDescr)

            dcDataProd = New DataColumn("DataProd", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataProd.MaxLength = 8
            MyBase.Columns.Add(dcDataProd)

            dcDiretta = New DataColumn("Diretta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDiretta.MaxLength = 1
            MyBase.Columns.Add(dcDiretta)

            dcConDir = New DataColumn("ConDir", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcConDir.MaxLength = 4
            MyBase.Columns.Add(dcConDir)

            dcKEYCAF = New DataColumn("KEYCAF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcKEYCAF.MaxLength = 3
            MyBase.Columns.Add(dcKEYCAF)

            dcCafSost = New DataColumn("CafSost", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCafSost.MaxLength = 3
            MyBase.Columns.Add(dcCafSost)

            dcOrdinam = New DataColumn("Ordinam", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOrdinam.MaxLength = 1
            MyBase.Columns.Add(dcOrdinam)

            dcSocOrdini = New DataColumn("SocOrdini", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSocOrdini.MaxLength = 1
            MyBase.Columns.Add(dcSocOrdini)

            dcAccolta = New DataColumn("Accolta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAccolta.MaxLength = 1
            MyBase.Columns.Add(dcAccolta)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            ' Integer counter column that can never be DBNull. Each new row takes the next value,
            ' 1 for the first row and 2 for the next.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            ' The True argument makes this constraint the primary key, so the pair KeyPrg and
            ' Sys_NumArc may not repeat. For example, a second row with KeyPrg "A01" and
            ' Sys_NumArc "001" is rejected when added. FindByKey depends on this key.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_245", New DataColumn() {dcKeyPrg, dcSys_NumArc}, True))

        End Sub

        ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        ReadOnly Property KeyPrgColumn() As DataColumn
            Get
                Return dcKeyPrg
            End Get
        End Property

        ReadOnly Property DescrColumn() As DataColumn
            Get
                Return dcDescr
            End Get
        End Property

        ReadOnly Property DataProdColumn() As DataColumn
            Get
                Return dcDataProd
            End Get
        End Property

        ReadOnly Property DirettaColumn() As DataColumn
            Get
                Return dcDiretta
            End Get
        End Property

        ReadOnly Property ConDirColumn() As DataColumn
            Get
                Return dcConDir
            End Get
        End Property

        ReadOnly Property KEYCAFColumn() As DataColumn
            Get
                Return dcKEYCAF
            End Get
        End Property

        ReadOnly Property CafSostColumn() As DataColumn
            Get
                Return dcCafSost
            End Get
        End Property

        ReadOnly Property OrdinamColumn() As DataColumn
            Get
                Return dcOrdinam
            End Get
        End Property

        ReadOnly Property SocOrdiniColumn() As DataColumn
            Get
                Return dcSocOrdini
            End Get
        End Property

        ReadOnly Property AccoltaColumn() As DataColumn
            Get
                Return dcAccolta
            End Get
        End Property

        ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted but not yet accepted.
        ''' </summary>
        ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is zero-based into Rows, and one outside 0 to Count - 1 throws. The cast holds
        ''' because NewRowFromBuilder creates every row as _760_245Row.
        ''' </summary>
        Default ReadOnly Property Item(ByVal index As Integer) As _760_245Row
            Get
                Return CType(Me.Rows(index), _760_245Row)
            End Get
        End Property


        ''' <summary>
        ''' As with the dataset Clone, the copy's column fields must be rebound so its typed
        ''' properties use the copy's own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_245DataTable = CType(MyBase.Clone, _760_245DataTable)
            cln.InitVars()
            Return cln
        End Function


        ''' <summary>
        ''' The new row is detached and already holds its Sys_Identity value. It joins the table,
        ''' and the key is checked, only when it is passed to Add_760_245Row.
        ''' </summary>
        Public Function New_760_245Row() As _760_245Row
            Return CType(Me.NewRow, _760_245Row)
        End Function


        ''' <summary>
        ''' Rows.Remove drops the row outright instead of marking it Deleted, so the table's change
        ''' set keeps no trace of the removal.
        ''' </summary>
        Public Sub Remove_760_245Row(ByVal row As _760_245Row)
            Me.Rows.Remove(row)
        End Sub


        Public Sub Add_760_245Row(ByVal row As _760_245Row)
            Me.Rows.Add(row)
        End Sub


        ''' <summary>
        ''' Enumerates rows in collection order. Items come out typed as Object and need a cast to
        ''' _760_245Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function


        ''' <summary>
        ''' Makes NewRow and every row loaded into the table an instance of _760_245Row, which the
        ''' typed casts in this class rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_245Row(builder)
        End Function


        ''' <summary>
        ''' Reports the row type to the DataTable machinery, keeping it in line with
        ''' NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_245Row)
        End Function

        ''' <summary>
        ''' Values must follow the key column order, KeyPrg then Sys_NumArc. For example,
        ''' FindByKey("A01", "001") returns that row, or Nothing when no row has the pair.
        ''' </summary>
        Public Function FindByKey(ByVal KeyPrg As String, ByVal Sys_NumArc As String) As _760_245Row
            Return CType(Me.Rows.Find(New Object() {KeyPrg, Sys_NumArc}), _760_245Row)
        End Function

    End Class


    ''' <summary>
    ''' Typed row for 760_245. Each property reads and writes one column through the column fields
    ''' of the owning table.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_245Row
        Inherits DataRowBase

        Private dt760_245 As _760_245DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Cached once per row. Every property below reads bridator column through this table, so
            ' the table's column fields must already be set.
            Me.dt760_245 = CType(Me.Table, _760_245DataTable)
        End Sub


        ''' <summary>
        ''' Each property hands the current cell value and the column name to GetFieldString or
        ''' SetField of DataRowBase, which do the actual reading and writing.
        ''' </summary>
        Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(dt760_245.FLAGColumn), dt760_245.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_245.FLAGColumn), Value, dt760_245.FLAGColumn.ColumnName)
            End Set
        End Property

        Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_245.DatVarColumn), dt760_245.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_245.DatVarColumn), Value, dt760_245.DatVarColumn.ColumnName)
            End Set
        End Property

        Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_245.OraVarColumn), dt760_245.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_245.OraVarColumn), Value, dt760_245.OraVarColumn.ColumnName)
            End Set
        End Property

        Property KeyPrg() As String
            Get
                Return Me.GetFieldString(Me(dt760_245.KeyPrgColumn), dt760_245.KeyPrgColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_245.KeyPrgColumn), Value, dt760_245.KeyPrgColumn.ColumnName)
            End Set
        End Property

        Property Descr() As String
            Get
                Return Me.GetFieldString(Me(dt760_245.DescrColumn), dt760_245.DescrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_245.DescrColumn), Value, dt760_245.DescrColumn.ColumnName)
            End Set
        End Property

        Property DataProd() As String
            Get
                Return Me.GetFieldString(Me(dt760_245.DataProdColumn), dt760_245.DataProdColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_245.DataProdColumn), Value, dt760_245.DataProdColumn.ColumnName)
            End Set
        End Property

        Property Diretta() As String
            Get
                Return Me.GetFieldString(Me(dt760_245.DirettaColumn), dt760_245.DirettaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_245.DirettaColumn), Value, dt760_245.DirettaColumn.ColumnName)
            End Set
        End Property

        Property ConDir() As String
            Get
                Return Me.GetFieldString(Me(dt760_245.ConDirColumn), dt760_245.ConDirColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_245.ConDirColumn), Value, dt760_245.ConDirColumn.ColumnName)
            End Set
        End Property

        Property KEYCAF() As String
            Get
                Return Me.GetFieldString(Me(dt760_245.KEYCAFColumn), dt760_245.KEYCAFColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_245.KEYCAFColumn), Value, dt760_245.KEYCAFColumn.ColumnName)
            End Set
        End Property

        Property CafSost() As String
            Get
                Return Me.GetFieldString(Me(dt760_245.CafSostColumn), dt760_245.CafSostColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_245.CafSostColumn), Value, dt760_245.CafSostColumn.ColumnName)
            End Set
        End Property

        Property Ordinam() As String
            Get
                Return Me.GetFieldString(Me(dt760_245.OrdinamColumn), dt760_245.OrdinamColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Accepts Nothing or exactly "0", "1" or "2". Any other value, such as "3", shows
                ' a message box and leaves the stored value unchanged without raising an
                ' exception.
                If Value IsNot Nothing AndAlso "0|1|2".Split("|"c).Contains(Value.ToString()) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Ordinam della tabella 760_245", Value.ToString()))
                    Exit Property
                End If

                Me.SetField(Me(dt760_245.OrdinamColumn), Value, dt760_245.OrdinamColumn.ColumnName)
            End Set
        End Property

        Property SocOrdini() As String
            Get
                Return Me.GetFieldString(Me(dt760_245.SocOrdiniColumn), dt760_245.SocOrdiniColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_245.SocOrdiniColumn), Value, dt760_245.SocOrdiniColumn.ColumnName)
            End Set
        End Property

        Property Accolta() As String
            Get
                Return Me.GetFieldString(Me(dt760_245.AccoltaColumn), dt760_245.AccoltaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_245.AccoltaColumn), Value, dt760_245.AccoltaColumn.ColumnName)
            End Set
        End Property

        Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dt760_245.Sys_NumArcColumn), dt760_245.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_245.Sys_NumArcColumn), Value, dt760_245.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Property Sys_Identity() As Int32
            Get
                ' Integer counterpart of the string getters, reading the auto-increment column
                ' through GetFieldInt.
                Return Me.GetFieldInt(Me(dt760_245.Sys_IdentityColumn), dt760_245.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                ' An explicit value written here replaces the number the auto-increment column
                ' assigned, and it must stay unique only if other code relies on it.
                Me.SetField(Me(dt760_245.Sys_IdentityColumn), Value, dt760_245.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
