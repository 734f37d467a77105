' Typed row accessors and a typed table for two tables of a data set, layered over DataRow and
' DataTable. Each X803IQSocRow property reads its cell through the column objects exposed by
' dtX803IQSoc and converts the stored object. A failed cast, DBNull included, becomes the type's
' default, and the setter turns that default back into DBNull, so a default value and an empty
' cell are stored the same way. X804IQ2SocDataTable keeps one DataColumn field per column. Only
' InitVars fills those fields, by looking each column up by name, so it has to run after the
' columns exist in Columns.
Partial Public Class dsTmpTraSC
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X803IQSocRow
        Inherits DataRow
        
        '''<summary>
        '''<para>The column name is 'X803_Simulazione'. Bridator type is Boolean.</para>
        '''<para>This element represent data accessor for 'X803_Simulazione'.</para>
        '''</summary>
        Public Property X803_Simulazione() As Boolean
            Get
                ' CType on an object calls the Visual Basic runtime conversion, which throws
                ' InvalidCastException for DBNull and for values it cannot turn into Boolean. The
                ' catch below relies on that to treat an empty cell as false.
                Try 
                    Return CType(Me(Me.dtX803IQSoc.X803_SimulazioneColumn),Boolean)
                Catch e As InvalidCastException
                    ' An empty cell and a stored False both come back as false here, so callers
                    ' cannot tell "never set" from "set to false" through this property.
                    Return false
                End Try
            End Get
            Set
                ' False is never written as a value: it becomes DBNull. Reading it back still
                ' gives false through the catch above, so the round trip holds while the column
                ' keeps no explicit False.
                If (value = false) Then
                    Me(Me.dtX803IQSoc.X803_SimulazioneColumn) = System.Convert.DBNull
                Else
                    ' Only True reaches the column as a real value, so a non-null cell in this
                    ' column always means True when written through this setter.
                    Me(Me.dtX803IQSoc.X803_SimulazioneColumn) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''<para>The column name is 'X803_TipoDich'. Bridator type is String.</para>
        '''<para>This element represent data accessor for 'X803_TipoDich'.</para>
        '''</summary>
        Public Property X803_TipoDich() As String
            Get
                ' A DBNull cell makes the string conversion throw InvalidCastException, which is
                ' caught below. A missing type never surfaces as Nothing to the caller.
                Try 
                    Return CType(Me(Me.dtX803IQSoc.X803_TipoDichColumn),String)
                Catch e As InvalidCastException
                    ' The empty string doubles as the "no value" marker, matching the setter's
                    ' test below.
                    Return ""
                End Try
            End Get
            Set
                ' In Visual Basic, Nothing = "" is True, so both Nothing and the empty string
                ' store DBNull here. A whitespace-only string such as " " is not equal to "" and
                ' is stored.
                If (value = "") Then
                    Me(Me.dtX803IQSoc.X803_TipoDichColumn) = System.Convert.DBNull
                Else
                    ' Only the first character is kept. For example "AB" is stored as "A" and "A"
                    ' stays "A". Later reads therefore never return more than one character for
                    ' values written through this setter.
                    Me(Me.dtX803IQSoc.X803_TipoDichColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        '''<summary>
        '''<para>The column name is 'X803_RicvprestIRAP'. Bridator type is Decimal.</para>
        '''<para>This element represent data accessor for 'X803_RicvprestIRAP'.</para>
        '''</summary>
        Public Property X803_RicvprestIRAP() As Decimal
            Get
                ' The same pattern holds for every Decimal accessor below. Only
                ' InvalidCastException is caught, so any other exception raised by the conversion
                ' or the indexer still reaches the caller.
                Try 
                    Return CType(Me(Me.dtX803IQSoc.X803_RicvprestIRAPColumn),Decimal)
                Catch e As InvalidCastException
                    ' Zero is what a caller sees for an empty cell, the same value the setter
                    ' refuses to store.
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Decimal comparison ignores scale, so 0D and 0.00D both count as zero here and
                ' become DBNull.
                If (value = 0) Then
                    Me(Me.dtX803IQSoc.X803_RicvprestIRAPColumn) = System.Convert.DBNull
                Else
                    ' Negative and fractional amounts are not filtered, so -12.5 takes this branch
                    ' and is written as is.
                    Me(Me.dtX803IQSoc.X803_RicvprestIRAPColumn) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''<para>The column name is 'X803_VarRimLavIRAP'. Bridator type is Decimal.</para>
        '''<para>This element represent data accessor for 'X803_VarRimLavIRAP'.</para>
        '''</summary>
        Public Property X803_VarRimLavIRAP() As Decimal
            Get
                ' A read after setting 0 lands in the catch below and returns 0, so callers see a
                ' consistent zero even though the cell holds DBNull.
                Try 
                    Return CType(Me(Me.dtX803IQSoc.X803_VarRimLavIRAPColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Clearing this amount is done by assigning 0. No separate null-setting member is
                ' shown for these columns.
                If (value = 0) Then
                    Me(Me.dtX803IQSoc.X803_VarRimLavIRAPColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803IQSoc.X803_VarRimLavIRAPColumn) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''<para>The column name is 'X803_VarCorsoLavIRAP'. Bridator type is Decimal.</para>
        '''<para>This element represent data accessor for 'X803_VarCorsoLavIRAP'.</para>
        '''</summary>
        Public Property X803_VarCorsoLavIRAP() As Decimal
            Get
                ' The catch below covers both DBNull and stored values the runtime cannot convert
                ' to Decimal. In both cases the result is 0.
                Try 
                    Return CType(Me(Me.dtX803IQSoc.X803_VarCorsoLavIRAPColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Assigning 0 after a non-zero value replaces it with DBNull, so the column goes
                ' back to looking unset.
                If (value = 0) Then
                    Me(Me.dtX803IQSoc.X803_VarCorsoLavIRAPColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803IQSoc.X803_VarCorsoLavIRAPColumn) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''<para>The column name is 'X803_IncrImmLavintIRAP'. Bridator type is Decimal.</para>
        '''<para>This element represent data accessor for 'X803_IncrImmLavintIRAP'.</para>
        '''</summary>
        Public Property X803_IncrImmLavintIRAP() As Decimal
            Get
                ' The column object comes from dtX803IQSoc at each access, so that reference must
                ' be set before any property here is used.
                Try 
                    Return CType(Me(Me.dtX803IQSoc.X803_IncrImmLavintIRAPColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Values are compared with the numeric equality operator. A tiny non-zero value
                ' such as 0.0001D is kept, not nulled.
                If (value = 0) Then
                    Me(Me.dtX803IQSoc.X803_IncrImmLavintIRAPColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803IQSoc.X803_IncrImmLavintIRAPColumn) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''<para>The column name is 'X803_AltriRicProvIRAP'. Bridator type is Decimal.</para>
        '''<para>This element represent data accessor for 'X803_AltriRicProvIRAP'.</para>
        '''</summary>
        Public Property X803_AltriRicProvIRAP() As Decimal
            Get
                ' Empty cells read as 0, like the other Decimal accessors, so summing these
                ' properties across rows treats missing amounts as zero.
                Try 
                    Return CType(Me(Me.dtX803IQSoc.X803_AltriRicProvIRAPColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Zero is stored as DBNull, so a filter on this column for non-null cells finds
                ' only rows whose amount was set to a non-zero value.
                If (value = 0) Then
                    Me(Me.dtX803IQSoc.X803_AltriRicProvIRAPColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803IQSoc.X803_AltriRicProvIRAPColumn) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''<para>The column name is 'X803_CostMatPrimeIndIRAP'. Bridator type is Decimal.</para>
        '''<para>This element represent data accessor for 'X803_CostMatPrimeIndIRAP'.</para>
        '''</summary>
        Public Property X803_CostMatPrimeIndIRAP() As Decimal
            Get
                ' The getter never writes to the row, so reading an empty cell leaves it DBNull.
                Try 
                    Return CType(Me(Me.dtX803IQSoc.X803_CostMatPrimeIndIRAPColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' The zero test happens before the assignment, so the DataRow indexer only ever
                ' sees DBNull or a non-zero Decimal.
                If (value = 0) Then
                    Me(Me.dtX803IQSoc.X803_CostMatPrimeIndIRAPColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803IQSoc.X803_CostMatPrimeIndIRAPColumn) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''<para>The column name is 'X803_CostiServiziIndIRAP'. Bridator type is Decimal.</para>
        '''<para>This element represent data accessor for 'X803_CostiServiziIndIRAP'.</para>
        '''</summary>
        Public Property X803_CostiServiziIndIRAP() As Decimal
            Get
                ' A stored string such as "abc" cannot be converted to Decimal, so it ends in the
                ' catch and reads as 0, hiding the bad cell.
                Try 
                    Return CType(Me(Me.dtX803IQSoc.X803_CostiServiziIndIRAPColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' This property follows the same null-for-zero rule, so values copied between rows
                ' through these properties keep zeros as DBNull.
                If (value = 0) Then
                    Me(Me.dtX803IQSoc.X803_CostiServiziIndIRAPColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803IQSoc.X803_CostiServiziIndIRAPColumn) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''<para>The column name is 'X803_CosBeniTerziIndIRAP'. Bridator type is Decimal.</para>
        '''<para>This element represent data accessor for 'X803_CosBeniTerziIndIRAP'.</para>
        '''</summary>
        Public Property X803_CosBeniTerziIndIRAP() As Decimal
            Get
                ' The result of CType is returned directly, with no rounding or scaling applied on
                ' read.
                Try 
                    Return CType(Me(Me.dtX803IQSoc.X803_CosBeniTerziIndIRAPColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Assigning the current value again rewrites the cell with the same content.
                ' DataRow may still record it as a change.
                If (value = 0) Then
                    Me(Me.dtX803IQSoc.X803_CosBeniTerziIndIRAPColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803IQSoc.X803_CosBeniTerziIndIRAPColumn) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''<para>The column name is 'X803_AmmImmImmIndIRAP'. Bridator type is Decimal.</para>
        '''<para>This element represent data accessor for 'X803_AmmImmImmIndIRAP'.</para>
        '''</summary>
        Public Property X803_AmmImmImmIndIRAP() As Decimal
            Get
                ' As with the other amounts, 0 is returned for empty cells, so the getter never
                ' returns Nothing.
                Try 
                    Return CType(Me(Me.dtX803IQSoc.X803_AmmImmImmIndIRAPColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Zero and DBNull are stored identically, so code that needs an explicit zero in
                ' the data cannot use this setter for it.
                If (value = 0) Then
                    Me(Me.dtX803IQSoc.X803_AmmImmImmIndIRAPColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803IQSoc.X803_AmmImmImmIndIRAPColumn) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''<para>The column name is 'X803_AmmImmMatIndIRAP'. Bridator type is Decimal.</para>
        '''<para>This element represent data accessor for 'X803_AmmImmMatIndIRAP'.</para>
        '''</summary>
        Public Property X803_AmmImmMatIndIRAP() As Decimal
            Get
                ' The same cast-or-zero logic applies here. Any change in default handling has to
                ' be made in each accessor separately, since the pattern is repeated per property.
                Try 
                    Return CType(Me(Me.dtX803IQSoc.X803_AmmImmMatIndIRAPColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' A value of 0 here writes DBNull, matching the getter's fallback so set-then-get
                ' returns the value passed in.
                If (value = 0) Then
                    Me(Me.dtX803IQSoc.X803_AmmImmMatIndIRAPColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803IQSoc.X803_AmmImmMatIndIRAPColumn) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''<para>The column name is 'X803_VarMatPriIndIRAP'. Bridator type is Decimal.</para>
        '''<para>This element represent data accessor for 'X803_VarMatPriIndIRAP'.</para>
        '''</summary>
        Public Property X803_VarMatPriIndIRAP() As Decimal
            Get
                ' An empty cell reads as 0, in line with every other amount in this row class.
                Try 
                    Return CType(Me(Me.dtX803IQSoc.X803_VarMatPriIndIRAPColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Negative values are written as is. Only exactly zero is turned into DBNull.
                If (value = 0) Then
                    Me(Me.dtX803IQSoc.X803_VarMatPriIndIRAPColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803IQSoc.X803_VarMatPriIndIRAPColumn) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''<para>The column name is 'X803_OneriDivGestIRAP'. Bridator type is Decimal.</para>
        '''<para>This element represent data accessor for 'X803_OneriDivGestIRAP'.</para>
        '''</summary>
        Public Property X803_OneriDivGestIRAP() As Decimal
            Get
                ' This is the last accessor of the row. Its getter follows the shared pattern: a
                ' failed cast returns 0.
                Try 
                    Return CType(Me(Me.dtX803IQSoc.X803_OneriDivGestIRAPColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' As above, zero is stored as DBNull, keeping this column consistent with the
                ' other amounts.
                If (value = 0) Then
                    Me(Me.dtX803IQSoc.X803_OneriDivGestIRAPColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803IQSoc.X803_OneriDivGestIRAPColumn) = value
                End If
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''<para>Represents the strongly named DataTable class.</para>
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class X804IQ2SocDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' The DataColumn fields stay Nothing until InitVars runs. Any code that reads them before
        ''' that, or after the columns are replaced, sees Nothing, not a column.
        ''' </summary>
        Private dcX804_DB7602023TCO As DataColumn
        
        Private dcX804_FLAG As DataColumn
        
        Private dcX804_Chiave As DataColumn
        
        Private dcX804_CodFis As DataColumn
        
        Private dcX804_SubIns As DataColumn
        
        Private dcX804_IniPer As DataColumn
        
        Private dcX804_FinPer As DataColumn
        
        Private dcX804_Simulazione As DataColumn
        
        Private dcX804_TipoDich As DataColumn
        
        Private dcX804_Costiart11c1lB As DataColumn
        
        Private dcX804_QuotaIntLeas As DataColumn
        
        Private dcX804_SvalPerdCrediti As DataColumn
        
        Private dcX804_ICI As DataColumn
        
        Private dcX804_AmmIndMarAvv As DataColumn
        
        Private dcX804_InteressiPassInd As DataColumn
        
        Private dcX804_VarAumIASIFRSc1 As DataColumn
        
        Private dcX804_VarAumIASIFRS As DataColumn
        
        Private dcX804_SpeTrasCorrVarAum1 As DataColumn
        
        Private dcX804_SpeTrasCorrVarAum2 As DataColumn
        
        Private dcX804_SpeTrasCorrVarAum3 As DataColumn
        
        Private dcX804_Ded99AumDiv As DataColumn
        
        Private dcX804_Imp1AltVarAum As DataColumn
        
        Private dcX804_Imp4AltVarAum As DataColumn
        
        Private dcX804_Imp5AltVarAum As DataColumn
        
        Private dcX804_Imp6AltVarAum As DataColumn
        
        Private dcX804_Imp11AltVarAum As DataColumn
        
        Private dcX804_UtilFndRiscOnDed As DataColumn
        
        Private dcX804_AmmMarchiAvv As DataColumn
        
        Private dcX804_VarDimIASIFRSc1 As DataColumn
        
        ''' <summary>
        ''' The filler columns are bound by name in InitVars just like the data columns, so removing
        ''' one from the schema leaves its field Nothing.
        ''' </summary>
        Private dcX804_Filler01 As DataColumn
        
        Private dcX804_SpeTrasCorrVarDim1 As DataColumn
        
        Private dcX804_SpeTrasCorrVarDim2 As DataColumn
        
        Private dcX804_SpeTrasCorrVarDim3 As DataColumn
        
        Private dcX804_Filler02 As DataColumn
        
        Private dcX804_Imp2AltVarDim As DataColumn
        
        Private dcX804_Imp3AltVarDim As DataColumn
        
        Private dcX804_Imp4AltVarDim As DataColumn
        
        Private dcX804_Imp6AltVarDim As DataColumn
        
        Private dcX804_Imp7AltVarDim As DataColumn
        
        Private dcX804_Imp8AltVarDim As DataColumn
        
        Private dcX804_Imp9AltVarDim As DataColumn
        
        Private dcX804_Imp10AltVarDim As DataColumn
        
        Private dcX804_Imp11AltVarDim As DataColumn
        
        Private dcX804_VarDivSucc As DataColumn
        
        Private dcX804_ReddimpDetforf As DataColumn
        
        Private dcX804_RetCompAltSomme As DataColumn
        
        Private dcX804_IntPassivi As DataColumn
        
        Private dcX804_RetredAltriComp As DataColumn
        
        Private dcX804_DedCoopSociali As DataColumn
        
        Private dcX804_RipAnnoPrec1 As DataColumn
        
        Private dcX804_CostiPrecBis As DataColumn
        
        Private dcX804_CostiLavAssPrec As DataColumn
        
        Private dcX804_RipAnnoPrec2 As DataColumn
        
        Private dcX804_OneriFinPrecBis As DataColumn
        
        Private dcX804_OneriFinPrec As DataColumn
        
        Private dcX804_IS1c2 As DataColumn
        
        Private dcX804_IS11c1 As DataColumn
        
        Private dcX804_RipIS11c2 As DataColumn
        
        Private dcX804_IS11c2 As DataColumn
        
        Private dcX804_IS17DaContab As DataColumn
        
        Private dcX804_IS18DaContab As DataColumn
        
        Private dcX804_ValProdEsclPat As DataColumn
        
        Private dcX804_PlusvEsclPat As DataColumn
        
        Private dcX804_PatentAgevPrec As DataColumn
        
        Private dcX804_AltVarAumAdStudi As DataColumn
        
        Private dcX804_Imp12AltVarAum As DataColumn
        
        Private dcX804_Imp13AltVarAum As DataColumn
        
        Private dcX804_Imp14AltVarDim As DataColumn
        
        Private dcX804_ValProdEsclDoc As DataColumn
        
        Private dcX804_PlusvEsclDoc As DataColumn
        
        Private dcX804_Imp15AltVarDim As DataColumn
        
        Private dcX804_Imp16AltVarDim As DataColumn
        
        Private dcX804_Filler03 As DataColumn
        
        Private dcX804_Imp17AltVarDim As DataColumn
        
        Private dcX804_Imp14AltVarAum As DataColumn
        
        Private dcX804_Imp19AltVarDim As DataColumn
        
        Private dcX804_Filler04 As DataColumn
        
        ''' <summary>
        ''' The table name passed to the base is fixed here. The other constructor takes its name
        ''' from the argument instead.
        ''' </summary>
        Friend Sub New()
            MyBase.New("X804IQ2Soc")
            ' InitClass runs before NomeDatabase and OrdineAggiornamento are assigned, so those
            ' two settings end with the values below whatever InitClass does to them.
            Me.InitClass
            ' Both constructors set NomeDatabase to "" and OrdineAggiornamento to 0, so a table
            ' starts with the same settings whichever one builds it.
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub
        
        ''' <summary>
        ''' Only table.TableName is read from the argument. Bridator columns and rows are not copied, and
        ''' InitClass is not called here. A Nothing table throws NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' These two settings are not taken from the argument table. They are reset to the same
            ' defaults as the parameterless constructor.
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub
        
        ''' <summary>
        ''' Each field is looked up by column name in Columns. The name indexer of
        ''' DataColumnCollection returns Nothing for an absent name, so a missing column leaves its
        ''' field Nothing without raising an error. Call this after the columns are in place, and
        ''' again whenever Columns is rebuilt, so the cached references match.
        ''' </summary>
        Friend Sub InitVars()
            ' Each assignment is independent of the others, so the order of lookups does not
            ' matter and a failed lookup does not stop the rest.
            Me.dcX804_DB7602023TCO = Me.Columns("X804_DB7602023TCO")
            Me.dcX804_FLAG = Me.Columns("X804_FLAG")
            Me.dcX804_Chiave = Me.Columns("X804_Chiave")
            Me.dcX804_CodFis = Me.Columns("X804_CodFis")
            Me.dcX804_SubIns = Me.Columns("X804_SubIns")
            Me.dcX804_IniPer = Me.Columns("X804_IniPer")
            Me.dcX804_FinPer = Me.Columns("X804_FinPer")
            Me.dcX804_Simulazione = Me.Columns("X804_Simulazione")
            Me.dcX804_TipoDich = Me.Columns("X804_TipoDich")
            Me.dcX804_Costiart11c1lB = Me.Columns("X804_Costiart11c1lB")
            Me.dcX804_QuotaIntLeas = Me.Columns("X804_QuotaIntLeas")
            Me.dcX804_SvalPerdCrediti = Me.Columns("X804_SvalPerdCrediti")
            Me.dcX804_ICI = Me.Columns("X804_ICI")
            Me.dcX804_AmmIndMarAvv = Me.Columns("X804_AmmIndMarAvv")
            Me.dcX804_InteressiPassInd = Me.Columns("X804_InteressiPassInd")
            Me.dcX804_VarAumIASIFRSc1 = Me.Columns("X804_VarAumIASIFRSc1")
            Me.dcX804_VarAumIASIFRS = Me.Columns("X804_VarAumIASIFRS")
            Me.dcX804_SpeTrasCorrVarAum1 = Me.Columns("X804_SpeTrasCorrVarAum1")
            Me.dcX804_SpeTrasCorrVarAum2 = Me.Columns("X804_SpeTrasCorrVarAum2")
            Me.dcX804_SpeTrasCorrVarAum3 = Me.Columns("X804_SpeTrasCorrVarAum3")
            Me.dcX804_Ded99AumDiv = Me.Columns("X804_Ded99AumDiv")
            Me.dcX804_Imp1AltVarAum = Me.Columns("X804_Imp1AltVarAum")
            Me.dcX804_Imp4AltVarAum = Me.Columns("X804_Imp4AltVarAum")
            Me.dcX804_Imp5AltVarAum = Me.Columns("X804_Imp5AltVarAum")
            Me.dcX804_Imp6AltVarAum = Me.Columns("X804_Imp6AltVarAum")
            Me.dcX804_Imp11AltVarAum = Me.Columns("X804_Imp11AltVarAum")
            Me.dcX804_UtilFndRiscOnDed = Me.Columns("X804_UtilFndRiscOnDed")
            Me.dcX804_AmmMarchiAvv = Me.Columns("X804_AmmMarchiAvv")
            Me.dcX804_VarDimIASIFRSc1 = Me.Columns("X804_VarDimIASIFRSc1")
            ' The filler fields are filled the same way as the data columns, so every column name
            ' listed in the field block is looked up here.
            Me.dcX804_Filler01 = Me.Columns("X804_Filler01")
            Me.dcX804_SpeTrasCorrVarDim1 = Me.Columns("X804_SpeTrasCorrVarDim1")
            Me.dcX804_SpeTrasCorrVarDim2 = Me.Columns("X804_SpeTrasCorrVarDim2")
            Me.dcX804_SpeTrasCorrVarDim3 = Me.Columns("X804_SpeTrasCorrVarDim3")
            Me.dcX804_Filler02 = Me.Columns("X804_Filler02")
            Me.dcX804_Imp2AltVarDim = Me.Columns("X804_Imp2AltVarDim")
            Me.dcX804_Imp3AltVarDim = Me.Columns("X804_Imp3AltVarDim")
            Me.dcX804_Imp4AltVarDim = Me.Columns("X804_Imp4AltVarDim")
            Me.dcX804_Imp6AltVarDim = Me.Columns("X804_Imp6AltVarDim")
            Me.dcX804_Imp7AltVarDim = Me.Columns("X804_Imp7AltVarDim")
            Me.dcX804_Imp8AltVarDim = Me.Columns("X804_Imp8AltVarDim")
            Me.dcX804_Imp9AltVarDim = Me.Columns("X804_Imp9AltVarDim")
            Me.dcX804_Imp10AltVarDim = Me.Columns("X804_Imp10AltVarDim")
            Me.dcX804_Imp11AltVarDim = Me.Columns("X804_Imp11AltVarDim")
            Me.dcX804_VarDivSucc = Me.Columns("X804_VarDivSucc")
            Me.dcX804_ReddimpDetforf = Me.Columns("X804_ReddimpDetforf")
            Me.dcX804_RetCompAltSomme = Me.Columns("X804_RetCompAltSomme")
            Me.dcX804_IntPassivi = Me.Columns("X804_IntPassivi")
            Me.dcX804_RetredAltriComp = Me.Columns("X804_RetredAltriComp")
            Me.dcX804_DedCoopSociali = Me.Columns("X804_DedCoopSociali")
            Me.dcX804_RipAnnoPrec1 = Me.Columns("X804_RipAnnoPrec1")
            Me.dcX804_CostiPrecBis = Me.Columns("X804_CostiPrecBis")
            Me.dcX804_CostiLavAssPrec = Me.Columns("X804_CostiLavAssPrec")
            Me.dcX804_RipAnnoPrec2 = Me.Columns("X804_RipAnnoPrec2")
            Me.dcX804_OneriFinPrecBis = Me.Columns("X804_OneriFinPrecBis")
            Me.dcX804_OneriFinPrec = Me.Columns("X804_OneriFinPrec")
            Me.dcX804_IS1c2 = Me.Columns("X804_IS1c2")
            Me.dcX804_IS11c1 = Me.Columns("X804_IS11c1")
            Me.dcX804_RipIS11c2 = Me.Columns("X804_RipIS11c2")
            Me.dcX804_IS11c2 = Me.Columns("X804_IS11c2")
            Me.dcX804_IS17DaContab = Me.Columns("X804_IS17DaContab")
            Me.dcX804_IS18DaContab = Me.Columns("X804_IS18DaContab")
            Me.dcX804_ValProdEsclPat = Me.Columns("X804_ValProdEsclPat")
            Me.dcX804_PlusvEsclPat = Me.Columns("X804_PlusvEsclPat")
            Me.dcX804_PatentAgevPrec = Me.Columns("X804_PatentAgevPrec")
            Me.dcX804_AltVarAumAdStudi = Me.Columns("X804_AltVarAumAdStudi")
            Me.dcX804_Imp12AltVarAum = Me.Columns("X804_Imp12AltVarAum")
            Me.dcX804_Imp13AltVarAum = Me.Columns("X804_Imp13AltVarAum")
            Me.dcX804_Imp14AltVarDim = Me.Columns("X804_Imp14AltVarDim")
            Me.dcX804_ValProdEsclDoc = Me.Columns("X804_ValProdEsclDoc")
            Me.dcX804_PlusvEsclDoc = Me.Columns("X804_PlusvEsclDoc")
            Me.dcX804_Imp15AltVarDim = Me.Columns("X804_Imp15AltVarDim")
            Me.dcX804_Imp16AltVarDim = Me.Columns("X804_Imp16AltVarDim")
            Me.dcX804_Filler03 = Me.Columns("X804_Filler03")
            Me.dcX804_Imp17AltVarDim = Me.Columns("X804_Imp17AltVarDim")
            Me.dcX804_Imp14AltVarAum = Me.Columns("X804_Imp14AltVarAum")
            Me.dcX804_Imp19AltVarDim = Me.Columns("X804_Imp19AltVarDim")
            ' After this last lookup every cached field reflects the current Columns collection,
            ' or Nothing for each name not present.
            Me.dcX804_Filler04 = Me.Columns("X804_Filler04")
        End Sub
        
    End Class
    
End Class
