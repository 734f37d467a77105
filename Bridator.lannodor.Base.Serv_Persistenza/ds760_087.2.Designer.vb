Option Strict Off
Option Explicit On

Imports System

Imports Bridator.Framework.Base.Serv_DefBase


''' <summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class ds760_087
    Inherits DataSetBase

   
#Region "DataRows definition"

    Partial Public Class _760_087Row

        Inherits DataRowBase

        Public Property A_IVIEIIAcc() As Decimal
            Get
                Return GetFieldDec(Me(dt760_087.A_IVIEIIAccColumn), dt760_087.A_IVIEIIAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_087.A_IVIEIIAccColumn), value, dt760_087.A_IVIEIIAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A_IVIEIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_087.A_IVIEIIAccColumn), dt760_087.A_IVIEIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_087.Sys_NumArcColumn), dt760_087.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_087.Sys_NumArcColumn), value, dt760_087.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_087.Sys_IdentityColumn), dt760_087.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Me(dt760_087.Sys_IdentityColumn), value, dt760_087.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_087.Sys_NumDicColumn), dt760_087.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Me(dt760_087.Sys_NumDicColumn), value, dt760_087.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        
    End Class

#End Region

End Class
