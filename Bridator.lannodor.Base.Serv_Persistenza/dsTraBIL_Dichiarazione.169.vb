' Extends the partial typed DataSet with strongly typed accessors on its nested _BIL_088Row. Each
' accessor reads or writes one column of the row through the DataRow indexer, keyed by the column
' object taken from dtBIL_088, so callers never handle column names or Object values directly. On
' read, the only work is a cast of the stored value; on write, the value is handed to the row
' unchanged. Twenty-three properties are exposed as String and two, ScaricaRend and Erro_NA5, as
' Short. None of the getters checks for DBNull, so callers must make sure a column holds a value
' before reading it, for example through the DataRow IsNull method.
Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Every property below uses the same pattern: the getter casts the indexer result, and the
        ''' setter assigns to the indexer. To add a column, declare a matching column object on
        ''' dtBIL_088 and copy this shape, keeping the property type equal to the column's data
        ''' type.
        ''' </summary>
        Public Property ErroC_B25() As String
            Get
                ' CType here goes through the Visual Basic runtime conversion. A DBNull cell makes
                ' it throw InvalidCastException, not return Nothing. An empty string in the cell
                ' comes back as an empty string.
                Return CType(Me(Me.dtBIL_088.ErroC_B25Column), String)
            End Get
            Set(ByVal value As String)
                ' Assigning through the indexer goes through DataRow validation. It raises the
                ' table's ColumnChanging and ColumnChanged events and throws if the column is
                ' read-only or the value does not fit the column's DataType. Inside BeginEdit and
                ' EndEdit, the change stays proposed until EndEdit.
                Me(Me.dtBIL_088.ErroC_B25Column) = value
            End Set
        End Property

        Public Property BilancioMic() As String
            Get
                Return CType(Me(Me.dtBIL_088.BilancioMicColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.dtBIL_088.BilancioMicColumn) = value
            End Set
        End Property

        Public Property GeneraSitContabile() As String
            Get
                Return CType(Me(Me.dtBIL_088.GeneraSitContabileColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.dtBIL_088.GeneraSitContabileColumn) = value
            End Set
        End Property

        Public Property RipCEE() As String
            Get
                Return CType(Me(Me.dtBIL_088.RipCEEColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.dtBIL_088.RipCEEColumn) = value
            End Set
        End Property

        Public Property RipCons() As String
            Get
                Return CType(Me(Me.dtBIL_088.RipConsColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.dtBIL_088.RipConsColumn) = value
            End Set
        End Property

        Public Property CodiceProfiloCons() As String
            Get
                Return CType(Me(Me.dtBIL_088.CodiceProfiloConsColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.dtBIL_088.CodiceProfiloConsColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' One of the two accessors typed as Short. The cast converts whatever numeric value is
        ''' stored, so a stored value outside the range −32768 to 32767 would raise
        ''' OverflowException on read rather than being truncated.
        ''' </summary>
        Public Property ScaricaRend() As Short
            Get
                Return CType(Me(Me.dtBIL_088.ScaricaRendColumn), Short)
            End Get
            Set(ByVal value As Short)
                ' The Short is boxed into the row. If the column's DataType is wider, DataRow
                ' converts it on store, so reading back yields the same number.
                Me(Me.dtBIL_088.ScaricaRendColumn) = value
            End Set
        End Property

        Public Property VisualizzaProCEE() As String
            Get
                Return CType(Me(Me.dtBIL_088.VisualizzaProCEEColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.dtBIL_088.VisualizzaProCEEColumn) = value
            End Set
        End Property

        Public Property Comp_B26() As String
            Get
                Return CType(Me(Me.dtBIL_088.Comp_B26Column), String)
            End Get
            Set(ByVal value As String)
                Me(Me.dtBIL_088.Comp_B26Column) = value
            End Set
        End Property

        Public Property CompC_B26() As String
            Get
                Return CType(Me(Me.dtBIL_088.CompC_B26Column), String)
            End Get
            Set(ByVal value As String)
                Me(Me.dtBIL_088.CompC_B26Column) = value
            End Set
        End Property

        Public Property VerbSindWGen() As String
            Get
                Return CType(Me(Me.dtBIL_088.VerbSindWGenColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.dtBIL_088.VerbSindWGenColumn) = value
            End Set
        End Property

        Public Property MailVerbSind() As String
            Get
                Return CType(Me(Me.dtBIL_088.MailVerbSindColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.dtBIL_088.MailVerbSindColumn) = value
            End Set
        End Property

        Public Property TipoDoc19() As String
            Get
                Return CType(Me(Me.dtBIL_088.TipoDoc19Column), String)
            End Get
            Set(ByVal value As String)
                Me(Me.dtBIL_088.TipoDoc19Column) = value
            End Set
        End Property

        ''' <summary>
        ''' This accessor and the next two keep their values as text. The getter does no parsing, so
        ''' any format checks belong to the code that fills or reads these columns.
        ''' </summary>
        Public Property Var_DataAll() As String
            Get
                Return CType(Me(Me.dtBIL_088.Var_DataAllColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.dtBIL_088.Var_DataAllColumn) = value
            End Set
        End Property

        Public Property Var_OraAll() As String
            Get
                Return CType(Me(Me.dtBIL_088.Var_OraAllColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.dtBIL_088.Var_OraAllColumn) = value
            End Set
        End Property

        Public Property Var_SiglaOpAll() As String
            Get
                Return CType(Me(Me.dtBIL_088.Var_SiglaOpAllColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.dtBIL_088.Var_SiglaOpAllColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' This accessor and the next two read their own columns, which are separate from
        ''' Var_DataAll, Var_OraAll and Var_SiglaOpAll. Writing one group leaves the other
        ''' untouched.
        ''' </summary>
        Public Property Var_DataAll_C() As String
            Get
                Return CType(Me(Me.dtBIL_088.Var_DataAll_CColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.dtBIL_088.Var_DataAll_CColumn) = value
            End Set
        End Property

        Public Property Var_OraAll_C() As String
            Get
                Return CType(Me(Me.dtBIL_088.Var_OraAll_CColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.dtBIL_088.Var_OraAll_CColumn) = value
            End Set
        End Property

        Public Property Var_SiglaOpAll_C() As String
            Get
                Return CType(Me(Me.dtBIL_088.Var_SiglaOpAll_CColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.dtBIL_088.Var_SiglaOpAll_CColumn) = value
            End Set
        End Property

        Public Property AssProfEseguita() As String
            Get
                Return CType(Me(Me.dtBIL_088.AssProfEseguitaColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.dtBIL_088.AssProfEseguitaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Rich_NA5 and Comp_NA5 are strings, while Erro_NA5 below is a Short. Code that copies the
        ''' three together must convert only that one.
        ''' </summary>
        Public Property Rich_NA5() As String
            Get
                Return CType(Me(Me.dtBIL_088.Rich_NA5Column), String)
            End Get
            Set(ByVal value As String)
                Me(Me.dtBIL_088.Rich_NA5Column) = value
            End Set
        End Property

        Public Property Comp_NA5() As String
            Get
                Return CType(Me(Me.dtBIL_088.Comp_NA5Column), String)
            End Get
            Set(ByVal value As String)
                Me(Me.dtBIL_088.Comp_NA5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull in this column throws InvalidCastException on read, just like the string
        ''' accessors. A missing number is never reported as zero.
        ''' </summary>
        Public Property Erro_NA5() As Short
            Get
                Return CType(Me(Me.dtBIL_088.Erro_NA5Column), Short)
            End Get
            Set(ByVal value As Short)
                Me(Me.dtBIL_088.Erro_NA5Column) = value
            End Set
        End Property

        Public Property CreazioneTEBENI() As String
            Get
                Return CType(Me(Me.dtBIL_088.CreazioneTEBENIColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.dtBIL_088.CreazioneTEBENIColumn) = value
            End Set
        End Property

        Public Property XBRLUtPerdZero() As String
            Get
                Return CType(Me(Me.dtBIL_088.XBRLUtPerdZeroColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.dtBIL_088.XBRLUtPerdZeroColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The last accessor follows the same cast-and-assign shape. The nested row class holds no
        ''' state of its own beyond the row data reached through dtBIL_088.
        ''' </summary>
        Public Property ExpCrisiImp() As String
            Get
                Return CType(Me(Me.dtBIL_088.ExpCrisiImpColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.dtBIL_088.ExpCrisiImpColumn) = value
            End Set
        End Property

    End Class

End Class
