' Defines a typed ADO.NET DataSet that holds one table, "760_318", with typed column accessors and
' a typed row class. The table's schema is built in one of two ways: in code by InitClass, or
' during deserialization from an XmlSchema string whose columns are merged into an empty typed
' table. Each DataColumn field is then bound either when InitClass creates it or when InitVars
' looks it up by name. Every row reaches its values through those fields, using the table
' reference it caches at creation. Any path that creates or replaces the table's columns
' (deserialization or Clone) must call InitVars afterwards, or the fields point at columns the
' table does not hold.
Option Strict Off
Option Explicit On


Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization
Imports System.Xml

<Serializable(), DebuggerStepThrough()> Public Class ds760_318
    Inherits DataSetBase

    ''' <summary>
    ''' Typed reference to the single table, set by InitClass or by InitVars. It is Nothing when a
    ''' deserialized schema held no table named "760_318".
    ''' </summary>
    Private dt760_318 As _760_318DataTable


#Region " Class Constructor "
    '-----------------------------------------------------------------------------------------------
    ' CLASS: ds760_318
    '-----------------------------------------------------------------------------------------------

    Public Sub New()
        ' The parameterless path always builds the table and bridator key from code, not from a schema.
        MyBase.New()
        InitClass()
    End Sub


    'Used by the framework for serialization
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()

        ' The "XmlSchema" entry carries only the schema text, not the rows. When it is Nothing,
        ' the Else branch builds the schema in code instead.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ' ReadXmlSchema loads tables, columns and constraints into a throwaway DataSet, with
            ' no rows, so its structure can be copied from there.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is added before the Merge so that Merge finds a table named
            ' "760_318" and fills it. Otherwise Merge would create a plain DataTable under that
            ' name, and the CType in InitVars would then fail.
            If (Not (ds.Tables("760_318")) Is Nothing) Then
                ' This constructor adds no columns, so the table is empty until the Merge below
                ' supplies its columns from the schema.
                Tables.Add(New _760_318DataTable(ds.Tables("760_318")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add makes Merge add every column the empty typed table lacks,
            ' and any table absent here, taking them from the schema DataSet. False means incoming
            ' values do not preserve current changes, though at this point there are none.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Rebinding must come after the Merge, because only then do the typed table's columns
            ' exist. Each column field found by name is no longer Nothing.
            Me.InitVars()
        Else
            InitClass()
        End If
        ' Rows are read from the serialization info last, once a matching schema is in place to
        ' receive them.
        Me.GetSerializationData(info, context)
    End Sub


    ''' <summary>
    ''' Looks the table up by name, so it works after deserialization or Clone, where the table
    ''' object differs from the one InitClass made. CType gives Nothing when no such table exists,
    ''' and the column rebinding is then skipped.
    ''' </summary>
    Friend Sub InitVars()
        dt760_318 = CType(Me.Tables("760_318"), _760_318DataTable)
        If Not dt760_318 Is Nothing Then
            dt760_318.InitVars()
        End If
    End Sub


    ''' <summary>
    ''' Builds the whole schema in code. EnforceConstraints True makes the primary key on the table
    ''' take effect as soon as rows are added.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_318"
        Me.EnforceConstraints = True

        dt760_318 = New _760_318DataTable
        Me.Tables.Add(dt760_318)

    End Sub
#End Region


#Region " Gestione Tabelle "
    '-----------------------------------------------------------------------------------------------
    ' METODI : GESTIONE TABELLE
    '-----------------------------------------------------------------------------------------------

    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False tells designer serialization not to persist Tables and Relations, since
        ' both constructors recreate them.
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function


    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly: a table of a derived type
    ''' does not match. With no match, including on an empty Tables collection, it returns Nothing.
    ''' The cast assumes a matched table derives from DataTableBase.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim tb As DataTable
        For Each tb In Tables
            If Object.Equals(tb.GetType, objtype) Then
                Return CType(tb, DataTableBase)
            End If
        Next
        Return Nothing
    End Function


#End Region


#Region " Gestione Proprietà "
    ''' <summary>
    ''' Returns the cached field, not a lookup. It reflects the last InitClass or InitVars call, and
    ''' can be Nothing after deserialization without the table.
    ''' </summary>
    Public ReadOnly Property _760_318() As _760_318DataTable
        Get
            Return dt760_318
        End Get
    End Property

#End Region


#Region " Clone "

    ''' <summary>
    ''' MyBase.Clone copies structure but not rows. The cast holds because the clone is created as
    ''' the same derived type.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim ds As ds760_318
        ' The dataset clone gets bridator table field rebound, and that table's columns, in the same
        ' way as the table clone below.
        ds = CType(MyBase.Clone, ds760_318)
        ds.InitVars()
        Return ds
    End Function

#End Region


#Region " Tabella "

    ''' <summary>
    ''' Typed table that keeps one field per column so row properties avoid name lookups. It also
    ''' fixes the primary key that FindByKey relies on.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _760_318DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable


        ''' <summary>
        ''' Column fields, set either by InitClass, which creates the columns, or by InitVars, which
        ''' finds existing ones by name. The row properties and the Column properties below read
        ''' them directly.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCodEst As DataColumn
        Private dcRipAutomatico As DataColumn
        Private dcCalcolo As DataColumn
        Private dcEccImpNaz As DataColumn
        Private dcEccImpEst As DataColumn
        Private dcCredito As DataColumn
        Private dcEccImpNazRes As DataColumn
        Private dcEccImpEstRes As DataColumn
        Private dcEccImpNaz_IA As DataColumn
        Private dcEccImpEst_IA As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn


#Region " Class Constructor "
        ''' <summary>
        ''' InitClass runs before the five framework properties are set, so the columns and primary
        ''' key exist however those setters behave.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_318")
            InitClass()
            ' The same five values are set again in the constructor taking a DataTable. A change
            ' to one must be copied to the other, or deserialized and code-built tables will
            ' differ.
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub


        ''' <summary>
        ''' Unlike the parameterless constructor, this one does not call InitClass, so the table
        ''' starts with no columns. Bridator columns arrive when the outer constructor merges the schema,
        ''' and the column fields stay Nothing until InitVars runs afterwards.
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
        ''' Columns(name) returns Nothing for a name the table lacks, so a schema missing a column
        ''' leaves its field Nothing. A row property using that field then fails when called, not
        ''' here.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcCodEst = Columns("CodEst")
            dcRipAutomatico = Columns("RipAutomatico")
            dcCalcolo = Columns("Calcolo")
            dcEccImpNaz = Columns("EccImpNaz")
            dcEccImpEst = Columns("EccImpEst")
            dcCredito = Columns("Credito")
            dcEccImpNazRes = Columns("EccImpNazRes")
            dcEccImpEstRes = Columns("EccImpEstRes")
            dcEccImpNaz_IA = Columns("EccImpNaz_IA")
            dcEccImpEst_IA = Columns("EccImpEst_IA")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub


        Private Sub InitClass()
            ' MaxLength applies to assigned strings: setting FLAG to "AB" (2 characters, limit 1)
            ' throws, while "A" or an empty string is accepted. DatVar allows up to 6 characters
            ' and OraVar up to 4.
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
            ' The "PK" extended property is only metadata for other code, and ADO.NET ignores it.
            ' It marks five columns, from ChiavePadreDic to RipAutomatico. The enforced key is the
            ' constraint at the end of InitClass, which also includes Sys_NumArc and Sys_Identity,
            ' and leaves out CodEst and RipAutomatico.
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
            dcCodEst = New DataColumn("CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodEst.MaxLength = 3
            dcCodEst.ExtendedProperties.Add("PK", True)
            Columns.Add(dcCodEst)
            dcRipAutomatico = New DataColumn("RipAutomatico", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRipAutomatico.MaxLength = 1
            dcRipAutomatico.ExtendedProperties.Add("PK", True)
            Columns.Add(dcRipAutomatico)
            ' The numeric columns have no MaxLength. Their range comes from the type: Int16 for
            ' Calcolo and Int64 for the amount columns.
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcolo)
            dcEccImpNaz = New DataColumn("EccImpNaz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEccImpNaz)
            dcEccImpEst = New DataColumn("EccImpEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEccImpEst)
            dcCredito = New DataColumn("Credito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCredito)
            dcEccImpNazRes = New DataColumn("EccImpNazRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEccImpNazRes)
            dcEccImpEstRes = New DataColumn("EccImpEstRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEccImpEstRes)
            dcEccImpNaz_IA = New DataColumn("EccImpNaz_IA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEccImpNaz_IA)
            dcEccImpEst_IA = New DataColumn("EccImpEst_IA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEccImpEst_IA)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            ' Sys_Identity is filled by NewRow. In a fresh table the first new row gets 1, the
            ' next 2 and so on, stepping by 1. Because it is in the key, it keeps otherwise equal
            ' rows distinct.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' There is no default value, so a row whose Sys_NumDic was never set is rejected when
            ' Add_760_318Row adds it to the table.
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)
            ' The final True makes this the table's primary key, in this column order:
            ' ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity. As key
            ' columns, all five stop accepting DBNull. Adding a second row with the same five
            ' values breaks the constraint and throws.
            Constraints.Add(New System.Data.UniqueConstraint("Uqc760_318", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub
#End Region


#Region " Gestione Proprieta' Colonne "

        ''' <summary>
        ''' The Column properties return the bound fields unchanged. On the deserialization path
        ''' they are Nothing until the owning dataset has run InitVars.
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


        Public ReadOnly Property CodEstColumn() As DataColumn
            Get
                Return dcCodEst
            End Get
        End Property


        Public ReadOnly Property RipAutomaticoColumn() As DataColumn
            Get
                Return dcRipAutomatico
            End Get
        End Property


        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property


        Public ReadOnly Property EccImpNazColumn() As DataColumn
            Get
                Return dcEccImpNaz
            End Get
        End Property


        Public ReadOnly Property EccImpEstColumn() As DataColumn
            Get
                Return dcEccImpEst
            End Get
        End Property


        Public ReadOnly Property CreditoColumn() As DataColumn
            Get
                Return dcCredito
            End Get
        End Property


        Public ReadOnly Property EccImpNazResColumn() As DataColumn
            Get
                Return dcEccImpNazRes
            End Get
        End Property


        Public ReadOnly Property EccImpEstResColumn() As DataColumn
            Get
                Return dcEccImpEstRes
            End Get
        End Property


        Public ReadOnly Property EccImpNaz_IAColumn() As DataColumn
            Get
                Return dcEccImpNaz_IA
            End Get
        End Property


        Public ReadOnly Property EccImpEst_IAColumn() As DataColumn
            Get
                Return dcEccImpEst_IA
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


#Region " Gestione Proprieta' "

        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted that have not yet been accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes by position in Rows, so an index outside 0 to Count - 1 throws. The cast holds
        ''' because every row is built by NewRowFromBuilder.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_318Row
            Get
                Return CType(Rows(index), _760_318Row)
            End Get
        End Property

#End Region


#Region " Clone "

        Public Overrides Function Clone() As DataTable
            Dim dt As _760_318DataTable
            ' The clone's column fields are rebound to bridator own columns. Without this, the row
            ' properties of the clone would index with columns it does not contain.
            dt = CType(MyBase.Clone, _760_318DataTable)
            dt.InitVars()
            Return dt
        End Function

#End Region


#Region " New Row "
        ''' <summary>
        ''' The new row is detached: it is not in Rows until Add_760_318Row. Bridator Sys_Identity is
        ''' already assigned when NewRow is called.
        ''' </summary>
        Public Function New_760_318Row() As _760_318Row
            ' NewRow delegates to NewRowFromBuilder, which is why the CType to _760_318Row always
            ' succeeds.
            Return CType(NewRow(), _760_318Row)
        End Function

#End Region


#Region " Remove Row "
        Public Sub Remove_760_318Row(ByVal row As _760_318Row)
            ' Rows.Remove removes the row at once, with the effect of Delete followed by
            ' AcceptChanges. No Deleted row stays behind for change tracking, unlike calling
            ' Delete on the row.
            Rows.Remove(row)
        End Sub
#End Region


#Region " Add Row "
        Public Sub Add_760_318Row(ByVal row As _760_318Row)
            ' The row must come from New_760_318Row on this same table. Adding it checks the
            ' primary key and non-null rules, so a duplicate key or a missing Sys_NumDic throws
            ' here.
            Rows.Add(row)
        End Sub
#End Region


#Region " Find "
        ''' <summary>
        ''' Arguments follow the primary key's column order. Passing them in another order searches
        ''' the wrong columns.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_318Row
            ' Rows.Find uses the primary key index and returns Nothing when no row matches all
            ' five values. For example, a search for ("A1", "B", "C", "001", 3) matches only the
            ' row whose Sys_Identity is 3 and whose other four key values match.
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_318Row)
        End Function
#End Region


#Region " GetEnumarator "

        ''' <summary>
        ''' Enumerates Rows directly, so it yields each _760_318Row in collection order. Changing
        ''' Rows during a For Each over this enumerator is not allowed.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function

#End Region


#Region " New Row From Builder "

        ''' <summary>
        ''' This override is what makes every row in the table a _760_318Row, for NewRow and for
        ''' rows created during Merge or load.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_318Row(builder)
        End Function

#End Region


#Region " Get Row Type "

        ''' <summary>
        ''' Tells the base DataTable which row type this table produces, consistent with
        ''' NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_318Row)
        End Function

#End Region

    End Class
#End Region


#Region " Riga "

    ''' <summary>
    ''' Typed row whose properties read and write through the column fields of its owning table. The
    ''' reading and writing itself is done by DataRowBase helpers.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _760_318Row
        Inherits DataRowBase


        ''' <summary>
        ''' The owning typed table, fixed at construction. Every property goes through it to reach
        ''' its column field.
        ''' </summary>
        Private dt760_318 As _760_318DataTable


#Region " Class Constructor "
        ''' <summary>
        ''' The owning table is cached once here, because every property uses it to reach bridator
        ''' column. Rows are created only through NewRowFromBuilder, so Table is always the typed
        ''' table.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_318 = CType(Table, _760_318DataTable)
        End Sub

#End Region


#Region " Gestione Proprieta' "

        ''' <summary>
        ''' Each getter passes the current cell value and the column name to a DataRowBase helper,
        ''' and each setter passes the cell, the new value and the name to SetField. The string
        ''' properties below follow the same pattern.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_318.FLAGColumn), dt760_318.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_318.FLAGColumn), Value, dt760_318.FLAGColumn.ColumnName)
            End Set
        End Property


        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_318.DatVarColumn), dt760_318.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_318.DatVarColumn), Value, dt760_318.DatVarColumn.ColumnName)
            End Set
        End Property


        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_318.OraVarColumn), dt760_318.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_318.OraVarColumn), Value, dt760_318.OraVarColumn.ColumnName)
            End Set
        End Property


        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_318.FlagEditColumn), dt760_318.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_318.FlagEditColumn), Value, dt760_318.FlagEditColumn.ColumnName)
            End Set
        End Property


        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_318.ChiavePadreDicColumn), dt760_318.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_318.ChiavePadreDicColumn), Value, dt760_318.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property


        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_318.ChiavePadreCustomColumn), dt760_318.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_318.ChiavePadreCustomColumn), Value, dt760_318.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property


        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_318.ChiaveCustomColumn), dt760_318.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_318.ChiaveCustomColumn), Value, dt760_318.ChiaveCustomColumn.ColumnName)
            End Set
        End Property


        Public Property CodEst() As String
            Get
                Return GetFieldString(Me(dt760_318.CodEstColumn), dt760_318.CodEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_318.CodEstColumn), Value, dt760_318.CodEstColumn.ColumnName)
            End Set
        End Property


        Public Property RipAutomatico() As String
            Get
                Return GetFieldString(Me(dt760_318.RipAutomaticoColumn), dt760_318.RipAutomaticoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_318.RipAutomaticoColumn), Value, dt760_318.RipAutomaticoColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Calcolo alone is read through GetFieldShort, matching its Int16 column. The Int64 amount
        ''' properties use GetFieldLong instead.
        ''' </summary>
        Public Property Calcolo() As Int16
            Get
                Return GetFieldShort(Me(dt760_318.CalcoloColumn), dt760_318.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_318.CalcoloColumn), Value, dt760_318.CalcoloColumn.ColumnName)
            End Set
        End Property


        Public Property EccImpNaz() As Int64
            Get
                ' The parameterless getter always passes False as the third argument to
                ' GetFieldLong. The read-only overload below lets the caller choose that flag.
                Return GetFieldLong(Me(dt760_318.EccImpNazColumn), dt760_318.EccImpNazColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_318.EccImpNazColumn), Value, dt760_318.EccImpNazColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Read-only overload of EccImpNaz. It reads the same column but forwards bolNegative to
        ''' GetFieldLong, and there is no matching setter. The overloads below repeat this pattern
        ''' for the other Int64 columns.
        ''' </summary>
        Public ReadOnly Property EccImpNaz(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(dt760_318.EccImpNazColumn), dt760_318.EccImpNazColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property EccImpEst() As Int64
            Get
                Return GetFieldLong(Me(dt760_318.EccImpEstColumn), dt760_318.EccImpEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_318.EccImpEstColumn), Value, dt760_318.EccImpEstColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property EccImpEst(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(dt760_318.EccImpEstColumn), dt760_318.EccImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Credito follows the same pair of property and bolNegative overload as the other Int64
        ''' columns.
        ''' </summary>
        Public Property Credito() As Int64
            Get
                Return GetFieldLong(Me(dt760_318.CreditoColumn), dt760_318.CreditoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_318.CreditoColumn), Value, dt760_318.CreditoColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property Credito(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(dt760_318.CreditoColumn), dt760_318.CreditoColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property EccImpNazRes() As Int64
            Get
                Return GetFieldLong(Me(dt760_318.EccImpNazResColumn), dt760_318.EccImpNazResColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_318.EccImpNazResColumn), Value, dt760_318.EccImpNazResColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property EccImpNazRes(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(dt760_318.EccImpNazResColumn), dt760_318.EccImpNazResColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property EccImpEstRes() As Int64
            Get
                Return GetFieldLong(Me(dt760_318.EccImpEstResColumn), dt760_318.EccImpEstResColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_318.EccImpEstResColumn), Value, dt760_318.EccImpEstResColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property EccImpEstRes(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(dt760_318.EccImpEstResColumn), dt760_318.EccImpEstResColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property EccImpNaz_IA() As Int64
            Get
                Return GetFieldLong(Me(dt760_318.EccImpNaz_IAColumn), dt760_318.EccImpNaz_IAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_318.EccImpNaz_IAColumn), Value, dt760_318.EccImpNaz_IAColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property EccImpNaz_IA(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(dt760_318.EccImpNaz_IAColumn), dt760_318.EccImpNaz_IAColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property EccImpEst_IA() As Int64
            Get
                Return GetFieldLong(Me(dt760_318.EccImpEst_IAColumn), dt760_318.EccImpEst_IAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_318.EccImpEst_IAColumn), Value, dt760_318.EccImpEst_IAColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property EccImpEst_IA(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(dt760_318.EccImpEst_IAColumn), dt760_318.EccImpEst_IAColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Sys_NumArc is a key column limited to 3 characters. Changing it on a row already in the
        ''' table re-checks the primary key.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_318.Sys_NumArcColumn), dt760_318.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_318.Sys_NumArcColumn), Value, dt760_318.Sys_NumArcColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Setting Sys_Identity overrides the value NewRow assigned. If the new value recreates an
        ''' existing five-column key, the set throws because of the primary key.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Me(dt760_318.Sys_IdentityColumn), dt760_318.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt760_318.Sys_IdentityColumn), Value, dt760_318.Sys_IdentityColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Sys_NumDic must hold a value before the row is added. Unlike Sys_Identity, no code here
        ''' fills it.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return GetFieldInt(Me(dt760_318.Sys_NumDicColumn), dt760_318.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt760_318.Sys_NumDicColumn), Value, dt760_318.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


#End Region

    End Class
#End Region

End Class
