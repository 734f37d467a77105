' Exposes the columns of the dt760_003 table as typed Long properties on each _760_003Row, so
' callers read and write amounts by property name rather than through a DataColumn. Each column
' gets a read-write property plus a read-only overload that takes a Boolean flag. Both getters
' pass the cell's raw value, the column's name and a flag to GetFieldlong from DataRowBase, and
' the parameterless getter always passes False. Setters route through SetField(Of Long) with the
' cell's present value, the new value and the column name. Every member takes its column object
' from the shared dt760_003 reference on each access, so the row must belong to that table, and
' Option Strict Off allows implicit narrowing conversions and late binding throughout.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_003
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_003Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Reads and writes the CompPos_AmmortUnico cell. Every column below repeats this shape
        ''' unchanged, so a new column needs both a property and an overload built the same way.
        ''' </summary>
        Public Property CompPos_AmmortUnico() As Long
            Get
                ' Me(column) is the DataRow indexer. It yields the current version of the cell as
                ' Object, and it throws if the column is not part of this row's table or if the
                ' row has been deleted. GetFieldlong receives that raw value together with the
                ' column name and False.
                Return Me.GetFieldlong(Me(Me.dt760_003.CompPos_AmmortUnicoColumn), Me.dt760_003.CompPos_AmmortUnicoColumn.ColumnName, False)
            End Get
            Set
                ' The same column object supplies both the cell and its ColumnName. When copying
                ' this line for another column, both references must be changed together, or the
                ' name passed on would label a different field from the one being written.
                Me.SetField(Of Long)(Me(Me.dt760_003.CompPos_AmmortUnicoColumn), value, Me.dt760_003.CompPos_AmmortUnicoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the same cell as the property above, but the caller picks the flag handed to
        ''' GetFieldlong, so CompPos_AmmortUnico(False) returns exactly what the parameterless
        ''' getter returns. It has no setter, so writes must go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property CompPos_AmmortUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.CompPos_AmmortUnicoColumn), Me.dt760_003.CompPos_AmmortUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Stands apart from the other CompPos_ columns, so setting it changes no other cell in the
        ''' row.
        ''' </summary>
        Public Property CompPos_RettifUnico() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.CompPos_RettifUnicoColumn), Me.dt760_003.CompPos_RettifUnicoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_003.CompPos_RettifUnicoColumn), value, Me.dt760_003.CompPos_RettifUnicoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Only the flag given to GetFieldlong differs from the parameterless getter. The cell that
        ''' is read is always CompPos_RettifUnicoColumn.
        ''' </summary>
        Public ReadOnly Property CompPos_RettifUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.CompPos_RettifUnicoColumn), Me.dt760_003.CompPos_RettifUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Has the same read and write path as CompPos_AmmortUnico, against its own column.
        ''' </summary>
        Public Property CompPos_AccantUnico() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.CompPos_AccantUnicoColumn), Me.dt760_003.CompPos_AccantUnicoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_003.CompPos_AccantUnicoColumn), value, Me.dt760_003.CompPos_AccantUnicoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CompPos_AccantUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.CompPos_AccantUnicoColumn), Me.dt760_003.CompPos_AccantUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Nothing in this row computes or checks CompPos_TotUnico against CompPos_AmmortUnico,
        ''' CompPos_RettifUnico or CompPos_AccantUnico. The setter stores whatever Long it is given,
        ''' so keeping any total consistent is up to the caller.
        ''' </summary>
        Public Property CompPos_TotUnico() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.CompPos_TotUnicoColumn), Me.dt760_003.CompPos_TotUnicoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_003.CompPos_TotUnicoColumn), value, Me.dt760_003.CompPos_TotUnicoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CompPos_TotUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.CompPos_TotUnicoColumn), Me.dt760_003.CompPos_TotUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' PlusvAut_c1 and PlusvAut below are separate columns with separate properties. Writing
        ''' one leaves the other unchanged.
        ''' </summary>
        Public Property PlusvAut_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.PlusvAut_c1Column), Me.dt760_003.PlusvAut_c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_003.PlusvAut_c1Column), value, Me.dt760_003.PlusvAut_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PlusvAut_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.PlusvAut_c1Column), Me.dt760_003.PlusvAut_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Reads PlusvAutColumn, not PlusvAut_c1Column. Mixing the two columns up when editing
        ''' would silently read or write the wrong cell.
        ''' </summary>
        Public Property PlusvAut() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.PlusvAutColumn), Me.dt760_003.PlusvAutColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_003.PlusvAutColumn), value, Me.dt760_003.PlusvAutColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Passing True or False here only changes the argument given to GetFieldlong. The column
        ''' read stays PlusvAutColumn.
        ''' </summary>
        Public ReadOnly Property PlusvAut(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.PlusvAutColumn), Me.dt760_003.PlusvAutColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Has the same read and write path as every other column here. The setter passes the
        ''' current cell value alongside the new one, so SetField sees both.
        ''' </summary>
        Public Property ContrAut() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.ContrAutColumn), Me.dt760_003.ContrAutColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_003.ContrAutColumn), value, Me.dt760_003.ContrAutColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ContrAut(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.ContrAutColumn), Me.dt760_003.ContrAutColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' CompStra is read and written independently of every other column in the row.
        ''' </summary>
        Public Property CompStra() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.CompStraColumn), Me.dt760_003.CompStraColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_003.CompStraColumn), value, Me.dt760_003.CompStraColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CompStra(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.CompStraColumn), Me.dt760_003.CompStraColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The property type is Long, so only whole numbers reach the column. Any fractional amount
        ''' must be converted by the caller before assignment.
        ''' </summary>
        Public Property TonnageTax() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.TonnageTaxColumn), Me.dt760_003.TonnageTaxColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_003.TonnageTaxColumn), value, Me.dt760_003.TonnageTaxColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TonnageTax(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.TonnageTaxColumn), Me.dt760_003.TonnageTaxColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' SocAgr1093 and SocAgr1094 below are distinct columns, and the digits are part of their
        ''' names. A property must always be paired with the column of its own name.
        ''' </summary>
        Public Property SocAgr1093() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.SocAgr1093Column), Me.dt760_003.SocAgr1093Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_003.SocAgr1093Column), value, Me.dt760_003.SocAgr1093Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SocAgr1093(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.SocAgr1093Column), Me.dt760_003.SocAgr1093Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Reads and writes SocAgr1094Column only, never SocAgr1093Column.
        ''' </summary>
        Public Property SocAgr1094() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.SocAgr1094Column), Me.dt760_003.SocAgr1094Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_003.SocAgr1094Column), value, Me.dt760_003.SocAgr1094Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SocAgr1094(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.SocAgr1094Column), Me.dt760_003.SocAgr1094Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Agriturismo and ReddAgriturismo further down are two different columns of dt760_003.
        ''' Neither property reads or writes the other.
        ''' </summary>
        Public Property Agriturismo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.AgriturismoColumn), Me.dt760_003.AgriturismoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_003.AgriturismoColumn), value, Me.dt760_003.AgriturismoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Agriturismo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.AgriturismoColumn), Me.dt760_003.AgriturismoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' RedDetAltro is stored on its own. Changing it does not update RedDetTOT.
        ''' </summary>
        Public Property RedDetAltro() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.RedDetAltroColumn), Me.dt760_003.RedDetAltroColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_003.RedDetAltroColumn), value, Me.dt760_003.RedDetAltroColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RedDetAltro(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.RedDetAltroColumn), Me.dt760_003.RedDetAltroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Nothing here derives RedDetTOT from RedDetAltro or any other column. The setter stores
        ''' the given value as is, so any total must be kept in step by whoever writes these cells.
        ''' </summary>
        Public Property RedDetTOT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.RedDetTOTColumn), Me.dt760_003.RedDetTOTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_003.RedDetTOTColumn), value, Me.dt760_003.RedDetTOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RedDetTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.RedDetTOTColumn), Me.dt760_003.RedDetTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' ReddTerreni is read and written with the same GetFieldlong and SetField calls as every
        ''' other column.
        ''' </summary>
        Public Property ReddTerreni() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.ReddTerreniColumn), Me.dt760_003.ReddTerreniColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_003.ReddTerreniColumn), value, Me.dt760_003.ReddTerreniColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddTerreni(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.ReddTerreniColumn), Me.dt760_003.ReddTerreniColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Writing ReddFabb does not recompute ReddImmobiliTOT; each is a separate cell.
        ''' </summary>
        Public Property ReddFabb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.ReddFabbColumn), Me.dt760_003.ReddFabbColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_003.ReddFabbColumn), value, Me.dt760_003.ReddFabbColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddFabb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.ReddFabbColumn), Me.dt760_003.ReddFabbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Uses ReddAgriturismoColumn, not AgriturismoColumn, for both the cell and the column
        ''' name.
        ''' </summary>
        Public Property ReddAgriturismo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.ReddAgriturismoColumn), Me.dt760_003.ReddAgriturismoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_003.ReddAgriturismoColumn), value, Me.dt760_003.ReddAgriturismoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddAgriturismo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.ReddAgriturismoColumn), Me.dt760_003.ReddAgriturismoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Nothing in this row sums ReddTerreni, ReddFabb or ReddAgriturismo into ReddImmobiliTOT.
        ''' Whatever Long is assigned is what is stored.
        ''' </summary>
        Public Property ReddImmobiliTOT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.ReddImmobiliTOTColumn), Me.dt760_003.ReddImmobiliTOTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_003.ReddImmobiliTOTColumn), value, Me.dt760_003.ReddImmobiliTOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddImmobiliTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.ReddImmobiliTOTColumn), Me.dt760_003.ReddImmobiliTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' SpeImmobili follows the same read and write path and is independent of every other
        ''' column.
        ''' </summary>
        Public Property SpeImmobili() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.SpeImmobiliColumn), Me.dt760_003.SpeImmobiliColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_003.SpeImmobiliColumn), value, Me.dt760_003.SpeImmobiliColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' As with every overload here, calling it with False matches the parameterless getter
        ''' exactly. It cannot be assigned to.
        ''' </summary>
        Public ReadOnly Property SpeImmobili(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.SpeImmobiliColumn), Me.dt760_003.SpeImmobiliColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
