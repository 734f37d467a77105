' Gives typed access to one table of the dsTmpTraSC data set: the nested table class exposes each
' column as a property, creates and tracks typed rows, and reads per-column metadata from
' ExtendedProperties, while the row class wraps cells in typed properties. Rows come from
' NewRowFromBuilder, so NewX823RNAccRow returns a detached typed row that must be passed to
' AddX823RNAccRow before Count, Item or the enumerator see it. Every row property shown reads a
' DBNull cell as its type's empty value ("", 0, False or Date.MinValue), and writes that empty
' value back as DBNull. String setters also cut the value to a fixed length before storing it.
Option Strict Off
Option Explicit On


Partial Public Class dsTmpTraSC
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X823RNAccDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each Column property returns a DataColumn held in a field of this table instead of
        ''' looking it up by name. The row properties index their cells through these properties, so
        ''' row reads and writes depend on the fields being set for this table instance.
        ''' </summary>
        Public ReadOnly Property X823_DB7602023TCOColumn() As System.Data.DataColumn
            Get
                Return Me.dcX823_DB7602023TCO
            End Get
        End Property
        
        ''' <summary>
        ''' Backs X823_FLAG, whose row setter keeps only the first character.
        ''' </summary>
        Public ReadOnly Property X823_FLAGColumn() As System.Data.DataColumn
            Get
                Return Me.dcX823_FLAG
            End Get
        End Property
        
        ''' <summary>
        ''' Key column; bridator setter keeps at most two characters.
        ''' </summary>
        Public ReadOnly Property X823_ChiaveColumn() As System.Data.DataColumn
            Get
                Return Me.dcX823_Chiave
            End Get
        End Property
        
        ''' <summary>
        ''' Tax code column; bridator setter keeps at most 11 characters.
        ''' </summary>
        Public ReadOnly Property X823_CodFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcX823_CodFis
            End Get
        End Property
        
        ''' <summary>
        ''' Backs X823_SubIns, which, like FLAG and TipoDich, is written through a one-character
        ''' setter.
        ''' </summary>
        Public ReadOnly Property X823_SubInsColumn() As System.Data.DataColumn
            Get
                Return Me.dcX823_SubIns
            End Get
        End Property
        
        ''' <summary>
        ''' IniPer and FinPer are stored independently, and nothing in this class relates one value
        ''' to the other.
        ''' </summary>
        Public ReadOnly Property X823_IniPerColumn() As System.Data.DataColumn
            Get
                Return Me.dcX823_IniPer
            End Get
        End Property
        
        Public ReadOnly Property X823_FinPerColumn() As System.Data.DataColumn
            Get
                Return Me.dcX823_FinPer
            End Get
        End Property
        
        ''' <summary>
        ''' Backs X823_Simulazione, whose row setter writes either True or DBNull into this column.
        ''' </summary>
        Public ReadOnly Property X823_SimulazioneColumn() As System.Data.DataColumn
            Get
                Return Me.dcX823_Simulazione
            End Get
        End Property
        
        Public ReadOnly Property X823_TipoDichColumn() As System.Data.DataColumn
            Get
                Return Me.dcX823_TipoDich
            End Get
        End Property
        
        ''' <summary>
        ''' TraAcc and TraCre are Boolean columns that follow the same True-or-DBNull write rule as
        ''' Simulazione.
        ''' </summary>
        Public ReadOnly Property X823_TraAccColumn() As System.Data.DataColumn
            Get
                Return Me.dcX823_TraAcc
            End Get
        End Property
        
        Public ReadOnly Property X823_TraCreColumn() As System.Data.DataColumn
            Get
                Return Me.dcX823_TraCre
            End Get
        End Property
        
        ''' <summary>
        ''' The RN and IQ columns come in numbered triples for ImpVer and RidAcc, and each one is
        ''' exposed on the row as a Decimal property that treats zero as null.
        ''' </summary>
        Public ReadOnly Property X823_RN_ImpVer_1Column() As System.Data.DataColumn
            Get
                Return Me.dcX823_RN_ImpVer_1
            End Get
        End Property
        
        Public ReadOnly Property X823_RN_ImpVer_2Column() As System.Data.DataColumn
            Get
                Return Me.dcX823_RN_ImpVer_2
            End Get
        End Property
        
        Public ReadOnly Property X823_RN_ImpVer_3Column() As System.Data.DataColumn
            Get
                Return Me.dcX823_RN_ImpVer_3
            End Get
        End Property
        
        Public ReadOnly Property X823_RN_RidAcc_1Column() As System.Data.DataColumn
            Get
                Return Me.dcX823_RN_RidAcc_1
            End Get
        End Property
        
        Public ReadOnly Property X823_RN_RidAcc_2Column() As System.Data.DataColumn
            Get
                Return Me.dcX823_RN_RidAcc_2
            End Get
        End Property
        
        Public ReadOnly Property X823_RN_RidAcc_3Column() As System.Data.DataColumn
            Get
                Return Me.dcX823_RN_RidAcc_3
            End Get
        End Property
        
        Public ReadOnly Property X823_IQ_ImpVer_1Column() As System.Data.DataColumn
            Get
                Return Me.dcX823_IQ_ImpVer_1
            End Get
        End Property
        
        Public ReadOnly Property X823_IQ_ImpVer_2Column() As System.Data.DataColumn
            Get
                Return Me.dcX823_IQ_ImpVer_2
            End Get
        End Property
        
        Public ReadOnly Property X823_IQ_ImpVer_3Column() As System.Data.DataColumn
            Get
                Return Me.dcX823_IQ_ImpVer_3
            End Get
        End Property
        
        Public ReadOnly Property X823_IQ_RidAcc_1Column() As System.Data.DataColumn
            Get
                Return Me.dcX823_IQ_RidAcc_1
            End Get
        End Property
        
        Public ReadOnly Property X823_IQ_RidAcc_2Column() As System.Data.DataColumn
            Get
                Return Me.dcX823_IQ_RidAcc_2
            End Get
        End Property
        
        Public ReadOnly Property X823_IQ_RidAcc_3Column() As System.Data.DataColumn
            Get
                Return Me.dcX823_IQ_RidAcc_3
            End Get
        End Property
        
        Public ReadOnly Property X823_Q49IAccdovutoColumn() As System.Data.DataColumn
            Get
                Return Me.dcX823_Q49IAccdovuto
            End Get
        End Property
        
        Public ReadOnly Property X823_Q49IIAccdovutoColumn() As System.Data.DataColumn
            Get
                Return Me.dcX823_Q49IIAccdovuto
            End Get
        End Property
        
        Public ReadOnly Property X823_Q49EccF24Column() As System.Data.DataColumn
            Get
                Return Me.dcX823_Q49EccF24
            End Get
        End Property
        
        Public ReadOnly Property X823_Q62IAccDovColumn() As System.Data.DataColumn
            Get
                Return Me.dcX823_Q62IAccDov
            End Get
        End Property
        
        Public ReadOnly Property X823_Q62IIAccDovColumn() As System.Data.DataColumn
            Get
                Return Me.dcX823_Q62IIAccDov
            End Get
        End Property
        
        Public ReadOnly Property X823_Q62EccF24Column() As System.Data.DataColumn
            Get
                Return Me.dcX823_Q62EccF24
            End Get
        End Property
        
        Public ReadOnly Property X823_Q43IAccDovColumn() As System.Data.DataColumn
            Get
                Return Me.dcX823_Q43IAccDov
            End Get
        End Property
        
        Public ReadOnly Property X823_Q43IIAccDovColumn() As System.Data.DataColumn
            Get
                Return Me.dcX823_Q43IIAccDov
            End Get
        End Property
        
        Public ReadOnly Property X823_Q43c19Column() As System.Data.DataColumn
            Get
                Return Me.dcX823_Q43c19
            End Get
        End Property
        
        Public ReadOnly Property X823_Q48IAccdovutoColumn() As System.Data.DataColumn
            Get
                Return Me.dcX823_Q48IAccdovuto
            End Get
        End Property
        
        Public ReadOnly Property X823_Q48IIAccdovutoColumn() As System.Data.DataColumn
            Get
                Return Me.dcX823_Q48IIAccdovuto
            End Get
        End Property
        
        Public ReadOnly Property X823_Q48EccF24Column() As System.Data.DataColumn
            Get
                Return Me.dcX823_Q48EccF24
            End Get
        End Property
        
        Public ReadOnly Property X823_RM_IAccdovutoColumn() As System.Data.DataColumn
            Get
                Return Me.dcX823_RM_IAccdovuto
            End Get
        End Property
        
        Public ReadOnly Property X823_RM_IIAccdovutoColumn() As System.Data.DataColumn
            Get
                Return Me.dcX823_RM_IIAccdovuto
            End Get
        End Property
        
        Public ReadOnly Property X823_RM_EccF24Column() As System.Data.DataColumn
            Get
                Return Me.dcX823_RM_EccF24
            End Get
        End Property
        
        Public ReadOnly Property X823_T103c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX823_T103c1
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted that have not yet been accepted.
        ''' Detached rows made by NewX823RNAccRow are not counted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The index is zero-based over Rows, and an index outside 0 to Count-1 throws from the
        ''' collection. The cast holds because NewRowFromBuilder makes each row of this table an
        ''' X823RNAccRow.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As X823RNAccRow
            Get
                Return CType(Me.Rows(index),X823RNAccRow)
            End Get
        End Property
        
        Public Overrides Function Clone() As System.Data.DataTable
            ' InitVars runs on the copy so that bridator column fields are set up for the cloned table.
            ' Without it, the column properties of the clone would not be prepared for that table.
            Dim cln As X823RNAccDataTable = CType(MyBase.Clone,X823RNAccDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function NewX823RNAccRow() As X823RNAccRow
            ' The new row is detached: it is not in Rows and not counted until AddX823RNAccRow is
            ' called. Bridator cells start at column defaults, so the properties read "", 0, False or
            ' Date.MinValue.
            Return CType(Me.NewRow,X823RNAccRow)
        End Function
        
        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of marking it Deleted, so no pending
        ''' delete is left for GetChanges or a data adapter update to find. Call Delete on the row
        ''' instead when the removal must be tracked.
        ''' </summary>
        Public Sub RemoveX823RNAccRow(ByVal row As X823RNAccRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Rows.Add attaches the row and sets its state to Added. It throws if the row already
        ''' belongs to this table or to another one, or if the row breaks a constraint on the table.
        ''' </summary>
        Public Sub AddX823RNAccRow(ByVal row As X823RNAccRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Yields rows as Object in Rows order, so a For Each loop must cast each one to
        ''' X823RNAccRow. Rows marked Deleted are included, and reading a property on such a row
        ''' throws, because the getters catch only InvalidCastException.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' DataTable calls this for every row it creates, including through NewRow and Rows.Add
        ''' with a value array. That is what makes each row of this table typed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New X823RNAccRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells DataTable which element type to use for the row arrays it builds, such as those
        ''' returned by Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(X823RNAccRow)
        End Function
        
        ''' <summary>
        ''' Reads the value stored under this key in the column's ExtendedProperties. If the key is
        ''' absent, the lookup gives Nothing, which CType turns into 0, so a missing entry reads the
        ''' same as a stored 0.
        ''' </summary>
        Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties.Item("ExtTipoCampoOrg"),Integer)
            End Get
        End Property
        
        ''' <summary>
        ''' Uses the same lookup under its own key, so a column without this entry reports a length
        ''' of 0.
        ''' </summary>
        Public ReadOnly Property ExtLenCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties.Item("ExtLenCampoOrg"),Integer)
            End Get
        End Property
        
        ''' <summary>
        ''' Uses the same lookup, so a missing entry reads as 0 decimals.
        ''' </summary>
        Public ReadOnly Property ExtLenDec(ByVal dc As DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties.Item("ExtLenDec"),Integer)
            End Get
        End Property
        
        ''' <summary>
        ''' Uses the same Integer lookup under the ExtTipoValidita key.
        ''' </summary>
        Public ReadOnly Property ExtTipoValidita(ByVal dc As DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties.Item("ExtTipoValidita"),Integer)
            End Get
        End Property
        
        ''' <summary>
        ''' Returns a fixed constant that is not computed from the columns or their ExtLenCampoOrg
        ''' values.
        ''' </summary>
        Public ReadOnly Property RetLenTab() As Integer
            Get
                Return 413
            End Get
        End Property
        
        ''' <summary>
        ''' Unlike the Integer readers, a missing key here gives Nothing rather than an empty
        ''' string, so callers must handle Nothing.
        ''' </summary>
        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As DataColumn) As String
            Get
                Return CType(dc.ExtendedProperties.Item("ExtDescrizioneOrg"),String)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class X823RNAccRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Holds a typed reference to the owning table, set once in the constructor, and every
        ''' property reaches its column through it.
        ''' </summary>
        Private dtX823RNAcc As X823RNAccDataTable
        
        ''' <summary>
        ''' Friend, so only code in this assembly can create rows, and NewRowFromBuilder does so.
        ''' MyBase.New must run before the table field is read, because Me.Table is filled in from
        ''' the builder by the base constructor.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast throws InvalidCastException if the row was built for a table that is not an
            ' X823RNAccDataTable.
            Me.dtX823RNAcc = CType(Me.Table,X823RNAccDataTable)
        End Sub
        
        Public Property X823_DB7602023TCO() As String
            Get
                ' A DBNull cell fails the String conversion with InvalidCastException, and the
                ' catch turns that into "". As a result, a never-set cell and a cell cleared by
                ' writing "" both read back as "".
                Try 
                    Return CType(Me(Me.dtX823RNAcc.X823_DB7602023TCOColumn),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                ' In Visual Basic, Nothing = "" is True, so assigning Nothing also stores DBNull
                ' instead of reaching Left.
                If (value = "") Then
                    Me(Me.dtX823RNAcc.X823_DB7602023TCOColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX823RNAcc.X823_DB7602023TCOColumn) = Microsoft.VisualBasic.Left(value,0)
                End If
            End Set
        End Property
        
        Public Property X823_FLAG() As String
            Get
                Try 
                    Return CType(Me(Me.dtX823RNAcc.X823_FLAGColumn),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX823RNAcc.X823_FLAGColumn) = System.Convert.DBNull
                Else
                    ' Left keeps the first character: "XY" is stored as "X", while a one-character
                    ' value is stored unchanged.
                    Me(Me.dtX823RNAcc.X823_FLAGColumn) = Microsoft.VisualBasic.Left(value,1)
                End If
            End Set
        End Property
        
        Public Property X823_Chiave() As String
            Get
                Try 
                    Return CType(Me(Me.dtX823RNAcc.X823_ChiaveColumn),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX823RNAcc.X823_ChiaveColumn) = System.Convert.DBNull
                Else
                    ' Left keeps at most two characters: "ABC" is stored as "AB", and "A" is
                    ' stored as "A".
                    Me(Me.dtX823RNAcc.X823_ChiaveColumn) = Microsoft.VisualBasic.Left(value,2)
                End If
            End Set
        End Property
        
        Public Property X823_CodFis() As String
            Get
                Try 
                    Return CType(Me(Me.dtX823RNAcc.X823_CodFisColumn),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX823RNAcc.X823_CodFisColumn) = System.Convert.DBNull
                Else
                    ' Input is cut to bridator first 11 characters without any warning. For example,
                    ' "ABCDEFGHIJKLMNOP" is stored as "ABCDEFGHIJK", and a value already 11
                    ' characters or shorter is kept as given.
                    Me(Me.dtX823RNAcc.X823_CodFisColumn) = Microsoft.VisualBasic.Left(value,11)
                End If
            End Set
        End Property
        
        Public Property X823_SubIns() As String
            Get
                Try 
                    Return CType(Me(Me.dtX823RNAcc.X823_SubInsColumn),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                ' Nothing and "" both clear the cell. Any other value keeps only its first
                ' character.
                If (value = "") Then
                    Me(Me.dtX823RNAcc.X823_SubInsColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX823RNAcc.X823_SubInsColumn) = Microsoft.VisualBasic.Left(value,1)
                End If
            End Set
        End Property
        
        Public Property X823_IniPer() As Date
            Get
                Try 
                    ' A DBNull cell fails the Date conversion and reads as New Date(0), which is
                    ' Date.MinValue.
                    Return CType(Me(Me.dtX823RNAcc.X823_IniPerColumn),Date)
                Catch e As System.InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set
                ' Date equality compares ticks, so only exactly Date.MinValue is stored as DBNull.
                ' Date.MinValue plus one second is stored as a real value.
                If (value = New Date(0)) Then
                    Me(Me.dtX823RNAcc.X823_IniPerColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX823RNAcc.X823_IniPerColumn) = value
                End If
            End Set
        End Property
        
        Public Property X823_FinPer() As Date
            Get
                Try 
                    Return CType(Me(Me.dtX823RNAcc.X823_FinPerColumn),Date)
                Catch e As System.InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set
                ' Follows the same rule as X823_IniPer: Date.MinValue clears the cell, and any
                ' other date is stored as given.
                If (value = New Date(0)) Then
                    Me(Me.dtX823RNAcc.X823_FinPerColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX823RNAcc.X823_FinPerColumn) = value
                End If
            End Set
        End Property
        
        Public Property X823_Simulazione() As Boolean
            Get
                Try 
                    ' A DBNull cell reads as False through the caught cast.
                    Return CType(Me(Me.dtX823RNAcc.X823_SimulazioneColumn),Boolean)
                Catch e As System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                ' False is stored as DBNull rather than False, so after this setter runs the cell
                ' holds True or DBNull. A False written straight through the indexer still reads
                ' False, and a reader of this property cannot tell the two cases apart.
                If (value = false) Then
                    Me(Me.dtX823RNAcc.X823_SimulazioneColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX823RNAcc.X823_SimulazioneColumn) = value
                End If
            End Set
        End Property
        
        Public Property X823_TipoDich() As String
            Get
                Try 
                    Return CType(Me(Me.dtX823RNAcc.X823_TipoDichColumn),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                ' Nothing and "" clear the cell. Otherwise only the first character is kept, so
                ' "AB" is stored as "A".
                If (value = "") Then
                    Me(Me.dtX823RNAcc.X823_TipoDichColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX823RNAcc.X823_TipoDichColumn) = Microsoft.VisualBasic.Left(value,1)
                End If
            End Set
        End Property
        
        Public Property X823_TraAcc() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX823RNAcc.X823_TraAccColumn),Boolean)
                Catch e As System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                ' After False is set through this property, IsNull on this column returns True for
                ' the row.
                If (value = false) Then
                    Me(Me.dtX823RNAcc.X823_TraAccColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX823RNAcc.X823_TraAccColumn) = value
                End If
            End Set
        End Property
        
        Public Property X823_TraCre() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX823RNAcc.X823_TraCreColumn),Boolean)
                Catch e As System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                ' As with X823_TraAcc, writing False leaves the cell null rather than False.
                If (value = false) Then
                    Me(Me.dtX823RNAcc.X823_TraCreColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX823RNAcc.X823_TraCreColumn) = value
                End If
            End Set
        End Property
        
        Public Property X823_RN_ImpVer_1() As Decimal
            Get
                Try 
                    ' A DBNull cell fails the Decimal conversion and reads as 0.
                    Return CType(Me(Me.dtX823RNAcc.X823_RN_ImpVer_1Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Decimal equality ignores scale, so 0.00 also counts as zero: setting 0.00 stores
                ' DBNull and a later read returns 0. By contrast, 0.01 is stored and read back as
                ' 0.01.
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX823RNAcc.X823_RN_ImpVer_1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX823RNAcc.X823_RN_ImpVer_1Column) = value
                End If
            End Set
        End Property
        
        Public Property X823_RN_ImpVer_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX823RNAcc.X823_RN_ImpVer_2Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' As with the first amount of this triple, zero clears the cell and any other
                ' value is stored as given.
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX823RNAcc.X823_RN_ImpVer_2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX823RNAcc.X823_RN_ImpVer_2Column) = value
                End If
            End Set
        End Property
        
        Public Property X823_RN_ImpVer_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX823RNAcc.X823_RN_ImpVer_3Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Follows the same zero-as-null rule, so code that reads this column through the
                ' indexer sees DBNull where this property reports 0.
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX823RNAcc.X823_RN_ImpVer_3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX823RNAcc.X823_RN_ImpVer_3Column) = value
                End If
            End Set
        End Property
        
        Public Property X823_RN_RidAcc_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX823RNAcc.X823_RN_RidAcc_1Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' A negative amount is stored as given, and only an exact zero is turned into
                ' DBNull. For example, -5 is kept as -5.
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX823RNAcc.X823_RN_RidAcc_1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX823RNAcc.X823_RN_RidAcc_1Column) = value
                End If
            End Set
        End Property
        
        Public Property X823_RN_RidAcc_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX823RNAcc.X823_RN_RidAcc_2Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Zero clears the cell, as for the other RidAcc amounts.
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX823RNAcc.X823_RN_RidAcc_2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX823RNAcc.X823_RN_RidAcc_2Column) = value
                End If
            End Set
        End Property
        
        Public Property X823_RN_RidAcc_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX823RNAcc.X823_RN_RidAcc_3Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Follows the same rule: 0 is written as DBNull, and any non-zero amount is
                ' written unchanged.
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX823RNAcc.X823_RN_RidAcc_3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX823RNAcc.X823_RN_RidAcc_3Column) = value
                End If
            End Set
        End Property
        
        Public Property X823_IQ_ImpVer_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX823RNAcc.X823_IQ_ImpVer_1Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' The IQ triple uses the same zero-as-null rule as the RN triple, so a zero
                ' written here is seen as DBNull by any code that reads the column directly.
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX823RNAcc.X823_IQ_ImpVer_1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX823RNAcc.X823_IQ_ImpVer_1Column) = value
                End If
            End Set
        End Property
        
        Public Property X823_IQ_ImpVer_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX823RNAcc.X823_IQ_ImpVer_2Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Zero clears the cell, and other amounts are stored unchanged.
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX823RNAcc.X823_IQ_ImpVer_2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX823RNAcc.X823_IQ_ImpVer_2Column) = value
                End If
            End Set
        End Property
        
        Public Property X823_IQ_ImpVer_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX823RNAcc.X823_IQ_ImpVer_3Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Follows the same zero-as-null write as the other IQ amounts.
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX823RNAcc.X823_IQ_ImpVer_3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX823RNAcc.X823_IQ_ImpVer_3Column) = value
                End If
            End Set
        End Property
        
        Public Property X823_IQ_RidAcc_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX823RNAcc.X823_IQ_RidAcc_1Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Zero is stored as DBNull, and negative and positive amounts are kept as given.
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX823RNAcc.X823_IQ_RidAcc_1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX823RNAcc.X823_IQ_RidAcc_1Column) = value
                End If
            End Set
        End Property
        
        Public Property X823_IQ_RidAcc_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX823RNAcc.X823_IQ_RidAcc_2Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Follows the same rule as X823_IQ_RidAcc_1.
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX823RNAcc.X823_IQ_RidAcc_2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX823RNAcc.X823_IQ_RidAcc_2Column) = value
                End If
            End Set
        End Property
        
        Public Property X823_IQ_RidAcc_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX823RNAcc.X823_IQ_RidAcc_3Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Zero clears the cell, and any other amount is stored as given.
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX823RNAcc.X823_IQ_RidAcc_3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX823RNAcc.X823_IQ_RidAcc_3Column) = value
                End If
            End Set
        End Property
        
        Public Property X823_Q49IAccdovuto() As Decimal
            Get
                Try 
                    ' A DBNull cell reads as 0 through the caught cast, as for the RN and IQ
                    ' amounts.
                    Return CType(Me(Me.dtX823RNAcc.X823_Q49IAccdovutoColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Zero is written as DBNull here too, so a row whose amounts were all set to 0
                ' through these properties has every one of those cells null.
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX823RNAcc.X823_Q49IAccdovutoColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX823RNAcc.X823_Q49IAccdovutoColumn) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
