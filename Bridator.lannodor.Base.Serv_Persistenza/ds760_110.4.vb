' Exposes nineteen columns of one row as typed properties: thirteen decimal amounts (D1 to D6 in
' Agr and Nor forms, plus TotDNor) and six counts. Every read goes through the base-class helpers
' GetFieldDec or GetFieldLong, and every write goes through SetField. Each getter and setter first
' fetches the field's current value with the row's default indexer, using a column object supplied
' by dt760_110. It then passes that value together with the column's name, so the helpers see both
' the stored value and the name. Each column has a read/write property and a read-only overload
' that forwards bolNegative as an extra argument. The row class holds no state of its own; every
' value lives in its column.
Partial Public Class ds760_110
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_110Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The parameterless form is the only one that accepts assignment. `row.D1_Agr = x` reaches
        ''' this setter, while `row.D1_Agr(True)` can only read, because that overload has no Set
        ''' block.
        ''' </summary>
        Public Property D1_Agr() As Decimal
            Get
                ' The column object is looked up through dt760_110 on every call, so the result
                ' always reflects what the row holds at that moment. Nothing is cached in the row
                ' class.
                Return Me.GetFieldDec(Me(Me.dt760_110.D1_AgrColumn), Me.dt760_110.D1_AgrColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                ' The current field value is read before the new one is handed over, so SetField
                ' receives the old value, the new value and the column name, in that order.
                Me.SetField(Me(Me.dt760_110.D1_AgrColumn), value, Me.dt760_110.D1_AgrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' bolNegative is passed unchanged to GetFieldDec, and bridator effect belongs to that method.
        ''' This overload is read-only, so a caller cannot write a value through the flag.
        ''' </summary>
        Public ReadOnly Property D1_Agr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_110.D1_AgrColumn), Me.dt760_110.D1_AgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Nor and Agr for the same index are separate columns. Writing one never touches the
        ''' other, and neither is computed from the other here.
        ''' </summary>
        Public Property D1_Nor() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_110.D1_NorColumn), Me.dt760_110.D1_NorColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                ' Each accessor names its column twice, once as the indexer key and once for
                ' ColumnName. When copying this pattern, both must point to the same column, or
                ' the value and the name passed on will describe different fields.
                Me.SetField(Me(Me.dt760_110.D1_NorColumn), value, Me.dt760_110.D1_NorColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless getter and this one reach different GetFieldDec overloads. Whether
        ''' passing False gives the same result as plain D1_Nor is therefore decided in the base
        ''' class, not here.
        ''' </summary>
        Public ReadOnly Property D1_Nor(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_110.D1_NorColumn), Me.dt760_110.D1_NorColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Indexes D1 to D6 repeat the same four-member pattern. A new index needs bridator column in
        ''' the table and all four accessors here.
        ''' </summary>
        Public Property D2_Agr() As Decimal
            Get
                ' The key and the name both come from D2_AgrColumn. A copy that still said D1 here
                ' would silently read the D1 amount under the D2 property.
                Return Me.GetFieldDec(Me(Me.dt760_110.D2_AgrColumn), Me.dt760_110.D2_AgrColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_110.D2_AgrColumn), value, Me.dt760_110.D2_AgrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D2_Agr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_110.D2_AgrColumn), Me.dt760_110.D2_AgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D2_Nor() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_110.D2_NorColumn), Me.dt760_110.D2_NorColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                ' Nothing here checks or limits the amount, so zero or negative values reach
                ' SetField unchanged.
                Me.SetField(Me(Me.dt760_110.D2_NorColumn), value, Me.dt760_110.D2_NorColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D2_Nor(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_110.D2_NorColumn), Me.dt760_110.D2_NorColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D3_Agr() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_110.D3_AgrColumn), Me.dt760_110.D3_AgrColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                ' The D3 setters, like every setter in this class, pass the new value straight
                ' through with no rounding or scaling.
                Me.SetField(Me(Me.dt760_110.D3_AgrColumn), value, Me.dt760_110.D3_AgrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D3_Agr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_110.D3_AgrColumn), Me.dt760_110.D3_AgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D3_Nor() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_110.D3_NorColumn), Me.dt760_110.D3_NorColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_110.D3_NorColumn), value, Me.dt760_110.D3_NorColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D3_Nor(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This overload is read-only, so the flag only ever affects how the value is
                ' returned, never what is stored.
                Return Me.GetFieldDec(Me(Me.dt760_110.D3_NorColumn), Me.dt760_110.D3_NorColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D4_Agr() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_110.D4_AgrColumn), Me.dt760_110.D4_AgrColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_110.D4_AgrColumn), value, Me.dt760_110.D4_AgrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D4_Agr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_110.D4_AgrColumn), Me.dt760_110.D4_AgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D4_Nor() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_110.D4_NorColumn), Me.dt760_110.D4_NorColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                ' Writing D4_Nor leaves TotDNor untouched, like every other Nor setter.
                Me.SetField(Me(Me.dt760_110.D4_NorColumn), value, Me.dt760_110.D4_NorColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D4_Nor(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_110.D4_NorColumn), Me.dt760_110.D4_NorColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D5_Agr() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_110.D5_AgrColumn), Me.dt760_110.D5_AgrColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_110.D5_AgrColumn), value, Me.dt760_110.D5_AgrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D5_Agr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_110.D5_AgrColumn), Me.dt760_110.D5_AgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D5_Nor() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_110.D5_NorColumn), Me.dt760_110.D5_NorColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                ' D5_Nor follows the same old-value, new-value, name argument order as every other
                ' setter here.
                Me.SetField(Me(Me.dt760_110.D5_NorColumn), value, Me.dt760_110.D5_NorColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D5_Nor(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_110.D5_NorColumn), Me.dt760_110.D5_NorColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D6_Agr() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_110.D6_AgrColumn), Me.dt760_110.D6_AgrColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_110.D6_AgrColumn), value, Me.dt760_110.D6_AgrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D6_Agr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_110.D6_AgrColumn), Me.dt760_110.D6_AgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D6_Nor() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_110.D6_NorColumn), Me.dt760_110.D6_NorColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                ' D6_Nor is the last of the amounts that TotDNor is meant to total. Any change to
                ' it needs a matching update to the total by the caller.
                Me.SetField(Me(Me.dt760_110.D6_NorColumn), value, Me.dt760_110.D6_NorColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D6_Nor(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_110.D6_NorColumn), Me.dt760_110.D6_NorColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Setting any D_Nor property leaves TotDNor unchanged. The total holds only what was last
        ''' written to bridator own column, so a caller that changes a D_Nor amount must update the total
        ''' as well.
        ''' </summary>
        Public Property TotDNor() As Decimal
            Get
                ' This getter returns only the stored total. For example, if D1_Nor to D6_Nor are
                ' 10 each but TotDNor was last set to 50, this still returns 50 until the setter
                ' below is called with 60.
                Return Me.GetFieldDec(Me(Me.dt760_110.TotDNorColumn), Me.dt760_110.TotDNorColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                ' The assigned figure is not compared with the D_Nor columns. A total that differs
                ' from their sum is passed on as given.
                Me.SetField(Me(Me.dt760_110.TotDNorColumn), value, Me.dt760_110.TotDNorColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The total also has a flag overload, so code that reads the amounts with bolNegative can
        ''' read the total in the same way.
        ''' </summary>
        Public ReadOnly Property TotDNor(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_110.TotDNorColumn), Me.dt760_110.TotDNorColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The counts use GetFieldLong and a Long setter, so they hold whole numbers only. A
        ''' Decimal must become a Long before assignment, and VB's CLng rounds half to even: 2.5
        ''' becomes 2 and 3.5 becomes 4.
        ''' </summary>
        Public Property NumCapi1() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_110.NumCapi1Column), Me.dt760_110.NumCapi1Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' As with the decimal setters, the field's current value is read first and passed
                ' along with the new count and the column name.
                Me.SetField(Me(Me.dt760_110.NumCapi1Column), value, Me.dt760_110.NumCapi1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative to GetFieldLong, the Long counterpart of the flag used by the
        ''' decimal overloads above.
        ''' </summary>
        Public ReadOnly Property NumCapi1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_110.NumCapi1Column), Me.dt760_110.NumCapi1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' NumCapiN1 has its own column beside NumCapi1. This class never derives either count from
        ''' the other.
        ''' </summary>
        Public Property NumCapiN1() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_110.NumCapiN1Column), Me.dt760_110.NumCapiN1Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_110.NumCapiN1Column), value, Me.dt760_110.NumCapiN1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NumCapiN1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_110.NumCapiN1Column), Me.dt760_110.NumCapiN1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The counts come in pairs for the suffixes 1, 2 and 25. Each pair is two columns and four
        ''' properties, following the same pattern.
        ''' </summary>
        Public Property NumCapi2() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_110.NumCapi2Column), Me.dt760_110.NumCapi2Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_110.NumCapi2Column), value, Me.dt760_110.NumCapi2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NumCapi2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_110.NumCapi2Column), Me.dt760_110.NumCapi2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumCapiN2() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_110.NumCapiN2Column), Me.dt760_110.NumCapiN2Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' A count of zero or a negative count is not rejected here; the value reaches
                ' SetField as given.
                Me.SetField(Me(Me.dt760_110.NumCapiN2Column), value, Me.dt760_110.NumCapiN2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NumCapiN2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_110.NumCapiN2Column), Me.dt760_110.NumCapiN2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumCapi25() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_110.NumCapi25Column), Me.dt760_110.NumCapi25Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' NumCapi25 and NumCapiN25 complete the six Long columns. A new count needs its
                ' own column in dt760_110 and both accessors written in this same shape.
                Me.SetField(Me(Me.dt760_110.NumCapi25Column), value, Me.dt760_110.NumCapi25Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NumCapi25(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_110.NumCapi25Column), Me.dt760_110.NumCapi25Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumCapiN25() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_110.NumCapiN25Column), Me.dt760_110.NumCapiN25Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_110.NumCapiN25Column), value, Me.dt760_110.NumCapiN25Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the last accessor in the row class. Like all the others, it reads through the
        ''' indexer and column name and keeps nothing between calls.
        ''' </summary>
        Public ReadOnly Property NumCapiN25(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_110.NumCapiN25Column), Me.dt760_110.NumCapiN25Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
