Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Collections



<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds760_060
    Inherits DataSetBase
    
 Private dt760_060 As _760_060DataTable
 
    Public Sub New()
        MyBase.New
        InitClass
    End Sub
    
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        
        If Not (strSchema Is Nothing) Then
         
            Dim ds As DataSet = New DataSet
            
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            
            If (Not (ds.Tables("760_060")) Is Nothing) Then
                Me.Tables.Add(New _760_060DataTable(ds.Tables("760_060")))
            End If
         
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, MissingSchemaAction.Add)
            
         InitVars()
            
        Else
         
            InitClass
         
        End If
        
        Me.GetSerializationData(info, context)
        
    End Sub
    

 Friend Sub InitVars() 
  
  Me.dt760_060 = CType(Me.Tables("760_060"),_760_060DataTable)

        If (Not (Me.dt760_060) Is Nothing) Then

            Me.dt760_060.InitVars()

        End If
        
 End Sub
    
    Private Sub InitClass()
        
        Me.DataSetName = "ds760_060"
        Me.EnforceConstraints = True

        Me.dt760_060 = New _760_060DataTable
        Me.Tables.Add(dt760_060)		

    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim tblObj As DataTable
        For Each tblObj In Me.Tables
            If (Object.Equals(tblObj.GetType, objtype)) Then
                GetTabellaByType = CType(tblObj,DataTableBase)
                Exit Function
            End If
        Next
        GetTabellaByType = Nothing
    End Function
    
    Public ReadOnly Property _760_060() As _760_060DataTable
        Get
            Return Me.dt760_060
        End Get
    End Property
    
    Public Overrides Function Clone() As Data.DataSet 
        Dim cln As ds760_060 = CType(MyBase.Clone, ds760_060)

        cln.InitVars()

        Return cln
    End Function
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_060DataTable 
     Inherits DataTableBase
Implements IEnumerable
     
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
     
        Friend Sub New() 

            MyBase.New("760_060")		

            InitClass

            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub
        
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
            
        End Sub
        
        Friend Sub InitVars()
            
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiavePadreMov = MyBase.Columns("ChiavePadreMov")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcSomme = MyBase.Columns("Somme")
            Me.dcAli = MyBase.Columns("Ali")
            Me.dcRiten = MyBase.Columns("Riten")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreMov.MaxLength = 4
            
            Me.dcChiavePadreMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreMov)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)
            Me.dcSomme = New DataColumn("Somme", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSomme)
            Me.dcAli = New DataColumn("Ali", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAli)
            Me.dcRiten = New DataColumn("Riten", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRiten)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            Me.Constraints.Add(New UniqueConstraint("Uqc760_060", new DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiavePadreMov, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, true))
        End Sub
        
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property
        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property
        Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
            Get
                Return Me.dcChiavePadreMov
            End Get
        End Property
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property
        Public ReadOnly Property SommeColumn() As DataColumn
            Get
                Return Me.dcSomme
            End Get
        End Property
        Public ReadOnly Property AliColumn() As DataColumn
            Get
                Return Me.dcAli
            End Get
        End Property
        Public ReadOnly Property RitenColumn() As DataColumn
            Get
                Return Me.dcRiten
            End Get
        End Property
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_060Row
            Get
                Return CType(Me.Rows(index),_760_060Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As System.Data.DataTable 
            Dim cln As _760_060DataTable = CType(MyBase.Clone, _760_060DataTable)

            cln.InitVars()

            Return cln
        End Function

        Public Function New_760_060Row() As _760_060Row
            Return CType(Me.NewRow,_760_060Row)
        End Function
        
        Public Sub Remove_760_060Row(ByVal row As _760_060Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_760_060Row(ByVal row As _760_060Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As DataRow
            Return New _760_060Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_060Row)
        End Function
        
        Public Overloads Function FindByKey( _
                    ByVal ChiavePadreDic As String, _
                    ByVal ChiavePadreCustom As String, _
                    ByVal ChiavePadreMov As String, _
                    ByVal ChiaveCustom As String, _
                    ByVal Sys_NumArc As String, _
                    ByVal Sys_Identity As Integer _
                ) As _760_060Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, Sys_NumArc, Sys_Identity}),_760_060Row)
        End Function

    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_060Row 
        Inherits DataRowBase 

        Private dt760_060 As _760_060DataTable			
        
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            
            Me.dt760_060 = CType(Me.Table,_760_060DataTable)
            
        End Sub
        
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_060.FLAGColumn), Me.dt760_060.FLAGColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_060.FLAGColumn), value, Me.dt760_060.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_060.DatVarColumn), Me.dt760_060.DatVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_060.DatVarColumn), value, Me.dt760_060.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_060.OraVarColumn), Me.dt760_060.OraVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_060.OraVarColumn), value, Me.dt760_060.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_060.FlagEditColumn), Me.dt760_060.FlagEditColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_060.FlagEditColumn), value, Me.dt760_060.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_060.ChiavePadreDicColumn), Me.dt760_060.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_060.ChiavePadreDicColumn), value, Me.dt760_060.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_060.ChiavePadreCustomColumn), Me.dt760_060.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_060.ChiavePadreCustomColumn), value, Me.dt760_060.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreMov() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_060.ChiavePadreMovColumn), Me.dt760_060.ChiavePadreMovColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_060.ChiavePadreMovColumn), value, Me.dt760_060.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_060.ChiaveCustomColumn), Me.dt760_060.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_060.ChiaveCustomColumn), value, Me.dt760_060.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property Calcolo() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_060.CalcoloColumn), Me.dt760_060.CalcoloColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_060.CalcoloColumn), value, Me.dt760_060.CalcoloColumn.ColumnName)
            End Set
        End Property
        
        Public Property Somme() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_060.SommeColumn), Me.dt760_060.SommeColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_060.SommeColumn), value, Me.dt760_060.SommeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Somme(ByVal bolNegative As Boolean) As Decimal 
      Get
       return MyBase.GetFieldDec(Me(Me.dt760_060.SommeColumn), Me.dt760_060.SommeColumn.ColumnName, bolNegative)
      End Get
     End Property
        
        Public Property Ali() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_060.AliColumn), Me.dt760_060.AliColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_060.AliColumn), value, Me.dt760_060.AliColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ali(ByVal bolNegative As Boolean) As Decimal 
      Get
       return MyBase.GetFieldDec(Me(Me.dt760_060.AliColumn), Me.dt760_060.AliColumn.ColumnName, bolNegative)
      End Get
     End Property
        
        Public Property Riten() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_060.RitenColumn), Me.dt760_060.RitenColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_060.RitenColumn), value, Me.dt760_060.RitenColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Riten(ByVal bolNegative As Boolean) As Decimal 
      Get
       return MyBase.GetFieldDec(Me(Me.dt760_060.RitenColumn), Me.dt760_060.RitenColumn.ColumnName, bolNegative)
      End Get
     End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_060.Sys_NumArcColumn), Me.dt760_060.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_060.Sys_NumArcColumn), value, Me.dt760_060.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt760_060.Sys_IdentityColumn), Me.dt760_060.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_060.Sys_IdentityColumn), value, Me.dt760_060.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt760_060.Sys_NumDicColumn), Me.dt760_060.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_060.Sys_NumDicColumn), value, Me.dt760_060.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class
    
End Class
