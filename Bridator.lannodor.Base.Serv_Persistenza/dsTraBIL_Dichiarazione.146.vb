' Gives typed read and write access to the fields of one row, as a row class nested in the
' dsTraBIL_Dichiarazione dataset, using the column objects that dtBIL_088 exposes. Each getter
' fetches the raw cell through the DataRow indexer, keyed by a column object. It hands that cell,
' with the column's name, to a base-class helper chosen by the property type: GetFieldString for
' String properties and GetFieldShort for Short ones. Each setter reads the current cell the same
' way and passes it, the new value and the column name to SetField. All conversion and storage
' rules therefore live in DataRowBase, and this class keeps no state beyond the underlying row.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_088Row
        Inherits DataRowBase

#Region "public properties"
        ''' <summary>
        ''' Each accessor reaches bridator column through the column object, not by position. The order
        ''' of properties here has no effect on which field they map to, and need not follow the
        ''' table's column order.
        ''' </summary>
        Public Property Filler08() As String
            Get
                ' Me.Item with a DataColumn argument throws if that column does not belong to this
                ' row's table, and reading the current value of a deleted row also throws. So
                ' every property here needs dtBIL_088 to describe this row's own table and the row
                ' to be live.
                Return Me.GetFieldString(Me.Item(dtBIL_088.Filler08Column), dtBIL_088.Filler08Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter reads the cell before writing. The current value goes to SetField as
                ' its first argument, next to the incoming value and the column name, so calling a
                ' setter on a deleted row fails the same way a getter does.
                Me.SetField(Me.Item(dtBIL_088.Filler08Column), value, dtBIL_088.Filler08Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Each property names its column twice: once as the column object for the indexer and once
        ''' through ColumnName. When adding or editing a property, both must point to the same
        ''' column, or the helper will receive one field's value labelled with another field's name.
        ''' </summary>
        Public Property Filler09() As String
            Get
                Return Me.GetFieldString(Me.Item(dtBIL_088.Filler09Column), dtBIL_088.Filler09Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dtBIL_088.Filler09Column), value, dtBIL_088.Filler09Column.ColumnName)
            End Set
        End Property
        Public Property Filler10() As String
            Get
                Return Me.GetFieldString(Me.Item(dtBIL_088.Filler10Column), dtBIL_088.Filler10Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dtBIL_088.Filler10Column), value, dtBIL_088.Filler10Column.ColumnName)
            End Set
        End Property
        Public Property SchemaNotaInte() As Short
            Get
                ' For Short properties, how a DBNull or non-numeric cell becomes a Short is
                ' decided entirely by GetFieldShort. This getter adds no null handling of its own.
                Return Me.GetFieldShort(Me.Item(dtBIL_088.SchemaNotaInteColumn), dtBIL_088.SchemaNotaInteColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Values are written as Short, so anything outside -32768 to 32767 must be
                ' narrowed before it reaches this setter. In Visual Basic, CShort on a larger
                ' out-of-range integer, such as 40000, raises OverflowException at the caller.
                Me.SetField(Me.Item(dtBIL_088.SchemaNotaInteColumn), value, dtBIL_088.SchemaNotaInteColumn.ColumnName)
            End Set
        End Property
        Public Property CompBilOrd() As String
            Get
                Return Me.GetFieldString(Me.Item(dtBIL_088.CompBilOrdColumn), dtBIL_088.CompBilOrdColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dtBIL_088.CompBilOrdColumn), value, dtBIL_088.CompBilOrdColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' XBRLSenzaImporti, XBRLConDichConf and GenXBRLConConf are typed String, so whatever they
        ''' hold is read and written as text. Any comparison of their values is left to the code
        ''' that uses them.
        ''' </summary>
        Public Property XBRLSenzaImporti() As String
            Get
                Return Me.GetFieldString(Me.Item(dtBIL_088.XBRLSenzaImportiColumn), dtBIL_088.XBRLSenzaImportiColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dtBIL_088.XBRLSenzaImportiColumn), value, dtBIL_088.XBRLSenzaImportiColumn.ColumnName)
            End Set
        End Property
        Public Property XBRLConDichConf() As String
            Get
                Return Me.GetFieldString(Me.Item(dtBIL_088.XBRLConDichConfColumn), dtBIL_088.XBRLConDichConfColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dtBIL_088.XBRLConDichConfColumn), value, dtBIL_088.XBRLConDichConfColumn.ColumnName)
            End Set
        End Property
        Public Property MetodoRendiconto() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dtBIL_088.MetodoRendicontoColumn), dtBIL_088.MetodoRendicontoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me.Item(dtBIL_088.MetodoRendicontoColumn), value, dtBIL_088.MetodoRendicontoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' TassoUtilizzata and TassoUtilizzataCon map to two separate column objects. Setting one
        ''' leaves the other unchanged, and nothing here keeps them consistent with each other.
        ''' </summary>
        Public Property TassoUtilizzata() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dtBIL_088.TassoUtilizzataColumn), dtBIL_088.TassoUtilizzataColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me.Item(dtBIL_088.TassoUtilizzataColumn), value, dtBIL_088.TassoUtilizzataColumn.ColumnName)
            End Set
        End Property
        Public Property TassoUtilizzataCon() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dtBIL_088.TassoUtilizzataConColumn), dtBIL_088.TassoUtilizzataConColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me.Item(dtBIL_088.TassoUtilizzataConColumn), value, dtBIL_088.TassoUtilizzataConColumn.ColumnName)
            End Set
        End Property
        Public Property GenXBRLConConf() As String
            Get
                Return Me.GetFieldString(Me.Item(dtBIL_088.GenXBRLConConfColumn), dtBIL_088.GenXBRLConConfColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dtBIL_088.GenXBRLConConfColumn), value, dtBIL_088.GenXBRLConConfColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A property's declared type decides which getter helper runs. Changing EscludiBilancio or
        ''' FormatoFile from Short to String also means switching GetFieldShort to GetFieldString,
        ''' and the column's DataType must accept the new type.
        ''' </summary>
        Public Property EscludiBilancio() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dtBIL_088.EscludiBilancioColumn), dtBIL_088.EscludiBilancioColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me.Item(dtBIL_088.EscludiBilancioColumn), value, dtBIL_088.EscludiBilancioColumn.ColumnName)
            End Set
        End Property
        Public Property FormatoFile() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dtBIL_088.FormatoFileColumn), dtBIL_088.FormatoFileColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me.Item(dtBIL_088.FormatoFileColumn), value, dtBIL_088.FormatoFileColumn.ColumnName)
            End Set
        End Property
        Public Property MailXbrlDoc() As String
            Get
                Return Me.GetFieldString(Me.Item(dtBIL_088.MailXbrlDocColumn), dtBIL_088.MailXbrlDocColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dtBIL_088.MailXbrlDocColumn), value, dtBIL_088.MailXbrlDocColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Messaggi follows the Short pattern, so reading it relies on GetFieldShort's conversion
        ''' of the stored cell, like every other Short property in this class.
        ''' </summary>
        Public Property Messaggi() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dtBIL_088.MessaggiColumn), dtBIL_088.MessaggiColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me.Item(dtBIL_088.MessaggiColumn), value, dtBIL_088.MessaggiColumn.ColumnName)
            End Set
        End Property
        Public Property StartUp() As String
            Get
                Return Me.GetFieldString(Me.Item(dtBIL_088.StartUpColumn), dtBIL_088.StartUpColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dtBIL_088.StartUpColumn), value, dtBIL_088.StartUpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Rich_N properties share one String pattern, but their suffixes do not form a
        ''' contiguous series: N96 and N98 appear, and N06 comes before N05. Code that builds
        ''' property or column names from a counter cannot assume every number in a range exists.
        ''' </summary>
        Public Property Rich_N01() As String
            Get
                Return Me.GetFieldString(Me.Item(dtBIL_088.Rich_N01Column), dtBIL_088.Rich_N01Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dtBIL_088.Rich_N01Column), value, dtBIL_088.Rich_N01Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This Filler sits between Rich_N01 and Rich_N02. Bridator place has no bearing on the column
        ''' it maps to.
        ''' </summary>
        Public Property Filler11() As String
            Get
                Return Me.GetFieldString(Me.Item(dtBIL_088.Filler11Column), dtBIL_088.Filler11Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dtBIL_088.Filler11Column), value, dtBIL_088.Filler11Column.ColumnName)
            End Set
        End Property
        Public Property Rich_N02() As String
            Get
                Return Me.GetFieldString(Me.Item(dtBIL_088.Rich_N02Column), dtBIL_088.Rich_N02Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dtBIL_088.Rich_N02Column), value, dtBIL_088.Rich_N02Column.ColumnName)
            End Set
        End Property
        Public Property Rich_N03() As String
            Get
                Return Me.GetFieldString(Me.Item(dtBIL_088.Rich_N03Column), dtBIL_088.Rich_N03Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dtBIL_088.Rich_N03Column), value, dtBIL_088.Rich_N03Column.ColumnName)
            End Set
        End Property
        Public Property Rich_N96() As String
            Get
                ' Rich_N96 uses its own column object, like the others. Its suffix number says
                ' nothing about where it sits among the table's columns.
                Return Me.GetFieldString(Me.Item(dtBIL_088.Rich_N96Column), dtBIL_088.Rich_N96Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dtBIL_088.Rich_N96Column), value, dtBIL_088.Rich_N96Column.ColumnName)
            End Set
        End Property
        Public Property Rich_N98() As String
            Get
                Return Me.GetFieldString(Me.Item(dtBIL_088.Rich_N98Column), dtBIL_088.Rich_N98Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dtBIL_088.Rich_N98Column), value, dtBIL_088.Rich_N98Column.ColumnName)
            End Set
        End Property
        Public Property Rich_N04() As String
            Get
                Return Me.GetFieldString(Me.Item(dtBIL_088.Rich_N04Column), dtBIL_088.Rich_N04Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dtBIL_088.Rich_N04Column), value, dtBIL_088.Rich_N04Column.ColumnName)
            End Set
        End Property
        Public Property Rich_N06() As String
            Get
                Return Me.GetFieldString(Me.Item(dtBIL_088.Rich_N06Column), dtBIL_088.Rich_N06Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dtBIL_088.Rich_N06Column), value, dtBIL_088.Rich_N06Column.ColumnName)
            End Set
        End Property
        Public Property Rich_N05() As String
            Get
                Return Me.GetFieldString(Me.Item(dtBIL_088.Rich_N05Column), dtBIL_088.Rich_N05Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dtBIL_088.Rich_N05Column), value, dtBIL_088.Rich_N05Column.ColumnName)
            End Set
        End Property
        Public Property Rich_N07() As String
            Get
                Return Me.GetFieldString(Me.Item(dtBIL_088.Rich_N07Column), dtBIL_088.Rich_N07Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dtBIL_088.Rich_N07Column), value, dtBIL_088.Rich_N07Column.ColumnName)
            End Set
        End Property
        Public Property Rich_N08() As String
            Get
                Return Me.GetFieldString(Me.Item(dtBIL_088.Rich_N08Column), dtBIL_088.Rich_N08Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' As with every setter here, the write goes through SetField rather than assigning
                ' Me.Item directly. Whatever DataRowBase does on write therefore applies the same
                ' way to every field, including this last one.
                Me.SetField(Me.Item(dtBIL_088.Rich_N08Column), value, dtBIL_088.Rich_N08Column.ColumnName)
            End Set
        End Property
#End Region

    End Class

End Class
