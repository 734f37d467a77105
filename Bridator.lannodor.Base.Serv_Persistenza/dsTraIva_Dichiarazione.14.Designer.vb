Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Partial Public Class dsTraIva_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IVA_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property ChkLstB_ImpCorrettiY() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstB_ImpCorrettiYColumn), Me.dtIVA_088.ChkLstB_ImpCorrettiYColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLstB_ImpCorrettiYColumn), value, Me.dtIVA_088.ChkLstB_ImpCorrettiYColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLstB_ImpCorrettiN() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstB_ImpCorrettiNColumn), Me.dtIVA_088.ChkLstB_ImpCorrettiNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLstB_ImpCorrettiNColumn), value, Me.dtIVA_088.ChkLstB_ImpCorrettiNColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLstB_ImponVFYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstB_ImponVFYesColumn), Me.dtIVA_088.ChkLstB_ImponVFYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLstB_ImponVFYesColumn), value, Me.dtIVA_088.ChkLstB_ImponVFYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLstB_ImponVFNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstB_ImponVFNoColumn), Me.dtIVA_088.ChkLstB_ImponVFNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLstB_ImponVFNoColumn), value, Me.dtIVA_088.ChkLstB_ImponVFNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLstB_IvaCorrispYe() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstB_IvaCorrispYeColumn), Me.dtIVA_088.ChkLstB_IvaCorrispYeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLstB_IvaCorrispYeColumn), value, Me.dtIVA_088.ChkLstB_IvaCorrispYeColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLstB_IvaCorrispNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstB_IvaCorrispNoColumn), Me.dtIVA_088.ChkLstB_IvaCorrispNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLstB_IvaCorrispNoColumn), value, Me.dtIVA_088.ChkLstB_IvaCorrispNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLstB_RegimiYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstB_RegimiYesColumn), Me.dtIVA_088.ChkLstB_RegimiYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLstB_RegimiYesColumn), value, Me.dtIVA_088.ChkLstB_RegimiYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLstB_RegimiNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstB_RegimiNoColumn), Me.dtIVA_088.ChkLstB_RegimiNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLstB_RegimiNoColumn), value, Me.dtIVA_088.ChkLstB_RegimiNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLstB_ImponVHYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstB_ImponVHYesColumn), Me.dtIVA_088.ChkLstB_ImponVHYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLstB_ImponVHYesColumn), value, Me.dtIVA_088.ChkLstB_ImponVHYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLstB_ImponVHNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstB_ImponVHNoColumn), Me.dtIVA_088.ChkLstB_ImponVHNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLstB_ImponVHNoColumn), value, Me.dtIVA_088.ChkLstB_ImponVHNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLstB_ImponVLYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstB_ImponVLYesColumn), Me.dtIVA_088.ChkLstB_ImponVLYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLstB_ImponVLYesColumn), value, Me.dtIVA_088.ChkLstB_ImponVLYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLstB_ImponVLNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstB_ImponVLNoColumn), Me.dtIVA_088.ChkLstB_ImponVLNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLstB_ImponVLNoColumn), value, Me.dtIVA_088.ChkLstB_ImponVLNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLstB_VistoConfYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstB_VistoConfYesColumn), Me.dtIVA_088.ChkLstB_VistoConfYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLstB_VistoConfYesColumn), value, Me.dtIVA_088.ChkLstB_VistoConfYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLstB_VistoConfNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstB_VistoConfNoColumn), Me.dtIVA_088.ChkLstB_VistoConfNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.ChkLstB_VistoConfNoColumn), value, Me.dtIVA_088.ChkLstB_VistoConfNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatChkList() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.DatChkListColumn), Me.dtIVA_088.DatChkListColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.DatChkListColumn), value, Me.dtIVA_088.DatChkListColumn.ColumnName)
            End Set
        End Property
        
        Public Property SitPart() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.SitPartColumn), Me.dtIVA_088.SitPartColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.SitPartColumn), value, Me.dtIVA_088.SitPartColumn.ColumnName)
            End Set
        End Property
        
        Public Property TrasfDaF24Avvenuto() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.TrasfDaF24AvvenutoColumn), Me.dtIVA_088.TrasfDaF24AvvenutoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.TrasfDaF24AvvenutoColumn), value, Me.dtIVA_088.TrasfDaF24AvvenutoColumn.ColumnName)
            End Set
        End Property
        
        Public Property NoTrasfDaF24() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.NoTrasfDaF24Column), Me.dtIVA_088.NoTrasfDaF24Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.NoTrasfDaF24Column), value, Me.dtIVA_088.NoTrasfDaF24Column.ColumnName)
            End Set
        End Property
        
        Public Property StpA() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.StpAColumn), Me.dtIVA_088.StpAColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.StpAColumn), value, Me.dtIVA_088.StpAColumn.ColumnName)
            End Set
        End Property
        
        Public Property StpB() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.StpBColumn), Me.dtIVA_088.StpBColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.StpBColumn), value, Me.dtIVA_088.StpBColumn.ColumnName)
            End Set
        End Property
        
        Public Property StpA_S3A() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.StpA_S3AColumn), Me.dtIVA_088.StpA_S3AColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.StpA_S3AColumn), value, Me.dtIVA_088.StpA_S3AColumn.ColumnName)
            End Set
        End Property
        
        Public Property StpC() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.StpCColumn), Me.dtIVA_088.StpCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.StpCColumn), value, Me.dtIVA_088.StpCColumn.ColumnName)
            End Set
        End Property
        
        Public Property StpD() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.StpDColumn), Me.dtIVA_088.StpDColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.StpDColumn), value, Me.dtIVA_088.StpDColumn.ColumnName)
            End Set
        End Property
        
        Public Property StpE() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.StpEColumn), Me.dtIVA_088.StpEColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.StpEColumn), value, Me.dtIVA_088.StpEColumn.ColumnName)
            End Set
        End Property
        
        Public Property StpF() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.StpFColumn), Me.dtIVA_088.StpFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.StpFColumn), value, Me.dtIVA_088.StpFColumn.ColumnName)
            End Set
        End Property
        
        Public Property StpF_S1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.StpF_S1Column), Me.dtIVA_088.StpF_S1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.StpF_S1Column), value, Me.dtIVA_088.StpF_S1Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
