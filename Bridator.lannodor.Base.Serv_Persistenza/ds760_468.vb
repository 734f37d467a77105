'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class ds760_468
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Private dt760_468 As _760_468DataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    ''' <summary>
    ''' Runs when an instance is rebuilt from serialized form: the schema text stored under
    ''' "XmlSchema" decides whether the table comes from that schema or from the code-built
    ''' definition in InitClass. Either way the typed table must exist before GetSerializationData
    ''' at the end fills in the data.
    ''' </summary>
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New
        Dim schema As String = CType(info.GetValue("XmlSchema",GetType(String)),String)
        ' When the "XmlSchema" entry holds Nothing, the schema read step is skipped entirely and
        ' the code-built table from InitClass is used instead.
        If (Not (schema) Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The scratch DataSet receives only the schema text, with no rows, so it serves as a
            ' template whose tables, columns and constraints are merged below.
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(schema)))
            ' The table is looked up by the literal name "760_468". If the schema has no such
            ' table, no typed table is added, InitVars leaves the field as Nothing and the
            ' _760_468 property then returns Nothing.
            If (Not (ds.Tables("760_468")) Is Nothing) Then
                ' The new table is given only the name; bridator columns arrive through the Merge
                ' below, which adds missing schema.
                Me.Tables.Add(New _760_468DataTable(ds.Tables("760_468")))
            End If
            ' The typed table was added before this point so that the Merge below matches it by
            ' name and fills that instance, rather than adding a plain DataTable that InitVars
            ' could not cast.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Passing False for preserveChanges with MissingSchemaAction.Add means columns and
            ' constraints missing from the typed table are created from the schema.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Without this the table field and bridator column fields stay Nothing and every typed row
            ' property would fail.
            Me.InitVars
        Else
            Me.InitClass
        End If
        ' This DataSet method reads the serialized row data into the tables that now exist, so it
        ' has to come after both branches above have built the table.
        GetSerializationData(info, context)
    End Sub
    
    ''' <summary>
    ''' Re-reads the table field from the Tables collection by name and then asks the table to
    ''' re-read its own column fields. It is needed whenever the tables were produced outside
    ''' InitClass, as in the deserializing constructor and Clone.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_468 = CType(MyBase.Tables("760_468"),_760_468DataTable)
        If (Not (Me.dt760_468) Is Nothing) Then
            Me.dt760_468.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Builds the whole schema from code for a fresh instance. EnforceConstraints is set to True so
    ''' the unique constraint defined in the table's InitClass is checked on every add and key
    ''' change.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_468"
        Me.EnforceConstraints = true
        Me.dt760_468 = New _760_468DataTable
        Me.Tables.Add(Me.dt760_468)
    End Sub
    
    ''' <summary>
    ''' Returning False tells the ShouldSerialize pattern not to persist the Tables collection,
    ''' because the constructors rebuild it themselves from code or from the stored schema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Scans the tables in collection order and returns the first whose runtime type equals objtype
    ''' exactly, or Nothing when none matches. For example, GetType(_760_468DataTable) finds the one
    ''' table built here, while GetType(DataTableBase) returns Nothing because a base type is not
    ''' equal to a derived one.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As Global.System.Data.DataTable
        
        For Each dt In Me.Tables
            If Equals(dt.GetType, objtype) Then
                Return dt
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _760_468() As _760_468DataTable
        Get
            Return Me.dt760_468
        End Get
    End Property
    
    ''' <summary>
    ''' The copy produced by MyBase.Clone has its own tables, so InitVars re-points its field at
    ''' them; otherwise the _760_468 property of the clone would return Nothing or a table from
    ''' another DataSet.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ds760_468 = CType(MyBase.Clone,ds760_468)
        cln.InitVars
        Return cln
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class _760_468DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The column fields hold references into this table's Columns collection. They are set
        ''' either by InitClass for a new table or by InitVars after a merge, and they stay Nothing
        ''' until one of the two has run.
        ''' </summary>
        Private dcFLAG As Global.System.Data.DataColumn
        
        Private dcDatVar As Global.System.Data.DataColumn
        
        Private dcOraVar As Global.System.Data.DataColumn
        
        Private dcFlagEdit As Global.System.Data.DataColumn
        
        Private dcChiavePadreDic As Global.System.Data.DataColumn
        
        Private dcChiavePadreCustom As Global.System.Data.DataColumn
        
        Private dcChiaveCustom As Global.System.Data.DataColumn
        
        Private dcAnno As Global.System.Data.DataColumn
        
        Private dcTipo As Global.System.Data.DataColumn
        
        Private dcTotaleSpesa As Global.System.Data.DataColumn
        
        Private dcSpesaSost As Global.System.Data.DataColumn
        
        Private dcDetrazione As Global.System.Data.DataColumn
        
        Private dcNumRata As Global.System.Data.DataColumn
        
        Private dcImpRata As Global.System.Data.DataColumn
        
        Private dcCalcolo As Global.System.Data.DataColumn
        
        Private dcSys_NumArc As Global.System.Data.DataColumn
        
        Private dcSys_Identity As Global.System.Data.DataColumn
        
        Private dcSys_NumDic As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the columns and the key constraint first, then sets the base-class properties
        ''' that every instance of this table carries.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_468")
            Me.InitClass
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
            Exit Sub
        End Sub
        
        ''' <summary>
        ''' Only the name of table is taken; its columns, rows and constraints are not copied. Any
        ''' caller other than the deserializing constructor must therefore add columns itself and
        ''' then call InitVars before using the typed properties.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
            Exit Sub
        End Sub
        
        ''' <summary>
        ''' Looks columns up by name. A name missing from Columns gives Nothing, and then the
        ''' matching Column property and every row property that reads it would fail.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcAnno = MyBase.Columns("Anno")
            Me.dcTipo = MyBase.Columns("Tipo")
            Me.dcTotaleSpesa = MyBase.Columns("TotaleSpesa")
            Me.dcSpesaSost = MyBase.Columns("SpesaSost")
            Me.dcDetrazione = MyBase.Columns("Detrazione")
            Me.dcNumRata = MyBase.Columns("NumRata")
            Me.dcImpRata = MyBase.Columns("ImpRata")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
            Exit Sub
        End Sub
        
        ''' <summary>
        ''' Defines the columns in a fixed order. MaxLength on the string columns makes the table
        ''' refuse longer values: a 7-character DatVar, for example, is rejected because its limit
        ''' is 6.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New Global.System.Data.DataColumn("FLAG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New Global.System.Data.DataColumn("DatVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New Global.System.Data.DataColumn("OraVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New Global.System.Data.DataColumn("FlagEdit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New Global.System.Data.DataColumn("ChiavePadreDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" entry is only metadata in ExtendedProperties and adds no check by itself;
            ' the enforced key is the UniqueConstraint added at the end of this method.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New Global.System.Data.DataColumn("ChiavePadreCustom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New Global.System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcAnno = New Global.System.Data.DataColumn("Anno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcAnno.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnno)
            Me.dcTipo = New Global.System.Data.DataColumn("Tipo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTipo)
            Me.dcTotaleSpesa = New Global.System.Data.DataColumn("TotaleSpesa", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTotaleSpesa)
            Me.dcSpesaSost = New Global.System.Data.DataColumn("SpesaSost", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSpesaSost)
            Me.dcDetrazione = New Global.System.Data.DataColumn("Detrazione", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcDetrazione)
            Me.dcNumRata = New Global.System.Data.DataColumn("NumRata", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumRata)
            Me.dcImpRata = New Global.System.Data.DataColumn("ImpRata", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpRata)
            Me.dcCalcolo = New Global.System.Data.DataColumn("Calcolo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)
            Me.dcSys_NumArc = New Global.System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' With seed 1 and step 1, each new row gets the next number (1, 2, 3 and so on) when
            ' it is created. Because this column is part of the key, rows that share the other
            ' four key values still stay distinct.
            Me.dcSys_Identity = New Global.System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' This column has no default and does not allow DBNull, so every row must be given a
            ' Sys_NumDic before it is added, or the add is refused.
            Me.dcSys_NumDic = New Global.System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = false
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' Passing True makes these five columns the table's primary key. FindByKey relies on
            ' this, and with EnforceConstraints on, adding a row whose five values match an
            ' existing row throws.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Uqc760_468", New Global.System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, true))
            Exit Sub
        End Sub
        
        Public ReadOnly Property FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        
        Public ReadOnly Property DatVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        Public ReadOnly Property FlagEditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreDicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreCustomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property
        
        Public ReadOnly Property ChiaveCustomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        Public ReadOnly Property AnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnno
            End Get
        End Property
        
        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipo
            End Get
        End Property
        
        Public ReadOnly Property TotaleSpesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotaleSpesa
            End Get
        End Property
        
        Public ReadOnly Property SpesaSostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpesaSost
            End Get
        End Property
        
        Public ReadOnly Property DetrazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetrazione
            End Get
        End Property
        
        Public ReadOnly Property NumRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumRata
            End Get
        End Property
        
        Public ReadOnly Property ImpRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpRata
            End Get
        End Property
        
        Public ReadOnly Property CalcoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumArcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumDicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The index is zero-based and goes straight to Rows, so an out-of-range index throws
        ''' rather than returning Nothing. The cast always succeeds because NewRowFromBuilder
        ''' creates every row as a _760_468Row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_468Row
            Get
                Return CType(Me.Rows(index),_760_468Row)
            End Get
        End Property
        
        ''' <summary>
        ''' DataTable.Clone copies the schema but no rows. InitVars then re-binds the column fields
        ''' to the copy's own columns, so the copy's typed properties read its data and not the
        ''' original's.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _760_468DataTable = CType(MyBase.Clone,_760_468DataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The row is created with the table's schema and an auto-incremented Sys_Identity, but it
        ''' stays detached until it is passed to Add_760_468Row.
        ''' </summary>
        Public Function New_760_468Row() As _760_468Row
            Return CType(Me.NewRow,_760_468Row)
        End Function
        
        ''' <summary>
        ''' Rows.Remove acts like Delete followed by AcceptChanges, so the row leaves the table with
        ''' no Deleted state recorded for any later change processing.
        ''' </summary>
        Public Sub Remove_760_468Row(ByVal row As _760_468Row)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Constraints are checked at this point: a missing Sys_NumDic, a too-long string or a
        ''' duplicate five-column key makes the add throw, and the row stays out of the table.
        ''' </summary>
        Public Sub Add_760_468Row(ByVal row As _760_468Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Yields the rows as Object, so a For Each over the table must cast each item to
        ''' _760_468Row to use the typed properties.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The DataTable calls this for every new row, which is why every row in this table is
        ''' typed and the casts in Item and FindByKey hold.
        ''' </summary>
        Protected Overloads Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _760_468Row(builder)
        End Function
        
        Protected Overloads Overrides Function GetRowType() As Global.System.Type
            Return GetType(_760_468Row)
        End Function
        
        ''' <summary>
        ''' The arguments must follow the constraint's column order. For example, FindByKey("A1",
        ''' "B", "C", "001", 5) returns the row holding exactly those five values, or Nothing when
        ''' no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_468Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}),_760_468Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class _760_468Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Set once in the constructor and reused by every property below, so all reads and writes
        ''' go through the column fields of the owning typed table.
        ''' </summary>
        Private dt760_468 As _760_468DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The typed table is cached once so each property can reach bridator column without casting
            ' again.
            Me.dt760_468 = CType(Me.Table,_760_468DataTable)
            Exit Sub
        End Sub
        
        ''' <summary>
        ''' Each getter passes the cell value and the column name to a base-class reader chosen by
        ''' the column type, and each setter passes the new value and the name to SetField. The
        ''' column name is therefore the only link to the column besides the cell value.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_468.FLAGColumn), Me.dt760_468.FLAGColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_468.FLAGColumn), value, Me.dt760_468.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_468.DatVarColumn), Me.dt760_468.DatVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_468.DatVarColumn), value, Me.dt760_468.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_468.OraVarColumn), Me.dt760_468.OraVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_468.OraVarColumn), value, Me.dt760_468.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_468.FlagEditColumn), Me.dt760_468.FlagEditColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_468.FlagEditColumn), value, Me.dt760_468.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_468.ChiavePadreDicColumn), Me.dt760_468.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_468.ChiavePadreDicColumn), value, Me.dt760_468.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_468.ChiavePadreCustomColumn), Me.dt760_468.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_468.ChiavePadreCustomColumn), value, Me.dt760_468.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_468.ChiaveCustomColumn), Me.dt760_468.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_468.ChiaveCustomColumn), value, Me.dt760_468.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property Anno() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_468.AnnoColumn), Me.dt760_468.AnnoColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_468.AnnoColumn), value, Me.dt760_468.AnnoColumn.ColumnName)
            End Set
        End Property
        
        Public Property Tipo() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_468.TipoColumn), Me.dt760_468.TipoColumn.ColumnName)
            End Get
            Set
                ' The check is a substring test on the decimal text, so only 0, 1, 2 and 3 pass.
                ' For example, 2 gives "2", which is found; 12 gives "12", which does not occur in
                ' "0|1|2|3". A rejected value shows a modal message, raises no exception and
                ' leaves the stored value unchanged.
                If Not ("0|1|2|3".Contains(value.ToString)) Then
                    MsgBox([String].Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo della tabella 760_468", value.ToString))
                    Exit Property
                End If
                MyBase.SetField(Me(Me.dt760_468.TipoColumn), value, Me.dt760_468.TipoColumn.ColumnName)
            End Set
        End Property
        
        Public Property TotaleSpesa() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_468.TotaleSpesaColumn), Me.dt760_468.TotaleSpesaColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_468.TotaleSpesaColumn), value, Me.dt760_468.TotaleSpesaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This read-only overload forwards the caller's flag to GetFieldlong, while the plain
        ''' TotaleSpesa property always passes False. The same pairing is used for SpesaSost,
        ''' Detrazione and ImpRata.
        ''' </summary>
        Public Readonly Property TotaleSpesa(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_468.TotaleSpesaColumn), Me.dt760_468.TotaleSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpesaSost() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_468.SpesaSostColumn), Me.dt760_468.SpesaSostColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_468.SpesaSostColumn), value, Me.dt760_468.SpesaSostColumn.ColumnName)
            End Set
        End Property
        
        Public Readonly Property SpesaSost(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_468.SpesaSostColumn), Me.dt760_468.SpesaSostColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Detrazione() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_468.DetrazioneColumn), Me.dt760_468.DetrazioneColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_468.DetrazioneColumn), value, Me.dt760_468.DetrazioneColumn.ColumnName)
            End Set
        End Property
        
        Public Readonly Property Detrazione(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_468.DetrazioneColumn), Me.dt760_468.DetrazioneColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumRata() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_468.NumRataColumn), Me.dt760_468.NumRataColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_468.NumRataColumn), value, Me.dt760_468.NumRataColumn.ColumnName)
            End Set
        End Property
        
        Public Property ImpRata() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_468.ImpRataColumn), Me.dt760_468.ImpRataColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_468.ImpRataColumn), value, Me.dt760_468.ImpRataColumn.ColumnName)
            End Set
        End Property
        
        Public Readonly Property ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_468.ImpRataColumn), Me.dt760_468.ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Calcolo() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_468.CalcoloColumn), Me.dt760_468.CalcoloColumn.ColumnName)
            End Get
            Set
                ' Only 0 and 1 pass the substring test against "0|1". For example, 2 shows the
                ' message and returns without storing, so the previous Calcolo value stays in
                ' place.
                If Not ("0|1".Contains(value.ToString)) Then
                    MsgBox([String].Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_468", value.ToString))
                    Exit Property
                End If
                MyBase.SetField(Me(Me.dt760_468.CalcoloColumn), value, Me.dt760_468.CalcoloColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_468.Sys_NumArcColumn), Me.dt760_468.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_468.Sys_NumArcColumn), value, Me.dt760_468.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Values here are normally assigned by auto-increment. Setting one by hand on an attached
        ''' row re-checks the five-column key and throws if another row already has the same
        ''' combination.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt760_468.Sys_IdentityColumn), Me.dt760_468.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_468.Sys_IdentityColumn), value, Me.dt760_468.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Because the column does not allow DBNull, this setter is the point where a new row must
        ''' receive its value before Add_760_468Row will accept it.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt760_468.Sys_NumDicColumn), Me.dt760_468.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_468.Sys_NumDicColumn), value, Me.dt760_468.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
