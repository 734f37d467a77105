' Gives the row class nested in dataset ds760_040 typed properties, each bound to one column and
' built on helpers inherited from DataRowBase. Every getter finds the cell through the row indexer
' with a column object held by dt760_040. It passes that cell and the column's name to a
' type-specific GetField helper. Every setter hands the cell, the new value and the column name to
' SetField. Long columns come in pairs: a read-write property that always passes False as the
' helper's third argument, and a read-only overload that lets the caller choose that Boolean.
Option Strict On
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_040
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_040Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        ''' <summary>
        ''' Plain reads and assignments bind to this parameterless form. Because its getter fixes
        ''' the flag at False, reading NumRighi1UltIS211 returns the same result as
        ''' NumRighi1UltIS211(False).
        ''' </summary>
        Public Property NumRighi1UltIS211() As Long
            Get
                ' Me(column) fetches the raw cell value from this row. The column name travels
                ' with it, so GetFieldlong receives both the value and the name of the column it
                ' came from.
                Return Me.GetFieldlong(Me(Me.dt760_040.NumRighi1UltIS211Column), Me.dt760_040.NumRighi1UltIS211Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The write goes through the inherited SetField rather than assigning Me(column)
                ' directly. Changes to this column therefore take the same base-class path as
                ' every other setter here.
                Me.SetField(Me(Me.dt760_040.NumRighi1UltIS211Column), value, Me.dt760_040.NumRighi1UltIS211Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Calling NumRighi1UltIS211(True) resolves to this overload, since the other property
        ''' takes no arguments. The overload is read-only, so values are still written only through
        ''' the parameterless property.
        ''' </summary>
        Public ReadOnly Property NumRighi1UltIS211(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.NumRighi1UltIS211Column), Me.dt760_040.NumRighi1UltIS211Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Follows the same pairing as NumRighi1UltIS211. The read-write property and its Boolean
        ''' overload share RipEuroCampioneColumn and differ only in the third argument given to
        ''' GetFieldlong.
        ''' </summary>
        Public Property RipEuroCampione() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.RipEuroCampioneColumn), Me.dt760_040.RipEuroCampioneColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_040.RipEuroCampioneColumn), value, Me.dt760_040.RipEuroCampioneColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RipEuroCampione(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.RipEuroCampioneColumn), Me.dt760_040.RipEuroCampioneColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RipFranchiCampione() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.RipFranchiCampioneColumn), Me.dt760_040.RipFranchiCampioneColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_040.RipFranchiCampioneColumn), value, Me.dt760_040.RipFranchiCampioneColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RipFranchiCampione(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.RipFranchiCampioneColumn), Me.dt760_040.RipFranchiCampioneColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' AmmCompCOVID_RIP231 also has the read-write property and the read-only overload. Both
        ''' point at the same column, so a value written here is what either getter reads back.
        ''' </summary>
        Public Property AmmCompCOVID_RIP231() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.AmmCompCOVID_RIP231Column), Me.dt760_040.AmmCompCOVID_RIP231Column.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_040.AmmCompCOVID_RIP231Column), value, Me.dt760_040.AmmCompCOVID_RIP231Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AmmCompCOVID_RIP231(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.AmmCompCOVID_RIP231Column), Me.dt760_040.AmmCompCOVID_RIP231Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Short columns are read with GetFieldShort, which takes no Boolean. That is why neither
        ''' Deduzioni_Rid_Flag nor NumModIS240 has an overload.
        ''' </summary>
        Public Property Deduzioni_Rid_Flag() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_040.Deduzioni_Rid_FlagColumn), Me.dt760_040.Deduzioni_Rid_FlagColumn.ColumnName)
            End Get

            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_040.Deduzioni_Rid_FlagColumn), value, Me.dt760_040.Deduzioni_Rid_FlagColumn.ColumnName)
            End Set
        End Property
        Public Property NumModIS240() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_040.NumModIS240Column), Me.dt760_040.NumModIS240Column.ColumnName)
            End Get

            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_040.NumModIS240Column), value, Me.dt760_040.NumModIS240Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' NumRighiMeccFront returns to the Long pattern. Its pair of properties matches the first
        ''' three columns, with False as the default flag.
        ''' </summary>
        Public Property NumRighiMeccFront() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.NumRighiMeccFrontColumn), Me.dt760_040.NumRighiMeccFrontColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_040.NumRighiMeccFrontColumn), value, Me.dt760_040.NumRighiMeccFrontColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumRighiMeccFront(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.NumRighiMeccFrontColumn), Me.dt760_040.NumRighiMeccFrontColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' GetFieldString receives the cell and the column name exactly as the other getters do.
        ''' Only the helper differs by type.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_040.Sys_NumArcColumn), Me.dt760_040.Sys_NumArcColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_040.Sys_NumArcColumn), value, Me.dt760_040.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_Identity and Sys_NumDic are Int32 columns read through GetFieldInt. Like the Short
        ''' columns, they take no flag and have no read-only overload.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return Me.GetFieldInt(Me(Me.dt760_040.Sys_IdentityColumn), Me.dt760_040.Sys_IdentityColumn.ColumnName)
            End Get

            Set(ByVal value As Int32)
                Me.SetField(Me(Me.dt760_040.Sys_IdentityColumn), value, Me.dt760_040.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumDic() As Int32
            Get
                Return Me.GetFieldInt(Me(Me.dt760_040.Sys_NumDicColumn), Me.dt760_040.Sys_NumDicColumn.ColumnName)
            End Get

            Set(ByVal value As Int32)
                Me.SetField(Me(Me.dt760_040.Sys_NumDicColumn), value, Me.dt760_040.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
