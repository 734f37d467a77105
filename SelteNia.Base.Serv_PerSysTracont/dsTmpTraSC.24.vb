' Holds a typed table, X804IQ2SocDataTable, and its row class, X804IQ2SocRow, on top of the
' framework's DataSetBase and DataTableBase. The table reaches each column through a read-only
' property that returns a cached DataColumn field. It also reads per-column metadata from each
' column's ExtendedProperties. A row is created when NewRow calls NewRowFromBuilder, and the row's
' constructor caches its owning table so that every row property can use those column fields
' directly. Row properties map DBNull to a default for their type ("", zero, False, or the
' zero-tick Date) when reading, and map that default back to DBNull when writing. String
' properties are cut to a fixed length with Left before they are stored.
Partial Public Class dsTmpTraSC
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X804IQ2SocDataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column property returns the DataColumn field of the same name without any lookup by
        ''' name, so a row accessor gets its column with one field read. The property returns
        ''' whatever the field holds, so a field that was never assigned comes back as Nothing.
        ''' </summary>
        Public ReadOnly Property X804_DB7602023TCOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_DB7602023TCO
            End Get
        End Property
        
        Public ReadOnly Property X804_FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_FLAG
            End Get
        End Property
        
        Public ReadOnly Property X804_ChiaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_Chiave
            End Get
        End Property
        
        Public ReadOnly Property X804_CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_CodFis
            End Get
        End Property
        
        Public ReadOnly Property X804_SubInsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_SubIns
            End Get
        End Property
        
        Public ReadOnly Property X804_IniPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_IniPer
            End Get
        End Property
        
        Public ReadOnly Property X804_FinPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_FinPer
            End Get
        End Property
        
        Public ReadOnly Property X804_SimulazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_Simulazione
            End Get
        End Property
        
        Public ReadOnly Property X804_TipoDichColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_TipoDich
            End Get
        End Property
        
        Public ReadOnly Property X804_Costiart11c1lBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_Costiart11c1lB
            End Get
        End Property
        
        Public ReadOnly Property X804_QuotaIntLeasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_QuotaIntLeas
            End Get
        End Property
        
        Public ReadOnly Property X804_SvalPerdCreditiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_SvalPerdCrediti
            End Get
        End Property
        
        Public ReadOnly Property X804_ICIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_ICI
            End Get
        End Property
        
        Public ReadOnly Property X804_AmmIndMarAvvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_AmmIndMarAvv
            End Get
        End Property
        
        Public ReadOnly Property X804_InteressiPassIndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_InteressiPassInd
            End Get
        End Property
        
        Public ReadOnly Property X804_VarAumIASIFRSc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_VarAumIASIFRSc1
            End Get
        End Property
        
        Public ReadOnly Property X804_VarAumIASIFRSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_VarAumIASIFRS
            End Get
        End Property
        
        Public ReadOnly Property X804_SpeTrasCorrVarAum1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_SpeTrasCorrVarAum1
            End Get
        End Property
        
        Public ReadOnly Property X804_SpeTrasCorrVarAum2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_SpeTrasCorrVarAum2
            End Get
        End Property
        
        Public ReadOnly Property X804_SpeTrasCorrVarAum3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_SpeTrasCorrVarAum3
            End Get
        End Property
        
        Public ReadOnly Property X804_Ded99AumDivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_Ded99AumDiv
            End Get
        End Property
        
        Public ReadOnly Property X804_Imp1AltVarAumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_Imp1AltVarAum
            End Get
        End Property
        
        Public ReadOnly Property X804_Imp4AltVarAumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_Imp4AltVarAum
            End Get
        End Property
        
        Public ReadOnly Property X804_Imp5AltVarAumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_Imp5AltVarAum
            End Get
        End Property
        
        Public ReadOnly Property X804_Imp6AltVarAumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_Imp6AltVarAum
            End Get
        End Property
        
        Public ReadOnly Property X804_Imp11AltVarAumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_Imp11AltVarAum
            End Get
        End Property
        
        Public ReadOnly Property X804_UtilFndRiscOnDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_UtilFndRiscOnDed
            End Get
        End Property
        
        Public ReadOnly Property X804_AmmMarchiAvvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_AmmMarchiAvv
            End Get
        End Property
        
        Public ReadOnly Property X804_VarDimIASIFRSc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_VarDimIASIFRSc1
            End Get
        End Property
        
        Public ReadOnly Property X804_Filler01Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_Filler01
            End Get
        End Property
        
        Public ReadOnly Property X804_SpeTrasCorrVarDim1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_SpeTrasCorrVarDim1
            End Get
        End Property
        
        Public ReadOnly Property X804_SpeTrasCorrVarDim2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_SpeTrasCorrVarDim2
            End Get
        End Property
        
        Public ReadOnly Property X804_SpeTrasCorrVarDim3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_SpeTrasCorrVarDim3
            End Get
        End Property
        
        Public ReadOnly Property X804_Filler02Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_Filler02
            End Get
        End Property
        
        Public ReadOnly Property X804_Imp2AltVarDimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_Imp2AltVarDim
            End Get
        End Property
        
        Public ReadOnly Property X804_Imp3AltVarDimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_Imp3AltVarDim
            End Get
        End Property
        
        Public ReadOnly Property X804_Imp4AltVarDimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_Imp4AltVarDim
            End Get
        End Property
        
        Public ReadOnly Property X804_Imp6AltVarDimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_Imp6AltVarDim
            End Get
        End Property
        
        Public ReadOnly Property X804_Imp7AltVarDimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_Imp7AltVarDim
            End Get
        End Property
        
        Public ReadOnly Property X804_Imp8AltVarDimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_Imp8AltVarDim
            End Get
        End Property
        
        Public ReadOnly Property X804_Imp9AltVarDimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_Imp9AltVarDim
            End Get
        End Property
        
        Public ReadOnly Property X804_Imp10AltVarDimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_Imp10AltVarDim
            End Get
        End Property
        
        Public ReadOnly Property X804_Imp11AltVarDimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_Imp11AltVarDim
            End Get
        End Property
        
        Public ReadOnly Property X804_VarDivSuccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_VarDivSucc
            End Get
        End Property
        
        Public ReadOnly Property X804_ReddimpDetforfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_ReddimpDetforf
            End Get
        End Property
        
        Public ReadOnly Property X804_RetCompAltSommeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_RetCompAltSomme
            End Get
        End Property
        
        Public ReadOnly Property X804_IntPassiviColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_IntPassivi
            End Get
        End Property
        
        Public ReadOnly Property X804_RetredAltriCompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_RetredAltriComp
            End Get
        End Property
        
        Public ReadOnly Property X804_DedCoopSocialiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_DedCoopSociali
            End Get
        End Property
        
        Public ReadOnly Property X804_RipAnnoPrec1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_RipAnnoPrec1
            End Get
        End Property
        
        Public ReadOnly Property X804_CostiPrecBisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_CostiPrecBis
            End Get
        End Property
        
        Public ReadOnly Property X804_CostiLavAssPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_CostiLavAssPrec
            End Get
        End Property
        
        Public ReadOnly Property X804_RipAnnoPrec2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_RipAnnoPrec2
            End Get
        End Property
        
        Public ReadOnly Property X804_OneriFinPrecBisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_OneriFinPrecBis
            End Get
        End Property
        
        Public ReadOnly Property X804_OneriFinPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_OneriFinPrec
            End Get
        End Property
        
        Public ReadOnly Property X804_IS1c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_IS1c2
            End Get
        End Property
        
        Public ReadOnly Property X804_IS11c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_IS11c1
            End Get
        End Property
        
        Public ReadOnly Property X804_RipIS11c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_RipIS11c2
            End Get
        End Property
        
        Public ReadOnly Property X804_IS11c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_IS11c2
            End Get
        End Property
        
        Public ReadOnly Property X804_IS17DaContabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_IS17DaContab
            End Get
        End Property
        
        Public ReadOnly Property X804_IS18DaContabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_IS18DaContab
            End Get
        End Property
        
        Public ReadOnly Property X804_ValProdEsclPatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_ValProdEsclPat
            End Get
        End Property
        
        Public ReadOnly Property X804_PlusvEsclPatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_PlusvEsclPat
            End Get
        End Property
        
        Public ReadOnly Property X804_PatentAgevPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_PatentAgevPrec
            End Get
        End Property
        
        Public ReadOnly Property X804_AltVarAumAdStudiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_AltVarAumAdStudi
            End Get
        End Property
        
        Public ReadOnly Property X804_Imp12AltVarAumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_Imp12AltVarAum
            End Get
        End Property
        
        Public ReadOnly Property X804_Imp13AltVarAumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_Imp13AltVarAum
            End Get
        End Property
        
        Public ReadOnly Property X804_Imp14AltVarDimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_Imp14AltVarDim
            End Get
        End Property
        
        Public ReadOnly Property X804_ValProdEsclDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_ValProdEsclDoc
            End Get
        End Property
        
        Public ReadOnly Property X804_PlusvEsclDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_PlusvEsclDoc
            End Get
        End Property
        
        Public ReadOnly Property X804_Imp15AltVarDimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_Imp15AltVarDim
            End Get
        End Property
        
        Public ReadOnly Property X804_Imp16AltVarDimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_Imp16AltVarDim
            End Get
        End Property
        
        Public ReadOnly Property X804_Filler03Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_Filler03
            End Get
        End Property
        
        Public ReadOnly Property X804_Imp17AltVarDimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_Imp17AltVarDim
            End Get
        End Property
        
        Public ReadOnly Property X804_Imp14AltVarAumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_Imp14AltVarAum
            End Get
        End Property
        
        Public ReadOnly Property X804_Imp19AltVarDimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_Imp19AltVarDim
            End Get
        End Property
        
        Public ReadOnly Property X804_Filler04Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX804_Filler04
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count counts every row in the collection whatever its RowState, so it includes rows
        ''' marked Deleted that are not yet accepted. Rows taken out with RemoveX804IQ2SocRow are
        ''' not counted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As X804IQ2SocRow
            Get
                ' Rows(index) throws IndexOutOfRangeException for an index outside 0 to Count - 1.
                ' The CType succeeds because NewRowFromBuilder builds this table's rows as
                ' X804IQ2SocRow.
                Return CType(Me.Rows(index),X804IQ2SocRow)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The cast works only if MyBase.Clone produces an instance of this same table type. If
            ' it returns some other DataTable type, the CType throws InvalidCastException.
            Dim cln As X804IQ2SocDataTable = CType(MyBase.Clone,X804IQ2SocDataTable)
            ' InitVars runs on the copy, not on the source, so whatever per-instance state it sets
            ' up belongs to the clone before any caller uses the clone's column properties.
            cln.InitVars
            Return cln
        End Function
        
        Public Function NewX804IQ2SocRow() As X804IQ2SocRow
            ' NewRow goes through NewRowFromBuilder, so the result is an X804IQ2SocRow tied to
            ' this table but detached. It is not in Rows and does not count in Count until it is
            ' passed to AddX804IQ2SocRow.
            Return CType(Me.NewRow,X804IQ2SocRow)
        End Function
        
        Public Sub RemoveX804IQ2SocRow(ByVal row As X804IQ2SocRow)
            ' Rows.Remove takes the row out of the collection at once instead of marking it
            ' Deleted, so no deleted version is left for change tracking. A row that is not in
            ' this table makes Remove throw ArgumentException.
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub AddX804IQ2SocRow(ByVal row As X804IQ2SocRow)
            ' Rows.Add attaches a row made by NewX804IQ2SocRow and applies the table's
            ' constraints. Adding a row that already belongs to this table or to another table
            ' throws ArgumentException.
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' This enumerates Rows directly, so items come back as Object and deleted rows are
            ' included. Each item must be cast to X804IQ2SocRow before bridator typed properties can be
            ' used.
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' DataTable calls this for every row it builds, whether through NewRow, loading or
            ' import, so each row object in this table is an X804IQ2SocRow. The row constructor
            ' then caches this table for its accessors.
            Return New X804IQ2SocRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row class to use where it needs the type itself, such as
            ' when it creates the typed row arrays that Select returns. This keeps those arrays
            ' consistent with NewRowFromBuilder.
            Return GetType(X804IQ2SocRow)
        End Function
        
        Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As Global.System.Data.DataColumn) As Integer
            Get
                ' Reads the value stored under the key ExtTipoCampoOrg in the column's
                ' ExtendedProperties. A missing key yields Nothing, which CInt turns into 0. A
                ' stored value that CInt cannot convert throws InvalidCastException, and a Nothing
                ' column throws NullReferenceException.
                Return CInt(dc.ExtendedProperties.Item("ExtTipoCampoOrg"))
            End Get
        End Property
        
        Public ReadOnly Property ExtLenCampoOrg(ByVal dc As Global.System.Data.DataColumn) As Integer
            Get
                ' A column without this key reports length 0. The row setters never read this
                ' value; each one truncates with bridator own fixed Left length, so the two must be
                ' kept in step by hand.
                Return CInt(dc.ExtendedProperties.Item("ExtLenCampoOrg"))
            End Get
        End Property
        
        Public ReadOnly Property ExtLenDec(ByVal dc As Global.System.Data.DataColumn) As Integer
            Get
                ' Uses the same lookup under ExtLenDec, so a column without the key reports 0
                ' decimal places instead of failing. The Decimal row setters store values
                ' unrounded and never read this count.
                Return CInt(dc.ExtendedProperties.Item("ExtLenDec"))
            End Get
        End Property
        
        Public ReadOnly Property ExtTipoValidita(ByVal dc As Global.System.Data.DataColumn) As Integer
            Get
                ' Follows the same pattern under ExtTipoValidita: it returns 0 when the key is
                ' absent and throws when the stored value cannot be converted to Integer.
                Return CInt(dc.ExtendedProperties.Item("ExtTipoValidita"))
            End Get
        End Property
        
        Public ReadOnly Property RetLenTab() As Integer
            Get
                ' Returns the fixed value 816 no matter what the columns or rows hold. It is not
                ' computed from ExtLenCampoOrg, so changing a column's length leaves it as it is.
                Return 816
            End Get
        End Property
        
        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As Global.System.Data.DataColumn) As String
            Get
                ' CStr of a missing key returns Nothing, not an empty string, so a caller that
                ' needs text must handle Nothing.
                Return CStr(dc.ExtendedProperties.Item("ExtDescrizioneOrg"))
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class X804IQ2SocRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The builder is what ties the new row to its table, so Me.Table is already set once
            ' MyBase.New returns.
            MyBase.New(rb)
            ' Caching the typed table lets every property below reach its column through a field
            ' instead of looking it up by name. The cast throws InvalidCastException if the row's
            ' table is not an X804IQ2SocDataTable.
            Me.dtX804IQ2Soc = CType(Me.Table,X804IQ2SocDataTable)
        End Sub
        
        Public Property X804_DB7602023TCO() As String
            Get
                ' A DBNull cell makes CType to String throw InvalidCastException, and the handler
                ' turns that into "". Other exceptions are not caught, such as
                ' DeletedRowInaccessibleException when reading a row marked Deleted, so they reach
                ' the caller.
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_DB7602023TCOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                ' In VB a Nothing string compares equal to "", so both Nothing and "" are stored
                ' as DBNull, and reading either one back gives "".
                If (value = "") Then
                Me(Me.dtX804IQ2Soc.X804_DB7602023TCOColumn) = Global.System.Convert.DBNull
                Else
                Me(Me.dtX804IQ2Soc.X804_DB7602023TCOColumn) = Left(value, 0)
                End If
            End Set
        End Property
        
        Public Property X804_FLAG() As String
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_FLAGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                Me(Me.dtX804IQ2Soc.X804_FLAGColumn) = Global.System.Convert.DBNull
                Else
                ' Left keeps one character, so "YN" is stored as "Y" while a one-character value
                ' is stored unchanged.
                Me(Me.dtX804IQ2Soc.X804_FLAGColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X804_Chiave() As String
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_ChiaveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                Me(Me.dtX804IQ2Soc.X804_ChiaveColumn) = Global.System.Convert.DBNull
                Else
                ' Left keeps two characters, so "ABC" is stored as "AB". "A" is stored as "A"
                ' without padding, and a read returns exactly what was stored.
                Me(Me.dtX804IQ2Soc.X804_ChiaveColumn) = Left(value, 2)
                End If
            End Set
        End Property
        
        Public Property X804_CodFis() As String
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_CodFisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                Me(Me.dtX804IQ2Soc.X804_CodFisColumn) = Global.System.Convert.DBNull
                Else
                ' Left keeps at most 11 characters: a 16-character value keeps only bridator first 11.
                ' Left does not pad, so a 5-character value is stored with 5 characters.
                Me(Me.dtX804IQ2Soc.X804_CodFisColumn) = Left(value, 11)
                End If
            End Set
        End Property
        
        Public Property X804_SubIns() As String
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_SubInsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                Me(Me.dtX804IQ2Soc.X804_SubInsColumn) = Global.System.Convert.DBNull
                Else
                ' Same rule as the other one-character fields: "" or Nothing becomes DBNull, and
                ' anything longer keeps only bridator first character.
                Me(Me.dtX804IQ2Soc.X804_SubInsColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X804_IniPer() As Date
            Get
                Try 
                    ' CType from Object to Date succeeds only when the cell holds a Date. For
                    ' DBNull it throws InvalidCastException, and the getter returns New Date(0),
                    ' the zero-tick Date that equals Date.MinValue.
                    Return CType(Me(Me.dtX804IQ2Soc.X804_IniPerColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Return New Date(CType(0,Long))
                End Try
            End Get
            Set
                ' The zero-tick date also marks an empty value: setting it stores DBNull, so it
                ' cannot be kept as a real date and reads back the same as a missing one.
                If (value = New Date(CType(0,Long))) Then
                Me(Me.dtX804IQ2Soc.X804_IniPerColumn) = Global.System.Convert.DBNull
                Else
                Me(Me.dtX804IQ2Soc.X804_IniPerColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_FinPer() As Date
            Get
                Try 
                    ' Uses the same zero-tick convention as X804_IniPer. No code here checks that
                    ' X804_FinPer falls on or after X804_IniPer, so callers must enforce any
                    ' ordering between the two.
                    Return CType(Me(Me.dtX804IQ2Soc.X804_FinPerColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Return New Date(CType(0,Long))
                End Try
            End Get
            Set
                If (value = New Date(CType(0,Long))) Then
                Me(Me.dtX804IQ2Soc.X804_FinPerColumn) = Global.System.Convert.DBNull
                Else
                Me(Me.dtX804IQ2Soc.X804_FinPerColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_Simulazione() As Boolean
            Get
                Try 
                    ' A DBNull cell reaches the InvalidCastException handler and reads as False.
                    Return CType(Me(Me.dtX804IQ2Soc.X804_SimulazioneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                ' False is never stored; it is written as DBNull, and DBNull reads back as False.
                ' As a result a flag that was cleared and one that was never set look the same in
                ' the table, and only True ever lands in the cell.
                If (value = false) Then
                Me(Me.dtX804IQ2Soc.X804_SimulazioneColumn) = Global.System.Convert.DBNull
                Else
                Me(Me.dtX804IQ2Soc.X804_SimulazioneColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_TipoDich() As String
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_TipoDichColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                Me(Me.dtX804IQ2Soc.X804_TipoDichColumn) = Global.System.Convert.DBNull
                Else
                ' Keeps a single character, like X804_FLAG, so "AB" becomes "A" and "" or Nothing
                ' becomes DBNull.
                Me(Me.dtX804IQ2Soc.X804_TipoDichColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X804_Costiart11c1lB() As Decimal
            Get
                Try 
                    ' A DBNull cell throws InvalidCastException in CType and reads as 0, so an
                    ' empty cell and an explicit zero cannot be told apart. The same holds for
                    ' every Decimal property below.
                    Return CType(Me(Me.dtX804IQ2Soc.X804_Costiart11c1lBColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Decimal equality ignores scale, so 0.00D also equals CType(0, Decimal) and is
                ' stored as DBNull, exactly like 0.
                If (value = CType(0,Decimal)) Then
                Me(Me.dtX804IQ2Soc.X804_Costiart11c1lBColumn) = Global.System.Convert.DBNull
                Else
                ' A non-zero value is stored unrounded: 1234.567 keeps all three decimals whatever
                ' ExtLenDec reports for this column.
                Me(Me.dtX804IQ2Soc.X804_Costiart11c1lBColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_QuotaIntLeas() As Decimal
            Get
                Try 
                    ' Because each empty cell reads as 0, summing several of these getters works
                    ' on a partly filled row: 0 + 150.25 gives 150.25 when one cell is DBNull.
                    Return CType(Me(Me.dtX804IQ2Soc.X804_QuotaIntLeasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                Me(Me.dtX804IQ2Soc.X804_QuotaIntLeasColumn) = Global.System.Convert.DBNull
                Else
                Me(Me.dtX804IQ2Soc.X804_QuotaIntLeasColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_SvalPerdCrediti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_SvalPerdCreditiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                ' A negative amount such as -42.10 is not zero, so it is stored as given. Only an
                ' exact zero, at any scale, is turned into DBNull.
                Me(Me.dtX804IQ2Soc.X804_SvalPerdCreditiColumn) = Global.System.Convert.DBNull
                Else
                Me(Me.dtX804IQ2Soc.X804_SvalPerdCreditiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_ICI() As Decimal
            Get
                Try 
                    ' Only InvalidCastException is caught, so a stored value that CType cannot
                    ' convert to Decimal would also read as 0, the same as an empty cell.
                    Return CType(Me(Me.dtX804IQ2Soc.X804_ICIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                Me(Me.dtX804IQ2Soc.X804_ICIColumn) = Global.System.Convert.DBNull
                Else
                Me(Me.dtX804IQ2Soc.X804_ICIColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_AmmIndMarAvv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_AmmIndMarAvvColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                ' Writing 0 over a stored 500 clears the cell to DBNull, and a later read of this
                ' property returns 0.
                Me(Me.dtX804IQ2Soc.X804_AmmIndMarAvvColumn) = Global.System.Convert.DBNull
                Else
                Me(Me.dtX804IQ2Soc.X804_AmmIndMarAvvColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_InteressiPassInd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_InteressiPassIndColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                Me(Me.dtX804IQ2Soc.X804_InteressiPassIndColumn) = Global.System.Convert.DBNull
                Else
                ' Any non-zero value, however small, is kept: 0.01 is stored as 0.01 and not
                ' treated as empty.
                Me(Me.dtX804IQ2Soc.X804_InteressiPassIndColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_VarAumIASIFRSc1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_VarAumIASIFRSc1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                ' X804_VarAumIASIFRSc1 and X804_VarAumIASIFRS are separate columns, and neither
                ' accessor touches the other, so setting one leaves the other unchanged.
                Me(Me.dtX804IQ2Soc.X804_VarAumIASIFRSc1Column) = Global.System.Convert.DBNull
                Else
                Me(Me.dtX804IQ2Soc.X804_VarAumIASIFRSc1Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_VarAumIASIFRS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_VarAumIASIFRSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                ' Storing 0 here removes the value from the cell but keeps the column. Reads still
                ' return 0 through the handler, and writing 0 again stores DBNull again.
                Me(Me.dtX804IQ2Soc.X804_VarAumIASIFRSColumn) = Global.System.Convert.DBNull
                Else
                Me(Me.dtX804IQ2Soc.X804_VarAumIASIFRSColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_SpeTrasCorrVarAum1() As Decimal
            Get
                Try 
                    ' Like every accessor here, this getter catches only InvalidCastException, so
                    ' DeletedRowInaccessibleException from a row marked Deleted reaches the
                    ' caller.
                    Return CType(Me(Me.dtX804IQ2Soc.X804_SpeTrasCorrVarAum1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                Me(Me.dtX804IQ2Soc.X804_SpeTrasCorrVarAum1Column) = Global.System.Convert.DBNull
                Else
                ' The value goes into the cell through the cached table's column field, so it
                ' lands in this row's current version; under the usual DataRow rules, a later
                ' AcceptChanges or RejectChanges decides whether it is kept.
                Me(Me.dtX804IQ2Soc.X804_SpeTrasCorrVarAum1Column) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
