' Exposes each column of one data row as a typed property, so callers read and write fields by
' name and type instead of indexing the row by hand. Every getter looks up the column object on
' dt760_072, reads the raw cell with the row indexer Me(column), and passes that cell and the
' column name to a base-class GetField helper. The helper is picked by the property type:
' GetFieldString, GetFieldShort, GetFieldDec or GetFieldlong. Every setter passes the same cell
' expression, the new value and the column name to SetField. Most numeric columns also get a
' read-only overload taking bolNegative, which reaches the same cell and only adds that flag to
' the helper call. The properties keep no state of their own, and each call goes back to the row,
' so they can be used in any order.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_072
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Only the flagged, read-only form is declared for ImpScritCont, so this column cannot be
        ''' assigned through a typed property, and ImpScritCont() without an argument does not
        ''' resolve.
        ''' </summary>
        Public ReadOnly Property ImpScritCont(ByVal bolNegative As Boolean) As Long
            Get
                ' Both the cell value and the column's name are taken from the same
                ' ImpScritContColumn object. If the two were taken from different columns, the
                ' helper would receive a value that does not match the name it is given.
                Return Me.GetFieldlong(Me(Me.dt760_072.ImpScritContColumn), Me.dt760_072.ImpScritContColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' String columns such as IAS, Rim and Ope get no bolNegative overload; they are only read
        ''' through GetFieldString and written through SetField.
        ''' </summary>
        Public Property IAS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.IASColumn), Me.dt760_072.IASColumn.ColumnName)
            End Get
            Set
                ' The setter hands SetField the same indexer expression the getter reads, plus the
                ' incoming value and the column name. Any conversion or validation of the value is
                ' left to DataRowBase.
                Me.SetField(Me(Me.dt760_072.IASColumn), value, Me.dt760_072.IASColumn.ColumnName)
            End Set
        End Property
        
        Public Property Rim() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.RimColumn), Me.dt760_072.RimColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.RimColumn), value, Me.dt760_072.RimColumn.ColumnName)
            End Set
        End Property
        
        Public Property Ope() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.OpeColumn), Me.dt760_072.OpeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.OpeColumn), value, Me.dt760_072.OpeColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The column is typed Short, and Option Strict Off lets an Integer be assigned here
        ''' implicitly. With integer overflow checks on, which is the default, assigning 40000 fails
        ''' with an OverflowException because Short tops out at 32767, and SetField is never
        ''' reached.
        ''' </summary>
        Public Property NumModACE() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_072.NumModACEColumn), Me.dt760_072.NumModACEColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.NumModACEColumn), value, Me.dt760_072.NumModACEColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' UtileLordo and PerditaLordo are the only Decimal amounts here, read through GetFieldDec,
        ''' so fractional values survive on these two columns.
        ''' </summary>
        Public Property UtileLordo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.UtileLordoColumn), Me.dt760_072.UtileLordoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.UtileLordoColumn), value, Me.dt760_072.UtileLordoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload differs only by bridator parameter list. UtileLordo() is the read/write form
        ''' and UtileLordo(bolNegative) is read-only, so storing a value has to go through the
        ''' parameterless setter. Both read the same column and differ only in the flag handed to
        ''' GetFieldDec.
        ''' </summary>
        Public ReadOnly Property UtileLordo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.UtileLordoColumn), Me.dt760_072.UtileLordoColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' UtileEserc is a Long. Under Option Strict Off, assigning a Decimal to it converts
        ''' implicitly with round-half-to-even: 10.5 is stored as 10 and 11.5 as 12, so fractions
        ''' are lost before SetField sees the value.
        ''' </summary>
        Public Property UtileEserc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.UtileEsercColumn), Me.dt760_072.UtileEsercColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.UtileEsercColumn), value, Me.dt760_072.UtileEsercColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same cell as UtileEserc(); the only difference is bolNegative being forwarded as the
        ''' third argument to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property UtileEserc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.UtileEsercColumn), Me.dt760_072.UtileEsercColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' PerditaLordo repeats the UtileLordo pattern: a Decimal read/write property plus a
        ''' read-only flagged overload on the same column.
        ''' </summary>
        Public Property PerditaLordo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.PerditaLordoColumn), Me.dt760_072.PerditaLordoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.PerditaLordoColumn), value, Me.dt760_072.PerditaLordoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerditaLordo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.PerditaLordoColumn), Me.dt760_072.PerditaLordoColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' PerditaEserc is Long like UtileEserc, so the rounding described there applies to
        ''' assignments from Decimal.
        ''' </summary>
        Public Property PerditaEserc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.PerditaEsercColumn), Me.dt760_072.PerditaEsercColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.PerditaEsercColumn), value, Me.dt760_072.PerditaEsercColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerditaEserc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.PerditaEsercColumn), Me.dt760_072.PerditaEsercColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Each of the four CompPos columns has the same pair: a parameterless read/write property,
        ''' and a bolNegative read-only overload over the same cell.
        ''' </summary>
        Public Property CompPos_AmmortUnico() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.CompPos_AmmortUnicoColumn), Me.dt760_072.CompPos_AmmortUnicoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.CompPos_AmmortUnicoColumn), value, Me.dt760_072.CompPos_AmmortUnicoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CompPos_AmmortUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.CompPos_AmmortUnicoColumn), Me.dt760_072.CompPos_AmmortUnicoColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' To store a value, use the parameterless CompPos_RettifUnico(); the overload with the
        ''' flag has only a getter.
        ''' </summary>
        Public Property CompPos_RettifUnico() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.CompPos_RettifUnicoColumn), Me.dt760_072.CompPos_RettifUnicoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.CompPos_RettifUnicoColumn), value, Me.dt760_072.CompPos_RettifUnicoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CompPos_RettifUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.CompPos_RettifUnicoColumn), Me.dt760_072.CompPos_RettifUnicoColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property CompPos_AccantUnico() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.CompPos_AccantUnicoColumn), Me.dt760_072.CompPos_AccantUnicoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.CompPos_AccantUnicoColumn), value, Me.dt760_072.CompPos_AccantUnicoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CompPos_AccantUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.CompPos_AccantUnicoColumn), Me.dt760_072.CompPos_AccantUnicoColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' CompPos_TotUnico is its own column. Nothing in this row recalculates it when the other
        ''' three CompPos values change, so it holds whatever was last assigned.
        ''' </summary>
        Public Property CompPos_TotUnico() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.CompPos_TotUnicoColumn), Me.dt760_072.CompPos_TotUnicoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.CompPos_TotUnicoColumn), value, Me.dt760_072.CompPos_TotUnicoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CompPos_TotUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.CompPos_TotUnicoColumn), Me.dt760_072.CompPos_TotUnicoColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' UtileBil and PerditaBil are separate columns written independently; nothing here stops
        ''' both from holding non-zero values at once.
        ''' </summary>
        Public Property UtileBil() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.UtileBilColumn), Me.dt760_072.UtileBilColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.UtileBilColumn), value, Me.dt760_072.UtileBilColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property UtileBil(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.UtileBilColumn), Me.dt760_072.UtileBilColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' PerditaBil reads and writes only its own column, with the same Long conversion rules as
        ''' the other Long properties.
        ''' </summary>
        Public Property PerditaBil() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.PerditaBilColumn), Me.dt760_072.PerditaBilColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.PerditaBilColumn), value, Me.dt760_072.PerditaBilColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerditaBil(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.PerditaBilColumn), Me.dt760_072.PerditaBilColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' PlusvAut_c1 and PlusvAut are distinct columns. Neither property reads or updates the
        ''' other, so a change to one leaves the other untouched.
        ''' </summary>
        Public Property PlusvAut_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.PlusvAut_c1Column), Me.dt760_072.PlusvAut_c1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.PlusvAut_c1Column), value, Me.dt760_072.PlusvAut_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PlusvAut_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.PlusvAut_c1Column), Me.dt760_072.PlusvAut_c1Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property PlusvAut() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.PlusvAutColumn), Me.dt760_072.PlusvAutColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.PlusvAutColumn), value, Me.dt760_072.PlusvAutColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PlusvAut(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.PlusvAutColumn), Me.dt760_072.PlusvAutColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' ContrAut follows the common Long pattern; its flagged overload differs only by
        ''' forwarding bolNegative to GetFieldlong.
        ''' </summary>
        Public Property ContrAut() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ContrAutColumn), Me.dt760_072.ContrAutColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.ContrAutColumn), value, Me.dt760_072.ContrAutColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ContrAut(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ContrAutColumn), Me.dt760_072.ContrAutColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' RJ15_flag is a Short rather than a Boolean, and no flagged overload exists. Any value
        ''' from -32768 to 32767 is passed to SetField, and this property does not restrict it to 0
        ''' or 1.
        ''' </summary>
        Public Property RJ15_flag() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_072.RJ15_flagColumn), Me.dt760_072.RJ15_flagColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.RJ15_flagColumn), value, Me.dt760_072.RJ15_flagColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' TonnageTax has both forms. Assign through TonnageTax(); TonnageTax(True) or
        ''' TonnageTax(False) is read-only.
        ''' </summary>
        Public Property TonnageTax() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.TonnageTaxColumn), Me.dt760_072.TonnageTaxColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.TonnageTaxColumn), value, Me.dt760_072.TonnageTaxColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TonnageTax(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.TonnageTaxColumn), Me.dt760_072.TonnageTaxColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' SocAgr1093 has the flagged read-only overload; its neighbour SocAgr1094 does not.
        ''' </summary>
        Public Property SocAgr1093() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.SocAgr1093Column), Me.dt760_072.SocAgr1093Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.SocAgr1093Column), value, Me.dt760_072.SocAgr1093Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SocAgr1093(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.SocAgr1093Column), Me.dt760_072.SocAgr1093Column.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Only the read/write form is declared for SocAgr1094, so calling SocAgr1094(True) does
        ''' not resolve the way SocAgr1093(True) does; its value is read through GetFieldlong
        ''' without a flag.
        ''' </summary>
        Public Property SocAgr1094() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.SocAgr1094Column), Me.dt760_072.SocAgr1094Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.SocAgr1094Column), value, Me.dt760_072.SocAgr1094Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
