' A typed DataSet holding one table, "760_080", with 17 typed columns, a five-column primary key
' and a row class with one property per column. The DataSet, the nested table and the row each
' keep a field pointing at the table or its columns, and every typed accessor goes through those
' fields. Fresh instances build the columns in InitClass. Deserialization and cloning reuse
' columns that already exist and then call InitVars to bind the fields to them, so InitVars must
' run after the columns are in place and before any row property is used.
Option Strict Off
Option Explicit On


Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Diagnostics


''' <summary>
''' Serializable works together with the protected constructor taking SerializationInfo, which
''' rebuilds the table from the stored XML schema instead of running InitClass.
''' </summary>
<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds760_080
    Inherits DataSetBase

    ''' <summary>
    ''' Typed handle on the "760_080" table; set by InitClass or InitVars, and Nothing if a
    ''' deserialized schema had no such table.
    ''' </summary>
    Private dt760_080 As _760_080DataTable

    ''' <summary>
    ''' A new instance gets the full column layout and key from the table's own InitClass.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Runtime deserialization path: the schema is rebuilt first and the data is read into it
    ''' afterwards.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)

        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' A stream without a schema string falls back to the same layout a new instance gets.
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is added only when the schema names "760_080"; otherwise Tables has
            ' no such table and dt760_080 ends up Nothing.
            If (Not (ds.Tables("760_080")) Is Nothing) Then _
                Tables.Add(New _760_080DataTable(ds.Tables("760_080")))
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add creates the columns from the schema, because the typed table
            ' built from a DataTable has none of bridator own.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Runs after Merge so the column lookups find the merged columns rather than an empty
            ' table.
            InitVars()
        Else
            InitClass()
        End If
        ' Called last so the tables it fills already carry their columns.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds dt760_080 by name and then the table's own column fields; the null check covers a
    ''' schema without the "760_080" table.
    ''' </summary>
    Friend Sub InitVars()
        dt760_080 = CType(Tables("760_080"), _760_080DataTable)
        If Not (dt760_080 Is Nothing) Then dt760_080.InitVars()
    End Sub

    ''' <summary>
    ''' EnforceConstraints is True, so the five-column key built by the table's InitClass is checked
    ''' on every row add or key change.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds760_080"
        EnforceConstraints = True
        dt760_080 = New _760_080DataTable()
        Tables.Add(dt760_080)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables property from being persisted as a designer property; the
    ''' tables travel through the XML schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Compares the exact runtime type, so GetType(_760_080DataTable) returns this table, while a
    ''' base type such as GetType(DataTableBase) matches nothing and yields Nothing; with several
    ''' matches the first in Tables order wins.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If dt.GetType.Equals(objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the cached field, not a lookup, so it is Nothing until InitClass or InitVars has
    ''' run.
    ''' </summary>
    Public ReadOnly Property _760_080() As _760_080DataTable
        Get
            Return dt760_080
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        ' The base clone holds bridator own copy of the table. Rebinding points dt760_080 at that copy
        ' instead of leaving it unset or on a table the clone does not hold.
        Dim cln As ds760_080 = CType(MyBase.Clone, ds760_080)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table: the column fields are bound once and then read by every row property and by
    ''' FindByKey.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _760_080DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Each dc field mirrors one column of the same name; InitClass creates them and InitVars
        ''' rebinds them to existing columns.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcDenom As DataColumn
        Private dcTipo As DataColumn
        Private dcEsercizio As DataColumn
        Private dcOpStra As DataColumn
        Private dcAccSep As DataColumn
        Private dcPerdite As DataColumn
        Private dcCodFis As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds the columns before setting the base properties; the same five assignments are
        ''' repeated in the other constructor, so a change must be made in both.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_080")
            InitClass()
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' This constructor creates no columns and no key. Bridator column fields stay Nothing until the
        ''' columns arrive and InitVars runs.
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
        ''' A column that is absent leaves bridator field Nothing, and any row property using that field
        ''' then fails.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcDenom = MyBase.Columns("Denom")
            dcTipo = MyBase.Columns("Tipo")
            dcEsercizio = MyBase.Columns("Esercizio")
            dcOpStra = MyBase.Columns("OpStra")
            dcAccSep = MyBase.Columns("AccSep")
            dcPerdite = MyBase.Columns("Perdite")
            dcCodFis = MyBase.Columns("CodFis")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            ' String columns carry MaxLength, so assigning a longer string fails; for example, a
            ' Denom of 61 characters is rejected because its limit is 60.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is set only on ChiavePadreDic, ChiavePadreCustom and
            ' ChiaveCustom; the actual key is the constraint added at the end.
            dcChiavePadreDic.ExtendedProperties.Add("PK", CType(1, Boolean))
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", CType(1, Boolean))
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", CType(1, Boolean))
            MyBase.Columns.Add(dcChiaveCustom)
            dcDenom = New DataColumn("Denom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDenom.MaxLength = 60
            MyBase.Columns.Add(dcDenom)
            dcTipo = New DataColumn("Tipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTipo)
            dcEsercizio = New DataColumn("Esercizio", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcEsercizio)
            dcOpStra = New DataColumn("OpStra", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOpStra.MaxLength = 1
            MyBase.Columns.Add(dcOpStra)
            dcAccSep = New DataColumn("AccSep", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAccSep)
            dcPerdite = New DataColumn("Perdite", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcPerdite)
            dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 11
            MyBase.Columns.Add(dcCodFis)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Auto-increment with seed 1 and step 1 numbers new rows 1, 2, 3 and so on, unless a
            ' value is assigned explicitly through Sys_Identity.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default and does not allow nulls, so a row must have it set before
            ' Rows.Add accepts it.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' The final True makes this the primary key over these five columns in this order;
            ' FindByKey relies on that order, and a second row with the same five values is
            ' rejected while EnforceConstraints is on.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_080", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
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

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property DenomColumn() As DataColumn
            Get
                Return dcDenom
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As DataColumn
            Get
                Return dcTipo
            End Get
        End Property

        Public ReadOnly Property EsercizioColumn() As DataColumn
            Get
                Return dcEsercizio
            End Get
        End Property

        Public ReadOnly Property OpStraColumn() As DataColumn
            Get
                Return dcOpStra
            End Get
        End Property

        Public ReadOnly Property AccSepColumn() As DataColumn
            Get
                Return dcAccSep
            End Get
        End Property

        Public ReadOnly Property PerditeColumn() As DataColumn
            Get
                Return dcPerdite
            End Get
        End Property

        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return dcCodFis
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
        ''' Counts every row in Rows, including rows marked deleted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Index runs from 0 to Count - 1; any other index fails in Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_080Row
            Get
                Return CType(Me.Rows(index), _760_080Row)
            End Get
        End Property

        ''' <summary>
        ''' MyBase.Clone copies the columns, so InitVars is needed to point the clone's fields at
        ''' its own columns instead of this table's.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_080DataTable = CType(MyBase.Clone, _760_080DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The row is detached: it gets the table's columns and the next Sys_Identity value but is
        ''' not in Rows until Add_760_080Row is called.
        ''' </summary>
        Public Function New_760_080Row() As _760_080Row
            Return CType(Me.NewRow, _760_080Row)
        End Function

        Public Sub Remove_760_080Row(ByVal row As _760_080Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' The key constraint and the non-null Sys_NumDic are checked here, so an incomplete or
        ''' duplicate row fails at this call.
        ''' </summary>
        Public Sub Add_760_080Row(ByVal row As _760_080Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields the rows as DataRow, so a For Each must cast each one to _760_080Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' This override together with GetRowType makes NewRow, Find and the Item property hand
        ''' back _760_080Row instances.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_080Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_080Row)
        End Function

        ''' <summary>
        ''' Rows.Find needs a primary key; a table built through the DataTable constructor has one
        ''' only if the merged schema supplied it. The result is Nothing when no row matches all
        ''' five values.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_080Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_080Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row: each property reads or writes its column through the table's cached column
    ''' fields.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _760_080Row
        Inherits DataRowBase

        ''' <summary>
        ''' Cached once in the constructor, so every property uses the table the row was built for.
        ''' </summary>
        Private dt760_080 As _760_080DataTable

        ''' <summary>
        ''' The cast holds because rows are only made by _760_080DataTable.NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_080 = CType(Me.Table, _760_080DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Each accessor passes both the current value and the column name to the base
                ' helpers, so renaming a column only requires the name in InitClass and InitVars.
                Return Me.GetFieldString(Me(dt760_080.FLAGColumn), dt760_080.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_080.FLAGColumn), Value, dt760_080.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_080.DatVarColumn), dt760_080.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_080.DatVarColumn), Value, dt760_080.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_080.OraVarColumn), dt760_080.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_080.OraVarColumn), Value, dt760_080.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dt760_080.FlagEditColumn), dt760_080.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_080.FlagEditColumn), Value, dt760_080.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(dt760_080.ChiavePadreDicColumn), dt760_080.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_080.ChiavePadreDicColumn), Value, dt760_080.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_080.ChiavePadreCustomColumn), dt760_080.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_080.ChiavePadreCustomColumn), Value, dt760_080.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_080.ChiaveCustomColumn), dt760_080.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_080.ChiaveCustomColumn), Value, dt760_080.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Denom() As String
            Get
                Return Me.GetFieldString(Me(dt760_080.DenomColumn), dt760_080.DenomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_080.DenomColumn), Value, dt760_080.DenomColumn.ColumnName)
            End Set
        End Property

        Public Property Tipo() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_080.TipoColumn), dt760_080.TipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Short.ToString gives only digits and a minus sign, so the substring test accepts
                ' exactly 0 to 4: 3 is found and stored, while 7, 12 and -1 are not found. A
                ' rejected value shows a message box, leaves the field unchanged and raises no
                ' exception.
                If Not "0|1|2|3|4".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo della tabella 760_080", Value.ToString))
                Else
                    Me.SetField(Me(dt760_080.TipoColumn), Value, dt760_080.TipoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property Esercizio() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_080.EsercizioColumn), dt760_080.EsercizioColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Same check as Tipo but limited to 0 to 3; for example, 4 shows the message and
                ' Esercizio keeps its previous value.
                If Not "0|1|2|3".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Esercizio della tabella 760_080", Value.ToString))
                Else
                    Me.SetField(Me(dt760_080.EsercizioColumn), Value, dt760_080.EsercizioColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property OpStra() As String
            Get
                Return Me.GetFieldString(Me(dt760_080.OpStraColumn), dt760_080.OpStraColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_080.OpStraColumn), Value, dt760_080.OpStraColumn.ColumnName)
            End Set
        End Property

        Public Property AccSep() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_080.AccSepColumn), dt760_080.AccSepColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Accepts only 0, 1 or 2; any other value is reported by message box and not
                ' written.
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna AccSep della tabella 760_080", Value.ToString))
                Else
                    Me.SetField(Me(dt760_080.AccSepColumn), Value, dt760_080.AccSepColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property Perdite() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_080.PerditeColumn), dt760_080.PerditeColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Accepts 0 to 3, as Esercizio does; a rejected value leaves Perdite unchanged.
                If Not "0|1|2|3".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Perdite della tabella 760_080", Value.ToString))
                Else
                    Me.SetField(Me(dt760_080.PerditeColumn), Value, dt760_080.PerditeColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property CodFis() As String
            Get
                Return Me.GetFieldString(Me(dt760_080.CodFisColumn), dt760_080.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_080.CodFisColumn), Value, dt760_080.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dt760_080.Sys_NumArcColumn), dt760_080.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_080.Sys_NumArcColumn), Value, dt760_080.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_080.Sys_IdentityColumn), dt760_080.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Writing here replaces the auto-incremented value, and since Sys_Identity is part
                ' of the key, a value already used with the same other four key values is
                ' rejected.
                Me.SetField(Me(dt760_080.Sys_IdentityColumn), Value, dt760_080.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_080.Sys_NumDicColumn), dt760_080.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt760_080.Sys_NumDicColumn), Value, dt760_080.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
