' Defines a typed ADO.NET DataSet that holds a single table named "760_271", with a typed table
' class and a typed row class for it. A new instance gets its columns and composite key from
' InitClass. A deserialized instance rebuilds them from the serialized XML schema, then merges and
' rebinds them. The dataset keeps a field pointing at its table, the table keeps one field per
' column, and each row keeps a reference to its table; every typed row accessor reads and writes
' through those column fields. InitVars must run whenever columns come into being outside
' InitClass, or those fields stay Nothing.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Runtime.Serialization
Imports System.Xml

''' <summary>
''' DebuggerStepThrough makes the debugger step over these members rather than into them.
''' </summary>
<Serializable()> _
<System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_271
    Inherits DataSetBase

    ''' <summary>
    ''' Bound by InitClass or InitVars; it stays Nothing when a deserialized schema has no table
    ''' named "760_271", and then the _760_271 property returns Nothing.
    ''' </summary>
    Dim dt760_271 as _760_271DataTable
    ''' <summary>
    ''' Builds the schema from scratch, so a new instance always starts with an empty typed table
    ''' that already carries every column and the composite key.
    ''' </summary>
    Public Sub New()
        InitClass
    End Sub

    ''' <summary>
    ''' Deserialization constructor: SerializationInfo.GetValue throws SerializationException when
    ''' the "XmlSchema" entry is absent, so a payload without it fails here rather than in the
    ''' fallback branch.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String
        strSchema = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        ' A null schema string falls back to InitClass and builds the same schema a new instance
        ' gets.
        If Not strSchema Is Nothing then
            Dim ds As DataSet = new DataSet()
            ' Only the schema is read here, with no rows; the rows come back later through
            ' GetSerializationData.
            ds.ReadXmlSchema(new XmlTextReader(new System.IO.StringReader(strSchema)))
            If (Not ds.Tables("760_271") Is Nothing) Then
                ' The typed table is created from the name alone, and that constructor adds no
                ' columns; its columns arrive with the Merge below.
                Tables.Add(New _760_271DataTable(ds.Tables("760_271")))    
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints

            ' Merge with MissingSchemaAction.Add copies the schema's columns and constraints into
            ' the typed table already present, and adds any other table as a plain DataTable. It
            ' has to come before InitVars, or the column lookups there find nothing.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Runs on both branches, after the schema exists, so the serialized rows land in the typed
        ' table and its columns.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Tolerates a missing table: the cast yields Nothing and the column binding is skipped.
    ''' </summary>
    Friend Overloads Sub InitVars()
        dt760_271 = CType(Me.Tables("760_271"), _760_271DataTable)
        If dt760_271 IsNot Nothing Then
            dt760_271.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' EnforceConstraints True makes the unique key on the table apply on every row add or key
    ''' change.
    ''' </summary>
    Private Overloads Sub InitClass()
        Me.DataSetName = "ds760_271"
        Me.EnforceConstraints = True
        
        dt760_271 = New _760_271DataTable()
        Tables.Add(dt760_271)
    End Sub

    ''' <summary>
    ''' Returning False marks Tables as not to be serialized as a property; the constructors rebuild
    ''' the typed table instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() as Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Matches the exact runtime type, so a table whose type derives from objtype does not match.
    ''' The first match is returned, and Nothing if none matches. For example,
    ''' GetType(_760_271DataTable) returns the table that InitClass added.
    ''' </summary>
    Public Function GetTabellaByType(objtype as Type) As DataTableBase
        For Each DbTable As DataTable In Tables
            If Object.Equals(DbTable.GetType, objtype) Then
                Return DbTable
            End If
        Next
        Return Nothing
    End Function
    
    
    ''' <summary>
    ''' Returns the bound field, so it is Nothing if deserialization found no "760_271" table.
    ''' </summary>
    Public ReadOnly Property _760_271() As _760_271DataTable
        Get
            Return Me.dt760_271
        End Get
    End Property
    
    ''' <summary>
    ''' The clone has bridator own tables, so InitVars must bind the typed field to the clone's table
    ''' rather than leave it unset or pointing elsewhere.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim obj As ds760_271 = CType(MyBase.Clone, ds760_271)
        obj.InitVars()
        Return obj
    End Function
    ''' <summary>
    ''' Typed table for "760_271", enumerable over bridator rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_271DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' One field per column, assigned by InitClass for a new table or by InitVars for columns
        ''' that already exist; the *Column properties, and through them every row accessor, read
        ''' these fields.
        ''' </summary>
        Dim dcFLAG as DataColumn
        Dim dcDatVar as DataColumn
        Dim dcOraVar as DataColumn
        Dim dcFlagEdit as DataColumn
        Dim dcChiavePadreDic as DataColumn
        Dim dcChiavePadreCustom as DataColumn
        Dim dcChiaveCustom as DataColumn
        Dim dcCalcolo as DataColumn
        Dim dcCodCre as DataColumn
        Dim dcResiduo as DataColumn
        Dim dcImporto as DataColumn
        Dim dcImportoCN as DataColumn
        Dim dcImportoF24 as DataColumn
        Dim dcDifferenza as DataColumn
        Dim dcSys_NumArc as DataColumn
        Dim dcSys_Identity as DataColumn
        Dim dcSys_NumDic as DataColumn

        ''' <summary>
        ''' Builds the columns first, then sets the base-class properties. The second constructor
        ''' sets the same properties with the same values, so a change to one should be made to
        ''' both.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_271")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Only the name is taken from the argument; its columns and rows are not copied, so
        ''' InitVars must run once columns have been added.
        ''' </summary>
        Friend Sub New(table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Columns(name) gives Nothing for an absent column, so a schema lacking one leaves that
        ''' field Nothing and bridator row property fails with a null reference.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcCalcolo = Columns("Calcolo")
            dcCodCre = Columns("CodCre")
            dcResiduo = Columns("Residuo")
            dcImporto = Columns("Importo")
            dcImportoCN = Columns("ImportoCN")
            dcImportoF24 = Columns("ImportoF24")
            dcDifferenza = Columns("Differenza")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            ' MaxLength on a string column makes assigning a longer string throw
            ' ArgumentException; for example DatVar accepts "123456" and rejects "1234567".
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
            ' The "PK" entry is only an extended property and enforces nothing itself; uniqueness
            ' comes from the constraint added at the end of this method.
            dcChiavePadreDic.ExtendedProperties.Add("PK",True)
            Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK",True)
            Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK",True)
            Columns.Add(dcChiaveCustom)
            ' Int16 column; its row setter admits only 0 and 1.
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcolo)
            dcCodCre = New DataColumn("CodCre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCre.MaxLength = 2
            Columns.Add(dcCodCre)
            ' The amount columns, from Residuo through Differenza, are Int64 and have no MaxLength
            ' or null restriction.
            dcResiduo = New DataColumn("Residuo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcResiduo)
            dcImporto = New DataColumn("Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImporto)
            dcImportoCN = New DataColumn("ImportoCN", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImportoCN)
            dcImportoF24 = New DataColumn("ImportoF24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImportoF24)
            dcDifferenza = New DataColumn("Differenza", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcDifferenza)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            ' The auto-increment column with seed 1 and step 1 numbers new rows 1, 2, 3 and so on.
            ' It is non-null and part of the key, so rows that repeat the other four key values
            ' still differ.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = false
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            ' Non-null with no default value, so Rows.Add throws NoNullAllowedException for a row
            ' whose Sys_NumDic was never set.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = false
            Columns.Add(dcSys_NumDic)
            ' The last argument True makes this five-column unique constraint the table's
            ' PrimaryKey, which FindByKey relies on. With constraints enforced, adding a row that
            ' repeats all five values throws ConstraintException.
            Constraints.Add(New System.Data.UniqueConstraint("Uqc760_271", new DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, true))
        End Sub

        ''' <summary>
        ''' Each column property returns the stored field, which is Nothing if InitVars found no
        ''' column of that name.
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
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property
        Public ReadOnly Property CodCreColumn() As DataColumn
            Get
                Return dcCodCre
            End Get
        End Property
        Public ReadOnly Property ResiduoColumn() As DataColumn
            Get
                Return dcResiduo
            End Get
        End Property
        Public ReadOnly Property ImportoColumn() As DataColumn
            Get
                Return dcImporto
            End Get
        End Property
        Public ReadOnly Property ImportoCNColumn() As DataColumn
            Get
                Return dcImportoCN
            End Get
        End Property
        Public ReadOnly Property ImportoF24Column() As DataColumn
            Get
                Return dcImportoF24
            End Get
        End Property
        Public ReadOnly Property DifferenzaColumn() As DataColumn
            Get
                Return dcDifferenza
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
        ''' Rows.Count also counts rows marked Deleted until AcceptChanges removes them.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The base clone creates new column objects, so InitVars rebinds the fields to the copy's
        ''' own columns instead of the source's.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim obj As _760_271DataTable = CType(MyBase.Clone, _760_271DataTable)
            obj.InitVars()
            Return obj
        End Function
        
        ''' <summary>
        ''' The index is zero-based, and an index out of range throws. The cast holds because
        ''' NewRowFromBuilder creates every row of this table as _760_271Row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_271Row
            Get
                Return CType(Rows(index), _760_271Row)
            End Get
        End Property
        
        ''' <summary>
        ''' The row returned is detached; its auto-increment Sys_Identity is already assigned, but
        ''' it joins the table only through Add_760_271Row.
        ''' </summary>
        Public Function New_760_271Row() As _760_271Row
            Dim row as DataRow = NewRow()
            Return CType(row, _760_271Row)
        End Function
        
        ''' <summary>
        ''' Rows.Remove acts like Delete followed by AcceptChanges, so the row leaves the table
        ''' entirely and shows up in no change set as deleted.
        ''' </summary>
        Public Sub Remove_760_271Row(row as _760_271Row)
            Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Adding is where the non-null Sys_NumDic rule and the five-column unique key are checked;
        ''' both raise exceptions on failure.
        ''' </summary>
        Public Sub Add_760_271Row(row as _760_271Row)
            Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Yields the rows as Object in collection order, including rows marked Deleted, so callers
        ''' cast each item to _760_271Row.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' The table calls this override for every new row, which is why every cast to _760_271Row
        ''' in this file succeeds.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(builder As DataRowBuilder) As DataRow
            Return New _760_271Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_271Row)
        End Function

        ''' <summary>
        ''' Values must come in the constraint's column order. It returns Nothing when no row
        ''' matches, for example FindByKey(a, b, c, d, 99) before any row has Sys_Identity 99.
        ''' </summary>
        Public Function FindByKey(ChiavePadreDic as String, ChiavePadreCustom as String, ChiaveCustom as String, Sys_NumArc as String, Sys_Identity as Integer) As _760_271Row
            Return CType(Rows.Find(New Object(){ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_271Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_271Row
        Inherits DataRowBase

        Private dt760_271 as _760_271DataTable
        ''' <summary>
        ''' The row keeps bridator table so each accessor can reach the typed columns; the builder has
        ''' already set Table at this point.
        ''' </summary>
        Friend Sub New(rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_271 = CType(Me.Table, _760_271DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Every getter follows this pattern: it passes the current cell value, which is
                ' DBNull when unset, and the column name to a base-class helper, and that helper
                ' decides the returned value.
                Return GetFieldString(Me(dt760_271.FLAGColumn), dt760_271.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Every setter follows this pattern: the current cell value, the new value and the
                ' column name go to the base-class SetField helper. A string setter can still fail
                ' on the column's MaxLength.
                SetField(Me(dt760_271.FLAGColumn), value, dt760_271.FLAGColumn.ColumnName)
            End Set

        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_271.DatVarColumn), dt760_271.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_271.DatVarColumn), value, dt760_271.DatVarColumn.ColumnName)
            End Set

        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_271.OraVarColumn), dt760_271.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_271.OraVarColumn), value, dt760_271.OraVarColumn.ColumnName)
            End Set

        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_271.FlagEditColumn), dt760_271.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_271.FlagEditColumn), value, dt760_271.FlagEditColumn.ColumnName)
            End Set

        End Property

        Public Property ChiavePadreDic() As String
            Get
                ' Key column: changing it on a row already in the table re-checks the five-column
                ' unique constraint.
                Return GetFieldString(Me(dt760_271.ChiavePadreDicColumn), dt760_271.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_271.ChiavePadreDicColumn), value, dt760_271.ChiavePadreDicColumn.ColumnName)
            End Set

        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_271.ChiavePadreCustomColumn), dt760_271.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_271.ChiavePadreCustomColumn), value, dt760_271.ChiavePadreCustomColumn.ColumnName)
            End Set

        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_271.ChiaveCustomColumn), dt760_271.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_271.ChiaveCustomColumn), value, dt760_271.ChiaveCustomColumn.ColumnName)
            End Set

        End Property

        Public Property Calcolo() As Int16
            Get
                Return GetFieldShort(Me(dt760_271.CalcoloColumn), dt760_271.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Only 0 and 1 pass this check, because the Int16 text must be a substring of
                ' "0|1" and no other value's text is one. Any other value shows a message box and
                ' returns without storing or throwing, so the field keeps bridator previous value and
                ' the caller is not told.
                If Not "0|1".Contains(value.ToString()) Then
                    MsgBox(string.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_271", value.ToString()))
                    Return
                End If
                SetField(Me(dt760_271.CalcoloColumn), value, dt760_271.CalcoloColumn.ColumnName)
            End Set

        End Property

        Public Property CodCre() As String
            Get
                Return GetFieldString(Me(dt760_271.CodCreColumn), dt760_271.CodCreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_271.CodCreColumn), value, dt760_271.CodCreColumn.ColumnName)
            End Set

        End Property

        Public Property Residuo() As Int64
            Get
                ' The parameterless form always passes False for the bolNegative flag of the
                ' helper.
                Return GetFieldlong(Me(dt760_271.ResiduoColumn), dt760_271.ResiduoColumn.ColumnName, false)
            End Get
            Set
                SetField(Me(dt760_271.ResiduoColumn), value, dt760_271.ResiduoColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Read-only overload that forwards the caller's flag to the same helper; writes go through
        ''' the parameterless property.
        ''' </summary>
        Public ReadOnly Property Residuo(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_271.ResiduoColumn), dt760_271.ResiduoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Importo() As Int64
            Get
                Return GetFieldlong(Me(dt760_271.ImportoColumn), dt760_271.ImportoColumn.ColumnName, false)
            End Get
            Set
                SetField(Me(dt760_271.ImportoColumn), value, dt760_271.ImportoColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property Importo(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_271.ImportoColumn), dt760_271.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImportoCN() As Int64
            Get
                Return GetFieldlong(Me(dt760_271.ImportoCNColumn), dt760_271.ImportoCNColumn.ColumnName, false)
            End Get
            Set
                SetField(Me(dt760_271.ImportoCNColumn), value, dt760_271.ImportoCNColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property ImportoCN(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_271.ImportoCNColumn), dt760_271.ImportoCNColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImportoF24() As Int64
            Get
                Return GetFieldlong(Me(dt760_271.ImportoF24Column), dt760_271.ImportoF24Column.ColumnName, false)
            End Get
            Set
                SetField(Me(dt760_271.ImportoF24Column), value, dt760_271.ImportoF24Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property ImportoF24(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_271.ImportoF24Column), dt760_271.ImportoF24Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Differenza() As Int64
            Get
                Return GetFieldlong(Me(dt760_271.DifferenzaColumn), dt760_271.DifferenzaColumn.ColumnName, false)
            End Get
            Set
                SetField(Me(dt760_271.DifferenzaColumn), value, dt760_271.DifferenzaColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property Differenza(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_271.DifferenzaColumn), dt760_271.DifferenzaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_271.Sys_NumArcColumn), dt760_271.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_271.Sys_NumArcColumn), value, dt760_271.Sys_NumArcColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Normally filled by auto-increment when the row is created by New_760_271Row.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_271.Sys_IdentityColumn), dt760_271.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                ' An explicit value replaces the generated number. Since this is a key column, a
                ' value that duplicates another row's five-column key throws ConstraintException
                ' once the row is in the table.
                SetField(Me(dt760_271.Sys_IdentityColumn), value, dt760_271.Sys_IdentityColumn.ColumnName)
            End Set

        End Property

        Public Property Sys_NumDic() As Integer
            Get
                ' Required column: a row must have it set before Add_760_271Row, or the add fails.
                Return GetFieldInt(Me(dt760_271.Sys_NumDicColumn), dt760_271.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Me(dt760_271.Sys_NumDicColumn), value, dt760_271.Sys_NumDicColumn.ColumnName)
            End Set

        End Property

    End Class

End Class
