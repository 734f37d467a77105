Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    '''<summary>
    '''Rappresenta il tipo fortemente tipizzato di righe in tabella di dati.
    '''</summary>
    Partial Public Class _BIL_001Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        '''<summary> Ottiene i dati corrispondenti al campo [IndResAmm] come tipo String. </summary>
        Public Property IndResAmm As String
            Get
                ' The cell arrives as an Object taken from the row's current version. An unset
                ' cell is DBNull.Value rather than Nothing, so what a caller sees for an empty
                ' field is decided by GetFieldString, not here. The column object and the column
                ' name are supplied separately and must name the same column. A mismatch would
                ' read one field while reporting another.
                Return GetFieldString(Me(dtBIL_001.IndResAmmColumn), dtBIL_001.IndResAmmColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The current cell value is read before the new value is handed over. On a deleted
                ' row the setter therefore fails with DeletedRowInaccessibleException before
                ' SetField runs. This property adds no check of bridator own; whether the value is
                ' stored, converted or rejected is left to SetField.
                SetField(Me(dtBIL_001.IndResAmmColumn), value, dtBIL_001.IndResAmmColumn.ColumnName)
            End Set
        End Property

        '''<summary> Ottiene i dati corrispondenti al campo [TelefonoAmm] come tipo String. </summary>
        Public Property TelefonoAmm As String
            Get
                Return GetFieldString(Me(dtBIL_001.TelefonoAmmColumn), dtBIL_001.TelefonoAmmColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.TelefonoAmmColumn), value, dtBIL_001.TelefonoAmmColumn.ColumnName)
            End Set
        End Property

        '''<summary> Ottiene i dati corrispondenti al campo [EMailAmm] come tipo String. </summary>
        Public Property EMailAmm As String
            Get
                Return GetFieldString(Me(dtBIL_001.EMailAmmColumn), dtBIL_001.EMailAmmColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.EMailAmmColumn), value, dtBIL_001.EMailAmmColumn.ColumnName)
            End Set
        End Property

        '''<summary> Ottiene i dati corrispondenti al campo [CodFisLiq] come tipo String. </summary>
        Public Property CodFisLiq As String
            Get
                ' The tax code is a plain string here. This property enforces no length, case or
                ' format, so any such rule must come from SetField or the table schema.
                Return GetFieldString(Me(dtBIL_001.CodFisLiqColumn), dtBIL_001.CodFisLiqColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.CodFisLiqColumn), value, dtBIL_001.CodFisLiqColumn.ColumnName)
            End Set
        End Property

        '''<summary> Ottiene i dati corrispondenti al campo [CodComResLiq] come tipo String. </summary>
        Public Property CodComResLiq As String
            Get
                ' The municipality code and the municipality name are independent columns. Setting
                ' one never updates the other, so keeping them consistent is up to the caller or
                ' SetField.
                Return GetFieldString(Me(dtBIL_001.CodComResLiqColumn), dtBIL_001.CodComResLiqColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.CodComResLiqColumn), value, dtBIL_001.CodComResLiqColumn.ColumnName)
            End Set
        End Property

        '''<summary> Ottiene i dati corrispondenti al campo [ComResLiq] come tipo String. </summary>
        Public Property ComResLiq As String
            Get
                Return GetFieldString(Me(dtBIL_001.ComResLiqColumn), dtBIL_001.ComResLiqColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.ComResLiqColumn), value, dtBIL_001.ComResLiqColumn.ColumnName)
            End Set
        End Property

        '''<summary> Ottiene i dati corrispondenti al campo [PrResLiq] come tipo String. </summary>
        Public Property PrResLiq As String
            Get
                Return GetFieldString(Me(dtBIL_001.PrResLiqColumn), dtBIL_001.PrResLiqColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.PrResLiqColumn), value, dtBIL_001.PrResLiqColumn.ColumnName)
            End Set
        End Property

        '''<summary> Ottiene i dati corrispondenti al campo [CapResLiq] come tipo String. </summary>
        Public Property CapResLiq As String
            Get
                Return GetFieldString(Me(dtBIL_001.CapResLiqColumn), dtBIL_001.CapResLiqColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.CapResLiqColumn), value, dtBIL_001.CapResLiqColumn.ColumnName)
            End Set
        End Property

        '''<summary> Ottiene i dati corrispondenti al campo [IndResLiq] come tipo String. </summary>
        Public Property IndResLiq As String
            Get
                Return GetFieldString(Me(dtBIL_001.IndResLiqColumn), dtBIL_001.IndResLiqColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.IndResLiqColumn), value, dtBIL_001.IndResLiqColumn.ColumnName)
            End Set
        End Property

        '''<summary> Ottiene i dati corrispondenti al campo [TelefonoLiq] come tipo String. </summary>
        Public Property TelefonoLiq As String
            Get
                Return GetFieldString(Me(dtBIL_001.TelefonoLiqColumn), dtBIL_001.TelefonoLiqColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.TelefonoLiqColumn), value, dtBIL_001.TelefonoLiqColumn.ColumnName)
            End Set
        End Property

        '''<summary> Ottiene i dati corrispondenti al campo [EMailLiq] come tipo String. </summary>
        Public Property EMailLiq As String
            Get
                Return GetFieldString(Me(dtBIL_001.EMailLiqColumn), dtBIL_001.EMailLiqColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.EMailLiqColumn), value, dtBIL_001.EMailLiqColumn.ColumnName)
            End Set
        End Property

        '''<summary> Ottiene i dati corrispondenti al campo [CodFisColleLiqui1] come tipo String. </summary>
        Public Property CodFisColleLiqui1 As String
            Get
                ' The two co-liquidator groups repeat the liquidator accessors with the suffixes 1
                ' and 2. When copying an accessor, change the suffix in all four column references
                ' of the getter and setter. Otherwise one property reads or overwrites the other
                ' person's field while reporting bridator own name.
                Return GetFieldString(Me(dtBIL_001.CodFisColleLiqui1Column), dtBIL_001.CodFisColleLiqui1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.CodFisColleLiqui1Column), value, dtBIL_001.CodFisColleLiqui1Column.ColumnName)
            End Set
        End Property

        '''<summary> Ottiene i dati corrispondenti al campo [CodComResColleLiqui1] come tipo String. </summary>
        Public Property CodComResColleLiqui1 As String
            Get
                Return GetFieldString(Me(dtBIL_001.CodComResColleLiqui1Column), dtBIL_001.CodComResColleLiqui1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.CodComResColleLiqui1Column), value, dtBIL_001.CodComResColleLiqui1Column.ColumnName)
            End Set
        End Property

        '''<summary> Ottiene i dati corrispondenti al campo [ComResColleLiqui1] come tipo String. </summary>
        Public Property ComResColleLiqui1 As String
            Get
                Return GetFieldString(Me(dtBIL_001.ComResColleLiqui1Column), dtBIL_001.ComResColleLiqui1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.ComResColleLiqui1Column), value, dtBIL_001.ComResColleLiqui1Column.ColumnName)
            End Set
        End Property

        '''<summary> Ottiene i dati corrispondenti al campo [PrResColleLiqui1] come tipo String. </summary>
        Public Property PrResColleLiqui1 As String
            Get
                Return GetFieldString(Me(dtBIL_001.PrResColleLiqui1Column), dtBIL_001.PrResColleLiqui1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.PrResColleLiqui1Column), value, dtBIL_001.PrResColleLiqui1Column.ColumnName)
            End Set
        End Property

        '''<summary> Ottiene i dati corrispondenti al campo [CapResColleLiqui1] come tipo String. </summary>
        Public Property CapResColleLiqui1 As String
            Get
                Return GetFieldString(Me(dtBIL_001.CapResColleLiqui1Column), dtBIL_001.CapResColleLiqui1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.CapResColleLiqui1Column), value, dtBIL_001.CapResColleLiqui1Column.ColumnName)
            End Set
        End Property

        '''<summary> Ottiene i dati corrispondenti al campo [IndResColleLiqui1] come tipo String. </summary>
        Public Property IndResColleLiqui1 As String
            Get
                Return GetFieldString(Me(dtBIL_001.IndResColleLiqui1Column), dtBIL_001.IndResColleLiqui1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.IndResColleLiqui1Column), value, dtBIL_001.IndResColleLiqui1Column.ColumnName)
            End Set
        End Property

        '''<summary> Ottiene i dati corrispondenti al campo [TelefonoColleLiqui1] come tipo String. </summary>
        Public Property TelefonoColleLiqui1 As String
            Get
                Return GetFieldString(Me(dtBIL_001.TelefonoColleLiqui1Column), dtBIL_001.TelefonoColleLiqui1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.TelefonoColleLiqui1Column), value, dtBIL_001.TelefonoColleLiqui1Column.ColumnName)
            End Set
        End Property

        '''<summary> Ottiene i dati corrispondenti al campo [EMailColleLiqui1] come tipo String. </summary>
        Public Property EMailColleLiqui1 As String
            Get
                Return GetFieldString(Me(dtBIL_001.EMailColleLiqui1Column), dtBIL_001.EMailColleLiqui1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.EMailColleLiqui1Column), value, dtBIL_001.EMailColleLiqui1Column.ColumnName)
            End Set
        End Property

        '''<summary> Ottiene i dati corrispondenti al campo [CodFisColleLiqui2] come tipo String. </summary>
        Public Property CodFisColleLiqui2 As String
            Get
                ' This group must use only the ...ColleLiqui2 columns. A leftover ...ColleLiqui1
                ' reference compiles without complaint and silently writes into the first
                ' co-liquidator's data.
                Return GetFieldString(Me(dtBIL_001.CodFisColleLiqui2Column), dtBIL_001.CodFisColleLiqui2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.CodFisColleLiqui2Column), value, dtBIL_001.CodFisColleLiqui2Column.ColumnName)
            End Set
        End Property

        '''<summary> Ottiene i dati corrispondenti al campo [CodComResColleLiqui2] come tipo String. </summary>
        Public Property CodComResColleLiqui2 As String
            Get
                Return GetFieldString(Me(dtBIL_001.CodComResColleLiqui2Column), dtBIL_001.CodComResColleLiqui2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.CodComResColleLiqui2Column), value, dtBIL_001.CodComResColleLiqui2Column.ColumnName)
            End Set
        End Property

        '''<summary> Ottiene i dati corrispondenti al campo [ComResColleLiqui2] come tipo String. </summary>
        Public Property ComResColleLiqui2 As String
            Get
                Return GetFieldString(Me(dtBIL_001.ComResColleLiqui2Column), dtBIL_001.ComResColleLiqui2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.ComResColleLiqui2Column), value, dtBIL_001.ComResColleLiqui2Column.ColumnName)
            End Set
        End Property

        '''<summary> Ottiene i dati corrispondenti al campo [PrResColleLiqui2] come tipo String. </summary>
        Public Property PrResColleLiqui2 As String
            Get
                Return GetFieldString(Me(dtBIL_001.PrResColleLiqui2Column), dtBIL_001.PrResColleLiqui2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.PrResColleLiqui2Column), value, dtBIL_001.PrResColleLiqui2Column.ColumnName)
            End Set
        End Property

        '''<summary> Ottiene i dati corrispondenti al campo [CapResColleLiqui2] come tipo String. </summary>
        Public Property CapResColleLiqui2 As String
            Get
                Return GetFieldString(Me(dtBIL_001.CapResColleLiqui2Column), dtBIL_001.CapResColleLiqui2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.CapResColleLiqui2Column), value, dtBIL_001.CapResColleLiqui2Column.ColumnName)
            End Set
        End Property

        '''<summary> Ottiene i dati corrispondenti al campo [IndResColleLiqui2] come tipo String. </summary>
        Public Property IndResColleLiqui2 As String
            Get
                Return GetFieldString(Me(dtBIL_001.IndResColleLiqui2Column), dtBIL_001.IndResColleLiqui2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.IndResColleLiqui2Column), value, dtBIL_001.IndResColleLiqui2Column.ColumnName)
            End Set
        End Property

        '''<summary> Ottiene i dati corrispondenti al campo [TelefonoColleLiqui2] come tipo String. </summary>
        Public Property TelefonoColleLiqui2 As String
            Get
                Return GetFieldString(Me(dtBIL_001.TelefonoColleLiqui2Column), dtBIL_001.TelefonoColleLiqui2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.TelefonoColleLiqui2Column), value, dtBIL_001.TelefonoColleLiqui2Column.ColumnName)
            End Set
        End Property

    End Class


End Class
