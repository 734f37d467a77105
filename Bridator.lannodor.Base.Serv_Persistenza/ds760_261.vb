' Defines a typed DataSet that holds one table, 760_261, and a typed row class for it. The table's
' twelve columns, their lengths and a five-column unique key are built in code. The row class
' reads and writes each column through helpers inherited from DataRowBase. A new DataSet gets its
' table from InitClass, while the deserializing constructor rebuilds the table from a stored XML
' schema, merges the rest in and then calls InitVars. The DataSet, the table and each row cache
' object references, and InitVars must rebind them whenever the objects are built from outside, as
' in cloning or deserialization.
Imports System
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
''' Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_261
        Inherits DataSetBase
#Region " Declarations Tables "
    ''' <summary>
    ''' Cached typed reference to the single table, set by InitClass or InitVars and returned by the
    ''' _760_261 property; it is Nothing when no table named 760_261 exists.
    ''' </summary>
    Private dt760_261 As _760_261DataTable

#End Region

#Region " Constructors Methods "
    Public Sub New()
        MyBase.New()
        ' Builds the table from scratch; every new, empty instance goes through this path.
        Me.InitClass()
    End Sub

    'costruttore protetto
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()

        ' The schema string is read under the key XmlSchema; when it is Nothing, the Else branch
        ' builds the table with InitClass instead.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim dsTemp As New DataSet
            ' Only the schema is read into this throwaway DataSet, which then serves as the source
            ' for the table, the DataSet name and the constraint setting.
            dsTemp.ReadXmlSchema(New XmlTextReader(New IO.StringReader(strSchema)))

            ' The typed table is added only if the schema holds a table named 760_261; otherwise
            ' Me has no table and InitVars later leaves the cached field Nothing.
            If dsTemp.Tables("760_261") IsNot Nothing Then Me.Tables.Add(New _760_261DataTable(dsTemp.Tables("760_261")))

            ' The name and constraint checking come from the schema here, not from the fixed
            ' values InitClass would set.
            Me.DataSetName = dsTemp.DataSetName
            Me.EnforceConstraints = dsTemp.EnforceConstraints
            ' The Merge step is what gives the new table bridator columns and data, because the table
            ' built from the schema table has no columns of bridator own yet. MissingSchemaAction.Add
            ' copies the missing columns and constraints into it, and preserveChanges False takes
            ' the incoming values.
            Me.Merge(dsTemp, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must run after Merge, because only then does the table hold the columns it
            ' looks up by name.
            InitVars()
        Else
            InitClass()
        End If

        ' Called on both paths, once the table exists, with the same info and context this
        ' constructor received.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table by name, then the table's cached columns; a missing table is
    ''' skipped, so the field stays Nothing.
    ''' </summary>
    Friend Sub InitVars()
        dt760_261 = CType(Me.Tables("760_261"), _760_261DataTable)
        If Not dt760_261 Is Nothing Then
            dt760_261.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_261"
        ' With constraints enforced, adding a row that repeats the unique key or leaves a non-null
        ' column empty throws at once.
        Me.EnforceConstraints = True

        'Istanzio le tabelle
        dt760_261 = New _760_261DataTable()
        ' The table's own constructor has already built its columns and unique key before it is
        ' added here.
        Me.Tables.Add(dt760_261)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection from being persisted as a property value; the
    ''' table is recreated by InitClass or from the schema in the deserializing constructor instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' The same applies to Relations; this DataSet defines no relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

#End Region

#Region " get by type "
    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype, since Is compares the Type
    ''' objects themselves and a subclass of objtype does not match. With no match it returns
    ''' Nothing. For example, GetTabellaByType(GetType(_760_261DataTable)) returns the same object
    ''' as the _760_261 property.
    ''' </summary>
    Public Shadows Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim objsourcetable As DataTable
        For Each objsourcetable In Me.Tables
            If objsourcetable.GetType() Is objtype Then
                Return objsourcetable
            End If
        Next

        Return Nothing
    End Function
#End Region

#Region " Table Properties "

    Public ReadOnly Property _760_261() As _760_261DataTable
        Get
            Return dt760_261
        End Get
    End Property

#End Region

