' Exposes the columns of an _IVA_088Row as typed properties and links the row to its parent
' _IVA_001Row. Each getter reads its column through a DataRowBase helper, GetFieldString or
' GetFieldInt. Each setter writes through SetField. Both always pass the column object taken from
' dtIVA_088 together with that column's name. The parent property looks up the relation named
' "IVA_001IVA_088" on the owning table at every call, so the table must already carry that
' relation when the property is used.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _IVA_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        ''' <summary>
        ''' Every string property here follows one pattern: the row indexer fetches the raw value by
        ''' column object, and GetFieldString turns it into the returned string, so conversion of
        ''' the stored value is decided by the base helper rather than by this class.
        ''' </summary>
        Public Property DatVarArch26PR() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.DatVarArch26PRColumn), dtIVA_088.DatVarArch26PRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The column name is read from the column object rather than written as a literal,
                ' so a renamed column in dtIVA_088 flows through these setters and getters without
                ' edits here.
                Me.SetField(Me(dtIVA_088.DatVarArch26PRColumn), Value, dtIVA_088.DatVarArch26PRColumn.ColumnName)
            End Set
        End Property
        Public Property OraVarArch26PR() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.OraVarArch26PRColumn), dtIVA_088.OraVarArch26PRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_088.OraVarArch26PRColumn), Value, dtIVA_088.OraVarArch26PRColumn.ColumnName)
            End Set
        End Property
        Public Property SiglaOpArch26PR() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.SiglaOpArch26PRColumn), dtIVA_088.SiglaOpArch26PRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_088.SiglaOpArch26PRColumn), Value, dtIVA_088.SiglaOpArch26PRColumn.ColumnName)
            End Set
        End Property
        Public Property PubblicaModIva() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.PubblicaModIvaColumn), dtIVA_088.PubblicaModIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_088.PubblicaModIvaColumn), Value, dtIVA_088.PubblicaModIvaColumn.ColumnName)
            End Set
        End Property
        Public Property NotificaModIva() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.NotificaModIvaColumn), dtIVA_088.NotificaModIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_088.NotificaModIvaColumn), Value, dtIVA_088.NotificaModIvaColumn.ColumnName)
            End Set
        End Property
        Public Property PubblicaModIva26PR() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.PubblicaModIva26PRColumn), dtIVA_088.PubblicaModIva26PRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_088.PubblicaModIva26PRColumn), Value, dtIVA_088.PubblicaModIva26PRColumn.ColumnName)
            End Set
        End Property
        Public Property NotificaModIva26PR() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.NotificaModIva26PRColumn), dtIVA_088.NotificaModIva26PRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_088.NotificaModIva26PRColumn), Value, dtIVA_088.NotificaModIva26PRColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.Sys_NumArcColumn), dtIVA_088.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_088.Sys_NumArcColumn), Value, dtIVA_088.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Integer columns go through GetFieldInt instead of GetFieldString, so changing a column's
        ''' type means switching both the helper call and the property type together, in getter and
        ''' setter alike.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(dtIVA_088.Sys_IdentityColumn), dtIVA_088.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dtIVA_088.Sys_IdentityColumn), Value, dtIVA_088.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(dtIVA_088.Sys_NumDicColumn), dtIVA_088.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dtIVA_088.Sys_NumDicColumn), Value, dtIVA_088.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        Public Property _IVA_001RowParent() As _IVA_001Row
            Get
                ' GetParentRow returns Nothing when no row in the parent table matches this row's
                ' key values, and CType then passes Nothing on to the caller instead of raising an
                ' error, so callers must check the result before use.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("IVA_001IVA_088")), _IVA_001Row)
            End Get
            Set(ByVal Value As _IVA_001Row)
                ' The parent has to belong to the same DataSet as this row. Passing Nothing
                ' detaches the row by clearing bridator key columns for this relation.
                Me.SetParentRow(Value, Me.Table.ParentRelations("IVA_001IVA_088"))
            End Set
        End Property
    End Class
End Class
