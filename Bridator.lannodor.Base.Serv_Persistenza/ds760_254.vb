' Defines a typed DataSet that holds one table, "760_254", with typed rows whose properties read
' and write each column by name. The table class creates the columns and a five-column primary
' key, and InitVars binds its private column fields to the columns that actually exist. The row
' class reaches every column through those fields via the owning table. The dataset and table
' InitVars must run whenever the tables or columns are rebuilt instead of created by InitClass,
' which happens on deserialization and on Clone. Otherwise the cached fields are stale or Nothing.
Imports Bridator.Framework.Base.Serv_DefBase


<System.Serializable(), _
System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_254
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the "760_254" table. It is set by InitClass or InitVars and returned by
    ''' the _760_254 property.
    ''' </summary>
    Private dt760_254 As _760_254DataTable

    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. It rebuilds the schema from the "XmlSchema" string before
    ''' reading the serialized data, and falls back to InitClass when no schema string is present.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The plain table is wrapped in a typed table first. Merge then fills that typed table
            ' instead of adding a second, untyped "760_254" table.
            If Not (ds.Tables("760_254") Is Nothing) Then
                ' The DataTable-taking table constructor copies only the name, so this typed table
                ' starts without columns and receives them from the Merge below.
                Me.Tables.Add(New _760_254DataTable(ds.Tables("760_254")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets Merge create on the typed table every column the schema
            ' declares.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Runs after Merge because only then do the columns exist for the table's InitVars to
            ' bind.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Loads the serialized rows into the tables set up above, so the schema must already be in
        ' place.
        Me.GetSerializationData(info, context)
    End Sub

    
    ''' <summary>
    ''' Re-reads the table by name. If the table exists but is not a _760_254DataTable, the CType
    ''' throws. If it is absent, the field becomes Nothing and the column binding is skipped.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_254 = CType(Me.Tables("760_254"), _760_254DataTable)
        If Not (Me.dt760_254 Is Nothing) Then
            Me.dt760_254.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_254"
        ' With constraints enforced, the primary key built in the table's InitClass rejects
        ' duplicate or null keys when rows are added.
        Me.EnforceConstraints = true

        Me.dt760_254 = New _760_254DataTable
        Me.Tables.Add(Me.dt760_254)

    End Sub

    
''' <summary>
''' Always False, so the base DataSet treats the Tables collection as not needing serialization of
''' its own. The schema string read in the deserialization constructor is what rebuilds the table.
''' </summary>
Protected Overrides Function ShouldSerializeTables() As Boolean
Return False
End Function


protected Overrides Function ShouldSerializeRelations() As Boolean
Return False
End Function


''' <summary>
''' Scans the tables in collection order and returns the first whose runtime type is exactly
''' objtype. Subclasses do not match, and Nothing is returned when none does.
''' </summary>
Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
For Each dt As DataTable In Tables
    If Equals(dt.GetType(), objtype)
        Return dt
    End If
Next
Return Nothing
End Function

Public ReadOnly Property _760_254() As _760_254DataTable
Get
    Return Me.dt760_254
End Get
End Property

    Public Overrides Function Clone() As DataSet
        ' The clone has bridator own table objects.
        Dim cln as ds760_254 = CType(MyBase.Clone, ds760_254)
        ' Points the copy's dt760_254 at the table inside the copy, so _760_254 on the clone
        ' returns the copy's table.
        cln.InitVars
        Return cln
    End Function

    
''' <summary>
''' Typed table for "760_254". Each dc field caches one column so row accessors avoid repeated name
''' lookups. The fields are only valid after InitClass or InitVars.
''' </summary>
<System.Diagnostics.DebuggerStepThrough()> _
Public Class _760_254DataTable
Inherits DataTableBase
Implements System.Collections.IEnumerable

Private dcFLAG as DataColumn
Private dcDatVar as DataColumn
Private dcOraVar as DataColumn
Private dcFlagEdit as DataColumn
Private dcChiavePadreDic as DataColumn
Private dcChiavePadreCustom as DataColumn
Private dcChiaveCustom as DataColumn
Private dcCalcolo as DataColumn
Private dcS_Imp as DataColumn
Private dcS_CodFis as DataColumn
Private dcS_NumRata as DataColumn
Private dcS_Rata as DataColumn
Private dcS_Cre as DataColumn
Private dcS_Quota as DataColumn
Private dcSys_NumArc as DataColumn
Private dcSys_Identity as DataColumn
Private dcSys_NumDic as DataColumn