#Region " Overrides Methods "

    ''' <summary>
    ''' The base Clone copies structure but not data, so InitVars rebinds cln's cached table field,
    ''' and that table's column fields, to the objects held in cln's own Tables collection.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds760_261 = CType(MyBase.Clone, ds760_261)
        cln.InitVars()
        Return cln
    End Function

#End Region

#Region " Class define "

    '************************************
    '*
    '* Definizione della tabella 760_261
    '*
    '************************************
    <DebuggerStepThrough()> _
    Public Class _760_261DataTable
            Inherits DataTableBase
            Implements System.Collections.IEnumerable
#Region " Columns declarations "
        ''' <summary>
        ''' Cached column objects, filled by InitClass when the table is built in code and by
        ''' InitVars when it is rebuilt from a schema or cloned; every typed row property reaches
        ''' its column through these.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCodFis As DataColumn
        Private dcImporto As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
#End Region

#Region " Constructor Methods "

        ''' <summary>
        ''' Used by the DataSet's InitClass: builds the columns first, then sets the settings
        ''' inherited from DataTableBase.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_261")
            InitClass()

            ' Both constructors set the same fixed values, so a table rebuilt from a schema
            ' carries the same settings as one built in code.
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the name of the given table; its columns, constraints and rows are not copied
        ''' here, and the column fields stay Nothing until the DataSet calls InitVars after merging.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Each lookup is by column name, so a column absent from the table leaves its field
        ''' Nothing.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCodFis = MyBase.Columns("CodFis")
            dcImporto = MyBase.Columns("Importo")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Each text column gets a MaxLength matching the width noted above it, and assigning a
        ''' longer string throws ArgumentException; for example, a 12-character value in CodFis,
        ''' limited to 11, is rejected. The closing UniqueConstraint is created as a primary key
        ''' (last argument True), so its five columns become the table's PrimaryKey, may not hold
        ''' nulls, and are what FindByKey searches.
        ''' </summary>
        Private Sub InitClass()
            '
            'FLAG : CHAR
            '
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            '
            'DatVar
            '
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            '
            'OraVar
            '
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            '
            'FLAG EDIT : CHAR
            '
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            '
            'Chiave Padre DIC : CHAR
            '
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The PK extended property marks only ChiavePadreDic, ChiavePadreCustom and
            ' ChiaveCustom; Sys_NumArc and Sys_Identity belong to the unique key but carry no such
            ' mark.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            '
            'Chiave Padre Custom : CHAR
            '
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            '
            'Chiave : CHAR
            '
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            '
            'CodFis : CHAR
            '
            dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, MappingType.Element)
            dcCodFis.MaxLength = 11
            MyBase.Columns.Add(dcCodFis)
            '
            'Importo: NUMERIC
            '
            dcImporto = New DataColumn("Importo", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcImporto)
            '
            'Sys_NumArc: CHAR
            '
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            '
            'Sys_Identity: INT
            '
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' Auto-increment numbers new rows 1, 2, 3 and onward within this table, so each new
            ' row gets a distinct value even when the other four key columns repeat.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            '
            'Sys_NumDic: INT
            '
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, MappingType.Element)
            ' Sys_NumDic has no default and no auto-increment, so a row must be given a value
            ' before Add_760_261Row, or adding it throws.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            '
            'Vincolo UNIQUE KEY
            '
            MyBase.Constraints.Add(New UniqueConstraint("Uqc760_261", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

#End Region

#Region " Table Properties "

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
        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return dcCodFis
            End Get
        End Property
        Public ReadOnly Property ImportoColumn() As DataColumn
            Get
                Return dcImporto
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

#Region " Properties "

        ''' <summary>
        ''' Same value as Rows.Count, which includes rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Casts the row at that position; an index outside 0 to Count - 1 throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_261Row
            Get
                Return CType(Rows(index), _760_261Row)
            End Get
        End Property

#End Region

#Region " Overrides Methods "
        ''' <summary>
        ''' As with the DataSet's Clone, the copy's column fields are rebound by name to the clone's
        ''' own columns.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_261DataTable
            cln = CType(MyBase.Clone, _760_261DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_261Row() As _760_261Row
            ' NewRow builds the row and assigns bridator Sys_Identity, but does not add it to the
            ' table. Add_760_261Row must follow.
            Return CType(MyBase.NewRow, _760_261Row)
        End Function

        Public Sub Remove_760_261Row(ByVal row As _760_261Row)
            ' Rows.Remove takes the row out of the collection entirely rather than marking it
            ' Deleted, so no change state remains for it.
            Rows.Remove(row)
        End Sub

        Public Sub Add_760_261Row(ByVal row As _760_261Row)
            ' Adding checks the unique key and the non-null columns, and throws on a duplicate key
            ' or a missing Sys_NumDic.
            Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' For Each over the table yields the rows as Object; each one is a _760_261Row because
            ' NewRowFromBuilder creates that type.
            Return MyBase.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' Makes NewRow, and any rows the table creates while loading or merging, come out as
            ' _760_261Row instead of a plain DataRow.
            Return New _760_261Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' Reports the row type the base table uses when it builds typed row arrays.
            Return GetType(_760_261Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, _
                            ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _760_261Row
            ' Rows.Find searches on the primary key, which the Uqc760_261 constraint sets on five
            ' columns. The arguments must keep bridator order: ChiavePadreDic, ChiavePadreCustom,
            ' ChiaveCustom, Sys_NumArc, Sys_Identity. Find returns Nothing when no row matches.
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_261Row)

        End Function

#End Region

    End Class

    '************************************
    '*
    '* Definizione della riga di 760_261
    '*			
    '************************************
    <DebuggerStepThrough()> _
    Public Class _760_261Row
            Inherits DataRowBase
#Region " Dichiarazione variabili e properties tabella "
        ''' <summary>
        ''' Typed owning table; every property takes its column object from here instead of looking
        ''' columns up by name.
        ''' </summary>
        Private dt760_261 As _760_261DataTable

#End Region

#Region " Constructors Methods "
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            ' The typed table is cached once, because every property below reads bridator column
            ' objects through it.
            dt760_261 = CType(Me.Table, _760_261DataTable)
        End Sub

#End Region

#Region " Class Methods "

        Public Property FLAG() As String
            Get
                ' Each getter passes the current cell value and the column name to a helper
                ' inherited from DataRowBase. Each setter passes the target cell, the new value
                ' and the column name to SetField, so conversion and null handling live in those
                ' helpers.
                Return Me.GetFieldString(Me(dt760_261.FLAGColumn), dt760_261.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_261.FLAGColumn), value, dt760_261.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_261.DatVarColumn), dt760_261.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_261.DatVarColumn), value, dt760_261.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_261.OraVarColumn), dt760_261.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_261.OraVarColumn), value, dt760_261.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dt760_261.FlagEditColumn), dt760_261.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_261.FlagEditColumn), value, dt760_261.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(dt760_261.ChiavePadreDicColumn), dt760_261.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_261.ChiavePadreDicColumn), value, dt760_261.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_261.ChiavePadreCustomColumn), dt760_261.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_261.ChiavePadreCustomColumn), value, dt760_261.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_261.ChiaveCustomColumn), dt760_261.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_261.ChiaveCustomColumn), value, dt760_261.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property CodFis() As String
            Get
                Return Me.GetFieldString(Me(dt760_261.CodFisColumn), dt760_261.CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_261.CodFisColumn), value, dt760_261.CodFisColumn.ColumnName)
            End Set
        End Property
        Public Property Importo() As Int64
            Get
                ' This getter always passes False as the last argument of GetFieldlong; the
                ' overload below lets the caller choose that flag.
                Return Me.GetFieldlong(Me(dt760_261.ImportoColumn), dt760_261.ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt760_261.ImportoColumn), value, dt760_261.ImportoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload of Importo; its flag is passed straight through as the third argument
        ''' of GetFieldlong.
        ''' </summary>
        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_261.ImportoColumn), dt760_261.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dt760_261.Sys_NumArcColumn), dt760_261.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_261.Sys_NumArcColumn), value, dt760_261.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Setting this replaces the number assigned by auto-increment; together with the other
        ''' four key columns it must stay unique, or the constraint check throws.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return Me.GetFieldInt(Me(dt760_261.Sys_IdentityColumn), dt760_261.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                Me.SetField(Me(dt760_261.Sys_IdentityColumn), value, dt760_261.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Must be set before the row is added, because the column allows no null.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return Me.GetFieldInt(Me(dt760_261.Sys_NumDicColumn), dt760_261.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                Me.SetField(Me(dt760_261.Sys_NumDicColumn), value, dt760_261.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

#End Region

End Class
