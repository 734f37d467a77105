Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase


''' <summary>Dataset tipizzato ds760_027.</summary>
<Serializable(), DebuggerStepThrough()> _
Partial Public Class ds760_027
    Inherits DataSetBase

#Region " Dichiarazioni Tabelle Dataset "

    'Dichiarazione Tabelle all'interno del DataSet
    Private dt760_027 As _760_027DataTable

#End Region

#Region " Costruttori "

    ''' <summary>Istanza di un nuovo dataset</summary>
    Public Sub New()

        InitClass()

    End Sub

    ''' <summary>Costruttore usato in Serializzazione (p.e. con tecnologia Remoting)</summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)

        'si ricostruisce a partire dal relativo XmlSchema
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(String))
        ' With no schema in the stream, InitClass builds the default structure instead.
        If Not strSchema Is Nothing Then
            Dim ds As New DataSet() 'DataSet di servizio
            ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))
            'Se presente, la tabella viene aggiunta in forma tipizzata
            If Not ds.Tables("760_027") Is Nothing Then Me.tables.add(New _760_027DataTable(ds.Tables("760_027")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add brings in any other tables or columns from the schema that
            ' are not yet present.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This runs after Merge so the field holds the table actually in Tables. If the schema
            ' lacked "760_027", the field stays Nothing and _760_027 returns Nothing.
            InitVars()
        Else
            InitClass()
        End If
        GetSerializationData(info, context)
    End Sub


    Friend Sub InitVars()

        'Impostazione riferimenti
        dt760_027 = CType(Me.tables("760_027"), _760_027DataTable)

        'Creazione riferimenti
        If Not dt760_027 Is Nothing Then dt760_027.InitVars()

    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_027"
        Me.EnforceConstraints = True


        'Creazione delle Tabelle
        dt760_027 = New _760_027DataTable()
        Me.tables.add(dt760_027)
    End Sub

    ''' <summary>Esclude le Tables dalla serializzazione xmlSchema:  in tal caso l'informazione
    ''' viene serializzata (qualora sia richiesto esplicitamente) nel DataSet Xml</summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>Esclude le Relations dalla serializzazione xmlSchema:  in tal caso l'informazione
    ''' viene serializzata (qualora sia richiesto esplicitamente) nel DataSet Xml</summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>GetTabellaByType restituisce la tabella corrispondente al tipo indicato(indipendentemente dal nome)</summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase

        Dim dt As DataTable
        For Each dt In tables
            ' Only the exact runtime type matches, so a derived table type is not found. The first
            ' match wins.
            If dt.GetType().Equals(objtype) Then Return CType(dt, DataTableBase)
        Next
        Return Nothing

    End Function

#End Region

#Region " Proprietà "

    Public ReadOnly Property _760_027() As _760_027DataTable
        Get
            Return dt760_027
        End Get
    End Property

#End Region

#Region " Spedizione DataSet "

    ''' <summary>
    ''' Effettua una copia della struttura del dataset.
    '''
    ''' E' necessario reimpostare i riferimenti interni alle strutture in quanto
    ''' non previsto da Net Framework.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        ' MyBase.Clone copies only the structure. InitVars then reads the table from the clone's
        ' own Tables collection, so bridator _760_027 returns the clone's table.
        Dim ds760_027 As ds760_027 = CType(MyBase.Clone(), ds760_027)
        ds760_027.InitVars()

        Return ds760_027
    End Function

#End Region

End Class