''' <summary>
''' Used for a fresh table. InitClass runs first to create the columns and key, then the base-class
''' settings are assigned.
''' </summary>
Friend Sub New()
    MyBase.New("760_254")
    Me.InitClass
    Me.NomeDatabase = "BNSTUDIO-2023"
    Me.YearForDbUnico = "2023"
    Me.Schema = ""
    Me.OrdineAggiornamento = 0
    Me.ProgramNs = "lannodor"
End Sub



''' <summary>
''' Used during deserialization. Unlike the parameterless constructor it skips InitClass, so every
''' dc field stays Nothing until InitVars runs after the columns are merged in.
''' </summary>
Friend Sub New ( table as DataTable )
    MyBase.New(table.TableName)
    Me.NomeDatabase = "BNSTUDIO-2023"
    Me.YearForDbUnico = "2023"
    Me.Schema = ""
    Me.OrdineAggiornamento = 0
    Me.ProgramNs = "lannodor"
End Sub

        
''' <summary>
''' Each lookup is by column name. A missing column leaves its field Nothing, and any row accessor
''' using that field then fails.
''' </summary>
Friend Sub InitVars()
    Me.dcFLAG = MyBase.Columns("FLAG")
    Me.dcDatVar = MyBase.Columns("DatVar")
    Me.dcOraVar = MyBase.Columns("OraVar")
    Me.dcFlagEdit = MyBase.Columns("FlagEdit")
    Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
    Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
    Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
    Me.dcCalcolo = MyBase.Columns("Calcolo")
    Me.dcS_Imp = MyBase.Columns("S_Imp")
    Me.dcS_CodFis = MyBase.Columns("S_CodFis")
    Me.dcS_NumRata = MyBase.Columns("S_NumRata")
    Me.dcS_Rata = MyBase.Columns("S_Rata")
    Me.dcS_Cre = MyBase.Columns("S_Cre")
    Me.dcS_Quota = MyBase.Columns("S_Quota")
    Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
    Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
    Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
End Sub

