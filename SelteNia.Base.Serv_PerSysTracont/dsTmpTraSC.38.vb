' Provides a typed table whose columns each have a read-only accessor, plus a matching row class
' whose typed properties read and write those columns. The table makes every row it creates an
' X808IQEntiRow by overriding NewRowFromBuilder and GetRowType, so NewRow, the indexer and
' enumeration all yield that row type. Each row caches its owning typed table when it is built and
' reaches every column through that table's accessors. Row properties treat null and a default
' value as the same thing in both directions. A getter turns a failed cast of DBNull into "", a
' zero date, false or 0. A setter stores DBNull when given that same default, and string setters
' also cut values to a fixed width.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTmpTraSC
    Inherits DataSetBase
    
    Partial Public Class X808IQEntiDataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column accessor returns the stored DataColumn field directly, with no lookup by
        ''' name, so it is only as current as that field. The row properties below go through these
        ''' accessors on every read and write, so a field left unset makes those row properties fail
        ''' when they index the row.
        ''' </summary>
        Public ReadOnly Property X808_DB7602023TCOColumn() As DataColumn
            Get
                Return Me.dcX808_DB7602023TCO
            End Get
        End Property
        
        Public ReadOnly Property X808_FLAGColumn() As DataColumn
            Get
                Return Me.dcX808_FLAG
            End Get
        End Property
        
        Public ReadOnly Property X808_ChiaveColumn() As DataColumn
            Get
                Return Me.dcX808_Chiave
            End Get
        End Property
        
        Public ReadOnly Property X808_CodFisColumn() As DataColumn
            Get
                Return Me.dcX808_CodFis
            End Get
        End Property
        
        Public ReadOnly Property X808_SubInsColumn() As DataColumn
            Get
                Return Me.dcX808_SubIns
            End Get
        End Property
        
        Public ReadOnly Property X808_IniPerColumn() As DataColumn
            Get
                Return Me.dcX808_IniPer
            End Get
        End Property
        
        Public ReadOnly Property X808_FinPerColumn() As DataColumn
            Get
                Return Me.dcX808_FinPer
            End Get
        End Property
        
        Public ReadOnly Property X808_SimulazioneColumn() As DataColumn
            Get
                Return Me.dcX808_Simulazione
            End Get
        End Property
        
        Public ReadOnly Property X808_TipoDichColumn() As DataColumn
            Get
                Return Me.dcX808_TipoDich
            End Get
        End Property
        
        Public ReadOnly Property X808_RetrperdipColumn() As DataColumn
            Get
                Return Me.dcX808_Retrperdip
            End Get
        End Property
        
        Public ReadOnly Property X808_ReddAssLavDipColumn() As DataColumn
            Get
                Return Me.dcX808_ReddAssLavDip
            End Get
        End Property
        
        Public ReadOnly Property X808_ReddLavAutExArt67Column() As DataColumn
            Get
                Return Me.dcX808_ReddLavAutExArt67
            End Get
        End Property
        
        Public ReadOnly Property X808_BarrSemplColumn() As DataColumn
            Get
                Return Me.dcX808_BarrSempl
            End Get
        End Property
        
        Public ReadOnly Property X808_RicvprestIRAPColumn() As DataColumn
            Get
                Return Me.dcX808_RicvprestIRAP
            End Get
        End Property
        
        Public ReadOnly Property X808_VarRimLavIRAPColumn() As DataColumn
            Get
                Return Me.dcX808_VarRimLavIRAP
            End Get
        End Property
        
        Public ReadOnly Property X808_VarCorsoLavIRAPColumn() As DataColumn
            Get
                Return Me.dcX808_VarCorsoLavIRAP
            End Get
        End Property
        
        Public ReadOnly Property X808_IncrImmLavintIRAPColumn() As DataColumn
            Get
                Return Me.dcX808_IncrImmLavintIRAP
            End Get
        End Property
        
        Public ReadOnly Property X808_CostMatPrimeIndIRAPColumn() As DataColumn
            Get
                Return Me.dcX808_CostMatPrimeIndIRAP
            End Get
        End Property
        
        Public ReadOnly Property X808_CosBeniTerziIndIRAPColumn() As DataColumn
            Get
                Return Me.dcX808_CosBeniTerziIndIRAP
            End Get
        End Property
        
        Public ReadOnly Property X808_AmmImmImmIndIRAPColumn() As DataColumn
            Get
                Return Me.dcX808_AmmImmImmIndIRAP
            End Get
        End Property
        
        Public ReadOnly Property X808_AmmImmMatIndIRAPColumn() As DataColumn
            Get
                Return Me.dcX808_AmmImmMatIndIRAP
            End Get
        End Property
        
        Public ReadOnly Property X808_VarMatPriIndIRAPColumn() As DataColumn
            Get
                Return Me.dcX808_VarMatPriIndIRAP
            End Get
        End Property
        
        Public ReadOnly Property X808_OneriDivGestIRAPColumn() As DataColumn
            Get
                Return Me.dcX808_OneriDivGestIRAP
            End Get
        End Property
        
        Public ReadOnly Property X808_AltriceProvContColumn() As DataColumn
            Get
                Return Me.dcX808_AltriceProvCont
            End Get
        End Property
        
        Public ReadOnly Property X808_AlRicContAumColumn() As DataColumn
            Get
                Return Me.dcX808_AlRicContAum
            End Get
        End Property
        
        Public ReadOnly Property X808_AlRicContDimColumn() As DataColumn
            Get
                Return Me.dcX808_AlRicContDim
            End Get
        End Property
        
        Public ReadOnly Property X808_CosServContColumn() As DataColumn
            Get
                Return Me.dcX808_CosServCont
            End Get
        End Property
        
        Public ReadOnly Property X808_CosServAumColumn() As DataColumn
            Get
                Return Me.dcX808_CosServAum
            End Get
        End Property
        
        Public ReadOnly Property X808_CosServDimColumn() As DataColumn
            Get
                Return Me.dcX808_CosServDim
            End Get
        End Property
        
        Public ReadOnly Property X808_Costiart11c1lBColumn() As DataColumn
            Get
                Return Me.dcX808_Costiart11c1lB
            End Get
        End Property
        
        Public ReadOnly Property X808_QuotaIntLeasColumn() As DataColumn
            Get
                Return Me.dcX808_QuotaIntLeas
            End Get
        End Property
        
        Public ReadOnly Property X808_SvalPerdCreditiColumn() As DataColumn
            Get
                Return Me.dcX808_SvalPerdCrediti
            End Get
        End Property
        
        ''' <summary>
        ''' The accessors from here to the last column all follow the same pattern: a stored field
        ''' returned unchanged. Adding a column means adding both the accessor and the field behind
        ''' it, and the row property that uses it.
        ''' </summary>
        Public ReadOnly Property X808_ICIColumn() As DataColumn
            Get
                Return Me.dcX808_ICI
            End Get
        End Property
        
        Public ReadOnly Property X808_AmmIndMarAvvColumn() As DataColumn
            Get
                Return Me.dcX808_AmmIndMarAvv
            End Get
        End Property
        
        Public ReadOnly Property X808_Imp1AltVarAumColumn() As DataColumn
            Get
                Return Me.dcX808_Imp1AltVarAum
            End Get
        End Property
        
        Public ReadOnly Property X808_Imp4AltVarAumColumn() As DataColumn
            Get
                Return Me.dcX808_Imp4AltVarAum
            End Get
        End Property
        
        Public ReadOnly Property X808_Imp5AltVarAumColumn() As DataColumn
            Get
                Return Me.dcX808_Imp5AltVarAum
            End Get
        End Property
        
        Public ReadOnly Property X808_Imp6AltVarAumColumn() As DataColumn
            Get
                Return Me.dcX808_Imp6AltVarAum
            End Get
        End Property
        
        Public ReadOnly Property X808_Imp11AltVarAumColumn() As DataColumn
            Get
                Return Me.dcX808_Imp11AltVarAum
            End Get
        End Property
        
        Public ReadOnly Property X808_AltVarAumDivSuccColumn() As DataColumn
            Get
                Return Me.dcX808_AltVarAumDivSucc
            End Get
        End Property
        
        Public ReadOnly Property X808_UtilFndRiscOnDedColumn() As DataColumn
            Get
                Return Me.dcX808_UtilFndRiscOnDed
            End Get
        End Property
        
        Public ReadOnly Property X808_Filler01Column() As DataColumn
            Get
                Return Me.dcX808_Filler01
            End Get
        End Property
        
        Public ReadOnly Property X808_Imp2AltVarDimColumn() As DataColumn
            Get
                Return Me.dcX808_Imp2AltVarDim
            End Get
        End Property
        
        Public ReadOnly Property X808_Imp3AltVarDimColumn() As DataColumn
            Get
                Return Me.dcX808_Imp3AltVarDim
            End Get
        End Property
        
        Public ReadOnly Property X808_Imp4AltVarDimColumn() As DataColumn
            Get
                Return Me.dcX808_Imp4AltVarDim
            End Get
        End Property
        
        Public ReadOnly Property X808_Imp5AltVarDimColumn() As DataColumn
            Get
                Return Me.dcX808_Imp5AltVarDim
            End Get
        End Property
        
        Public ReadOnly Property X808_Imp6AltVarDimColumn() As DataColumn
            Get
                Return Me.dcX808_Imp6AltVarDim
            End Get
        End Property
        
        Public ReadOnly Property X808_Imp7AltVarDimColumn() As DataColumn
            Get
                Return Me.dcX808_Imp7AltVarDim
            End Get
        End Property
        
        Public ReadOnly Property X808_Imp8AltVarDimColumn() As DataColumn
            Get
                Return Me.dcX808_Imp8AltVarDim
            End Get
        End Property
        
        Public ReadOnly Property X808_Imp9AltVarDimColumn() As DataColumn
            Get
                Return Me.dcX808_Imp9AltVarDim
            End Get
        End Property
        
        Public ReadOnly Property X808_Imp10AltVarDimColumn() As DataColumn
            Get
                Return Me.dcX808_Imp10AltVarDim
            End Get
        End Property
        
        Public ReadOnly Property X808_Imp11AltVarDimColumn() As DataColumn
            Get
                Return Me.dcX808_Imp11AltVarDim
            End Get
        End Property
        
        Public ReadOnly Property X808_VarDivSuccColumn() As DataColumn
            Get
                Return Me.dcX808_VarDivSucc
            End Get
        End Property
        
        Public ReadOnly Property X808_IE34DaContColumn() As DataColumn
            Get
                Return Me.dcX808_IE34DaCont
            End Get
        End Property
        
        Public ReadOnly Property X808_RetCompAltSommeColumn() As DataColumn
            Get
                Return Me.dcX808_RetCompAltSomme
            End Get
        End Property
        
        Public ReadOnly Property X808_IntPassiviColumn() As DataColumn
            Get
                Return Me.dcX808_IntPassivi
            End Get
        End Property
        
        Public ReadOnly Property X808_CorrAgrM1Column() As DataColumn
            Get
                Return Me.dcX808_CorrAgrM1
            End Get
        End Property
        
        Public ReadOnly Property X808_AcqxProdM1Column() As DataColumn
            Get
                Return Me.dcX808_AcqxProdM1
            End Get
        End Property
        
        Public ReadOnly Property X808_RettCompensiColumn() As DataColumn
            Get
                Return Me.dcX808_RettCompensi
            End Get
        End Property
        
        Public ReadOnly Property X808_CostiAttEsRettc1Column() As DataColumn
            Get
                Return Me.dcX808_CostiAttEsRettc1
            End Get
        End Property
        
        Public ReadOnly Property X808_DeduzRicercatoriColumn() As DataColumn
            Get
                Return Me.dcX808_DeduzRicercatori
            End Get
        End Property
        
        Public ReadOnly Property X808_RipAnnoPrec1Column() As DataColumn
            Get
                Return Me.dcX808_RipAnnoPrec1
            End Get
        End Property
        
        Public ReadOnly Property X808_CostiPrecBisColumn() As DataColumn
            Get
                Return Me.dcX808_CostiPrecBis
            End Get
        End Property
        
        Public ReadOnly Property X808_CostiLavAssPrecColumn() As DataColumn
            Get
                Return Me.dcX808_CostiLavAssPrec
            End Get
        End Property
        
        Public ReadOnly Property X808_RipAnnoPrec2Column() As DataColumn
            Get
                Return Me.dcX808_RipAnnoPrec2
            End Get
        End Property
        
        Public ReadOnly Property X808_OneriFinPrecBisColumn() As DataColumn
            Get
                Return Me.dcX808_OneriFinPrecBis
            End Get
        End Property
        
        Public ReadOnly Property X808_OneriFinPrecColumn() As DataColumn
            Get
                Return Me.dcX808_OneriFinPrec
            End Get
        End Property
        
        Public ReadOnly Property X808_IS1c2Column() As DataColumn
            Get
                Return Me.dcX808_IS1c2
            End Get
        End Property
        
        Public ReadOnly Property X808_IS11c1Column() As DataColumn
            Get
                Return Me.dcX808_IS11c1
            End Get
        End Property
        
        Public ReadOnly Property X808_RipIS11c2Column() As DataColumn
            Get
                Return Me.dcX808_RipIS11c2
            End Get
        End Property
        
        Public ReadOnly Property X808_IS11c2Column() As DataColumn
            Get
                Return Me.dcX808_IS11c2
            End Get
        End Property
        
        Public ReadOnly Property X808_IS17DaContabColumn() As DataColumn
            Get
                Return Me.dcX808_IS17DaContab
            End Get
        End Property
        
        Public ReadOnly Property X808_IS18DaContabColumn() As DataColumn
            Get
                Return Me.dcX808_IS18DaContab
            End Get
        End Property
        
        Public ReadOnly Property X808_ValProdEsclPatColumn() As DataColumn
            Get
                Return Me.dcX808_ValProdEsclPat
            End Get
        End Property
        
        Public ReadOnly Property X808_PlusvEsclPatColumn() As DataColumn
            Get
                Return Me.dcX808_PlusvEsclPat
            End Get
        End Property
        
        Public ReadOnly Property X808_PatentAgevPrecColumn() As DataColumn
            Get
                Return Me.dcX808_PatentAgevPrec
            End Get
        End Property
        
        Public ReadOnly Property X808_AltVarAumAdStudiColumn() As DataColumn
            Get
                Return Me.dcX808_AltVarAumAdStudi
            End Get
        End Property
        
        Public ReadOnly Property X808_Imp12AltVarAumColumn() As DataColumn
            Get
                Return Me.dcX808_Imp12AltVarAum
            End Get
        End Property
        
        Public ReadOnly Property X808_Imp13AltVarAumColumn() As DataColumn
            Get
                Return Me.dcX808_Imp13AltVarAum
            End Get
        End Property
        
        Public ReadOnly Property X808_Imp14AltVarDimColumn() As DataColumn
            Get
                Return Me.dcX808_Imp14AltVarDim
            End Get
        End Property
        
        Public ReadOnly Property X808_ValProdEsclDocColumn() As DataColumn
            Get
                Return Me.dcX808_ValProdEsclDoc
            End Get
        End Property
        
        Public ReadOnly Property X808_PlusvEsclDocColumn() As DataColumn
            Get
                Return Me.dcX808_PlusvEsclDoc
            End Get
        End Property
        
        Public ReadOnly Property X808_Imp15AltVarDimColumn() As DataColumn
            Get
                Return Me.dcX808_Imp15AltVarDim
            End Get
        End Property
        
        Public ReadOnly Property X808_Imp16AltVarDimColumn() As DataColumn
            Get
                Return Me.dcX808_Imp16AltVarDim
            End Get
        End Property
        
        Public ReadOnly Property X808_Filler02Column() As DataColumn
            Get
                Return Me.dcX808_Filler02
            End Get
        End Property
        
        Public ReadOnly Property X808_Imp17AltVarDimColumn() As DataColumn
            Get
                Return Me.dcX808_Imp17AltVarDim
            End Get
        End Property
        
        Public ReadOnly Property X808_Imp14AltVarAumColumn() As DataColumn
            Get
                Return Me.dcX808_Imp14AltVarAum
            End Get
        End Property
        
        Public ReadOnly Property X808_Imp18AltVarDimColumn() As DataColumn
            Get
                Return Me.dcX808_Imp18AltVarDim
            End Get
        End Property
        
        Public ReadOnly Property X808_Imp19AltVarDimColumn() As DataColumn
            Get
                Return Me.dcX808_Imp19AltVarDim
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count includes rows in the Deleted state that have not yet been accepted, so Count
        ''' can exceed the number of rows that can be read safely.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' An index outside 0 to Count - 1 raises IndexOutOfRangeException. A row returned here may
        ''' be in the Deleted state, and reading bridator properties then throws, because bridator current
        ''' values no longer exist.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As X808IQEntiRow
            Get
                ' The cast cannot fail for a row taken from this table, because NewRowFromBuilder
                ' builds every row as an X808IQEntiRow.
                Return CType(Me.Rows(index),X808IQEntiRow)
            End Get
        End Property
        
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone copies the schema into a new instance of this same table type, with no
            ' rows. That is why the result can be cast back to X808IQEntiDataTable.
            Dim cln As X808IQEntiDataTable = CType(MyBase.Clone,X808IQEntiDataTable)
            ' InitVars runs on the copy, not on this table, before the copy is handed out. Any
            ' per-table setup it does therefore belongs to the clone.
            cln.InitVars
            Return cln
        End Function
        
        Public Function NewX808IQEntiRow() As X808IQEntiRow
            ' NewRow routes through NewRowFromBuilder, so the cast always holds. The row starts
            ' detached and has the table's schema, but it is not in Rows until AddX808IQEntiRow is
            ' called.
            Return CType(Me.NewRow,X808IQEntiRow)
        End Function
        
        Public Sub RemoveX808IQEntiRow(ByVal row As X808IQEntiRow)
            ' DataRowCollection.Remove takes the row out of the collection at once instead of
            ' marking it Deleted. A DataAdapter update will then have no delete to send for it.
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub AddX808IQEntiRow(ByVal row As X808IQEntiRow)
            ' Rows.Add raises ArgumentException when the row already belongs to this or another
            ' table. A row from NewX808IQEntiRow can be added once.
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' The enumerator yields rows as Object, each an X808IQEntiRow, and includes rows
            ' marked Deleted. Reading a property on those throws, as the indexer's note explains.
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable calls this factory whenever it needs a row, including for NewRow and when
            ' loading data. Returning the typed row here is what lets every typed cast elsewhere
            ' in the file succeed.
            Return New X808IQEntiRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            ' The reported row type must agree with the type returned by NewRowFromBuilder, or
            ' DataTable treats rows as the base type where it relies on this.
            Return GetType(X808IQEntiRow)
        End Function
        
        Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                ' ExtendedProperties is a Hashtable-based collection, so a missing key yields
                ' Nothing, and CType(Nothing, Integer) gives 0. A column without this entry reads
                ' as 0 rather than raising an error. A stored value that cannot convert to Integer
                ' throws InvalidCastException.
                Return CType(dc.ExtendedProperties("ExtTipoCampoOrg"),Integer)
            End Get
        End Property
        
        Public ReadOnly Property ExtLenCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                ' Same lookup as ExtTipoCampoOrg under its own key. An absent entry reads as 0, so
                ' 0 cannot be told apart from "not set".
                Return CType(dc.ExtendedProperties("ExtLenCampoOrg"),Integer)
            End Get
        End Property
        
        Public ReadOnly Property ExtLenDec(ByVal dc As DataColumn) As Integer
            Get
                ' Same key lookup. A column without the entry reports 0 here, just as one whose
                ' stored value is zero does.
                Return CType(dc.ExtendedProperties("ExtLenDec"),Integer)
            End Get
        End Property
        
        Public ReadOnly Property ExtTipoValidita(ByVal dc As DataColumn) As Integer
            Get
                ' Same key lookup and conversion. A missing key again yields 0, not an exception.
                Return CType(dc.ExtendedProperties("ExtTipoValidita"),Integer)
            End Get
        End Property
        
        Public ReadOnly Property RetLenTab() As Integer
            Get
                ' The value is a fixed constant. It does not depend on the columns or rows the
                ' table holds, so schema changes do not update it.
                Return 967
            End Get
        End Property
        
        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As DataColumn) As String
            Get
                ' Unlike the Integer lookups, a missing key stays Nothing here rather than
                ' becoming an empty string, so callers must allow for Nothing.
                Return CType(dc.ExtendedProperties("ExtDescrizioneOrg"),String)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class X808IQEntiRow
        Inherits DataRow
        
        ''' <summary>
        ''' Rows come from the table's factory through DataRowBuilder; the constructor is Friend, so
        ''' code outside this assembly cannot build one directly.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The typed owning table is cached once, so every property below indexes columns
            ' through it without recasting Me.Table each time.
            Me.dtX808IQEnti = CType(Me.Table,X808IQEntiDataTable)
        End Sub
        
        Public Property X808_DB7602023TCO() As String
            Get
                Try 
                    ' A DBNull cell makes CType to String throw InvalidCastException, which the
                    ' Catch turns into "". A null cell and an empty string therefore read back the
                    ' same.
                    Return CType(Me(Me.dtX808IQEnti.X808_DB7602023TCOColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                ' In Visual Basic, Nothing = "" is True, so both Nothing and "" take this branch
                ' and store DBNull.
                If (value = "") Then
                    Me(Me.dtX808IQEnti.X808_DB7602023TCOColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_DB7602023TCOColumn) = Left(value,0)
                End If
            End Set
        End Property
        
        Public Property X808_FLAG() As String
            Get
                Try 
                    ' Reading a cell set from "" returns "" again: the setter stored DBNull, the
                    ' cast fails, and the Catch supplies "".
                    Return CType(Me(Me.dtX808IQEnti.X808_FLAGColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX808IQEnti.X808_FLAGColumn) = System.Convert.DBNull
                Else
                    ' Left keeps at most one character: "SN" is stored as "S", and "X" is stored
                    ' unchanged.
                    Me(Me.dtX808IQEnti.X808_FLAGColumn) = Left(value,1)
                End If
            End Set
        End Property
        
        Public Property X808_Chiave() As String
            Get
                Try 
                    ' As with the other string getters, a null cell reads as "", so callers cannot
                    ' tell a cleared key from an unset one.
                    Return CType(Me(Me.dtX808IQEnti.X808_ChiaveColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX808IQEnti.X808_ChiaveColumn) = System.Convert.DBNull
                Else
                    ' Left keeps at most two characters: "ABC" is stored as "AB", and a
                    ' one-character value is stored unchanged.
                    Me(Me.dtX808IQEnti.X808_ChiaveColumn) = Left(value,2)
                End If
            End Set
        End Property
        
        Public Property X808_CodFis() As String
            Get
                Try 
                    ' Only InvalidCastException is caught, so other errors from the indexer
                    ' propagate. One example is reading a Deleted or detached-without-version row.
                    Return CType(Me(Me.dtX808IQEnti.X808_CodFisColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    ' Clearing the value here removes it from the cell entirely instead of storing
                    ' an empty string.
                    Me(Me.dtX808IQEnti.X808_CodFisColumn) = System.Convert.DBNull
                Else
                    ' Left keeps at most 11 characters. A 16-character value keeps only bridator first
                    ' 11, and a 10-character value is stored unchanged. The cut is silent, with no
                    ' error for an over-long value.
                    Me(Me.dtX808IQEnti.X808_CodFisColumn) = Left(value,11)
                End If
            End Set
        End Property
        
        Public Property X808_SubIns() As String
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_SubInsColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX808IQEnti.X808_SubInsColumn) = System.Convert.DBNull
                Else
                    ' One-character width, as with the flag column: "12" becomes "1".
                    Me(Me.dtX808IQEnti.X808_SubInsColumn) = Left(value,1)
                End If
            End Set
        End Property
        
        Public Property X808_IniPer() As Date
            Get
                Try 
                    ' A DBNull cell fails this cast and falls to the Catch, which returns a
                    ' zero-tick date.
                    Return CType(Me(Me.dtX808IQEnti.X808_IniPerColumn),Date)
                Catch e As InvalidCastException
                    ' New Date(0) is Date.MinValue, 1 January of year 1 at midnight. It serves as
                    ' the "no date" value for both the getter and the setter.
                    Return New Date(0)
                End Try
            End Get
            Set
                ' Assigning Date.MinValue clears the cell to DBNull, so that exact moment can
                ' never be stored as a real date. Any later date, even one tick later, is stored
                ' as given.
                If (value = New Date(0)) Then
                    Me(Me.dtX808IQEnti.X808_IniPerColumn) = System.Convert.DBNull
                Else
                    ' Dates are stored whole, with no truncation to the day, so a time part set
                    ' here is kept.
                    Me(Me.dtX808IQEnti.X808_IniPerColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_FinPer() As Date
            Get
                Try 
                    ' Same null handling as the start-of-period date: DBNull comes back as
                    ' Date.MinValue.
                    Return CType(Me(Me.dtX808IQEnti.X808_FinPerColumn),Date)
                Catch e As InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set
                ' Setting Date.MinValue stores DBNull, matching what the getter returns for a null
                ' cell, so a read-then-write round trip keeps the cell null.
                If (value = New Date(0)) Then
                    Me(Me.dtX808IQEnti.X808_FinPerColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_FinPerColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_Simulazione() As Boolean
            Get
                Try 
                    ' A DBNull cell reads as False through the caught cast failure, so False and
                    ' null look alike to callers.
                    Return CType(Me(Me.dtX808IQEnti.X808_SimulazioneColumn),Boolean)
                Catch e As InvalidCastException
                    Return false
                End Try
            End Get
            Set
                ' False is never stored as a value. Setting False writes DBNull, so the cell holds
                ' either True or DBNull and never a stored False.
                If (value = false) Then
                    Me(Me.dtX808IQEnti.X808_SimulazioneColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_SimulazioneColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_TipoDich() As String
            Get
                Try 
                    ' A null cell reads as "".
                    Return CType(Me(Me.dtX808IQEnti.X808_TipoDichColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX808IQEnti.X808_TipoDichColumn) = System.Convert.DBNull
                Else
                    ' One-character width: any longer code keeps only its first character.
                    Me(Me.dtX808IQEnti.X808_TipoDichColumn) = Left(value,1)
                End If
            End Set
        End Property
        
        Public Property X808_Retrperdip() As Decimal
            Get
                Try 
                    ' A DBNull cell reads as 0 through the caught cast failure.
                    Return CType(Me(Me.dtX808IQEnti.X808_RetrperdipColumn),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' Zero is stored as DBNull, so 0 and "no amount" cannot be told apart. Setting
                ' 0.01 stores 0.01, and setting 0 or 0.00 clears the cell, because Decimal
                ' equality ignores scale.
                If (value = Decimal.Zero) Then
                    Me(Me.dtX808IQEnti.X808_RetrperdipColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_RetrperdipColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_ReddAssLavDip() As Decimal
            Get
                Try 
                    ' Null reads as 0. Any non-zero amount, positive or negative, is stored as
                    ' given, with no rounding.
                    Return CType(Me(Me.dtX808IQEnti.X808_ReddAssLavDipColumn),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' Same zero-to-DBNull rule as the other Decimal setters: -5 is stored as -5, and 0
                ' clears the cell.
                If (value = Decimal.Zero) Then
                    Me(Me.dtX808IQEnti.X808_ReddAssLavDipColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_ReddAssLavDipColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_ReddLavAutExArt67() As Decimal
            Get
                Try 
                    ' A null cell reads as 0 through the caught cast failure.
                    Return CType(Me(Me.dtX808IQEnti.X808_ReddLavAutExArt67Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX808IQEnti.X808_ReddLavAutExArt67Column) = System.Convert.DBNull
                Else
                    ' Non-zero amounts are stored unchanged, and the column's own type decides any
                    ' further conversion when the cell is assigned.
                    Me(Me.dtX808IQEnti.X808_ReddLavAutExArt67Column) = value
                End If
            End Set
        End Property
        
        Public Property X808_BarrSempl() As Boolean
            Get
                Try 
                    ' A null cell reads as False through the caught cast failure.
                    Return CType(Me(Me.dtX808IQEnti.X808_BarrSemplColumn),Boolean)
                Catch e As InvalidCastException
                    Return false
                End Try
            End Get
            Set
                ' As with the other Boolean, only True is ever stored; False writes DBNull.
                If (value = false) Then
                    Me(Me.dtX808IQEnti.X808_BarrSemplColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_BarrSemplColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_RicvprestIRAP() As Decimal
            Get
                Try 
                    ' DBNull reads as 0 here too, so a sum over rows through these properties
                    ' treats null cells as zero.
                    Return CType(Me(Me.dtX808IQEnti.X808_RicvprestIRAPColumn),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' Zero clears the cell: setting 1200.50 stores 1200.50, then setting 0 leaves
                ' DBNull behind.
                If (value = Decimal.Zero) Then
                    Me(Me.dtX808IQEnti.X808_RicvprestIRAPColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_RicvprestIRAPColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_VarRimLavIRAP() As Decimal
            Get
                Try 
                    ' A null cell reads as 0 through the caught cast failure.
                    Return CType(Me(Me.dtX808IQEnti.X808_VarRimLavIRAPColumn),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' Negative values are legitimate and stored as given; only an exact zero becomes
                ' DBNull.
                If (value = Decimal.Zero) Then
                    Me(Me.dtX808IQEnti.X808_VarRimLavIRAPColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_VarRimLavIRAPColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_VarCorsoLavIRAP() As Decimal
            Get
                Try 
                    ' A null cell reads as 0 through the caught cast failure.
                    Return CType(Me(Me.dtX808IQEnti.X808_VarCorsoLavIRAPColumn),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' A zero value clears the cell to DBNull, the same rule as every other Decimal
                ' column, so reading it afterwards yields 0 again.
                If (value = Decimal.Zero) Then
                    Me(Me.dtX808IQEnti.X808_VarCorsoLavIRAPColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_VarCorsoLavIRAPColumn) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
