' Exposes the columns of the dt760_029 table as typed Long properties on its row class, giving
' each column a read/write property and a read-only overload that takes bolNegative. A read takes
' the column object from the row's dt760_029 member, fetches the stored value through the row's
' default indexer, and passes that value with the column name to GetFieldlong. A write passes the
' current value, the new value and the column name to SetField. The properties hold no fields of
' their own. All state lives in the row's columns, so no call order is needed between them.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase
    
    Partial Public Class _760_029Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Both overloads of Q62PerdLim_Ires read the same column. A value stored through this
        ''' setter is what either getter later works from, and the two getters differ only in the
        ''' flag they pass to GetFieldlong.
        ''' </summary>
        Public Overloads Property Q62PerdLim_Ires() As Long
            Get
                ' Passing False makes this getter the same as Q62PerdLim_Ires(False); callers that
                ' want the other handling must use the overload. The column object and bridator
                ' ColumnName come from the same table member, so both arguments always name one
                ' column. Keep them paired if a column is renamed or replaced.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62PerdLim_IresColumn), Me.dt760_029.Q62PerdLim_IresColumn.ColumnName, False)
            End Get
            Set
                ' The stored value is read through the indexer before anything changes. SetField
                ' therefore receives the old value, the new value and the column name together, in
                ' that order.
                Me.SetField(Me(Me.dt760_029.Q62PerdLim_IresColumn), value, Me.dt760_029.Q62PerdLim_IresColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload is declared ReadOnly, so the flag can only affect reads. Every write to
        ''' this column goes through the parameterless property and its SetField call, which takes
        ''' no flag.
        ''' </summary>
        Public Overloads ReadOnly Property Q62PerdLim_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is forwarded unchanged as the third argument, and this overload adds no
                ' logic of its own. What True and False change is decided entirely inside
                ' GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62PerdLim_IresColumn), Me.dt760_029.Q62PerdLim_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Q62PerdPiena_Ires follows the same pattern. The column member is looked up on dt760_029
        ''' on every access, so the property always reflects the column's current content rather
        ''' than a copy.
        ''' </summary>
        Public Overloads Property Q62PerdPiena_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62PerdPiena_IresColumn), Me.dt760_029.Q62PerdPiena_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Q62PerdPiena_IresColumn), value, Me.dt760_029.Q62PerdPiena_IresColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Overloads is needed on both declarations because VB tells the two Q62PerdPiena_Ires
        ''' properties apart by their arguments. No argument selects the read/write property, and
        ''' one Boolean selects this read-only one.
        ''' </summary>
        Public Overloads ReadOnly Property Q62PerdPiena_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62PerdPiena_IresColumn), Me.dt760_029.Q62PerdPiena_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Q62StartUp_Ires and Q62Startup2_Ires are separate properties bound to separate column
        ''' members. If one is copied to make another, every dt760_029 reference inside it must be
        ''' changed, or two properties will share one column.
        ''' </summary>
        Public Overloads Property Q62StartUp_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62StartUp_IresColumn), Me.dt760_029.Q62StartUp_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Q62StartUp_IresColumn), value, Me.dt760_029.Q62StartUp_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Q62StartUp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62StartUp_IresColumn), Me.dt760_029.Q62StartUp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Q62ACE_Ires() As Long
            Get
                ' For example, after Q62ACE_Ires = 500 this getter returns whatever GetFieldlong
                ' yields for the stored 500 with the flag False. That need not be the raw 500
                ' unchanged.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62ACE_IresColumn), Me.dt760_029.Q62ACE_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Q62ACE_IresColumn), value, Me.dt760_029.Q62ACE_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Q62ACE_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62ACE_IresColumn), Me.dt760_029.Q62ACE_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Q62TerzoSettore_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62TerzoSettore_IresColumn), Me.dt760_029.Q62TerzoSettore_IresColumn.ColumnName, False)
            End Get
            Set
                ' The setter has no parameter list, so it uses VB's implicit value parameter,
                ' which has the property's type. An Integer argument is widened to Long before
                ' SetField is called.
                Me.SetField(Me(Me.dt760_029.Q62TerzoSettore_IresColumn), value, Me.dt760_029.Q62TerzoSettore_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Q62TerzoSettore_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62TerzoSettore_IresColumn), Me.dt760_029.Q62TerzoSettore_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Q62Imponibile_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62Imponibile_IresColumn), Me.dt760_029.Q62Imponibile_IresColumn.ColumnName, False)
            End Get
            Set
                ' Only the Q62Imponibile_Ires column is written here. A change to it does not
                ' update Q62Imposta_Ires or any other column.
                Me.SetField(Me(Me.dt760_029.Q62Imponibile_IresColumn), value, Me.dt760_029.Q62Imponibile_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Q62Imponibile_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62Imponibile_IresColumn), Me.dt760_029.Q62Imponibile_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The remaining columns use the same two-property pattern. A new column needs both the
        ''' read/write property and the flag overload under one name, so that callers of either form
        ''' keep compiling.
        ''' </summary>
        Public Overloads Property Q62Imposta_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62Imposta_IresColumn), Me.dt760_029.Q62Imposta_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Q62Imposta_IresColumn), value, Me.dt760_029.Q62Imposta_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Q62Imposta_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62Imposta_IresColumn), Me.dt760_029.Q62Imposta_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Q62Startup2_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62Startup2_IresColumn), Me.dt760_029.Q62Startup2_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Q62Startup2_IresColumn), value, Me.dt760_029.Q62Startup2_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Q62Startup2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62Startup2_IresColumn), Me.dt760_029.Q62Startup2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Q62ErogLib_Ires() As Long
            Get
                ' Q62ErogLib_Ires reads its column through the indexer first and then calls
                ' GetFieldlong. Anything the indexer raises for this row surfaces before
                ' GetFieldlong runs.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62ErogLib_IresColumn), Me.dt760_029.Q62ErogLib_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Q62ErogLib_IresColumn), value, Me.dt760_029.Q62ErogLib_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Q62ErogLib_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62ErogLib_IresColumn), Me.dt760_029.Q62ErogLib_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Q62AltrDet_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62AltrDet_IresColumn), Me.dt760_029.Q62AltrDet_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Q62AltrDet_IresColumn), value, Me.dt760_029.Q62AltrDet_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Q62AltrDet_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62AltrDet_IresColumn), Me.dt760_029.Q62AltrDet_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Q62Detraz_Ires() As Long
            Get
                ' Q62Detraz_Ires and Q62AltrDet_Ires are kept in separate columns. Any total or
                ' relation between them has to be worked out by callers, because these getters
                ' return each column on its own.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62Detraz_IresColumn), Me.dt760_029.Q62Detraz_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Q62Detraz_IresColumn), value, Me.dt760_029.Q62Detraz_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Q62Detraz_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62Detraz_IresColumn), Me.dt760_029.Q62Detraz_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Setting Q62ImpNetta_Ires does not touch Q62Imposta_Ires, Q62Detraz_Ires or any other
        ''' column, since each setter writes only its own column. Any arithmetic between these
        ''' values is done outside this class.
        ''' </summary>
        Public Overloads Property Q62ImpNetta_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62ImpNetta_IresColumn), Me.dt760_029.Q62ImpNetta_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Q62ImpNetta_IresColumn), value, Me.dt760_029.Q62ImpNetta_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Q62ImpNetta_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62ImpNetta_IresColumn), Me.dt760_029.Q62ImpNetta_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Q62CredImpRit_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62CredImpRit_IresColumn), Me.dt760_029.Q62CredImpRit_IresColumn.ColumnName, False)
            End Get
            Set
                ' Like the other setters, this one does not use the bolNegative flag. A value
                ' written here is stored as given, and the flag only affects what GetFieldlong
                ' does on a later read.
                Me.SetField(Me(Me.dt760_029.Q62CredImpRit_IresColumn), value, Me.dt760_029.Q62CredImpRit_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Q62CredImpRit_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62CredImpRit_IresColumn), Me.dt760_029.Q62CredImpRit_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Q62AlloggiSoc_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62AlloggiSoc_IresColumn), Me.dt760_029.Q62AlloggiSoc_IresColumn.ColumnName, False)
            End Get
            Set
                ' The column object is fetched twice per call, once for the indexer and once for
                ' ColumnName. Both fetches go through the same dt760_029 member, so they always
                ' refer to the same column.
                Me.SetField(Me(Me.dt760_029.Q62AlloggiSoc_IresColumn), value, Me.dt760_029.Q62AlloggiSoc_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Q62AlloggiSoc_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62AlloggiSoc_IresColumn), Me.dt760_029.Q62AlloggiSoc_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Q62AltriCre_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62AltriCre_IresColumn), Me.dt760_029.Q62AltriCre_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Q62AltriCre_IresColumn), value, Me.dt760_029.Q62AltriCre_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Q62AltriCre_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62AltriCre_IresColumn), Me.dt760_029.Q62AltriCre_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Q62ImpAcc_Ires() As Long
            Get
                ' Q62ImpAcc_Ires returns a Long whatever the column holds. Any conversion from the
                ' stored value is left to GetFieldlong, because the property casts nothing itself.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62ImpAcc_IresColumn), Me.dt760_029.Q62ImpAcc_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Q62ImpAcc_IresColumn), value, Me.dt760_029.Q62ImpAcc_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Q62ImpAcc_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62ImpAcc_IresColumn), Me.dt760_029.Q62ImpAcc_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Q62ReddRF_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62ReddRF_IresColumn), Me.dt760_029.Q62ReddRF_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Q62ReddRF_IresColumn), value, Me.dt760_029.Q62ReddRF_IresColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last flag overload of the row class. Like the others, it reads only
        ''' Q62ReddRF_IresColumn and returns the Long that GetFieldlong produces for the given flag.
        ''' </summary>
        Public Overloads ReadOnly Property Q62ReddRF_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q62ReddRF_IresColumn), Me.dt760_029.Q62ReddRF_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