''' <summary>
''' The string MaxLength values are enforced by DataColumn. For example, assigning a 7-character
''' value to DatVar (MaxLength 6) throws instead of truncating.
''' </summary>
Private Sub InitClass()

    Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
    Me.dcFLAG.MaxLength = 1
    MyBase.Columns.Add(Me.dcFLAG)
    Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
    Me.dcDatVar.MaxLength = 6
    MyBase.Columns.Add(Me.dcDatVar)
    Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
    Me.dcOraVar.MaxLength = 4
    MyBase.Columns.Add(Me.dcOraVar)
    Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
    Me.dcFlagEdit.MaxLength = 1
    MyBase.Columns.Add(Me.dcFlagEdit)
    Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
    Me.dcChiavePadreDic.MaxLength = 4
    ' Only the three key columns named Chiave... carry the "PK" extended property. Sys_NumArc and
    ' Sys_Identity are in the primary key below without it.
    Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
    MyBase.Columns.Add(Me.dcChiavePadreDic)
    Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
    Me.dcChiavePadreCustom.MaxLength = 3
    Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
    MyBase.Columns.Add(Me.dcChiavePadreCustom)
    Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
    Me.dcChiaveCustom.MaxLength = 3
    Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
    MyBase.Columns.Add(Me.dcChiaveCustom)
    Me.dcCalcolo = New DataColumn("Calcolo", GetType(Short), Nothing, System.Data.MappingType.Element)
    MyBase.Columns.Add(Me.dcCalcolo)
    Me.dcS_Imp = New DataColumn("S_Imp", GetType(String), Nothing, System.Data.MappingType.Element)
    Me.dcS_Imp.MaxLength = 1
    MyBase.Columns.Add(Me.dcS_Imp)
    Me.dcS_CodFis = New DataColumn("S_CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
    Me.dcS_CodFis.MaxLength = 16
    MyBase.Columns.Add(Me.dcS_CodFis)
    Me.dcS_NumRata = New DataColumn("S_NumRata", GetType(Short), Nothing, System.Data.MappingType.Element)
    MyBase.Columns.Add(Me.dcS_NumRata)
    Me.dcS_Rata = New DataColumn("S_Rata", GetType(Short), Nothing, System.Data.MappingType.Element)
    MyBase.Columns.Add(Me.dcS_Rata)
    Me.dcS_Cre = New DataColumn("S_Cre", GetType(Long), Nothing, System.Data.MappingType.Element)
    MyBase.Columns.Add(Me.dcS_Cre)
    Me.dcS_Quota = New DataColumn("S_Quota", GetType(Long), Nothing, System.Data.MappingType.Element)
    MyBase.Columns.Add(Me.dcS_Quota)
    Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
    Me.dcSys_NumArc.MaxLength = 3
    MyBase.Columns.Add(Me.dcSys_NumArc)
    ' Sys_Identity gets its value when the row is created. With seed 1 and step 1, the first
    ' NewRow gets 1 and the next gets 2.
    Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
    Me.dcSys_Identity.AllowDBNull = false
    Me.dcSys_Identity.AutoIncrement = true
    Me.dcSys_Identity.AutoIncrementSeed = 1
    Me.dcSys_Identity.AutoIncrementStep = 1
    MyBase.Columns.Add(Me.dcSys_Identity)
    ' Sys_NumDic has no default and does not allow nulls. A row added without setting it is
    ' rejected at Rows.Add.
    Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
    Me.dcSys_NumDic.AllowDBNull = false
    MyBase.Columns.Add(Me.dcSys_NumDic)
    ' The final True makes this five-column unique constraint the table's primary key.
    ' FindByKey depends on it, and bridator column order must match FindByKey's argument order.
    MyBase.Constraints.Add(New UniqueConstraint("Uqc760_254", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, true))
End Sub

            Public ReadOnly Property FLAGColumn() As DataColumn
        Get
            Return Me.dcFLAG
        End Get
    End Property

        public ReadOnly Property DatVarColumn() As DataColumn
        Get
            Return Me.dcDatVar
        End Get
    End Property

        public ReadOnly Property OraVarColumn() As DataColumn
        Get
            Return Me.dcOraVar
        End Get
    End Property

        public ReadOnly Property FlagEditColumn() As DataColumn
        Get
            Return Me.dcFlagEdit
        End Get
    End Property

        public ReadOnly Property ChiavePadreDicColumn() As DataColumn
        Get
            Return Me.dcChiavePadreDic
        End Get
    End Property

        public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
        Get
            Return Me.dcChiavePadreCustom
        End Get
    End Property

        public ReadOnly Property ChiaveCustomColumn() As DataColumn
        Get
            Return Me.dcChiaveCustom
        End Get
    End Property

        public ReadOnly Property CalcoloColumn() As DataColumn
        Get
            Return Me.dcCalcolo
        End Get
    End Property

        public ReadOnly Property S_ImpColumn() As DataColumn
        Get
            Return Me.dcS_Imp
        End Get
    End Property

        public ReadOnly Property S_CodFisColumn() As DataColumn
        Get
            Return Me.dcS_CodFis
        End Get
    End Property

        public ReadOnly Property S_NumRataColumn() As DataColumn
        Get
            Return Me.dcS_NumRata
        End Get
    End Property

        public ReadOnly Property S_RataColumn() As DataColumn
        Get
            Return Me.dcS_Rata
        End Get
    End Property

        public ReadOnly Property S_CreColumn() As DataColumn
        Get
            Return Me.dcS_Cre
        End Get
    End Property

        public ReadOnly Property S_QuotaColumn() As DataColumn
        Get
            Return Me.dcS_Quota
        End Get
    End Property

        public ReadOnly Property Sys_NumArcColumn() As DataColumn
        Get
            Return Me.dcSys_NumArc
        End Get
    End Property

        public ReadOnly Property Sys_IdentityColumn() As DataColumn
        Get
            Return Me.dcSys_Identity
        End Get
    End Property

        public ReadOnly Property Sys_NumDicColumn() As DataColumn
        Get
            Return Me.dcSys_NumDic
        End Get
    End Property


        ''' <summary>
        ''' Counts every row in the Rows collection, including rows whose state is Deleted.
        ''' </summary>
        public ReadOnly Property Count() As Integer
        Get
            Return Me.Rows.Count
        End Get
    End Property

        ''' <summary>
        ''' Indexes Rows directly, so an index outside 0 to Count-1 throws.
        ''' </summary>
        public Default ReadOnly property Item( ByVal index as Integer ) As  _760_254Row
        Get
            Return CType(Me.Rows(index),  _760_254Row)  
        End Get
    End Property

    
    ''' <summary>
    ''' The copy has its own column objects. InitVars rebinds the dc fields so the copy's rows do
    ''' not read through the source table's columns.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
        Dim cln as _760_254DataTable = CType(MyBase.Clone(), _760_254DataTable)
        cln.InitVars()
        Return cln    
    End Function

    
    ''' <summary>
    ''' NewRow goes through NewRowFromBuilder, so the result is already a _760_254Row with its
    ''' Sys_Identity assigned. It stays detached until Add_760_254Row.
    ''' </summary>
    Public Function New_760_254Row() As  _760_254Row
        Return CType(Me.NewRow, _760_254Row)
    End Function

    ''' <summary>
    ''' Rows.Remove takes the row out entirely rather than marking it Deleted, so no delete remains
    ''' to be applied later.
    ''' </summary>
    Public Sub Remove_760_254Row( ByVal row as  _760_254Row)
  Me.Rows.Remove(row)
 End Sub

    ''' <summary>
    ''' The add is checked against the primary key and the non-null columns, and throws on a
    ''' duplicate key or a missing required value.
    ''' </summary>
    Public Sub Add_760_254Row ( row as _760_254Row  )
        Me.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Enumerates the DataRow objects of Rows. Each item is a _760_254Row at runtime but is typed
    ''' as Object for callers.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        Return Me.Rows.GetEnumerator()
    End Function

    ''' <summary>
    ''' This override and GetRowType make NewRow, merges and loads create _760_254Row instances,
    ''' which the typed accessors and casts depend on.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder as DataRowBuilder) As DataRow
        Return New _760_254Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
        Return GetType(_760_254Row)
    End Function

    ''' <summary>
    ''' Rows.Find uses the primary key built in InitClass. It returns Nothing when no row has all
    ''' five values, and the argument order must follow the key's column order.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As  _760_254Row
        Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}),  _760_254Row)
    End Function

