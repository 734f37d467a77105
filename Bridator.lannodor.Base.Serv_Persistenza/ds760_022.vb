' Defines a typed ADO.NET DataSet with one table, "760_022", and a typed row class for that table.
' A new instance builds the table's columns and its four-column unique key in InitClass. A
' deserialized instance instead rebuilds the table from an XML schema string, merges the columns
' in, and only then binds the column fields through InitVars. Row properties read and write each
' column through helpers inherited from DataRowBase. The three short code columns refuse values
' outside a fixed list and show a message box instead of storing them. FindByKey looks a row up by
' the full key, and both Clone overrides rebind the cached fields on the copy.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Xml

''' <summary>
''' Serializable works with the protected constructor below, which is the path taken when an
''' instance is rebuilt from a SerializationInfo.
''' </summary>
<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_022

    Inherits DataSetBase

#Region "Declare"

    ''' <summary>
    ''' Cached reference to the typed table. InitClass sets it for a new instance and InitVars sets
    ''' it after deserialization or Clone. The _760_022 property returns it, so it is Nothing
    ''' whenever "760_022" was not found.
    ''' </summary>
    Private dt760_022 As _760_022DataTable

#End Region

#Region "Creazione contenitore"

    ''' <summary>
    ''' A fresh instance has no schema to read, so InitClass creates the table and its columns
    ''' directly.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' The schema arrives as a string under the key "XmlSchema". When it is missing, the Else
        ' branch builds the default table as the public constructor does.
        Dim schema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (schema Is Nothing) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(schema)))
            If (Not (ds.Tables("760_022")) Is Nothing) Then
                ' The constructor used here copies only the table name, so the table starts with
                ' no columns. The Merge below adds them, because MissingSchemaAction.Add creates
                ' whatever columns the target lacks.
                Me.Tables.Add(New _760_022DataTable(ds.Tables("760_022")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge must come after the typed table has been added, so that the merged schema
            ' lands in the _760_022DataTable and not in a plain DataTable. Passing False for
            ' preserveChanges means incoming values win over any values already present.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This must run after Merge. Before Merge the typed table has no columns, and every
            ' column field would be bound to Nothing.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Reads the serialized row data into the tables set up above, which is why it comes last
        ' in both branches.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Called after deserialization and by the dataset Clone. If the dataset has no table named
    ''' "760_022", the field stays Nothing and the table-level binding is skipped instead of
    ''' failing.
    ''' </summary>
    Friend Sub InitVars()
        dt760_022 = CType(Me.Tables("760_022"), _760_022DataTable)
        If (Not (dt760_022) Is Nothing) Then
            dt760_022.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_022"
        ' With EnforceConstraints on, the unique key built in the table's InitClass is checked on
        ' every add or key change, not only at a later validation step.
        Me.EnforceConstraints = True

        dt760_022 = New _760_022DataTable()
        Me.Tables.Add(dt760_022)
    End Sub

    ''' <summary>
    ''' Returning False stops the Tables collection from being persisted as a property of its own.
    ''' The table is rebuilt by InitClass or from the serialized schema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as for Tables: relations are not persisted as a separate property. This dataset defines
    ''' none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

#End Region

#Region "Utility"

    ''' <summary>
    ''' The match is on the exact runtime type, so a table whose class derives from objtype is not
    ''' returned. The first match wins. For example, GetTabellaByType(GetType(_760_022DataTable))
    ''' returns the typed table, while GetType(DataTable) returns Nothing here.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim myTable As DataTable

        For Each myTable In Tables
            If (System.Object.Equals(myTable.GetType, objtype)) Then
                Return myTable
            End If
        Next
        Return Nothing
    End Function

#End Region

#Region "tabella _760_022"

    ''' <summary>
    ''' Returns the cached field rather than looking the table up by name, so it reflects the last
    ''' InitClass or InitVars call.
    ''' </summary>
    Public ReadOnly Property _760_022() As _760_022DataTable
        Get
            Return dt760_022
        End Get
    End Property


    ''' <summary>
    ''' Typed table for "760_022". Each column is cached in a field so that the row properties reach
    ''' it without a name lookup. Enumerating the table yields its rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_022DataTable

        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region "Declarations "

        ''' <summary>
        ''' Each column field is filled either by InitClass, which creates the column, or by
        ''' InitVars, which finds an existing column by name. The Column properties below return
        ''' these fields unchanged.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcTipoBeni As DataColumn
        Private dcCausa As DataColumn
        Private dcAnteIAS As DataColumn
        Private dcCivI_ValIni As DataColumn
        Private dcCivI_Incr As DataColumn
        Private dcCivI_Decr As DataColumn
        Private dcCivI_ValFin As DataColumn
        Private dcCivI_ValReal As DataColumn
        Private dcFisI_ValIni As DataColumn
        Private dcFisI_Incr As DataColumn
        Private dcFisI_Decr As DataColumn
        Private dcFisI_ValFin As DataColumn
        Private dcIAS As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
#End Region

#Region "Creazione contenitore "

        ''' <summary>
        ''' Builds the columns first and then sets the database, schema, update-order and namespace
        ''' values that DataTableBase carries. The other constructor sets the same values.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_022")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' Only the TableName is taken from the given table. Columns are neither copied nor bound
        ''' here, so the caller must supply the columns and then call InitVars, as the dataset's
        ''' deserialization constructor does.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' Rebinds the column fields by name to the columns actually present. A name missing
        ''' from the table leaves bridator field Nothing, and the matching row property then fails.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadre = Columns("ChiavePadre")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcCalcolo = Columns("Calcolo")
            dcTipoBeni = Columns("TipoBeni")
            dcCausa = Columns("Causa")
            dcAnteIAS = Columns("AnteIAS")
            dcCivI_ValIni = Columns("CivI_ValIni")
            dcCivI_Incr = Columns("CivI_Incr")
            dcCivI_Decr = Columns("CivI_Decr")
            dcCivI_ValFin = Columns("CivI_ValFin")
            dcCivI_ValReal = Columns("CivI_ValReal")
            dcFisI_ValIni = Columns("FisI_ValIni")
            dcFisI_Incr = Columns("FisI_Incr")
            dcFisI_Decr = Columns("FisI_Decr")
            dcFisI_ValFin = Columns("FisI_ValFin")
            dcIAS = Columns("IAS")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' Creates the 23 columns in a fixed order. String columns get a MaxLength, code columns
        ''' are Int16, amount columns are Int64, and the two system counters are Int32.
        ''' </summary>
        Private Sub InitClass()

            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' ADO.NET enforces MaxLength on string columns, so assigning "AB" to FLAG raises an
            ' ArgumentException instead of cutting the text down to "A".
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' ChiavePadre and ChiaveCustom are the only columns tagged with the "PK" extended
            ' property. The unique constraint at the end of the method covers four columns.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcolo)
            dcTipoBeni = New DataColumn("TipoBeni", GetType(String), Nothing, System.Data.MappingType.Element)
            dcTipoBeni.MaxLength = 60
            Columns.Add(dcTipoBeni)
            dcCausa = New DataColumn("Causa", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCausa)
            dcAnteIAS = New DataColumn("AnteIAS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAnteIAS)
            dcCivI_ValIni = New DataColumn("CivI_ValIni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCivI_ValIni)
            dcCivI_Incr = New DataColumn("CivI_Incr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCivI_Incr)
            dcCivI_Decr = New DataColumn("CivI_Decr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCivI_Decr)
            dcCivI_ValFin = New DataColumn("CivI_ValFin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCivI_ValFin)
            dcCivI_ValReal = New DataColumn("CivI_ValReal", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCivI_ValReal)
            dcFisI_ValIni = New DataColumn("FisI_ValIni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFisI_ValIni)
            dcFisI_Incr = New DataColumn("FisI_Incr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFisI_Incr)
            dcFisI_Decr = New DataColumn("FisI_Decr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFisI_Decr)
            dcFisI_ValFin = New DataColumn("FisI_ValFin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFisI_ValFin)
            dcIAS = New DataColumn("IAS", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIAS)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            ' Sys_Identity numbers new rows by itself within this table instance. With seed 1 and
            ' step 1, the first row added gets 1, the next 2, and so on.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default value, so a new row holds DBNull in it. Adding that row
            ' fails with NoNullAllowedException unless Sys_NumDic is assigned first.
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)
            ' The last argument makes these four columns the table's primary key. Rows.Find in
            ' FindByKey depends on this, and FindByKey passes bridator values in this same column
            ' order. Being primary-key columns, all four also refuse DBNull. Sys_Identity
            ' auto-increments, so rows sharing the other three key values still stay unique.
            Constraints.Add(New UniqueConstraint("Uqc760_022", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

        End Sub

#End Region

#Region "Proprieta generali "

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
        Public ReadOnly Property TipoBeniColumn() As DataColumn
            Get
                Return dcTipoBeni
            End Get
        End Property
        Public ReadOnly Property CausaColumn() As DataColumn
            Get
                Return dcCausa
            End Get
        End Property
        Public ReadOnly Property AnteIASColumn() As DataColumn
            Get
                Return dcAnteIAS
            End Get
        End Property
        Public ReadOnly Property CivI_ValIniColumn() As DataColumn
            Get
                Return dcCivI_ValIni
            End Get
        End Property
        Public ReadOnly Property CivI_IncrColumn() As DataColumn
            Get
                Return dcCivI_Incr
            End Get
        End Property
        Public ReadOnly Property CivI_DecrColumn() As DataColumn
            Get
                Return dcCivI_Decr
            End Get
        End Property
        Public ReadOnly Property CivI_ValFinColumn() As DataColumn
            Get
                Return dcCivI_ValFin
            End Get
        End Property
        Public ReadOnly Property CivI_ValRealColumn() As DataColumn
            Get
                Return dcCivI_ValReal
            End Get
        End Property
        Public ReadOnly Property FisI_ValIniColumn() As DataColumn
            Get
                Return dcFisI_ValIni
            End Get
        End Property
        Public ReadOnly Property FisI_IncrColumn() As DataColumn
            Get
                Return dcFisI_Incr
            End Get
        End Property
        Public ReadOnly Property FisI_DecrColumn() As DataColumn
            Get
                Return dcFisI_Decr
            End Get
        End Property
        Public ReadOnly Property FisI_ValFinColumn() As DataColumn
            Get
                Return dcFisI_ValFin
            End Get
        End Property
        Public ReadOnly Property IASColumn() As DataColumn
            Get
                Return dcIAS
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
        ''' Rows.Count also counts rows marked Deleted whose change has not yet been accepted, so it
        ''' can exceed the number of rows the user sees.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' An index outside 0 to Count - 1 throws. The cast always holds because NewRowFromBuilder
        ''' creates every row as a _760_022Row.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_022Row
            Get
                Return CType(Rows(index), _760_022Row)
            End Get
        End Property

#End Region

#Region "Creazione new, add, remove,...."

        ''' <summary>
        ''' The clone gets bridator own columns, and InitVars binds the fields to them by name.
        ''' Without this call, the column properties of the clone would not refer to the clone's
        ''' columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_022DataTable = CType(MyBase.Clone, _760_022DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The new row is detached. It has the table's schema but is not in Rows and is not checked
        ''' against the key until Add_760_022Row is called.
        ''' </summary>
        Public Function New_760_022Row() As _760_022Row
            Return CType(NewRow, _760_022Row)
        End Function

        ''' <summary>
        ''' Rows.Remove deletes the row and accepts the change at once. No pending delete is left
        ''' for an update step to send on.
        ''' </summary>
        Public Sub Remove_760_022Row(ByVal row As _760_022Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding is where the constraints apply: a duplicate of the four key values, or a DBNull
        ''' in a key column or in Sys_NumDic, throws here and the row is not added.
        ''' </summary>
        Public Sub Add_760_022Row(ByVal row As _760_022Row)
            Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Yields the rows as DataRow objects, so a For Each loop over the table needs a cast or a
        ''' _760_022Row loop variable.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator _
            Implements System.Collections.IEnumerable.GetEnumerator

            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' ADO.NET calls this for every row it creates, whether through NewRow, a Merge or
        ''' deserialization. That guarantees the typed casts in Item and FindByKey.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_022Row(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to ADO.NET, which uses it when it builds arrays of rows for
        ''' this table.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_022Row)
        End Function
        ''' <summary>
        ''' Rows.Find works only because InitClass made the unique constraint the primary key. For
        ''' example, FindByKey("0001", "001", "001", 5) returns the row with those four values, or
        ''' Nothing when no row has them.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_022Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_022Row)
        End Function
#End Region

    End Class

    ''' <summary>
    ''' Typed row for "760_022". Every property reads and writes through the DataRowBase
    ''' helpers, passing the column and bridator name. The code columns Calcolo, Causa and IAS only
    ''' accept values from a fixed list.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_022Row

        Inherits DataRowBase

        ''' <summary>
        ''' Typed table that owns this row, cached once in the constructor. Every property reaches
        ''' its column through it instead of looking up the column by name.
        ''' </summary>
        Private dt760_022 As _760_022DataTable

        ''' <summary>
        ''' The cast assumes the row is created by _760_022DataTable, which its NewRowFromBuilder
        ''' guarantees.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_022 = CType(Me.Table, _760_022DataTable)
        End Sub

        ''' <summary>
        ''' Each getter passes the current cell value and the column name to the DataRowBase helper
        ''' for the column's type. Each setter passes the cell, the new value and the name to
        ''' SetField.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_022.FLAGColumn), dt760_022.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_022.FLAGColumn), Value, dt760_022.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_022.DatVarColumn), dt760_022.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_022.DatVarColumn), Value, dt760_022.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_022.OraVarColumn), dt760_022.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_022.OraVarColumn), Value, dt760_022.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_022.FlagEditColumn), dt760_022.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_022.FlagEditColumn), Value, dt760_022.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt760_022.ChiavePadreColumn), dt760_022.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_022.ChiavePadreColumn), Value, dt760_022.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_022.ChiaveCustomColumn), dt760_022.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_022.ChiaveCustomColumn), Value, dt760_022.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Only this setter and those of Causa and IAS validate their values. Every other setter
        ''' passes the value straight to SetField.
        ''' </summary>
        Public Property Calcolo() As Short
            Get
                Return GetFieldShort(Me(dt760_022.CalcoloColumn), dt760_022.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The allowed codes are checked as a substring of "0|1", not as list items.
                ' This works only because every code is a single digit. "10" or "-1" are not
                ' substrings of "0|1", so they are refused. A two-digit code added to the list
                ' would also let bridator single digits through, so keep entries one digit long or
                ' switch to a split-and-compare test.
                If Not "0|1".Contains(Value.ToString) Then
                    ' A refused value is not stored and no exception is raised. The field
                    ' keeps bridator previous value, or stays DBNull on a new row, and the caller
                    ' carries on after the message box closes.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_022", Value.ToString))
                Else
                    SetField(Me(dt760_022.CalcoloColumn), Value, dt760_022.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property TipoBeni() As String
            Get
                Return GetFieldString(Me(dt760_022.TipoBeniColumn), dt760_022.TipoBeniColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_022.TipoBeniColumn), Value, dt760_022.TipoBeniColumn.ColumnName)
            End Set
        End Property
        Public Property Causa() As Short
            Get
                Return GetFieldShort(Me(dt760_022.CausaColumn), dt760_022.CausaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The same substring test as for Calcolo, over the codes 0 to 5. For example, 3
                ' becomes "3", which is found and stored, while 6 or 12 is refused with the
                ' message box and nothing is written.
                If Not "0|1|2|3|4|5".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Causa della tabella 760_022", Value.ToString))
                Else
                    SetField(Me(dt760_022.CausaColumn), Value, dt760_022.CausaColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property AnteIAS() As Long
            Get
                Return GetFieldlong(Me(dt760_022.AnteIASColumn), dt760_022.AnteIASColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_022.AnteIASColumn), Value, dt760_022.AnteIASColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload that forwards bolNegative as a third argument to GetFieldlong. The
        ''' other amount columns have the same pair of a plain property and a flag overload.
        ''' </summary>
        Public ReadOnly Property AnteIAS(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_022.AnteIASColumn), dt760_022.AnteIASColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' CivI_ValIni through CivI_ValReal and FisI_ValIni through FisI_ValFin follow the same
        ''' pattern as AnteIAS: a Long property plus a read-only overload taking the bolNegative
        ''' flag.
        ''' </summary>
        Public Property CivI_ValIni() As Long
            Get
                Return GetFieldlong(Me(dt760_022.CivI_ValIniColumn), dt760_022.CivI_ValIniColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_022.CivI_ValIniColumn), Value, dt760_022.CivI_ValIniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CivI_ValIni(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_022.CivI_ValIniColumn), dt760_022.CivI_ValIniColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CivI_Incr() As Long
            Get
                Return GetFieldlong(Me(dt760_022.CivI_IncrColumn), dt760_022.CivI_IncrColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_022.CivI_IncrColumn), Value, dt760_022.CivI_IncrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CivI_Incr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_022.CivI_IncrColumn), dt760_022.CivI_IncrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CivI_Decr() As Long
            Get
                Return GetFieldlong(Me(dt760_022.CivI_DecrColumn), dt760_022.CivI_DecrColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_022.CivI_DecrColumn), Value, dt760_022.CivI_DecrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CivI_Decr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_022.CivI_DecrColumn), dt760_022.CivI_DecrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CivI_ValFin() As Long
            Get
                Return GetFieldlong(Me(dt760_022.CivI_ValFinColumn), dt760_022.CivI_ValFinColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_022.CivI_ValFinColumn), Value, dt760_022.CivI_ValFinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CivI_ValFin(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_022.CivI_ValFinColumn), dt760_022.CivI_ValFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CivI_ValReal() As Long
            Get
                Return GetFieldlong(Me(dt760_022.CivI_ValRealColumn), dt760_022.CivI_ValRealColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_022.CivI_ValRealColumn), Value, dt760_022.CivI_ValRealColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CivI_ValReal(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_022.CivI_ValRealColumn), dt760_022.CivI_ValRealColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property FisI_ValIni() As Long
            Get
                Return GetFieldlong(Me(dt760_022.FisI_ValIniColumn), dt760_022.FisI_ValIniColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_022.FisI_ValIniColumn), Value, dt760_022.FisI_ValIniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property FisI_ValIni(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_022.FisI_ValIniColumn), dt760_022.FisI_ValIniColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property FisI_Incr() As Long
            Get
                Return GetFieldlong(Me(dt760_022.FisI_IncrColumn), dt760_022.FisI_IncrColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_022.FisI_IncrColumn), Value, dt760_022.FisI_IncrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property FisI_Incr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_022.FisI_IncrColumn), dt760_022.FisI_IncrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property FisI_Decr() As Long
            Get
                Return GetFieldlong(Me(dt760_022.FisI_DecrColumn), dt760_022.FisI_DecrColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_022.FisI_DecrColumn), Value, dt760_022.FisI_DecrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property FisI_Decr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_022.FisI_DecrColumn), dt760_022.FisI_DecrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property FisI_ValFin() As Long
            Get
                Return GetFieldlong(Me(dt760_022.FisI_ValFinColumn), dt760_022.FisI_ValFinColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_022.FisI_ValFinColumn), Value, dt760_022.FisI_ValFinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property FisI_ValFin(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_022.FisI_ValFinColumn), dt760_022.FisI_ValFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IAS() As Short
            Get
                Return GetFieldShort(Me(dt760_022.IASColumn), dt760_022.IASColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Accepts the codes 0 to 4. A value of 5 or more, or any negative value, only
                ' raises the message box, and the previous value is kept.
                If Not "0|1|2|3|4".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna IAS della tabella 760_022", Value.ToString))
                Else
                    SetField(Me(dt760_022.IASColumn), Value, dt760_022.IASColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Part of the four-column key together with ChiavePadre, ChiaveCustom and Sys_Identity, so
        ''' it must hold a value before the row is added.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_022.Sys_NumArcColumn), dt760_022.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_022.Sys_NumArcColumn), Value, dt760_022.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Writing this overrides the auto-increment value for the row. The unique constraint still
        ''' applies when the row is added or when the key changes.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_022.Sys_IdentityColumn), dt760_022.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_022.Sys_IdentityColumn), Value, dt760_022.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Needs a value before the row is added, because the column refuses DBNull and has no
        ''' default.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_022.Sys_NumDicColumn), dt760_022.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_022.Sys_NumDicColumn), Value, dt760_022.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


    End Class

    ''' <summary>
    ''' Same reason as the table Clone: InitVars rebinds the typed table field and bridator column
    ''' fields to the clone.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        ' The cast holds because the base Clone builds an instance of the same runtime type.
        ' InitVars must then run on the copy, not on this instance.
        Dim cln As ds760_022 = CType(MyBase.Clone, ds760_022)
        cln.InitVars()
        Return cln
    End Function

#End Region

End Class
