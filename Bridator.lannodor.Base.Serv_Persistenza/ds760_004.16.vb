' Exposes the columns of the 760_004 table as typed properties on its row class, so callers read
' and write cells by name instead of through the raw DataRow indexer. Every getter looks up its
' DataColumn on the row's dt760_004 table and passes the cell value and that column's name to the
' base row helper GetFieldlong or GetFieldString. Every setter hands the current cell, the new
' value and the column name to SetField. Most Long columns have two read forms: a parameterless
' property that passes False as the last argument, and a read-only overload that forwards a
' caller-supplied bolNegative flag, while no String column has such an overload. Many fields pair
' a text column with an amount column of the same number, such as VarDimCod41 with VarDimVal41 or
' VarAumCod22 with VarAumVal22.
Partial Public Class ds760_004
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_004Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read-only accessor whose bolNegative argument goes straight to GetFieldlong as its third
        ''' parameter, so the caller, not the column, decides that flag on each read.
        ''' </summary>
        Public ReadOnly Property MaggAmmCod37(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) reads the cell's current value through the DataRow indexer, and the
                ' same DataColumn supplies the name passed beside it, so value and name always
                ' refer to one column.
                Return Me.GetFieldlong(Me(Me.dt760_004.MaggAmmCod37Column), Me.dt760_004.MaggAmmCod37Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter matches MaggCanoniCod37(False): both call GetFieldlong with identical
        ''' arguments, and the flag is fixed to False here.
        ''' </summary>
        Public Property MaggCanoniCod37() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.MaggCanoniCod37Column), Me.dt760_004.MaggCanoniCod37Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField receives the current cell value first, then the new Long, then the
                ' column name; the write goes through the base helper rather than a direct indexer
                ' assignment.
                Me.SetField(Me(Me.dt760_004.MaggCanoniCod37Column), value, Me.dt760_004.MaggCanoniCod37Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Example: row.MaggCanoniCod37 and row.MaggCanoniCod37(False) both reach GetFieldlong with
        ''' False, while row.MaggCanoniCod37(True) is the way to pass True for this column.
        ''' </summary>
        Public ReadOnly Property MaggCanoniCod37(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.MaggCanoniCod37Column), Me.dt760_004.MaggCanoniCod37Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same two-form pattern as the field 37 amounts, bound to MaggAmmCod38Column.
        ''' </summary>
        Public Property MaggAmmCod38() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.MaggAmmCod38Column), Me.dt760_004.MaggAmmCod38Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_004.MaggAmmCod38Column), value, Me.dt760_004.MaggAmmCod38Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards the caller's bolNegative unchanged; it has no setter, so writes go through the
        ''' parameterless MaggAmmCod38.
        ''' </summary>
        Public ReadOnly Property MaggAmmCod38(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.MaggAmmCod38Column), Me.dt760_004.MaggAmmCod38Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Default accessor for MaggCanoniCod38, with the flag fixed to False on read.
        ''' </summary>
        Public Property MaggCanoniCod38() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.MaggCanoniCod38Column), Me.dt760_004.MaggCanoniCod38Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_004.MaggCanoniCod38Column), value, Me.dt760_004.MaggCanoniCod38Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload for callers that need to choose the GetFieldlong flag when reading
        ''' MaggCanoniCod38.
        ''' </summary>
        Public ReadOnly Property MaggCanoniCod38(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.MaggCanoniCod38Column), Me.dt760_004.MaggCanoniCod38Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EsenteImpSocC3 is a Long column read and written like the Magg amounts above.
        ''' </summary>
        Public Property EsenteImpSocC3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.EsenteImpSocC3Column), Me.dt760_004.EsenteImpSocC3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_004.EsenteImpSocC3Column), value, Me.dt760_004.EsenteImpSocC3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing False here gives the same result as the parameterless EsenteImpSocC3 getter.
        ''' </summary>
        Public ReadOnly Property EsenteImpSocC3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.EsenteImpSocC3Column), Me.dt760_004.EsenteImpSocC3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EsenteImpSocC4 mirrors EsenteImpSocC3 but is bound to its own column, so the two never
        ''' share a stored value.
        ''' </summary>
        Public Property EsenteImpSocC4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.EsenteImpSocC4Column), Me.dt760_004.EsenteImpSocC4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_004.EsenteImpSocC4Column), value, Me.dt760_004.EsenteImpSocC4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for EsenteImpSocC4; read-only, with the value written through the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property EsenteImpSocC4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.EsenteImpSocC4Column), Me.dt760_004.EsenteImpSocC4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Text columns go through GetFieldString, which takes only the cell and the column name;
        ''' with no flag argument, there is no overload.
        ''' </summary>
        Public Property VarDimCod40() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_004.VarDimCod40Column), Me.dt760_004.VarDimCod40Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The String is passed to SetField in the same argument order as the Long setters:
                ' current cell, new value, column name.
                Me.SetField(Me(Me.dt760_004.VarDimCod40Column), value, Me.dt760_004.VarDimCod40Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Amount paired with the VarDimCod40 text; they are separate columns, so setting one does
        ''' not change the other.
        ''' </summary>
        Public Property VarDimVal40() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.VarDimVal40Column), Me.dt760_004.VarDimVal40Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_004.VarDimVal40Column), value, Me.dt760_004.VarDimVal40Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Lets the caller pick the GetFieldlong flag for VarDimVal40, matching the other amount
        ''' overloads.
        ''' </summary>
        Public ReadOnly Property VarDimVal40(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.VarDimVal40Column), Me.dt760_004.VarDimVal40Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' G41_PerdNettaRic follows the same pattern: default getter with False, setter through
        ''' SetField.
        ''' </summary>
        Public Property G41_PerdNettaRic() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.G41_PerdNettaRicColumn), Me.dt760_004.G41_PerdNettaRicColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_004.G41_PerdNettaRicColumn), value, Me.dt760_004.G41_PerdNettaRicColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only flag overload for G41_PerdNettaRic; True or False is forwarded as given.
        ''' </summary>
        Public ReadOnly Property G41_PerdNettaRic(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.G41_PerdNettaRicColumn), Me.dt760_004.G41_PerdNettaRicColumn.ColumnName, bolNegative)
            End Get
        End Property

        '***** Codice del campo:22 - Descrizione variazione in aumento
        Public Property VarAumCod22() As String
            Get
                ' Description half of field 22. Bridator amount is stored separately in VarAumVal22.
                Return Me.GetFieldString(Me(Me.dt760_004.VarAumCod22Column), Me.dt760_004.VarAumCod22Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Setting the description writes only VarAumCod22Column; VarAumVal22 keeps
                ' whatever value it had.
                Me.SetField(Me(Me.dt760_004.VarAumCod22Column), value, Me.dt760_004.VarAumCod22Column.ColumnName)
            End Set
        End Property

        '***** Codice del campo:22 - Importo variazione in aumento
        Public Property VarAumVal22() As Long
            Get
                ' The amount for field 22 defaults to the False flag on read, like the other Long
                ' getters.
                Return Me.GetFieldlong(Me(Me.dt760_004.VarAumVal22Column), Me.dt760_004.VarAumVal22Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_004.VarAumVal22Column), value, Me.dt760_004.VarAumVal22Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Use this form when field 22's amount must be read with a caller-chosen flag.
        ''' </summary>
        Public ReadOnly Property VarAumVal22(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.VarAumVal22Column), Me.dt760_004.VarAumVal22Column.ColumnName, bolNegative)
            End Get
        End Property

        '***** Codice del campo:23 - Descrizione variazione in aumento
        Public Property VarAumCod23() As String
            Get
                ' Field 23 repeats the field 22 layout: a text column here and a separate Long
                ' amount in VarAumVal23.
                Return Me.GetFieldString(Me(Me.dt760_004.VarAumCod23Column), Me.dt760_004.VarAumCod23Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Writes the field 23 description through SetField with its own column name.
                Me.SetField(Me(Me.dt760_004.VarAumCod23Column), value, Me.dt760_004.VarAumCod23Column.ColumnName)
            End Set
        End Property

        '***** Codice del campo:23 - Importo variazione in aumento
        Public Property VarAumVal23() As Long
            Get
                ' Default read of the field 23 amount, with the flag fixed to False.
                Return Me.GetFieldlong(Me(Me.dt760_004.VarAumVal23Column), Me.dt760_004.VarAumVal23Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_004.VarAumVal23Column), value, Me.dt760_004.VarAumVal23Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for field 23, read-only like every bolNegative overload in this class.
        ''' </summary>
        Public ReadOnly Property VarAumVal23(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.VarAumVal23Column), Me.dt760_004.VarAumVal23Column.ColumnName, bolNegative)
            End Get
        End Property

        '***** Codice del campo:25 - Descrizione variazione in aumento
        Public Property VarAumCod25() As String
            Get
                ' Field 25 description, read through GetFieldString on VarAumCod25Column.
                Return Me.GetFieldString(Me(Me.dt760_004.VarAumCod25Column), Me.dt760_004.VarAumCod25Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_004.VarAumCod25Column), value, Me.dt760_004.VarAumCod25Column.ColumnName)
            End Set
        End Property

        '***** Codice del campo:25 - Importo variazione in aumento
        Public Property VarAumVal25() As Long
            Get
                ' Field 25 amount; the getter and setter use the same VarAumVal25Column for value
                ' and name.
                Return Me.GetFieldlong(Me(Me.dt760_004.VarAumVal25Column), Me.dt760_004.VarAumVal25Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_004.VarAumVal25Column), value, Me.dt760_004.VarAumVal25Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Example: VarAumVal25(False) equals VarAumVal25, since both pass False to GetFieldlong
        ''' for this column.
        ''' </summary>
        Public ReadOnly Property VarAumVal25(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.VarAumVal25Column), Me.dt760_004.VarAumVal25Column.ColumnName, bolNegative)
            End Get
        End Property

        '***** Codice del campo:26 - Descrizione variazione in aumento
        Public Property VarAumCod26() As String
            Get
                ' Field 26 description, kept in its own column apart from the amount below.
                Return Me.GetFieldString(Me(Me.dt760_004.VarAumCod26Column), Me.dt760_004.VarAumCod26Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_004.VarAumCod26Column), value, Me.dt760_004.VarAumCod26Column.ColumnName)
            End Set
        End Property

        '***** Codice del campo:26 - Importo variazione in aumento
        Public Property VarAumVal26() As Long
            Get
                ' Default read of the field 26 amount, flag fixed to False.
                Return Me.GetFieldlong(Me(Me.dt760_004.VarAumVal26Column), Me.dt760_004.VarAumVal26Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_004.VarAumVal26Column), value, Me.dt760_004.VarAumVal26Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Caller-controlled flag read of the field 26 amount.
        ''' </summary>
        Public ReadOnly Property VarAumVal26(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.VarAumVal26Column), Me.dt760_004.VarAumVal26Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VarDimCod41 is the text half of the field 41 pair, read through GetFieldString.
        ''' </summary>
        Public Property VarDimCod41() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_004.VarDimCod41Column), Me.dt760_004.VarDimCod41Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_004.VarDimCod41Column), value, Me.dt760_004.VarDimCod41Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Amount half of the field 41 pair, stored in VarDimVal41Column.
        ''' </summary>
        Public Property VarDimVal41() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.VarDimVal41Column), Me.dt760_004.VarDimVal41Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_004.VarDimVal41Column), value, Me.dt760_004.VarDimVal41Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload passing bolNegative through for VarDimVal41.
        ''' </summary>
        Public ReadOnly Property VarDimVal41(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.VarDimVal41Column), Me.dt760_004.VarDimVal41Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Text half of the field 42 pair; writing it leaves VarDimVal42 unchanged.
        ''' </summary>
        Public Property VarDimCod42() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_004.VarDimCod42Column), Me.dt760_004.VarDimCod42Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_004.VarDimCod42Column), value, Me.dt760_004.VarDimCod42Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Amount half of the field 42 pair, read with the False flag by default.
        ''' </summary>
        Public Property VarDimVal42() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.VarDimVal42Column), Me.dt760_004.VarDimVal42Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_004.VarDimVal42Column), value, Me.dt760_004.VarDimVal42Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for VarDimVal42; pass True to forward True to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property VarDimVal42(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.VarDimVal42Column), Me.dt760_004.VarDimVal42Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Text half of the field 43 pair, using the same GetFieldString and SetField calls as the
        ''' other codes.
        ''' </summary>
        Public Property VarDimCod43() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_004.VarDimCod43Column), Me.dt760_004.VarDimCod43Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_004.VarDimCod43Column), value, Me.dt760_004.VarDimCod43Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads through this property always pass False to GetFieldlong as the last argument.
        ''' </summary>
        Public Property VarDimVal43() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.VarDimVal43Column), Me.dt760_004.VarDimVal43Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Stores the field 43 amount in its own column, independent of the VarDimCod43
                ' text set above.
                Me.SetField(Me(Me.dt760_004.VarDimVal43Column), value, Me.dt760_004.VarDimVal43Column.ColumnName)
            End Set
        End Property

    End Class

End Class