End Class


''' <summary>
''' Typed row. Every property passes the current raw value and the column name to the base-class
''' helpers, so the column name is what identifies the field to them.
''' </summary>
<System.Diagnostics.DebuggerStepThrough()> _
Public Class _760_254Row
    Inherits DataRowBase

    Private dt760_254 As _760_254DataTable

    Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
        MyBase.New(rb)
        ' The owning table is cached once. The typed accessors rely on bridator column fields
        ' having been bound first.
        Me.dt760_254 = CType(Me.Table, _760_254DataTable)
    End Sub

    
    Public Property FLAG() As String
    Get
        ' The getter takes the raw value through the column object cached on the table, so it
        ' depends on the table's dc fields being bound.
        Return Me.GetFieldString(Me(Me.dt760_254.FLAGColumn), Me.dt760_254.FLAGColumn.ColumnName)
    End Get
    Set ( ByVal value As String)
        Me.SetField(Me(Me.dt760_254.FLAGColumn), value, Me.dt760_254.FLAGColumn.ColumnName)	
    End Set
    End Property

    Public Property DatVar() As String
    Get
        Return Me.GetFieldString(Me(Me.dt760_254.DatVarColumn), Me.dt760_254.DatVarColumn.ColumnName)
    End Get
    Set ( ByVal value As String)
        Me.SetField(Me(Me.dt760_254.DatVarColumn), value, Me.dt760_254.DatVarColumn.ColumnName)	
    End Set
    End Property

    Public Property OraVar() As String
    Get
        Return Me.GetFieldString(Me(Me.dt760_254.OraVarColumn), Me.dt760_254.OraVarColumn.ColumnName)
    End Get
    Set ( ByVal value As String)
        Me.SetField(Me(Me.dt760_254.OraVarColumn), value, Me.dt760_254.OraVarColumn.ColumnName)	
    End Set
    End Property

    Public Property FlagEdit() As String
    Get
        Return Me.GetFieldString(Me(Me.dt760_254.FlagEditColumn), Me.dt760_254.FlagEditColumn.ColumnName)
    End Get
    Set ( ByVal value As String)
        Me.SetField(Me(Me.dt760_254.FlagEditColumn), value, Me.dt760_254.FlagEditColumn.ColumnName)	
    End Set
    End Property

    Public Property ChiavePadreDic() As String
    Get
        Return Me.GetFieldString(Me(Me.dt760_254.ChiavePadreDicColumn), Me.dt760_254.ChiavePadreDicColumn.ColumnName)
    End Get
    Set ( ByVal value As String)
        Me.SetField(Me(Me.dt760_254.ChiavePadreDicColumn), value, Me.dt760_254.ChiavePadreDicColumn.ColumnName)	
    End Set
    End Property

    Public Property ChiavePadreCustom() As String
    Get
        Return Me.GetFieldString(Me(Me.dt760_254.ChiavePadreCustomColumn), Me.dt760_254.ChiavePadreCustomColumn.ColumnName)
    End Get
    Set ( ByVal value As String)
        Me.SetField(Me(Me.dt760_254.ChiavePadreCustomColumn), value, Me.dt760_254.ChiavePadreCustomColumn.ColumnName)	
    End Set
    End Property

    Public Property ChiaveCustom() As String
    Get
        Return Me.GetFieldString(Me(Me.dt760_254.ChiaveCustomColumn), Me.dt760_254.ChiaveCustomColumn.ColumnName)
    End Get
    Set ( ByVal value As String)
        Me.SetField(Me(Me.dt760_254.ChiaveCustomColumn), value, Me.dt760_254.ChiaveCustomColumn.ColumnName)	
    End Set
    End Property

    ' Calcolo
    Public Property Calcolo() As Short
    Get
        Return Me.GetFieldShort(Me(Me.dt760_254.CalcoloColumn), Me.dt760_254.CalcoloColumn.ColumnName)
    End Get
    Set ( ByVal value As Short)
        ' The check is a substring test on "0|1". A Short's text is a substring only for 0 and 1.
        ' Values such as 10 or -1 are refused.
        If Not "0|1".Contains( value.tostring )
            ' A refused value only shows a message box and returns. No exception is raised,
            ' and the field keeps bridator previous value, so callers cannot detect the refusal.
            MsgBox( string.format(
                "Il valore {0} non e' un valore ammesso "+
                "nel combo associato alla colonna Calcolo "+
                "della tabella 760_254",
                value.ToString()))
            return
        End If
        Me.SetField(Me(Me.dt760_254.CalcoloColumn), value, Me.dt760_254.CalcoloColumn.ColumnName)	
    End Set
    End Property

    Public Property S_Imp() As String
    Get
        Return Me.GetFieldString(Me(Me.dt760_254.S_ImpColumn), Me.dt760_254.S_ImpColumn.ColumnName)
    End Get
    Set ( ByVal value As String)
        Me.SetField(Me(Me.dt760_254.S_ImpColumn), value, Me.dt760_254.S_ImpColumn.ColumnName)	
    End Set
    End Property

    Public Property S_CodFis() As String
    Get
        Return Me.GetFieldString(Me(Me.dt760_254.S_CodFisColumn), Me.dt760_254.S_CodFisColumn.ColumnName)
    End Get
    Set ( ByVal value As String)
        Me.SetField(Me(Me.dt760_254.S_CodFisColumn), value, Me.dt760_254.S_CodFisColumn.ColumnName)	
    End Set
    End Property

    Public Property S_NumRata() As Short
    Get
        Return Me.GetFieldShort(Me(Me.dt760_254.S_NumRataColumn), Me.dt760_254.S_NumRataColumn.ColumnName)
    End Get
    Set ( ByVal value As Short)
        Me.SetField(Me(Me.dt760_254.S_NumRataColumn), value, Me.dt760_254.S_NumRataColumn.ColumnName)	
    End Set
    End Property

    ' S_Rata
    Public Property S_Rata() As Short
    Get
        Return Me.GetFieldShort(Me(Me.dt760_254.S_RataColumn), Me.dt760_254.S_RataColumn.ColumnName)
    End Get
    Set ( ByVal value As Short)
        ' Same substring test on "0|1|2", so only 0, 1 and 2 pass. For example, 12 is refused
        ' because "12" does not appear. As with Calcolo, a refusal only shows the message and the
        ' field keeps its value.
        If Not "0|1|2".Contains( value.tostring )
            MsgBox( string.format(
                "Il valore {0} non e' un valore ammesso "+
                "nel combo associato alla colonna S_Rata "+
                "della tabella 760_254",
                value.ToString()))
            return
        End If
        Me.SetField(Me(Me.dt760_254.S_RataColumn), value, Me.dt760_254.S_RataColumn.ColumnName)	
    End Set
    End Property

    Public Property S_Cre() As Long
    Get
        ' The parameterless form always passes False as the last argument to GetFieldlong. The
        ' overload below lets the caller choose it.
        Return Me.GetFieldlong(Me(Me.dt760_254.S_CreColumn), Me.dt760_254.S_CreColumn.ColumnName, false )
    End Get
    Set ( ByVal value As Long)
        Me.SetField(Me(Me.dt760_254.S_CreColumn), value, Me.dt760_254.S_CreColumn.ColumnName)	
    End Set
    End Property

