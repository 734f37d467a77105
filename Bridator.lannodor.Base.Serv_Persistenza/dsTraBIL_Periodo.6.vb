' Extends the dataset dsTraBIL_Periodo with a typed row, _BIL_001Row, whose properties expose the
' columns of the dtBIL_001 table as String, Decimal and Int16 values. Every getter reads the raw
' cell through the DataRow indexer Item, using a column object from dtBIL_001. It passes that
' cell, with the column's name, to one of the row's typed GetField helpers. Every setter passes
' the new value, the same cell and the column name to SetField. Each Decimal field also has a
' read-only overload that takes bolNegative, which the parameterless getter always fixes to False.
' The properties shown keep no state of their own, so every read and write goes straight to the
' underlying cell.
Partial Public Class dsTraBIL_Periodo
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "Classe _BIL_001Row: Riga [001] del tracciato Bilancio"

    Partial Public Class _BIL_001Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "Proprietà Dichiarate"

#End Region

#Region "Proprietà generate dai dati del database"

        ''' <summary>
        ''' String fields like this one read with GetFieldString and write with SetField, and both
        ''' receive the cell from Item and the same column's name; if a property is moved to another
        ''' column, the getter and setter must change together or they will address different cells.
        ''' </summary>
        Public Property NumRea1() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.NumRea1Column), Me.dtBIL_001.NumRea1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.NumRea1Column), Value, Me.dtBIL_001.NumRea1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This parameterless Decimal getter always passes False as the third argument of
        ''' GetFieldDec, so callers who need the other setting must use the overload below; only
        ''' this form has a setter, so every write to the capital amount goes through here.
        ''' </summary>
        Public Property CapSocEuro() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dtBIL_001.CapSocEuroColumn), Me.dtBIL_001.CapSocEuroColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dtBIL_001.CapSocEuroColumn), Value, Me.dtBIL_001.CapSocEuroColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload passes bolNegative to GetFieldDec unchanged, so
        ''' CapSocEuro(False) and plain CapSocEuro go through exactly the same call; VB resolves the
        ''' two by argument count, so they never clash.
        ''' </summary>
        Public ReadOnly Property CapSocEuro(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dtBIL_001.CapSocEuroColumn), Me.dtBIL_001.CapSocEuroColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This field is stored as Decimal rather than an integer type and goes through the same
        ''' GetFieldDec path as the amount fields, so it also gets a bolNegative overload.
        ''' </summary>
        Public Property NumAzioni() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dtBIL_001.NumAzioniColumn), Me.dtBIL_001.NumAzioniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dtBIL_001.NumAzioniColumn), Value, Me.dtBIL_001.NumAzioniColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload follows the same pattern as CapSocEuro(bolNegative): it can only be read,
        ''' so an assignment such as NumAzioni = x always binds to the parameterless property above.
        ''' </summary>
        Public ReadOnly Property NumAzioni(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dtBIL_001.NumAzioniColumn), Me.dtBIL_001.NumAzioniColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This value is typed String although it sits among the Decimal capital fields, so it has
        ''' no bolNegative overload and returns whatever GetFieldString yields for the cell.
        ''' </summary>
        Public Property SotCapitale() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.SotCapitaleColumn), Me.dtBIL_001.SotCapitaleColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.SotCapitaleColumn), Value, Me.dtBIL_001.SotCapitaleColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the third Decimal pair with the same split: writes go through this property, and
        ''' reads with a chosen flag use the overload that follows it.
        ''' </summary>
        Public Property CapVersEuro() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dtBIL_001.CapVersEuroColumn), Me.dtBIL_001.CapVersEuroColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dtBIL_001.CapVersEuroColumn), Value, Me.dtBIL_001.CapVersEuroColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CapVersEuro(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dtBIL_001.CapVersEuroColumn), Me.dtBIL_001.CapVersEuroColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This property applies no trimming, padding or length check of its own; the assigned
        ''' String goes straight to SetField with the column name.
        ''' </summary>
        Public Property ComCamCom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.ComCamComColumn), Me.dtBIL_001.ComCamComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.ComCamComColumn), Value, Me.dtBIL_001.ComCamComColumn.ColumnName)
            End Set
        End Property

        Public Property NomeTrib() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.NomeTribColumn), Me.dtBIL_001.NomeTribColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.NomeTribColumn), Value, Me.dtBIL_001.NomeTribColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This value is held as a String rather than a Boolean, so any yes/no meaning is left to
        ''' whatever text the caller stores and reads back.
        ''' </summary>
        Public Property QuotaBorsa() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.QuotaBorsaColumn), Me.dtBIL_001.QuotaBorsaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.QuotaBorsaColumn), Value, Me.dtBIL_001.QuotaBorsaColumn.ColumnName)
            End Set
        End Property

        Public Property AlboCooperativo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.AlboCooperativoColumn), Me.dtBIL_001.AlboCooperativoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.AlboCooperativoColumn), Value, Me.dtBIL_001.AlboCooperativoColumn.ColumnName)
            End Set
        End Property

        Public Property SocDir() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.SocDirColumn), Me.dtBIL_001.SocDirColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.SocDirColumn), Value, Me.dtBIL_001.SocDirColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each column is bound separately, so writing CodiceAtti leaves DescrAtt unchanged and
        ''' callers must set both when they need to stay consistent.
        ''' </summary>
        Public Property CodiceAtti() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.CodiceAttiColumn), Me.dtBIL_001.CodiceAttiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.CodiceAttiColumn), Value, Me.dtBIL_001.CodiceAttiColumn.ColumnName)
            End Set
        End Property

        Public Property DescrAtt() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.DescrAttColumn), Me.dtBIL_001.DescrAttColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.DescrAttColumn), Value, Me.dtBIL_001.DescrAttColumn.ColumnName)
            End Set
        End Property

        Public Property DenomCapo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.DenomCapoColumn), Me.dtBIL_001.DenomCapoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.DenomCapoColumn), Value, Me.dtBIL_001.DenomCapoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodEst and Estero map to two distinct columns, and setting one never updates the other.
        ''' </summary>
        Public Property CodEst() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.CodEstColumn), Me.dtBIL_001.CodEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.CodEstColumn), Value, Me.dtBIL_001.CodEstColumn.ColumnName)
            End Set
        End Property

        Public Property Estero() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.EsteroColumn), Me.dtBIL_001.EsteroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.EsteroColumn), Value, Me.dtBIL_001.EsteroColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the only Int16 field of the row, so it reads through GetFieldShort instead of
        ''' the String or Decimal helpers; the setter passes the Int16 value to the same SetField
        ''' call used elsewhere.
        ''' </summary>
        Public Property IndicazioneXBRL() As Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dtBIL_001.IndicazioneXBRLColumn), Me.dtBIL_001.IndicazioneXBRLColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me.Item(Me.dtBIL_001.IndicazioneXBRLColumn), Value, Me.dtBIL_001.IndicazioneXBRLColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This field is a plain String accessor like SocUnico below, so no cross-field rule
        ''' between them is enforced in these properties.
        ''' </summary>
        Public Property SocLiquida() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.SocLiquidaColumn), Me.dtBIL_001.SocLiquidaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.SocLiquidaColumn), Value, Me.dtBIL_001.SocLiquidaColumn.ColumnName)
            End Set
        End Property

        Public Property SocUnico() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.SocUnicoColumn), Me.dtBIL_001.SocUnicoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.SocUnicoColumn), Value, Me.dtBIL_001.SocUnicoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Filler columns get full read and write access like any other field. In this row they
        ''' run from Filler02 to Filler09, and each property is bound only to its own column.
        ''' </summary>
        Public Property Filler02() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.Filler02Column), Me.dtBIL_001.Filler02Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.Filler02Column), Value, Me.dtBIL_001.Filler02Column.ColumnName)
            End Set
        End Property

        Public Property Filler03() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.Filler03Column), Me.dtBIL_001.Filler03Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.Filler03Column), Value, Me.dtBIL_001.Filler03Column.ColumnName)
            End Set
        End Property

        Public Property Filler04() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.Filler04Column), Me.dtBIL_001.Filler04Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.Filler04Column), Value, Me.dtBIL_001.Filler04Column.ColumnName)
            End Set
        End Property

        Public Property Filler05() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.Filler05Column), Me.dtBIL_001.Filler05Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.Filler05Column), Value, Me.dtBIL_001.Filler05Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Renaming or removing one Filler column in dtBIL_001 means updating the matching property
        ''' here, because each getter and setter names its column explicitly.
        ''' </summary>
        Public Property Filler06() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.Filler06Column), Me.dtBIL_001.Filler06Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.Filler06Column), Value, Me.dtBIL_001.Filler06Column.ColumnName)
            End Set
        End Property

        Public Property Filler07() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.Filler07Column), Me.dtBIL_001.Filler07Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.Filler07Column), Value, Me.dtBIL_001.Filler07Column.ColumnName)
            End Set
        End Property

        Public Property Filler08() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.Filler08Column), Me.dtBIL_001.Filler08Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtBIL_001.Filler08Column), Value, Me.dtBIL_001.Filler08Column.ColumnName)
            End Set
        End Property

        Public Property Filler09() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_001.Filler09Column), Me.dtBIL_001.Filler09Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' As with every setter here, nothing is cached in the row object, so a later read
                ' of Filler09 returns what GetFieldString makes of the value SetField left in the
                ' cell.
                Me.SetField(Me.Item(Me.dtBIL_001.Filler09Column), Value, Me.dtBIL_001.Filler09Column.ColumnName)
            End Set
        End Property

#End Region

    End Class
#End Region

End Class
