' Gives typed read/write access to the cells of one row type nested in a partial dataset class.
' Every accessor gets its column object from dtBIL_301 and uses it twice: once to index the row
' for the current cell value, and once for the column name, which is passed alongside. Reads go to
' a base getter picked by the property's type (GetFieldString, GetFieldDec or GetFieldShort).
' Writes go to SetField with the current cell, the new value and the name. The shown members
' declare no fields of their own, so the row's column storage holds all values and properties can
' be used in any order.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_301Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each String property in this class follows the same shape, so adding a column here means
        ''' copying one block and pointing both accessors at the matching column property on
        ''' dtBIL_301.
        ''' </summary>
        Public Property DesPro1() As String
            Get
                ' Me(column) indexes the DataRow by its DataColumn and yields an Object that may
                ' be DBNull. Turning it into a String is therefore left entirely to
                ' GetFieldString, which also receives the column name.
                Return GetFieldString(Me(dtBIL_301.DesPro1Column), dtBIL_301.DesPro1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The first argument reads the cell as it stands before the write. SetField
                ' therefore gets the existing value, the new value and the column name together,
                ' in that order.
                SetField(Me(dtBIL_301.DesPro1Column), value, dtBIL_301.DesPro1Column.ColumnName)
            End Set
        End Property

        Public Property NumRea1() As String
            Get
                Return GetFieldString(Me(dtBIL_301.NumRea1Column), dtBIL_301.NumRea1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.NumRea1Column), value, dtBIL_301.NumRea1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Decimal columns are read through GetFieldDec rather than GetFieldString. The property
        ''' type and the helper must agree, or the Get would have to convert the helper's result.
        ''' </summary>
        Public Property CapSocEuro() As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_301.CapSocEuroColumn), dtBIL_301.CapSocEuroColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dtBIL_301.CapSocEuroColumn), value, dtBIL_301.CapSocEuroColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic lets a property be overloaded by its parameter list. Both row.CapSocEuro
        ''' and row.CapSocEuro(True) read the same CapSocEuro column, and this form only adds the
        ''' flag as a third argument to GetFieldDec. Because it is ReadOnly, assignments must use
        ''' the parameterless property above.
        ''' </summary>
        Public ReadOnly Property CapSocEuro(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_301.CapSocEuroColumn), dtBIL_301.CapSocEuroColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' NumAzioni has the same pair of forms as CapSocEuro: a read/write Decimal and a read-only
        ''' overload that forwards bolNegative.
        ''' </summary>
        Public Property NumAzioni() As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_301.NumAzioniColumn), dtBIL_301.NumAzioniColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dtBIL_301.NumAzioniColumn), value, dtBIL_301.NumAzioniColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like the other Boolean overloads, this one takes no default for bolNegative. Every call
        ''' through this form must pass True or False explicitly.
        ''' </summary>
        Public ReadOnly Property NumAzioni(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_301.NumAzioniColumn), dtBIL_301.NumAzioniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SotCapitale() As String
            Get
                Return GetFieldString(Me(dtBIL_301.SotCapitaleColumn), dtBIL_301.SotCapitaleColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.SotCapitaleColumn), value, dtBIL_301.SotCapitaleColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CapVersEuro is one of three Decimal columns in this class, and each of them has the
        ''' extra read-only flag overload; the String and Short properties have none.
        ''' </summary>
        Public Property CapVersEuro() As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_301.CapVersEuroColumn), dtBIL_301.CapVersEuroColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dtBIL_301.CapVersEuroColumn), value, dtBIL_301.CapVersEuroColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag is forwarded unchanged. For example, row.CapVersEuro(False) and
        ''' row.CapVersEuro(True) differ only in the third argument handed to GetFieldDec for the
        ''' same column.
        ''' </summary>
        Public ReadOnly Property CapVersEuro(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_301.CapVersEuroColumn), dtBIL_301.CapVersEuroColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ComCamCom() As String
            Get
                Return GetFieldString(Me(dtBIL_301.ComCamComColumn), dtBIL_301.ComCamComColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.ComCamComColumn), value, dtBIL_301.ComCamComColumn.ColumnName)
            End Set
        End Property

        Public Property NomeTrib() As String
            Get
                Return GetFieldString(Me(dtBIL_301.NomeTribColumn), dtBIL_301.NomeTribColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.NomeTribColumn), value, dtBIL_301.NomeTribColumn.ColumnName)
            End Set
        End Property

        Public Property QuotaBorsa() As String
            Get
                Return GetFieldString(Me(dtBIL_301.QuotaBorsaColumn), dtBIL_301.QuotaBorsaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.QuotaBorsaColumn), value, dtBIL_301.QuotaBorsaColumn.ColumnName)
            End Set
        End Property

        Public Property AlboCooperativo() As String
            Get
                Return GetFieldString(Me(dtBIL_301.AlboCooperativoColumn), dtBIL_301.AlboCooperativoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.AlboCooperativoColumn), value, dtBIL_301.AlboCooperativoColumn.ColumnName)
            End Set
        End Property

        Public Property SocDir() As String
            Get
                Return GetFieldString(Me(dtBIL_301.SocDirColumn), dtBIL_301.SocDirColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.SocDirColumn), value, dtBIL_301.SocDirColumn.ColumnName)
            End Set
        End Property

        Public Property CodiceAtti() As String
            Get
                Return GetFieldString(Me(dtBIL_301.CodiceAttiColumn), dtBIL_301.CodiceAttiColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.CodiceAttiColumn), value, dtBIL_301.CodiceAttiColumn.ColumnName)
            End Set
        End Property

        Public Property DescrAtt() As String
            Get
                Return GetFieldString(Me(dtBIL_301.DescrAttColumn), dtBIL_301.DescrAttColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.DescrAttColumn), value, dtBIL_301.DescrAttColumn.ColumnName)
            End Set
        End Property

        Public Property DenomCapo() As String
            Get
                Return GetFieldString(Me(dtBIL_301.DenomCapoColumn), dtBIL_301.DenomCapoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.DenomCapoColumn), value, dtBIL_301.DenomCapoColumn.ColumnName)
            End Set
        End Property

        Public Property CodEst() As String
            Get
                Return GetFieldString(Me(dtBIL_301.CodEstColumn), dtBIL_301.CodEstColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.CodEstColumn), value, dtBIL_301.CodEstColumn.ColumnName)
            End Set
        End Property

        Public Property Estero() As String
            Get
                Return GetFieldString(Me(dtBIL_301.EsteroColumn), dtBIL_301.EsteroColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.EsteroColumn), value, dtBIL_301.EsteroColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' IndicazioneXBRL is the only Short-typed property here, so it alone uses GetFieldShort.
        ''' If the column's type changed, both the helper and the property type would need to change
        ''' together.
        ''' </summary>
        Public Property IndicazioneXBRL() As Short
            Get
                Return GetFieldShort(Me(dtBIL_301.IndicazioneXBRLColumn), dtBIL_301.IndicazioneXBRLColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The same SetField name is called with String, Decimal and Short values across
                ' this class. The value's declared type is whatever the property exposes, here
                ' Short.
                SetField(Me(dtBIL_301.IndicazioneXBRLColumn), value, dtBIL_301.IndicazioneXBRLColumn.ColumnName)
            End Set
        End Property

        Public Property SocLiquida() As String
            Get
                Return GetFieldString(Me(dtBIL_301.SocLiquidaColumn), dtBIL_301.SocLiquidaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.SocLiquidaColumn), value, dtBIL_301.SocLiquidaColumn.ColumnName)
            End Set
        End Property

        Public Property SocUnico() As String
            Get
                Return GetFieldString(Me(dtBIL_301.SocUnicoColumn), dtBIL_301.SocUnicoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.SocUnicoColumn), value, dtBIL_301.SocUnicoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Filler properties are wired exactly like the named columns. Each is an ordinary
        ''' read/write String bound to its own column on dtBIL_301.
        ''' </summary>
        Public Property Filler02() As String
            Get
                Return GetFieldString(Me(dtBIL_301.Filler02Column), dtBIL_301.Filler02Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.Filler02Column), value, dtBIL_301.Filler02Column.ColumnName)
            End Set
        End Property

        Public Property Filler03() As String
            Get
                Return GetFieldString(Me(dtBIL_301.Filler03Column), dtBIL_301.Filler03Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.Filler03Column), value, dtBIL_301.Filler03Column.ColumnName)
            End Set
        End Property

        Public Property Filler04() As String
            Get
                Return GetFieldString(Me(dtBIL_301.Filler04Column), dtBIL_301.Filler04Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.Filler04Column), value, dtBIL_301.Filler04Column.ColumnName)
            End Set
        End Property

        Public Property Filler05() As String
            Get
                Return GetFieldString(Me(dtBIL_301.Filler05Column), dtBIL_301.Filler05Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.Filler05Column), value, dtBIL_301.Filler05Column.ColumnName)
            End Set
        End Property

        Public Property Filler06() As String
            Get
                Return GetFieldString(Me(dtBIL_301.Filler06Column), dtBIL_301.Filler06Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.Filler06Column), value, dtBIL_301.Filler06Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Filler07 is the last column exposed. A column added to dtBIL_301 stays reachable only
        ''' through the untyped row indexer until a matching property is written in this class.
        ''' </summary>
        Public Property Filler07() As String
            Get
                Return GetFieldString(Me(dtBIL_301.Filler07Column), dtBIL_301.Filler07Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.Filler07Column), value, dtBIL_301.Filler07Column.ColumnName)
            End Set
        End Property
    End Class

End Class
