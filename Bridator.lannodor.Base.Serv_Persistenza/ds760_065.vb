' Defines a typed DataSet holding one table, 760_065, whose fifteen columns InitClass creates in
' code or a serialized schema supplies. The outer class owns the table and caches a reference to
' it; the nested table class caches one DataColumn per column and hands them to the nested row
' class, whose properties read and write fields through those cached columns. Any path that builds
' or replaces structure without InitClass, such as deserialization or Clone, must end with
' InitVars, so the cached references point at the live table and columns rather than at Nothing or
' at another instance's objects.
Option Explicit On
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Typed data set holding the single table "760_065". Bridator structure is built by InitClass or read
''' back from a serialized schema, and InitVars must run afterwards to bind the cached table
''' reference.
''' </summary>
<Serializable(), DebuggerStepThrough()> _
Public Class ds760_065
   Inherits DataSetBase

    ''' <summary>
    ''' Cached typed reference to the table named 760_065, returned by the _760_065 property; stays
    ''' Nothing when a deserialized schema has no table by that name.
    ''' </summary>
    Private dt760_065 As _760_065DataTable
   
#Region "Costruttori"
   Public Sub New()
      MyBase.New()
	  ' Builds the table and its columns directly, so no InitVars call is needed on this path.
	  InitClass()
   End Sub

   ''' <summary>
   ''' Deserialization constructor: rebuilds structure from the schema string stored under
   ''' "XmlSchema", then loads the serialized data into it.
   ''' </summary>
   Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
      ' GetValue throws when the entry is absent; only a stored Nothing reaches the InitClass
      ' branch below.
      Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
		If Not strSchema Is Nothing Then
			Dim ds As New DataSet()
				ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
				Dim strTable As String = "760_065"
               ' The typed table is created only when the schema names it; otherwise no
               ' _760_065DataTable exists and dt760_065 ends up Nothing.
               If Not (ds.Tables(strTable) Is Nothing) Then
                  ' This table constructor does not call InitClass. Bridator columns arrive with the
                  ' Merge below.
                  Me.Tables.Add(New _760_065DataTable(ds.Tables(strTable)))
               End If
				Me.DataSetName = ds.DataSetName
				Me.EnforceConstraints = ds.EnforceConstraints
				' Merging with MissingSchemaAction.Add copies the schema's columns and constraints
				' into the empty typed table, and any other schema tables into this set, before
				' data arrives.
				Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
				' Must follow the Merge, because the columns InitVars looks up exist only after
				' it.
				InitVars()
			Else
				InitClass()
			End If
		' Reads the serialized rows into the structure built above, so it has to come last.
		Me.GetSerializationData(info, context)
   End Sub
#End Region
    '''<summary>
    ''' InitVars inizializza le variabili di riferimento
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub InitVars()
        ' A missing table gives Nothing here; a table of that name that is not a _760_065DataTable
        ' makes the cast throw.
        dt760_065 = CType(Me.Tables("760_065"), _760_065DataTable)
        If Not dt760_065 Is Nothing Then
            dt760_065.InitVars()
        End If

    End Sub

	'''<summary>
	''' InitClass inizializza la struttura della classe
	''' </summary>
	''' <remarks></remarks>
	Private Sub InitClass()
		Me.DataSetName = "ds760_065"
		Me.EnforceConstraints = True
        ' The parameterless table constructor runs its own InitClass, so the columns and the
        ' unique constraint exist before the table joins the set.
        dt760_065 = New _760_065DataTable()
		Me.Tables.Add(dt760_065)
	End Sub

	''' <summary>
	''' Returning False keeps the Tables collection from being persisted as a property; structure
	''' comes from InitClass or the serialized schema instead.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function

	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function

	''' <summary>
	''' Matches the exact runtime type with Is, so a subclass of objtype is not found; returns the
	''' first match in table order, or Nothing when none matches.
	''' </summary>
	Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
		For Each tabella As DataTable In Me.Tables
            ' If objtype matches a table that does not derive from DataTableBase, this cast throws
            ' instead of returning Nothing.
            If tabella.GetType Is objtype Then Return CType(tabella, DataTableBase)
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _760_065() As _760_065DataTable
        Get
            ' Returns the cached field, so its value is only current after InitClass or InitVars
            ' has run.
            Return dt760_065
        End Get
    End Property

	''' <summary>
	''' Routine di Clone del Dataset
	''' Viene richiamata l'InitVars() per reimpostare i riferimenti interni
	''' </summary>
	Public Overrides Function Clone() As System.Data.DataSet
        ' The base clone produces a new instance whose tables are not the ones the cached field
        ' was bound to, so InitVars rebinds it by name to the clone's own table.
        Dim cln As ds760_065 = CType(MyBase.Clone, ds760_065)
		cln.InitVars()
		Return cln
	End Function

	'''<summary>
	''' Classe che gestice la Tabella 760_065
	''' </summary>
	<DebuggerStepThrough()> _
	Public Class _760_065DataTable
		Inherits DataTableBase
		Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column references used by the public Column properties and by every row property;
        ''' each is set by InitClass or looked up by InitVars.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiavePadreMov As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcSomme As DataColumn
        Private dcAli As DataColumn
        Private dcRiten As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds the full column set and constraint, then sets the same five base values as the
        ''' other constructor; both constructors must be kept in step.
        ''' </summary>
        Friend Sub New()
			MyBase.New("760_065")
			InitClass()
			NomeDatabase = "BNSTUDIO-2023"
			YearForDbUnico = "2023"
			Schema = ""
			OrdineAggiornamento = 0
			ProgramNs = "lannodor"
		End Sub

		''' <summary>
		''' Takes only the name of the given table; its columns and constraints are added later by
		''' the DataSet Merge, and InitVars must run after that.
		''' </summary>
		Friend Sub New(ByVal table As System.Data.DataTable)
				MyBase.New(table.TableName)
                NomeDatabase = "BNSTUDIO-2023"
                YearForDbUnico = "2023"
                Schema = ""
                OrdineAggiornamento = 0
				ProgramNs = "lannodor"
		End Sub

        '''<summary>
        ''' InitVars inizializza le variabili di riferimento
        ''' </summary>
        ''' <remarks></remarks>
        Friend Sub InitVars()
            ' Columns looked up by name give Nothing when a column is absent. A schema missing a
            ' column leaves bridator field Nothing, and the matching row property fails when it is
            ' used.
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiavePadreMov = MyBase.Columns("ChiavePadreMov")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalcolo = MyBase.Columns("Calcolo")
            dcSomme = MyBase.Columns("Somme")
            dcAli = MyBase.Columns("Ali")
            dcRiten = MyBase.Columns("Riten")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        '''<summary>
        ''' InitClass inizializza la struttura della classe
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub InitClass()
            ' Every string column gets a MaxLength, so assigning a longer value throws; for
            ' example DatVar takes at most 6 characters, and a 7-character string fails.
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
            ' The four ChiavePadre and ChiaveCustom columns carry the extended property "PK" =
            ' True; Sys_NumArc and Sys_Identity belong to the key constraint below but carry no
            ' such tag.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreMov.MaxLength = 4
            dcChiavePadreMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreMov)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            ' Calcolo is Int16 and Somme, Ali and Riten are Decimal; none sets AllowDBNull, so
            ' these fields may hold DBNull.
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcolo)
            dcSomme = New DataColumn("Somme", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSomme)
            dcAli = New DataColumn("Ali", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAli)
            dcRiten = New DataColumn("Riten", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRiten)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' Sys_Identity is generated locally: the first new row gets 1, the next 2, and so on,
            ' and nulls are refused.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' Sys_NumDic refuses nulls but has no default or auto-increment, so callers must set
            ' it before a row is added while constraints are enforced.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' The final True makes this six-column unique constraint the table's PrimaryKey, in
            ' this column order, which is what Rows.Find in FindByKey relies on.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_065", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiavePadreMov, dcChiaveCustom, _
                    dcSys_NumArc, dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' Each Column accessor returns the cached field; it is Nothing when InitVars ran against a
        ''' schema lacking that column.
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

        Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
            Get
                Return dcChiavePadreMov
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

        Public ReadOnly Property SommeColumn() As DataColumn
            Get
                Return dcSomme
            End Get
        End Property

        Public ReadOnly Property AliColumn() As DataColumn
            Get
                Return dcAli
            End Get
        End Property

        Public ReadOnly Property RitenColumn() As DataColumn
            Get
                Return dcRiten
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


        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows in Deleted state.
                Return MyBase.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_065Row
            Get
                ' Rows(index) throws for an index outside 0 to Count - 1.
                Return CType(Me.Rows(index), _760_065Row)
            End Get
        End Property

        ''' <summary>
        ''' Questa routine di Clone del Datatable reimposta la variabili di riferimento
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            ' As with the DataSet clone, the copied table needs InitVars so its cached columns
            ' belong to it and not to the source table.
            Dim cln As _760_065DataTable = CType(MyBase.Clone, _760_065DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_065Row() As _760_065Row
            ' NewRow builds the row through NewRowFromBuilder, so the cast succeeds; the row is
            ' detached until Add_760_065Row, though Sys_Identity already holds its next value.
            Return CType(Me.NewRow, _760_065Row)
        End Function

        Public Sub Remove_760_065Row(ByVal row As _760_065Row)
            ' Rows.Remove drops the row from the collection instead of marking it Deleted, so the
            ' removal leaves no pending change behind.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_065Row(ByVal row As _760_065Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields rows typed as Object; each is a _760_065Row because every row is created through
        ''' NewRowFromBuilder.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' Every row this table creates, whether by NewRow or while loading data, goes through
            ' this factory and so is typed.
            Return (New _760_065Row(builder))
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_065Row)
        End Function

        ''' <summary>
        ''' Arguments must follow the constraint's column order; returns Nothing when no row
        ''' matches, and Find throws if the table has no primary key.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_065Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_065Row)
        End Function


    End Class

    '''<summary>
    ''' Classe che gestice la riga di dati della Tabella 760_065
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_065Row
        Inherits DataRowBase

        ''' <summary>
        ''' The owning table, cached once so each property can reach its column without a lookup.
        ''' </summary>
        Private dt760_065 As _760_065DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Table is set by the builder, and the cast holds because only _760_065DataTable
            ' creates this row type.
            dt760_065 = CType(Table, _760_065DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Reads the field through the cached column and passes the column name to
                ' GetFieldString; indexing a Deleted row this way throws.
                Return GetFieldString(Me(dt760_065.FLAGColumn), dt760_065.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writes through the cached column; a string longer than the column's MaxLength
                ' throws before the value is stored.
                SetField(Me(dt760_065.FLAGColumn), Value, dt760_065.FLAGColumn.ColumnName)
            End Set
        End Property


        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_065.DatVarColumn), dt760_065.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_065.DatVarColumn), Value, dt760_065.DatVarColumn.ColumnName)
            End Set
        End Property


        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_065.OraVarColumn), dt760_065.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_065.OraVarColumn), Value, dt760_065.OraVarColumn.ColumnName)
            End Set
        End Property


        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_065.FlagEditColumn), dt760_065.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_065.FlagEditColumn), Value, dt760_065.FlagEditColumn.ColumnName)
            End Set
        End Property


        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_065.ChiavePadreDicColumn), dt760_065.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_065.ChiavePadreDicColumn), Value, dt760_065.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property


        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_065.ChiavePadreCustomColumn), dt760_065.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_065.ChiavePadreCustomColumn), Value, dt760_065.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property


        Public Property ChiavePadreMov() As String
            Get
                Return GetFieldString(Me(dt760_065.ChiavePadreMovColumn), dt760_065.ChiavePadreMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_065.ChiavePadreMovColumn), Value, dt760_065.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property


        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_065.ChiaveCustomColumn), dt760_065.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_065.ChiaveCustomColumn), Value, dt760_065.ChiaveCustomColumn.ColumnName)
            End Set
        End Property


        Public Property Calcolo() As Int16
            Get
                ' Reads the Int16 field through GetFieldShort, passing the column name alongside
                ' the value, in the same way the string properties do.
                Return GetFieldShort(Me(dt760_065.CalcoloColumn), dt760_065.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_065.CalcoloColumn), Value, dt760_065.CalcoloColumn.ColumnName)
            End Set
        End Property


        Public Property Somme() As Decimal
            Get
                Return GetFieldDec(Me(dt760_065.SommeColumn), dt760_065.SommeColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_065.SommeColumn), Value, dt760_065.SommeColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that passes bolNegative through to GetFieldDec along with the current
        ''' value and the column name; Ali and Riten follow the same pattern.
        ''' </summary>
        Public ReadOnly Property Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_065.SommeColumn), dt760_065.SommeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ali() As Decimal
            Get
                Return GetFieldDec(Me(dt760_065.AliColumn), dt760_065.AliColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_065.AliColumn), Value, dt760_065.AliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_065.AliColumn), dt760_065.AliColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Riten() As Decimal
            Get
                Return GetFieldDec(Me(dt760_065.RitenColumn), dt760_065.RitenColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_065.RitenColumn), Value, dt760_065.RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_065.RitenColumn), dt760_065.RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_065.Sys_NumArcColumn), dt760_065.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_065.Sys_NumArcColumn), Value, dt760_065.Sys_NumArcColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Sys_Identity is normally filled by auto-increment; writing it by hand can collide with
        ''' another row's key and break the unique constraint.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_065.Sys_IdentityColumn), dt760_065.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_065.Sys_IdentityColumn), Value, dt760_065.Sys_IdentityColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Sys_NumDic refuses nulls, so this setter is how a new row gets the value it needs before
        ''' being added.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_065.Sys_NumDicColumn), dt760_065.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_065.Sys_NumDicColumn), Value, dt760_065.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
