Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.IO
Imports System.Xml

<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_123
    Inherits DataSetBase
        
    Private dt760_123 As _760_123DataTable

    Public Sub New()
        MyBase.New()

        InitClass()
        
    End Sub

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet
            Dim schemaReader As XmlTextReader = New XmlTextReader(New System.io.StringReader(strSchema))
            schemaReader.XmlResolver = Nothing
            ds.ReadXmlSchema(schemaReader)
            If Not (ds.Tables("760_123") Is Nothing) Then
                Tables.Add(New _760_123DataTable(ds.Tables("760_123")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        GetSerializationData(info, context)

    End Sub

    Friend Sub InitVars()
        dt760_123 = CType(tables("760_123"), _760_123DataTable)
        If Not (dt760_123 Is Nothing) Then
            dt760_123.InitVars()
        End If

    End Sub

    Private Sub InitClass()
        DataSetName = "ds760_123"
        
        EnforceConstraints = True

        dt760_123 = New _760_123DataTable()
        Tables.Add(dt760_123)

    End Sub
        
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase

        Dim tbl As DataTable
        For Each tbl In MyBase.Tables
            If tbl.GetType.Equals(objtype) Then
                Return tbl
            End If
        Next
        Return Nothing

    End Function
            
    Public ReadOnly Property _760_123 As _760_123DataTable
        Get
            Return dt760_123
        End Get
    End Property

            
    Public Overrides Function Clone() As DataSet
    
    Dim local As ds760_123
    local = CType(MyBase.Clone, ds760_123)
    local.InitVars()
    Return local
   End Function
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_123DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

    
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCodCre As DataColumn
        Private dcAnno As DataColumn
        Private dcImporto As DataColumn
        Private dcCredInt As DataColumn
        Private dcCredCap As DataColumn
        Private dcCodReg As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("760_123")
            InitClass()

            NomeDatabase = "BNSTUDIO-2023"

            YearForDbUnico = "2023"

            Schema = ""

            OrdineAggiornamento = 0

            ProgramNs = "lannodor" 
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
        
            NomeDatabase = "BNSTUDIO-2023"

            YearForDbUnico = "2023"

            Schema = ""

            OrdineAggiornamento = 0

            ProgramNs = "lannodor" 
        End Sub

        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCodCre = MyBase.Columns("CodCre")
            dcAnno = MyBase.Columns("Anno")
            dcImporto = MyBase.Columns("Importo")
            dcCredInt = MyBase.Columns("CredInt")
            dcCredCap = MyBase.Columns("CredCap")
            dcCodReg = MyBase.Columns("CodReg")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        
        End Sub


        Private Sub InitClass()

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
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", TRUE)

            MyBase.Columns.Add(dcChiaveCustom)

            dcCodCre = New DataColumn("CodCre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCre.MaxLength = 2
            MyBase.Columns.Add(dcCodCre)

            dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnno.MaxLength = 4
            MyBase.Columns.Add(dcAnno)

            dcImporto = New DataColumn("Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImporto)

            dcCredInt = New DataColumn("CredInt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCredInt)

            dcCredCap = New DataColumn("CredCap", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCredCap)

            dcCodReg = New DataColumn("CodReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodReg.MaxLength = 2
            MyBase.Columns.Add(dcCodReg)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_123", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, TRUE))
        End Sub

        Public ReadOnly Property FLAGColumn As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property
                
        Public ReadOnly Property DatVarColumn As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property
                
        Public ReadOnly Property OraVarColumn As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property
                
        Public ReadOnly Property FlagEditColumn As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property
                
        Public ReadOnly Property ChiavePadreDicColumn As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property
                
        Public ReadOnly Property ChiavePadreCustomColumn As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property
                
        Public ReadOnly Property ChiaveCustomColumn As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property
            
            Public ReadOnly Property CodCreColumn As DataColumn
            Get
                Return dcCodCre
            End Get
        End Property
          Public ReadOnly Property AnnoColumn As DataColumn
            Get
                Return dcAnno
            End Get
        End Property
          Public ReadOnly Property ImportoColumn As DataColumn
            Get
                Return dcImporto
            End Get
        End Property
          Public ReadOnly Property CredIntColumn As DataColumn
            Get
                Return dcCredInt
            End Get
        End Property
          Public ReadOnly Property CredCapColumn As DataColumn
            Get
                Return dcCredCap
            End Get
        End Property
          Public ReadOnly Property CodRegColumn As DataColumn
            Get
                Return dcCodReg
            End Get
        End Property
          Public ReadOnly Property Sys_NumArcColumn As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property
          Public ReadOnly Property Sys_IdentityColumn As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
          Public ReadOnly Property Sys_NumDicColumn As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property
          Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_123Row
            Get
                Return CType(Rows(index), _760_123Row)
            End Get
        End Property
        Public Overrides Function Clone() As DataTable
    
        Dim loc As _760_123DataTable
        loc = CType(MyBase.Clone, _760_123DataTable)
        loc.InitVars()
        Return loc
   End Function
        Public Function New_760_123Row() As _760_123Row
            Return CType(Me.NewRow, _760_123Row)
        End Function

        Public Sub Remove_760_123Row(ByVal row As _760_123Row)
            Rows.Remove(row)
        End Sub

        Public Sub Add_760_123Row(ByVal row As _760_123Row)
            Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_123Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_123Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _760_123Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_123Row)
        End Function
    End Class


    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_123Row
        Inherits DataRowBase
        
        Private dt760_123 As _760_123DataTable

        
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            dt760_123 = CType(Me.Table, _760_123DataTable)
        End Sub
        
        Public Property FLAG As String
                Get
                    Return Me.GetFieldString(Me(dt760_123.FLAGColumn), dt760_123.FLAGColumn.ColumnName)
                End Get
                Set(ByVal value As String)
                    Me.SetField(Me(dt760_123.FLAGColumn), value, dt760_123.FLAGColumn.ColumnName)
                End Set
            End Property
                
    
        Public Property DatVar As String
                Get
                    Return Me.GetFieldString(Me(dt760_123.DatVarColumn), dt760_123.DatVarColumn.ColumnName)
                End Get
                Set(ByVal value As String)
                    Me.SetField(Me(dt760_123.DatVarColumn), value, dt760_123.DatVarColumn.ColumnName)
                End Set
            End Property
                
    
        Public Property OraVar As String
                Get
                    Return Me.GetFieldString(Me(dt760_123.OraVarColumn), dt760_123.OraVarColumn.ColumnName)
                End Get
                Set(ByVal value As String)
                    Me.SetField(Me(dt760_123.OraVarColumn), value, dt760_123.OraVarColumn.ColumnName)
                End Set
            End Property
                
    
        Public Property FlagEdit As String
                Get
                    Return Me.GetFieldString(Me(dt760_123.FlagEditColumn), dt760_123.FlagEditColumn.ColumnName)
                End Get
                Set(ByVal value As String)
                    Me.SetField(Me(dt760_123.FlagEditColumn), value, dt760_123.FlagEditColumn.ColumnName)
                End Set
            End Property
                
    
        Public Property ChiavePadreDic As String
                Get
                    Return Me.GetFieldString(Me(dt760_123.ChiavePadreDicColumn), dt760_123.ChiavePadreDicColumn.ColumnName)
                End Get
                Set(ByVal value As String)
                    Me.SetField(Me(dt760_123.ChiavePadreDicColumn), value, dt760_123.ChiavePadreDicColumn.ColumnName)
                End Set
            End Property
                
    
        Public Property ChiavePadreCustom As String
                Get
                    Return Me.GetFieldString(Me(dt760_123.ChiavePadreCustomColumn), dt760_123.ChiavePadreCustomColumn.ColumnName)
                End Get
                Set(ByVal value As String)
                    Me.SetField(Me(dt760_123.ChiavePadreCustomColumn), value, dt760_123.ChiavePadreCustomColumn.ColumnName)
                End Set
            End Property
                
    
        Public Property ChiaveCustom As String
                Get
                    Return Me.GetFieldString(Me(dt760_123.ChiaveCustomColumn), dt760_123.ChiaveCustomColumn.ColumnName)
                End Get
                Set(ByVal value As String)
                    Me.SetField(Me(dt760_123.ChiaveCustomColumn), value, dt760_123.ChiaveCustomColumn.ColumnName)
                End Set
            End Property
                
            
        Public Property CodCre As String
                Get
                    Return Me.GetFieldString(Me(dt760_123.CodCreColumn), dt760_123.CodCreColumn.ColumnName)
                End Get
                Set(ByVal value As String)
                    Me.SetField(Me(dt760_123.CodCreColumn), value, dt760_123.CodCreColumn.ColumnName)
                End Set
            End Property
              
        Public Property Anno As String
                Get
                    Return Me.GetFieldString(Me(dt760_123.AnnoColumn), dt760_123.AnnoColumn.ColumnName)
                End Get
                Set(ByVal value As String)
                    Me.SetField(Me(dt760_123.AnnoColumn), value, dt760_123.AnnoColumn.ColumnName)
                End Set
            End Property
              
        Public Property Importo As Int64
                Get
                    Return Me.GetFieldlong(Me(dt760_123.ImportoColumn), dt760_123.ImportoColumn.ColumnName, False)
                End Get
                Set(ByVal value As Int64)
                    Me.SetField(Me(dt760_123.ImportoColumn), value, dt760_123.ImportoColumn.ColumnName)
                End Set
            End Property
              Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Int64
                Get
                    Return Me.GetFieldlong(Me(dt760_123.ImportoColumn), dt760_123.ImportoColumn.ColumnName, bolNegative)
                End Get
            End Property
            
        Public Property CredInt As Int64
                Get
                    Return Me.GetFieldlong(Me(dt760_123.CredIntColumn), dt760_123.CredIntColumn.ColumnName, False)
                End Get
                Set(ByVal value As Int64)
                    Me.SetField(Me(dt760_123.CredIntColumn), value, dt760_123.CredIntColumn.ColumnName)
                End Set
            End Property
              Public ReadOnly Property CredInt(ByVal bolNegative As Boolean) As Int64
                Get
                    Return Me.GetFieldlong(Me(dt760_123.CredIntColumn), dt760_123.CredIntColumn.ColumnName, bolNegative)
                End Get
            End Property
            
        Public Property CredCap As Int64
                Get
                    Return Me.GetFieldlong(Me(dt760_123.CredCapColumn), dt760_123.CredCapColumn.ColumnName, False)
                End Get
                Set(ByVal value As Int64)
                    Me.SetField(Me(dt760_123.CredCapColumn), value, dt760_123.CredCapColumn.ColumnName)
                End Set
            End Property
              Public ReadOnly Property CredCap(ByVal bolNegative As Boolean) As Int64
                Get
                    Return Me.GetFieldlong(Me(dt760_123.CredCapColumn), dt760_123.CredCapColumn.ColumnName, bolNegative)
                End Get
            End Property
            
        Public Property CodReg As String
                Get
                    Return Me.GetFieldString(Me(dt760_123.CodRegColumn), dt760_123.CodRegColumn.ColumnName)
                End Get
                Set(ByVal value As String)
                    Me.SetField(Me(dt760_123.CodRegColumn), value, dt760_123.CodRegColumn.ColumnName)
                End Set
            End Property
              
        Public Property Sys_NumArc As String
                Get
                    Return Me.GetFieldString(Me(dt760_123.Sys_NumArcColumn), dt760_123.Sys_NumArcColumn.ColumnName)
                End Get
                Set(ByVal value As String)
                    Me.SetField(Me(dt760_123.Sys_NumArcColumn), value, dt760_123.Sys_NumArcColumn.ColumnName)
                End Set
            End Property
              
        Public Property Sys_Identity As Int32
                Get
                    Return Me.GetFieldInt(Me(dt760_123.Sys_IdentityColumn), dt760_123.Sys_IdentityColumn.ColumnName)
                End Get
                Set(ByVal value As Int32)
                    Me.SetField(Me(dt760_123.Sys_IdentityColumn), value, dt760_123.Sys_IdentityColumn.ColumnName)
                End Set
            End Property
              
        Public Property Sys_NumDic As Int32
                Get
                    Return Me.GetFieldInt(Me(dt760_123.Sys_NumDicColumn), dt760_123.Sys_NumDicColumn.ColumnName)
                End Get
                Set(ByVal value As Int32)
                    Me.SetField(Me(dt760_123.Sys_NumDicColumn), value, dt760_123.Sys_NumDicColumn.ColumnName)
                End Set
            End Property
              
    End Class

End Class
