' Typed accessors for the _BIL_006Row rows of this dataset, each reading or writing one column of
' dtBIL_006 by handing the cell value and the column's name to DataRowBase helpers. Reads go
' through GetFieldShort, GetFieldInt, GetFieldlong or GetFieldString, depending on the column's
' type. Writes go through the generic SetField(Of T), which receives the cell's present value, the
' new value and the column name. Each Long column also has a read-only overload taking
' bolNegative, and the plain getter is that call with the flag fixed at False. The parent accessor
' links the row to a _BIL_001Row through the relation named BIL_001BIL_006.
Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_006Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read as a Short through GetFieldShort. How an empty or DBNull cell becomes a number is
        ''' decided by that helper, not by this property.
        ''' </summary>
        Public Property UtileTerzi_FlaG() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dtBIL_006.UtileTerzi_FlaGColumn), dtBIL_006.UtileTerzi_FlaGColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me.Item(dtBIL_006.UtileTerzi_FlaGColumn), Value, dtBIL_006.UtileTerzi_FlaGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The plain getter passes False as the sign flag to GetFieldlong, so it returns the same
        ''' value as TotDettOrigUti(False). Callers who need the flag set use the indexed overload
        ''' below.
        ''' </summary>
        Public Property TotDettOrigUti() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dtBIL_006.TotDettOrigUtiColumn), dtBIL_006.TotDettOrigUtiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(dtBIL_006.TotDettOrigUtiColumn), Value, dtBIL_006.TotDettOrigUtiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload forwards bolNegative unchanged to GetFieldlong. It has no
        ''' setter, so every write goes through the parameterless property above.
        ''' </summary>
        Public ReadOnly Property TotDettOrigUti(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dtBIL_006.TotDettOrigUtiColumn), dtBIL_006.TotDettOrigUtiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as TotDettOrigUti but on its own column, Q_TotDettOrigUtiColumn. The two
        ''' values are stored separately, and nothing in this class keeps them in step.
        ''' </summary>
        Public Property Q_TotDettOrigUti() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dtBIL_006.Q_TotDettOrigUtiColumn), dtBIL_006.Q_TotDettOrigUtiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(dtBIL_006.Q_TotDettOrigUtiColumn), Value, dtBIL_006.Q_TotDettOrigUtiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with TotDettOrigUti, this overload differs from the plain getter only in passing the
        ''' caller's bolNegative instead of False.
        ''' </summary>
        Public ReadOnly Property Q_TotDettOrigUti(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dtBIL_006.Q_TotDettOrigUtiColumn), dtBIL_006.Q_TotDettOrigUtiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Text column read via GetFieldString. The setter hands the string over as given, so any
        ''' trimming or length rule belongs to the base helper or the column schema.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me.Item(dtBIL_006.Sys_NumArcColumn), dtBIL_006.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me.Item(dtBIL_006.Sys_NumArcColumn), Value, dtBIL_006.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Integer columns use GetFieldInt. Sys_Identity is a plain read-write property here, and
        ''' nothing in this class stops a caller from overwriting it.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me.Item(dtBIL_006.Sys_IdentityColumn), dtBIL_006.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Of Integer)(Me.Item(dtBIL_006.Sys_IdentityColumn), Value, dtBIL_006.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read and written the same way as Sys_Identity, but through its own column
        ''' Sys_NumDicColumn.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me.Item(dtBIL_006.Sys_NumDicColumn), dtBIL_006.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Of Integer)(Me.Item(dtBIL_006.Sys_NumDicColumn), Value, dtBIL_006.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Follows the Long pattern: a read-write property fixed to False, plus a read-only
        ''' overload below that forwards bolNegative.
        ''' </summary>
        Public Property FondiGius() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dtBIL_006.FondiGiusColumn), dtBIL_006.FondiGiusColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(dtBIL_006.FondiGiusColumn), Value, dtBIL_006.FondiGiusColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FondiGius(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dtBIL_006.FondiGiusColumn), dtBIL_006.FondiGiusColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same two-property Long pattern as FondiGius, on a separate column. Neither value is
        ''' derived from the other here.
        ''' </summary>
        Public Property AltriFondiGius() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dtBIL_006.AltriFondiGiusColumn), dtBIL_006.AltriFondiGiusColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(dtBIL_006.AltriFondiGiusColumn), Value, dtBIL_006.AltriFondiGiusColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltriFondiGius(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dtBIL_006.AltriFondiGiusColumn), dtBIL_006.AltriFondiGiusColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The EditCampi string properties (PN, PNAVII, B, C, DebAss) each map to their own column.
        ''' This class never sets one from another.
        ''' </summary>
        Public Property EditCampiPN() As String
            Get
                Return Me.GetFieldString(Me.Item(dtBIL_006.EditCampiPNColumn), dtBIL_006.EditCampiPNColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me.Item(dtBIL_006.EditCampiPNColumn), Value, dtBIL_006.EditCampiPNColumn.ColumnName)
            End Set
        End Property

        Public Property EditCampiPNAVII() As String
            Get
                Return Me.GetFieldString(Me.Item(dtBIL_006.EditCampiPNAVIIColumn), dtBIL_006.EditCampiPNAVIIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me.Item(dtBIL_006.EditCampiPNAVIIColumn), Value, dtBIL_006.EditCampiPNAVIIColumn.ColumnName)
            End Set
        End Property

        Public Property EditCampiB() As String
            Get
                Return Me.GetFieldString(Me.Item(dtBIL_006.EditCampiBColumn), dtBIL_006.EditCampiBColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me.Item(dtBIL_006.EditCampiBColumn), Value, dtBIL_006.EditCampiBColumn.ColumnName)
            End Set
        End Property

        Public Property EditCampiC() As String
            Get
                Return Me.GetFieldString(Me.Item(dtBIL_006.EditCampiCColumn), dtBIL_006.EditCampiCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me.Item(dtBIL_006.EditCampiCColumn), Value, dtBIL_006.EditCampiCColumn.ColumnName)
            End Set
        End Property

        Public Property EditCampiDebAss() As String
            Get
                Return Me.GetFieldString(Me.Item(dtBIL_006.EditCampiDebAssColumn), dtBIL_006.EditCampiDebAssColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me.Item(dtBIL_006.EditCampiDebAssColumn), Value, dtBIL_006.EditCampiDebAssColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Provenienza Short properties form the same five-way group as the EditCampi strings,
        ''' each on its own column read with GetFieldShort.
        ''' </summary>
        Public Property ProvenienzaPN() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dtBIL_006.ProvenienzaPNColumn), dtBIL_006.ProvenienzaPNColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me.Item(dtBIL_006.ProvenienzaPNColumn), Value, dtBIL_006.ProvenienzaPNColumn.ColumnName)
            End Set
        End Property

        Public Property ProvenienzaPNAVII() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dtBIL_006.ProvenienzaPNAVIIColumn), dtBIL_006.ProvenienzaPNAVIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me.Item(dtBIL_006.ProvenienzaPNAVIIColumn), Value, dtBIL_006.ProvenienzaPNAVIIColumn.ColumnName)
            End Set
        End Property

        Public Property ProvenienzaB() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dtBIL_006.ProvenienzaBColumn), dtBIL_006.ProvenienzaBColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me.Item(dtBIL_006.ProvenienzaBColumn), Value, dtBIL_006.ProvenienzaBColumn.ColumnName)
            End Set
        End Property

        Public Property ProvenienzaC() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dtBIL_006.ProvenienzaCColumn), dtBIL_006.ProvenienzaCColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me.Item(dtBIL_006.ProvenienzaCColumn), Value, dtBIL_006.ProvenienzaCColumn.ColumnName)
            End Set
        End Property

        Public Property ProvenienzaDebAss() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dtBIL_006.ProvenienzaDebAssColumn), dtBIL_006.ProvenienzaDebAssColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me.Item(dtBIL_006.ProvenienzaDebAssColumn), Value, dtBIL_006.ProvenienzaDebAssColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Navigates the BIL_001BIL_006 relation, which is looked up by name in the table's
        ''' ParentRelations on every get and set.
        ''' </summary>
        Public Property _BIL_001RowParent() As _BIL_001Row
            Get
                ' GetParentRow returns an untyped DataRow, so CType narrows it to the typed
                ' parent. When no parent row matches this row's key, the result is Nothing.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BIL_001BIL_006")), _BIL_001Row)
            End Get
            Set(ByVal value As _BIL_001Row)
                ' SetParentRow copies the parent's key values into this row's child-key columns
                ' for the relation. The link is stored through those columns, not by holding a
                ' reference to the parent.
                Me.SetParentRow(value, Me.Table.ParentRelations("BIL_001BIL_006"))
            End Set
        End Property

    End Class
End Class