''' <summary>
''' Read-only overload that forwards bolNegative to GetFieldlong for the same column. Assignments go
''' through the parameterless S_Cre.
''' </summary>
Public ReadOnly Property S_Cre(ByVal bolNegative as Boolean) As Long
Get
    Return Me.GetFieldlong(Me(Me.dt760_254.S_CreColumn), Me.dt760_254.S_CreColumn.ColumnName,bolNegative )
End Get
End Property

    ' S_Quota
    Public Property S_Quota() As Long
    Get
        ' Like S_Cre, the plain getter passes False, and the overload below forwards the caller's
        ' flag.
        Return Me.GetFieldlong(Me(Me.dt760_254.S_QuotaColumn), Me.dt760_254.S_QuotaColumn.ColumnName, false )
    End Get
    Set ( ByVal value As Long)
        Me.SetField(Me(Me.dt760_254.S_QuotaColumn), value, Me.dt760_254.S_QuotaColumn.ColumnName)	
    End Set
    End Property

Public ReadOnly Property S_Quota(ByVal bolNegative as Boolean) As Long
Get
    Return Me.GetFieldlong(Me(Me.dt760_254.S_QuotaColumn), Me.dt760_254.S_QuotaColumn.ColumnName,bolNegative )
End Get
End Property

Public Property Sys_NumArc() As String
Get
    Return Me.GetFieldString(Me(Me.dt760_254.Sys_NumArcColumn), Me.dt760_254.Sys_NumArcColumn.ColumnName)
End Get
Set ( ByVal value As String)
    Me.SetField(Me(Me.dt760_254.Sys_NumArcColumn), value, Me.dt760_254.Sys_NumArcColumn.ColumnName)	
End Set
End Property

public Property Sys_Identity() As Integer
Get
    Return Me.GetFieldInt(Me(Me.dt760_254.Sys_IdentityColumn), Me.dt760_254.Sys_IdentityColumn.ColumnName)
End Get
Set ( ByVal value As Integer)
    Me.SetField(Me(Me.dt760_254.Sys_IdentityColumn), value, Me.dt760_254.Sys_IdentityColumn.ColumnName)	
End Set
End Property

''' <summary>
''' Sys_NumDic is required by the table, so it must be set on every new row before it is added.
''' </summary>
public Property Sys_NumDic() As Integer
Get
    Return Me.GetFieldInt(Me(Me.dt760_254.Sys_NumDicColumn), Me.dt760_254.Sys_NumDicColumn.ColumnName)
End Get
Set ( ByVal value As Integer)
    Me.SetField(Me(Me.dt760_254.Sys_NumDicColumn), value, Me.dt760_254.Sys_NumDicColumn.ColumnName)	
End Set
End Property

    
End Class

End Class
