' Adds typed accessors to the _BIL_006Row row of the dsTraBIL_Dichiarazione dataset, each tied to
' one column object that the row's dtBIL_006 table supplies. The numeric columns of sections C6
' and C7 come in pairs: a read-write Long property that calls GetFieldlong with False, and a
' read-only overload that passes a caller's bolNegative flag through to that same call. Every
' getter hands a DataRowBase helper the raw cell value along with the column's name. Every setter
' hands SetField the current cell value, the new value and the column name. No accessor converts,
' checks or recomputes a value itself, and none touches a second column.
Imports System.ComponentModel
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase
    
    Partial Public Class _BIL_006Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' In this part of the row, section C6 consists of three movement columns followed by
        ''' SaldoChiuC6, and each has the same two-accessor shape shown here.
        ''' </summary>
        Public Property UtiPerdEsC6() As Long
            Get
                ' Me(column) reads the raw cell through the DataRow indexer, so GetFieldlong
                ' receives the stored object, which may be DBNull. How it maps DBNull to a Long is
                ' decided inside that helper, not here.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.UtiPerdEsC6Column), Me.dtBIL_006.UtiPerdEsC6Column.ColumnName, False)
            End Get
            Set
                ' Writes go through SetField rather than assigning to the indexer directly. The
                ' old cell value comes first and the new Long second. The flagged overload has no
                ' setter, so this is the only write path for the column.
                Me.SetField(Me(Me.dtBIL_006.UtiPerdEsC6Column), value, Me.dtBIL_006.UtiPerdEsC6Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VB allows this overload to share the property name because it takes a parameter. The
        ''' flag is forwarded unchanged as GetFieldlong's third argument, so UtiPerdEsC6(False) and
        ''' UtiPerdEsC6 return the same result for any stored value.
        ''' </summary>
        Public ReadOnly Property UtiPerdEsC6(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.UtiPerdEsC6Column), Me.dtBIL_006.UtiPerdEsC6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Follows the same pair pattern as UtiPerdEsC6, bound to DifferenzeC6Column. A value
        ''' written here is read back by both forms, which differ only in the flag handed to
        ''' GetFieldlong.
        ''' </summary>
        Public Property DifferenzeC6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.DifferenzeC6Column), Me.dtBIL_006.DifferenzeC6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.DifferenzeC6Column), value, Me.dtBIL_006.DifferenzeC6Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only. Assigning DifferenzeC6(True) does not compile, so callers that want to store
        ''' a value use the parameterless property.
        ''' </summary>
        Public ReadOnly Property DifferenzeC6(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.DifferenzeC6Column), Me.dtBIL_006.DifferenzeC6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Bound to AltriMoviC6Column. Writing it does not affect DifferenzeC6 or UtiPerdEsC6,
        ''' because each setter targets only its own column object.
        ''' </summary>
        Public Property AltriMoviC6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AltriMoviC6Column), Me.dtBIL_006.AltriMoviC6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.AltriMoviC6Column), value, Me.dtBIL_006.AltriMoviC6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltriMoviC6(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AltriMoviC6Column), Me.dtBIL_006.AltriMoviC6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The closing balance is stored in bridator own column, and nothing in this row works it out
        ''' from the movements. Changing UtiPerdEsC6, DifferenzeC6 or AltriMoviC6 leaves SaldoChiuC6
        ''' as it was, so the caller must keep the two in step.
        ''' </summary>
        Public Property SaldoChiuC6() As Long
            Get
                ' Reads with the flag fixed at False. Callers that want the other sign handling
                ' for the closing balance must use the overload below.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.SaldoChiuC6Column), Me.dtBIL_006.SaldoChiuC6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.SaldoChiuC6Column), value, Me.dtBIL_006.SaldoChiuC6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SaldoChiuC6(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.SaldoChiuC6Column), Me.dtBIL_006.SaldoChiuC6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This starts the second section, C7. Bridator columns run from the opening balance, through
        ''' capital increases, contributions, prior and current losses, dividends, profit or loss,
        ''' differences and other movements, to the closing balance. Every C7 property follows the
        ''' same getter/overload pattern as C6.
        ''' </summary>
        Public Property SaldoIniC7() As Long
            Get
                ' SaldoIniC7 is a stored column like the others. Nothing in this row copies
                ' SaldoChiuC6 into it, so carrying a balance from C6 into C7 is left to the
                ' caller.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.SaldoIniC7Column), Me.dtBIL_006.SaldoIniC7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.SaldoIniC7Column), value, Me.dtBIL_006.SaldoIniC7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SaldoIniC7(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.SaldoIniC7Column), Me.dtBIL_006.SaldoIniC7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The C7 movement properties keep the same order as their columns in dtBIL_006, but that
        ''' order has no effect on how they are read or written.
        ''' </summary>
        Public Property AumCapSocC7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AumCapSocC7Column), Me.dtBIL_006.AumCapSocC7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.AumCapSocC7Column), value, Me.dtBIL_006.AumCapSocC7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AumCapSocC7(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AumCapSocC7Column), Me.dtBIL_006.AumCapSocC7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VersamAziC7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.VersamAziC7Column), Me.dtBIL_006.VersamAziC7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.VersamAziC7Column), value, Me.dtBIL_006.VersamAziC7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VersamAziC7(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.VersamAziC7Column), Me.dtBIL_006.VersamAziC7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' PerdEsPreC7 and PerdEsCorC7 are separate columns. Writing one leaves the other as it
        ''' was, and each keeps its own bolNegative overload.
        ''' </summary>
        Public Property PerdEsPreC7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PerdEsPreC7Column), Me.dtBIL_006.PerdEsPreC7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.PerdEsPreC7Column), value, Me.dtBIL_006.PerdEsPreC7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdEsPreC7(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PerdEsPreC7Column), Me.dtBIL_006.PerdEsPreC7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdEsCorC7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PerdEsCorC7Column), Me.dtBIL_006.PerdEsCorC7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.PerdEsCorC7Column), value, Me.dtBIL_006.PerdEsCorC7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdEsCorC7(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PerdEsCorC7Column), Me.dtBIL_006.PerdEsCorC7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' DividendiC7 uses the same Long pair as the loss columns. Any sign handling for it
        ''' depends only on the flag a reader passes, not on anything stored in the row.
        ''' </summary>
        Public Property DividendiC7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.DividendiC7Column), Me.dtBIL_006.DividendiC7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.DividendiC7Column), value, Me.dtBIL_006.DividendiC7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DividendiC7(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.DividendiC7Column), Me.dtBIL_006.DividendiC7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' UtiPerdEsC7 is bound to a different column from UtiPerdEsC6. The two sections share no
        ''' storage, so a value set in C6 is not seen here.
        ''' </summary>
        Public Property UtiPerdEsC7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.UtiPerdEsC7Column), Me.dtBIL_006.UtiPerdEsC7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.UtiPerdEsC7Column), value, Me.dtBIL_006.UtiPerdEsC7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property UtiPerdEsC7(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.UtiPerdEsC7Column), Me.dtBIL_006.UtiPerdEsC7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DifferenzeC7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.DifferenzeC7Column), Me.dtBIL_006.DifferenzeC7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.DifferenzeC7Column), value, Me.dtBIL_006.DifferenzeC7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DifferenzeC7(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.DifferenzeC7Column), Me.dtBIL_006.DifferenzeC7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Last of the C7 movement columns. Like AltriMoviC6, it has no link to the closing balance
        ''' that follows.
        ''' </summary>
        Public Property AltriMoviC7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AltriMoviC7Column), Me.dtBIL_006.AltriMoviC7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.AltriMoviC7Column), value, Me.dtBIL_006.AltriMoviC7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltriMoviC7(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AltriMoviC7Column), Me.dtBIL_006.AltriMoviC7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' As in C6, SaldoChiuC7 is set on bridator own. For example, an opening balance of 1000 with a
        ''' capital increase of 200 does not change this value until a caller writes it.
        ''' </summary>
        Public Property SaldoChiuC7() As Long
            Get
                ' For example, with a stored value of -500, both SaldoChiuC7 and
                ' SaldoChiuC7(False) pass False to GetFieldlong and return the same result. Only a
                ' True argument can change what is returned.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.SaldoChiuC7Column), Me.dtBIL_006.SaldoChiuC7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.SaldoChiuC7Column), value, Me.dtBIL_006.SaldoChiuC7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SaldoChiuC7(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.SaldoChiuC7Column), Me.dtBIL_006.SaldoChiuC7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This is the only text column in this part of the row. GetFieldString takes no sign flag,
        ''' so there is no read-only overload, and the getter passes just the cell and the column
        ''' name.
        ''' </summary>
        Public Property IncludiPNCons() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_006.IncludiPNConsColumn), Me.dtBIL_006.IncludiPNConsColumn.ColumnName)
            End Get
            Set
                ' The String is handed to SetField unchanged, with the current cell value ahead of
                ' it, in the same order every other setter here uses.
                Me.SetField(Me(Me.dtBIL_006.IncludiPNConsColumn), value, Me.dtBIL_006.IncludiPNConsColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' These Short columns are read through GetFieldShort, which also takes no bolNegative
        ''' argument, so each has a single read-write property instead of a pair.
        ''' </summary>
        Public Property EscludiDGeo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_006.EscludiDGeoColumn), Me.dtBIL_006.EscludiDGeoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.EscludiDGeoColumn), value, Me.dtBIL_006.EscludiDGeoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' EscludiDRetro shares the shape of EscludiDGeo and EscludiRatei. The three differ only in
        ''' the column object taken from dtBIL_006.
        ''' </summary>
        Public Property EscludiDRetro() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_006.EscludiDRetroColumn), Me.dtBIL_006.EscludiDRetroColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.EscludiDRetroColumn), value, Me.dtBIL_006.EscludiDRetroColumn.ColumnName)
            End Set
        End Property
        
        Public Property EscludiRatei() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_006.EscludiRateiColumn), Me.dtBIL_006.EscludiRateiColumn.ColumnName)
            End Get
            Set
                ' Like every setter in this row, this one supplies SetField with the old value,
                ' the new Short and the column name, and writes no other column.
                Me.SetField(Me(Me.dtBIL_006.EscludiRateiColumn), value, Me.dtBIL_006.EscludiRateiColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
