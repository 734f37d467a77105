' Typed ADO.NET DataSet for the single table "760_120", holding sixteen columns with a five-column
' primary key, plus a typed row class that exposes each column as a property. The dataset builds
' its table in one of two ways: from scratch through InitClass, or during deserialization from the
' XML schema text stored in the SerializationInfo, after which the data is merged in. The table
' keeps one DataColumn field per column. Those fields must be bound before any row property is
' used, either by InitClass when the table is created or by InitVars after a schema load or a
' clone. Each row caches its owning table in its constructor and reaches every column through
' these fields.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data


''' <summary>
''' Serializable works together with the protected constructor that takes SerializationInfo.
''' DebuggerStepThrough makes the debugger step over the code of this class.
''' </summary>
<Serializable(), _
DebuggerStepThrough()> _
Public Class ds760_120
    Inherits DataSetBase

#Region " Variables "

    ''' <summary>
    ''' Cached typed table, set by InitClass or by InitVars. It stays Nothing when a deserialized
    ''' schema has no "760_120" table.
    ''' </summary>
    Private dt760_120 As _760_120DataTable

#End Region

#Region " Constructors "

    ''' <summary>
    ''' Builds the empty schema, meaning the dataset name, the constraint setting and the table with
    ''' all of its columns.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path. When an "XmlSchema" value is present, the schema is read into a
    ''' scratch DataSet, copied onto this instance and then merged. Otherwise the default schema is
    ''' built. In both cases GetSerializationData then loads the serialized content.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet
            Dim xtr As New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema))
            ' With the resolver set to Nothing, the reader does not fetch external resources
            ' referenced by the schema text.
            xtr.XmlResolver = Nothing
            ds.ReadXmlSchema(xtr)
            ' The table constructor used here copies only the table name and adds no columns. The
            ' columns arrive through the Merge call below.
            If Not (ds.Tables("760_120") Is Nothing) Then Me.Tables.Add(New _760_120DataTable(ds.Tables("760_120")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add adds the columns and constraints that the typed table lacks.
            ' False means changes already in this dataset are not preserved over the merged
            ' values.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This call must come after Merge, because the columns it binds by name exist only
            ' from that point on.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' This runs in both branches, so the data is loaded whether the schema came from the
        ' stream or from InitClass.
        Me.GetSerializationData(info, context)
    End Sub

#End Region

#Region " Tables "

    ''' <summary>
    ''' Re-binds the cached table by name. If the table is absent, the field becomes Nothing and the
    ''' column binding is skipped.
    ''' </summary>
    Friend Sub InitVars()
        dt760_120 = CType(Tables("760_120"), _760_120DataTable)
        If Not dt760_120 Is Nothing Then dt760_120.InitVars()
    End Sub

    ''' <summary>
    ''' The parameterless table constructor runs the table's own InitClass, so the columns and the
    ''' key already exist when the table is added.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_120"
        Me.EnforceConstraints = True

        dt760_120 = New _760_120DataTable
        Me.Tables.Add(dt760_120)
    End Sub

    ''' <summary>
    ''' Both ShouldSerialize overrides return False, so the Tables and Relations collections are
    ''' reported as not needing persistence. The table content instead travels through the schema
    ''' and data handled in the deserialization constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans the tables in order and returns the first whose runtime type equals objtype exactly,
    ''' so a subclass does not match. Nothing is returned when no table matches. The DataTable is
    ''' converted to DataTableBase at runtime, which Option Strict Off allows.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim tbl As DataTable
        For Each tbl In Me.Tables
            If tbl.GetType.Equals(objtype) Then
                Return tbl
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field, so it is Nothing until InitClass or InitVars has set it.
    ''' </summary>
    Public ReadOnly Property [_760_120]() As _760_120DataTable
        Get
            Return dt760_120
        End Get
    End Property

#End Region

    ''' <summary>
    ''' The base clone copies the schema into a new ds760_120 but does not set the cached field, so
    ''' InitVars re-binds it to the cloned table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_120 = CType(MyBase.Clone(), ds760_120)
        cln.InitVars()
        Return cln
    End Function

