' Defines a typed DataSet holding one table named "760_259", with typed table and row classes, so
' callers read and write columns through typed properties instead of names. A new instance builds
' the table and its sixteen columns through InitClass. A deserialized instance rebuilds the table
' from the XML schema stored in the serialization data, then binds its cached table and column
' fields through InitVars. Clones take the same InitVars step. Rows carry a five-column primary
' key, which FindByKey searches.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization

<Serializable(), DebuggerStepThrough()> _
Public Class ds760_259
    Inherits DataSetBase

#Region "Dichiarazione Tabelle"

    ''' <summary>
    ''' Cached reference to the single table, returned by the _760_259 property. It must be
    ''' reassigned whenever the table instance changes, as InitVars and Clone do.
    ''' </summary>
    Private dt760_259 As _760_259DataTable

#End Region
#Region "Costruttori"

    ''' <summary>
    ''' Runs InitClass so a new instance has its table and all columns ready before any typed
    ''' accessor is used.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. When the "XmlSchema" entry is present, the typed table is
    ''' created from the schema's "760_259" table; that constructor copies only the name. The Merge
    ''' then brings in the schema's columns and constraints, with MissingSchemaAction.Add adding
    ''' what the empty typed table lacks. Without a schema the structure is built from scratch by
    ''' InitClass. Either way, GetSerializationData then loads the serialized content into that
    ''' structure.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not strSchema Is Nothing Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' If the schema has no table with this name, no typed table is added, and InitVars
            ' later leaves dt760_259 as Nothing.
            If Not ds.Tables("760_259") Is Nothing Then
                Me.Tables.Add(New _760_259DataTable(ds.Tables("760_259")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' InitClass did not run on this path, so the cached table and column fields are still
            ' unset until InitVars binds them.
            InitVars()
        Else
            InitClass()
        End If

        GetSerializationData(info, context)
    End Sub

#End Region

#Region "Gestione Struttura DataSet"

#Region "InitVars"
    ''' <summary>
    ''' Rebinds the cached table field by name. If no table called "760_259" exists, the field
    ''' becomes Nothing and the table's own InitVars is skipped.
    ''' </summary>
    Friend Sub InitVars()
        ' Init Tabelle
        dt760_259 = CType(Me.Tables("760_259"), _760_259DataTable)
        If (Not dt760_259 Is Nothing) Then
            dt760_259.InitVars()
        End If
    End Sub
#End Region

#Region "InitClass"
    ''' <summary>
    ''' Builds the structure for a new instance. EnforceConstraints True makes the table's primary
    ''' key and its non-null columns be checked as rows are added or changed.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_259"
        Me.EnforceConstraints = True


        ' Init Tabelle
        dt760_259 = New _760_259DataTable()
        Me.Tables.Add(dt760_259)

    End Sub
#End Region

#Region "Gestione Serializzazione"

    ''' <summary>
    ''' Returning False here and in ShouldSerializeRelations keeps DataSet from serializing the
    ''' Tables and Relations collections as properties; the constructors rebuild the table instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

#End Region

#Region "Override Funzionalita' Base"

    ''' <summary>
    ''' Compares each table's exact runtime type to objtype, so a subclass or base type does not
    ''' match. The first match is returned, or Nothing when none matches. objtype should derive from
    ''' DataTableBase, otherwise the CType on a match cannot succeed.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        For Each dt As DataTable In Me.Tables
            If Equals(dt.GetType(), objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next dt
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns Nothing when InitVars found no table with the expected name.
    ''' </summary>
    Public ReadOnly Property _760_259() As _760_259DataTable
        Get
            Return dt760_259
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the structure into a new ds760_259. InitVars then points the clone's
    ''' cached field at the clone's own table, so its _760_259 property returns that table.
    ''' </summary>
    Public Overloads Overrides Function Clone() As DataSet
        Dim ds As ds760_259 = CType(MyBase.Clone(), ds760_259)
        ds.InitVars()
        Return ds
    End Function

#End Region

#End Region

#Region "Definizione Tabelle"

    ' Definizione Tabella
    <DebuggerStepThrough()> _
    Public class _760_259DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region "Dichiarazione Colonne"

    ''' <summary>
    ''' Column references set by InitClass or InitVars. The typed column properties and every row
    ''' accessor read them, so they must be bound before any row property is used.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcKeyCodFis As DataColumn
    Private dcCalcolo As DataColumn
    Private dcS_Cod As DataColumn
    Private dcS_Data As DataColumn
    Private dcS_Imp As DataColumn
    Private dcS_CodFis As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn

#End Region
#Region "Costruttori"

        ''' <summary>
        ''' Builds all columns through InitClass, then sets the inherited database name, year,
        ''' schema, update order and namespace to fixed values.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_259")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
			Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the name of the given table and creates no columns. The columns must come
        ''' later, from the dataset's Merge, and be bound with InitVars. Sets the same fixed
        ''' inherited values as the parameterless constructor.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
			Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

#End Region
#Region "InitVars"

        ''' <summary>
        ''' Looks each column up by name. A missing name leaves its field Nothing, which makes the
        ''' matching typed row property fail when used.
        ''' </summary>
        Friend Sub InitVars()
            ' Init Colonne
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcKeyCodFis = Columns("KeyCodFis")
            dcCalcolo = Columns("Calcolo")
            dcS_Cod = Columns("S_Cod")
            dcS_Data = Columns("S_Data")
            dcS_Imp = Columns("S_Imp")
            dcS_CodFis = Columns("S_CodFis")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

#End Region
#Region "InitClass"

        ''' <summary>
        ''' MaxLength caps the string columns, and assigning a longer string makes the DataColumn
        ''' raise an ArgumentException. The columns without MaxLength are numeric.
        ''' </summary>
        Private Sub InitClass()
            ' Init Colonne
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is only a marker read elsewhere; it creates no
            ' constraint. It is placed on ChiavePadreDic, ChiavePadreCustom, ChiaveCustom and
            ' KeyCodFis, while the unique constraint below uses a different set of columns.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            dcKeyCodFis = New DataColumn("KeyCodFis", GetType(System.String), Nothing, MappingType.Element)
            dcKeyCodFis.MaxLength = 16
            dcKeyCodFis.ExtendedProperties.Add("PK", True)
            Columns.Add(dcKeyCodFis)
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, MappingType.Element)
            Columns.Add(dcCalcolo)
            dcS_Cod = New DataColumn("S_Cod", GetType(System.Int16), Nothing, MappingType.Element)
            Columns.Add(dcS_Cod)
            dcS_Data = New DataColumn("S_Data", GetType(System.String), Nothing, MappingType.Element)
            dcS_Data.MaxLength = 8
            Columns.Add(dcS_Data)
            dcS_Imp = New DataColumn("S_Imp", GetType(System.Int64), Nothing, MappingType.Element)
            Columns.Add(dcS_Imp)
            dcS_CodFis = New DataColumn("S_CodFis", GetType(System.String), Nothing, MappingType.Element)
            dcS_CodFis.MaxLength = 11
            Columns.Add(dcS_CodFis)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
			' Seed 1 and step 1 number new rows 1, 2, 3 and so on within this table. Rows that
			' share the other four key values still differ on Sys_Identity, unless it is set by
			' hand.
			dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, MappingType.Element)
            dcSys_Identity.AllowDBNull = False
			dcSys_Identity.AutoIncrement = True
			dcSys_Identity.AutoIncrementSeed = 1
			dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
			' Sys_NumDic has no default and rejects DBNull, so a row must be given a value before
			' it is added to the table.
			dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)

            ' The final True makes this constraint the table's primary key, which Rows.Find in
            ' FindByKey relies on. Its column order fixes the order of the key values. KeyCodFis
            ' is not part of it.
            Constraints.Add(New UniqueConstraint("Uqc760_259", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

#End Region
#Region "Metodi Pubblici"

        #Region "Colonne"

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

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property KeyCodFisColumn() As DataColumn
            Get
                Return dcKeyCodFis
            End Get
        End Property

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        Public ReadOnly Property S_CodColumn() As DataColumn
            Get
                Return dcS_Cod
            End Get
        End Property

        Public ReadOnly Property S_DataColumn() As DataColumn
            Get
                Return dcS_Data
            End Get
        End Property

        Public ReadOnly Property S_ImpColumn() As DataColumn
            Get
                Return dcS_Imp
            End Get
        End Property

        Public ReadOnly Property S_CodFisColumn() As DataColumn
            Get
                Return dcS_CodFis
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


        #End Region

        #Region "Metodi Item"


        ''' <summary>
        ''' Count and Item go straight to Rows, so an index outside 0 to Count - 1 throws from the
        ''' row collection.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_259Row
            Get
                Return CType(Rows(index), _760_259Row)
            End Get
        End Property

        ''' <summary>
        ''' Like the dataset's Clone, rebinds the column fields after the base copy so the clone's
        ''' accessors point to the clone's own columns.
        ''' </summary>
        Public Overloads Overrides Function Clone() As DataTable
            Dim dt As _760_259DataTable = CType(MyBase.Clone(), _760_259DataTable)
            dt.InitVars()
            Return dt
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder below, so the cast succeeds. The row stays
        ''' detached and has no effect until it is passed to Add_760_259Row.
        ''' </summary>
        Public Function New_760_259Row() As _760_259Row
            Return CType(NewRow(), _760_259Row)
        End Function

        Public Sub Remove_760_259Row(ByVal row As _760_259Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Rows.Add checks the primary key and the non-null columns, so a duplicate key or an unset
        ''' Sys_NumDic is rejected here.
        ''' </summary>
        Public Sub Add_760_259Row(ByVal row As _760_259Row)
            Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Together with GetRowType, this makes every row the table creates a _760_259Row, which
        ''' the casts in Item and New_760_259Row depend on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_259Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_259Row)
        End Function

        #End Region

        #Region "Ricerca"

        ''' <summary>
        ''' Values must follow the constraint's column order. For example, FindByKey("A1", "B", "C",
        ''' "001", 5) matches only a row holding exactly those five values, and returns Nothing when
        ''' no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _760_259Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_259Row)
        End Function

        #End Region

#End Region

    End Class

    ' Definizione DataRow
    <DebuggerStepThrough()> _
    Public class _760_259Row
        Inherits DataRowBase

#Region "Dichiarazione Propieta'"

    ''' <summary>
    ''' The owning table, cast once in the constructor. Every property uses it to reach its column,
    ''' so row accessors depend on that table's column fields being bound.
    ''' </summary>
    Private dt760_259 As _760_259DataTable

#End Region
#Region "Costruttori"

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_259 = CType(Table, _760_259DataTable)
        End Sub

#End Region
#Region "Proprieta'"

        ''' <summary>
        ''' Getters pass the current cell value and the column name to the inherited GetField
        ''' helpers. Setters pass the cell, the new value and the column name to SetField, so null
        ''' handling and conversion are left to those helpers.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_259.FLAGColumn), dt760_259.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_259.FLAGColumn), Value, dt760_259.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_259.DatVarColumn), dt760_259.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_259.DatVarColumn), Value, dt760_259.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_259.OraVarColumn), dt760_259.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_259.OraVarColumn), Value, dt760_259.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_259.FlagEditColumn), dt760_259.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_259.FlagEditColumn), Value, dt760_259.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_259.ChiavePadreDicColumn), dt760_259.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_259.ChiavePadreDicColumn), Value, dt760_259.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_259.ChiavePadreCustomColumn), dt760_259.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_259.ChiavePadreCustomColumn), Value, dt760_259.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_259.ChiaveCustomColumn), dt760_259.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_259.ChiaveCustomColumn), Value, dt760_259.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property KeyCodFis() As String
            Get
                Return GetFieldString(Me(dt760_259.KeyCodFisColumn), dt760_259.KeyCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_259.KeyCodFisColumn), Value, dt760_259.KeyCodFisColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_259.CalcoloColumn), dt760_259.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                SetField(Me(dt760_259.CalcoloColumn), Value, dt760_259.CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property S_Cod() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_259.S_CodColumn), dt760_259.S_CodColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Value.ToString is tested as a substring of "0|1|2". The only digit-only
                ' substrings are "0", "1" and "2", so only those values pass; "-1" and "12" do
                ' not. For example, setting 3 shows the message box and leaves the cell unchanged,
                ' and no exception reaches the caller.
                If "0|1|2".Contains(Value.ToString) Then
                    SetField(Me(dt760_259.S_CodColumn), Value, dt760_259.S_CodColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S_Cod della tabella 760_259", Value.ToString))
                End If
            End Set
        End Property

        Public Property S_Data() As String
            Get
                Return GetFieldString(Me(dt760_259.S_DataColumn), dt760_259.S_DataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_259.S_DataColumn), Value, dt760_259.S_DataColumn.ColumnName)
            End Set
        End Property

        Public Property S_Imp() As System.Int64
            Get
                ' The plain S_Imp passes False as the third argument of GetFieldlong, while the
                ' overload below passes the caller's bolNegative.
                Return GetFieldlong(Me(dt760_259.S_ImpColumn), dt760_259.S_ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_259.S_ImpColumn), Value, dt760_259.S_ImpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Valore che viene gestito dall'utente 
        ''' Nella forma
        ''' [+|-] + 15 digit
        ''' </summary>
        Public ReadOnly Property S_Imp(ByVal bolNegative As Boolean) As System.Int64
            Get
                ' Reads the same cell as the parameterless S_Imp; only the flag passed to
                ' GetFieldlong differs. Writes go through the parameterless property.
                Return GetFieldlong(Me(dt760_259.S_ImpColumn), dt760_259.S_ImpColumn.ColumnName, bolNegative)
            End Get
            
        End Property

        Public Property S_CodFis() As String
            Get
                Return GetFieldString(Me(dt760_259.S_CodFisColumn), dt760_259.S_CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_259.S_CodFisColumn), Value, dt760_259.S_CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_259.Sys_NumArcColumn), dt760_259.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_259.Sys_NumArcColumn), Value, dt760_259.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_Identity is normally filled by the auto-increment. A value set by hand can collide
        ''' with numbers the column issues later, and the primary key then rejects the row.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                Return GetFieldInt(Me(dt760_259.Sys_IdentityColumn), dt760_259.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                SetField(Me(dt760_259.Sys_IdentityColumn), Value, dt760_259.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As System.Int32
            Get
                Return GetFieldInt(Me(dt760_259.Sys_NumDicColumn), dt760_259.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                SetField(Me(dt760_259.Sys_NumDicColumn), Value, dt760_259.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


#End Region

    End Class

#End Region
    
End Class
