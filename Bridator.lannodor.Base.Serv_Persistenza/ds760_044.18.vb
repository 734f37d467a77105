' Exposes the columns of one row type in the ds760_044 dataset as typed properties, so callers
' read and write figures without indexing the row by column themselves. Each property hands the
' base row helpers two things taken from the same dt760_044 column object: the cell value, and
' that column's name. Decimal figures go through GetFieldDec and integers through GetFieldInt.
' Strings go through GetFieldString, and every setter goes through the generic SetField.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_044
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_044Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The parameterless getter always passes False as the third GetFieldDec argument. So
        ''' RicVendPrest and RicVendPrest(False) ask the helper for the same value.
        ''' </summary>
        Public Property RicVendPrest() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_044.RicVendPrestColumn), _
                    dt760_044.RicVendPrestColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The cell and bridator column name both come from the same column object, so they
                ' cannot refer to different columns.
                Me.SetField(Of Decimal)(Me(dt760_044.RicVendPrestColumn), _
                                    value, _
                                    dt760_044.RicVendPrestColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is a read-only overload that forwards bolNegative to GetFieldDec unchanged. It has
        ''' no setter, so writes to this column go only through the parameterless property.
        ''' </summary>
        Public ReadOnly Property RicVendPrest(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_044.RicVendPrestColumn), _
                    dt760_044.RicVendPrestColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' AltriRicProv follows the same pair pattern as RicVendPrest. The read/write property
        ''' fixes the flag at False, and a read-only overload forwards a caller-chosen flag.
        ''' </summary>
        Public Property AltriRicProv() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_044.AltriRicProvColumn), _
                    dt760_044.AltriRicProvColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' SetField(Of Decimal) takes the column name as well as the cell. A rename in
                ' dt760_044 is therefore picked up here without touching this setter.
                Me.SetField(Of Decimal)(Me(dt760_044.AltriRicProvColumn), _
                                    value, _
                                    dt760_044.AltriRicProvColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltriRicProv(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_044.AltriRicProvColumn), _
                    dt760_044.AltriRicProvColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ProvPart repeats the decimal pair pattern on its own column. Its getters differ from the
        ''' others only in the column object they read.
        ''' </summary>
        Public Property ProvPart() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_044.ProvPartColumn), _
                    dt760_044.ProvPartColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt760_044.ProvPartColumn), _
                                    value, _
                                    dt760_044.ProvPartColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The caller chooses the flag for ProvPart here. The plain property above is equivalent to
        ''' passing False.
        ''' </summary>
        Public ReadOnly Property ProvPart(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_044.ProvPartColumn), _
                    dt760_044.ProvPartColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' AltriProvFin is the fourth decimal figure with the same getter, setter and overload
        ''' layout.
        ''' </summary>
        Public Property AltriProvFin() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_044.AltriProvFinColumn), _
                    dt760_044.AltriProvFinColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt760_044.AltriProvFinColumn), _
                                    value, _
                                    dt760_044.AltriProvFinColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag goes straight to GetFieldDec. Any treatment of the sign happens in that helper,
        ''' not in this row class.
        ''' </summary>
        Public ReadOnly Property AltriProvFin(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_044.AltriProvFinColumn), _
                    dt760_044.AltriProvFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TotDettRicProv is a column of bridator own. Nothing in this row recomputes it from the
        ''' other four figures, so setting those leaves the total as it was.
        ''' </summary>
        Public Property TotDettRicProv() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_044.TotDettRicProvColumn), _
                    dt760_044.TotDettRicProvColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt760_044.TotDettRicProvColumn), _
                                    value, _
                                    dt760_044.TotDettRicProvColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag overload for the total works like the other four. Reading the total with True
        ''' does not combine the detail columns.
        ''' </summary>
        Public ReadOnly Property TotDettRicProv(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_044.TotDettRicProvColumn), _
                    dt760_044.TotDettRicProvColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' String columns use GetFieldString, which takes no flag. For that reason, no overload
        ''' exists for Sys_NumArc.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dt760_044.Sys_NumArcColumn), _
                    dt760_044.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt760_044.Sys_NumArcColumn), _
                                    value, _
                                    dt760_044.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_Identity is read through GetFieldInt and is settable like the business figures.
        ''' Nothing in this class stops a caller from overwriting it.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_044.Sys_IdentityColumn), _
                    dt760_044.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Me.SetField(Of Integer)(Me(dt760_044.Sys_IdentityColumn), _
                                    value, _
                                    dt760_044.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_NumDic uses the same integer path as Sys_Identity, reading through GetFieldInt and
        ''' writing through SetField(Of Integer).
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_044.Sys_NumDicColumn), _
                    dt760_044.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Me.SetField(Of Integer)(Me(dt760_044.Sys_NumDicColumn), _
                                    value, _
                                    dt760_044.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