#Region " Tables Defintions "
    ''' <summary>
    ''' Typed table for "760_120". The five columns named in Uqc760_120, in that order, form bridator
    ''' primary key.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _760_120DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' One field per column. Every row property and column accessor reads these fields, so each
        ''' must point at a column of this same table instance.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcVoce As DataColumn
        Private dcValFisIni As DataColumn
        Private dcIncrem As DataColumn
        Private dcDecrem As DataColumn
        Private dcValFisFin As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds the columns first and then sets the DataTableBase settings. The copy constructor
        ''' assigns the same five settings, so a change in one constructor must be repeated in the
        ''' other.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_120")
            Me.InitClass()
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Only the table name is taken from the given table. No columns are created, so the table
        ''' stays empty of schema until a merge fills it and InitVars binds the fields.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Binds the fields by column name, so every name here must match InitClass exactly. A name
        ''' that is not found leaves bridator field as Nothing, and the matching row property then fails.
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
            dcVoce = Columns("Voce")
            dcValFisIni = Columns("ValFisIni")
            dcIncrem = Columns("Increm")
            dcDecrem = Columns("Decrem")
            dcValFisFin = Columns("ValFisFin")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' The order of the Columns.Add calls sets the column ordinals. The MaxLength values make
        ''' the column reject longer strings, so, for example, writing seven characters to DatVar
        ''' (limit 6) throws.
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
            ' The "PK" extended property is set on ChiavePadreDic, ChiavePadreCustom and
            ' ChiaveCustom only, not on Sys_NumArc or Sys_Identity, even though all five columns
            ' are in the key constraint.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcolo)
            dcVoce = New DataColumn("Voce", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVoce.MaxLength = 60
            Columns.Add(dcVoce)
            dcValFisIni = New DataColumn("ValFisIni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcValFisIni)
            dcIncrem = New DataColumn("Increm", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIncrem)
            dcDecrem = New DataColumn("Decrem", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcDecrem)
            dcValFisFin = New DataColumn("ValFisFin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcValFisFin)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            ' Sys_Identity is part of the primary key and cannot be null.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' With a seed of 1 and a step of 1, the rows this table creates receive 1, 2, 3 and so
            ' on, so the third new row gets 3 unless a value is written explicitly.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default value, so adding a row whose Sys_NumDic was never set
            ' fails with NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)
            ' The final True makes this the primary key, so nulls are refused in all five columns.
            ' FindByKey must pass bridator values in this same column order.
            Constraints.Add(New UniqueConstraint("Uqc760_120", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' The column accessors below return the cached fields unchanged. They are Nothing on a
        ''' table built by the copy constructor until InitVars runs.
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

        Public ReadOnly Property VoceColumn() As DataColumn
            Get
                Return dcVoce
            End Get
        End Property

        Public ReadOnly Property ValFisIniColumn() As DataColumn
            Get
                Return dcValFisIni
            End Get
        End Property

        Public ReadOnly Property IncremColumn() As DataColumn
            Get
                Return dcIncrem
            End Get
        End Property

        Public ReadOnly Property DecremColumn() As DataColumn
            Get
                Return dcDecrem
            End Get
        End Property

        Public ReadOnly Property ValFisFinColumn() As DataColumn
            Get
                Return dcValFisFin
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
        ''' Counts every row in the collection, including rows marked as deleted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' An index outside 0 to Count minus 1 throws from the Rows collection. The cast succeeds
        ''' because NewRowFromBuilder creates every row as a _760_120Row.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_120Row
            Get
                Return CType(Me.Rows(index), _760_120Row)
            End Get
        End Property

        ''' <summary>
        ''' As with the dataset clone, the copied table has unbound fields until InitVars runs on
        ''' it.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_120DataTable
            cln = CType(MyBase.Clone(), _760_120DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the result is a typed row with its defaults
        ''' and auto-number applied. It stays detached until Add_760_120Row is called.
        ''' </summary>
        Public Function New_760_120Row() As _760_120Row
            Return CType(Me.NewRow, _760_120Row)
        End Function

        Public Sub Remove_760_120Row(ByVal row As _760_120Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding the row checks the constraints. A second row with the same five key values, or a
        ''' null in any key column or in Sys_NumDic, throws instead of being added.
        ''' </summary>
        Public Sub Add_760_120Row(ByVal row As _760_120Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets For Each run over the table directly. The items come out as Object and can be cast
        ''' to _760_120Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' This override and GetRowType below make DataTable create a _760_120Row for every row it
        ''' builds, including rows that arrive through Merge.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_120Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_120Row)
        End Function

        ''' <summary>
        ''' Rows.Find relies on the primary key set by Uqc760_120. For example, FindByKey("A", "B",
        ''' "C", "001", 5) returns the row holding exactly those five values, or Nothing when there
        ''' is none. The string parts are compared according to the table's CaseSensitive setting.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_120Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_120Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row for the "760_120" table. Each property reads and writes bridator column through the
    ''' helpers of DataRowBase.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _760_120Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table, taken once in the constructor. Every property uses it to reach its column.
        ''' </summary>
        Private dt760_120 As _760_120DataTable

        ''' <summary>
        ''' Called only by NewRowFromBuilder, so Me.Table is always a _760_120DataTable and the cast
        ''' holds.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_120 = CType(Me.Table, _760_120DataTable)
        End Sub

        ''' <summary>
        ''' Each getter passes the raw field value and the column name to a DataRowBase helper
        ''' chosen by type. Each setter passes the new value and the column name to SetField.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(dt760_120.FLAGColumn), dt760_120.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_120.FLAGColumn), Value, dt760_120.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_120.DatVarColumn), dt760_120.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_120.DatVarColumn), Value, dt760_120.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_120.OraVarColumn), dt760_120.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_120.OraVarColumn), Value, dt760_120.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dt760_120.FlagEditColumn), dt760_120.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_120.FlagEditColumn), Value, dt760_120.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(dt760_120.ChiavePadreDicColumn), dt760_120.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_120.ChiavePadreDicColumn), Value, dt760_120.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_120.ChiavePadreCustomColumn), dt760_120.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_120.ChiavePadreCustomColumn), Value, dt760_120.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_120.ChiaveCustomColumn), dt760_120.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_120.ChiaveCustomColumn), Value, dt760_120.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only 0 and 1 are accepted by the setter.
        ''' </summary>
        Public Property Calcolo() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_120.CalcoloColumn), dt760_120.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The check is a substring test on the text "0|1". A value of 1 gives "1", which
                ' is found, so it is stored. A value of 2 gives "2", which is not found, so a
                ' message box is shown and the row keeps its old value. No exception is raised.
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_120", Value.ToString()))
                Else
                    Me.SetField(Me(dt760_120.CalcoloColumn), Value, dt760_120.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property Voce() As String
            Get
                Return Me.GetFieldString(Me(dt760_120.VoceColumn), dt760_120.VoceColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_120.VoceColumn), Value, dt760_120.VoceColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless form always passes False as the last helper argument. The read-only
        ''' overload below forwards the caller's bolNegative instead. The same pattern repeats for
        ''' Increm, Decrem and ValFisFin.
        ''' </summary>
        Public Overloads Property ValFisIni() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_120.ValFisIniColumn), dt760_120.ValFisIniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_120.ValFisIniColumn), Value, dt760_120.ValFisIniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload. Writing is possible only through the parameterless property.
        ''' </summary>
        Public Overloads ReadOnly Property ValFisIni(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_120.ValFisIniColumn), dt760_120.ValFisIniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Increm() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_120.IncremColumn), dt760_120.IncremColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_120.IncremColumn), Value, dt760_120.IncremColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same forwarding of bolNegative as ValFisIni, applied to the Increm column.
        ''' </summary>
        Public Overloads ReadOnly Property Increm(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_120.IncremColumn), dt760_120.IncremColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Decrem() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_120.DecremColumn), dt760_120.DecremColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_120.DecremColumn), Value, dt760_120.DecremColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same forwarding of bolNegative as ValFisIni, applied to the Decrem column.
        ''' </summary>
        Public Overloads ReadOnly Property Decrem(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_120.DecremColumn), dt760_120.DecremColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property ValFisFin() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_120.ValFisFinColumn), dt760_120.ValFisFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_120.ValFisFinColumn), Value, dt760_120.ValFisFinColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same forwarding of bolNegative as ValFisIni, applied to the ValFisFin column.
        ''' </summary>
        Public Overloads ReadOnly Property ValFisFin(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_120.ValFisFinColumn), dt760_120.ValFisFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is one of the five key parts, so changing it changes which FindByKey call
        ''' locates this row.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dt760_120.Sys_NumArcColumn), dt760_120.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_120.Sys_NumArcColumn), Value, dt760_120.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_Identity is filled in automatically at row creation and also belongs to the key. A
        ''' value written here must keep the combination of the five key parts unique within the
        ''' table.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return Me.GetFieldInt(Me(dt760_120.Sys_IdentityColumn), dt760_120.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me(dt760_120.Sys_IdentityColumn), Value, dt760_120.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The column refuses nulls, so this value must be set before the row is added.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return Me.GetFieldInt(Me(dt760_120.Sys_NumDicColumn), dt760_120.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me(dt760_120.Sys_NumDicColumn), Value, dt760_120.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
#End Region

End Class
