Imports System
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_015
    Inherits DataSetBase

    Partial Public Class _760_015Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each amount has two forms: a read-write form and a read-only overload taking
        ''' bolNegative. Both read the same column and differ only in the flag. Writes always go
        ''' through the parameterless setter.
        ''' </summary>
        Public Property SplitPayment() As Long
            Get
                ' Me(column) reads the raw cell through the DataRow column indexer, and the same
                ' column object supplies the name, so the getter needs only the column reference
                ' to be right for the cell and name to match.
                Return GetFieldlong(Me(Me.dt760_015.SplitPaymentColumn), Me.dt760_015.SplitPaymentColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter passes the cell, the new Long and the column name to SetField, all
                ' taken from one column object, so changing the column here changes every argument
                ' together.
                SetField(Me(Me.dt760_015.SplitPaymentColumn), Value, Me.dt760_015.SplitPaymentColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The parameterless SplitPayment is this same call with bolNegative fixed to False. A
        ''' change to how either form reads the column must be made in both.
        ''' </summary>
        Public ReadOnly Property SplitPayment(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_015.SplitPaymentColumn), Me.dt760_015.SplitPaymentColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IvaDiCuiAnniPrec repeats the SplitPayment pattern on its own column. Only the column
        ''' reference differs between amount blocks, so a copied block must have the column replaced
        ''' in its getter, its setter and its overload, or it will read one cell and write another.
        ''' </summary>
        Public Property IvaDiCuiAnniPrec() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_015.IvaDiCuiAnniPrecColumn), Me.dt760_015.IvaDiCuiAnniPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_015.IvaDiCuiAnniPrecColumn), Value, Me.dt760_015.IvaDiCuiAnniPrecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload passes the caller's flag where the read-write getter passes False. The
        ''' column must stay identical to the one in IvaDiCuiAnniPrec() above.
        ''' </summary>
        Public ReadOnly Property IvaDiCuiAnniPrec(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_015.IvaDiCuiAnniPrecColumn), Me.dt760_015.IvaDiCuiAnniPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IvaDiCuiAnnoCorr is bound to a different column from IvaDiCuiAnniPrec, so setting one
        ''' leaves the other's cell as it was.
        ''' </summary>
        Public Property IvaDiCuiAnnoCorr() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_015.IvaDiCuiAnnoCorrColumn), Me.dt760_015.IvaDiCuiAnnoCorrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_015.IvaDiCuiAnnoCorrColumn), Value, Me.dt760_015.IvaDiCuiAnnoCorrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IvaDiCuiAnnoCorr(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_015.IvaDiCuiAnnoCorrColumn), Me.dt760_015.IvaDiCuiAnnoCorrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like every amount here, G19_StudiC is typed Long. A value outside the Long range cannot
        ''' reach the column through this property.
        ''' </summary>
        Public Property G19_StudiC() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_015.G19_StudiCColumn), Me.dt760_015.G19_StudiCColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_015.G19_StudiCColumn), Value, Me.dt760_015.G19_StudiCColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag variant of G19_StudiC has no setter. Code that needs to store a value must use
        ''' the parameterless property.
        ''' </summary>
        Public ReadOnly Property G19_StudiC(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_015.G19_StudiCColumn), Me.dt760_015.G19_StudiCColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AltraIva is the last amount with a flag overload. The properties after it use other
        ''' typed getters.
        ''' </summary>
        Public Property AltraIva() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_015.AltraIvaColumn), Me.dt760_015.AltraIvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_015.AltraIvaColumn), Value, Me.dt760_015.AltraIvaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltraIva(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_015.AltraIvaColumn), Me.dt760_015.AltraIvaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The identifier columns have no bolNegative overload. They are read as String or Integer
        ''' rather than Long.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                ' GetFieldString takes only the cell and the column name. There is no flag
                ' argument for text columns.
                Return GetFieldString(Me(Me.dt760_015.Sys_NumArcColumn), Me.dt760_015.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_015.Sys_NumArcColumn), Value, Me.dt760_015.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_Identity is read with GetFieldInt and exposed as Integer. Callers get a 32-bit
        ''' value, unlike the Long amounts above.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(Me.dt760_015.Sys_IdentityColumn), Me.dt760_015.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(Me.dt760_015.Sys_IdentityColumn), Value, Me.dt760_015.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic also uses GetFieldInt. Widening either identifier to Long would need both the
        ''' property type and the getter call changed together.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(Me.dt760_015.Sys_NumDicColumn), Me.dt760_015.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(Me.dt760_015.Sys_NumDicColumn), Value, Me.dt760_015.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
