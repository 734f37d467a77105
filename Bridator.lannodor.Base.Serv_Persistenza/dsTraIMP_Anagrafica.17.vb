
' Exposes the columns of one table of the dsTraIMP_Anagrafica dataset as typed properties on its
' row class, so callers read and write fields by property name instead of indexing columns by
' hand. Each getter reads the raw cell through the row indexer and passes it, with the column's
' name, to a base conversion helper: GetFieldString or GetFieldShort, chosen to match the
' property's declared type. Each setter passes the cell's current content, the new value and the
' column name to SetField. Every accessor finds its column through dtIMP_088, and the row class
' keeps no state of its own beyond what the base row and that table hold.
Partial Public Class dsTraIMP_Anagrafica
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IMP_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' The getter and the setter each name the same column twice: once as the column object
        ''' used to index the row, and once through its ColumnName, which the base helpers receive
        ''' alongside the value.
        ''' </summary>
        Public Property C_OldCompNeg() As String
            Get
                ' The row indexer yields the raw cell object, and GetFieldString turns it into a
                ' String. How an empty or missing cell comes back is decided inside that base
                ' helper, not here.
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_OldCompNegColumn), dtIMP_088.C_OldCompNegColumn.ColumnName)
            End Get
            Set
                ' Me(column) is passed first and value second, so SetField receives the cell's
                ' present content, the new content and the column name in a single call.
                Me.SetField(Me(Me.dtIMP_088.C_OldCompNegColumn), value, dtIMP_088.C_OldCompNegColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' C_OldLeaseBack through C_OldRiepFin repeat the C_OldCompNeg pattern exactly. Only the
        ''' column references change, and each property is bound to a column of matching name.
        ''' </summary>
        Public Property C_OldLeaseBack() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_OldLeaseBackColumn), dtIMP_088.C_OldLeaseBackColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.C_OldLeaseBackColumn), value, dtIMP_088.C_OldLeaseBackColumn.ColumnName)
            End Set
        End Property
        
        Public Property C_OldRicGen() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_OldRicGenColumn), dtIMP_088.C_OldRicGenColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.C_OldRicGenColumn), value, dtIMP_088.C_OldRicGenColumn.ColumnName)
            End Set
        End Property
        
        Public Property C_OldUtPer() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_OldUtPerColumn), dtIMP_088.C_OldUtPerColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.C_OldUtPerColumn), value, dtIMP_088.C_OldUtPerColumn.ColumnName)
            End Set
        End Property
        
        Public Property C_OldAmmAnt() As String
            Get
                ' A new C_Old property added to this group needs a matching column on dtIMP_088.
                ' The accessor only refers to that column and does not create it.
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_OldAmmAntColumn), dtIMP_088.C_OldAmmAntColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.C_OldAmmAntColumn), value, dtIMP_088.C_OldAmmAntColumn.ColumnName)
            End Set
        End Property
        
        Public Property C_OldPerdFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_OldPerdFisColumn), dtIMP_088.C_OldPerdFisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.C_OldPerdFisColumn), value, dtIMP_088.C_OldPerdFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property C_OldRivCiv() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_OldRivCivColumn), dtIMP_088.C_OldRivCivColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.C_OldRivCivColumn), value, dtIMP_088.C_OldRivCivColumn.ColumnName)
            End Set
        End Property
        
        Public Property C_OldSocNoOp() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_OldSocNoOpColumn), dtIMP_088.C_OldSocNoOpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.C_OldSocNoOpColumn), value, dtIMP_088.C_OldSocNoOpColumn.ColumnName)
            End Set
        End Property
        
        Public Property C_OldIntPass() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_OldIntPassColumn), dtIMP_088.C_OldIntPassColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.C_OldIntPassColumn), value, dtIMP_088.C_OldIntPassColumn.ColumnName)
            End Set
        End Property
        
        Public Property C_OldFG() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_OldFGColumn), dtIMP_088.C_OldFGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.C_OldFGColumn), value, dtIMP_088.C_OldFGColumn.ColumnName)
            End Set
        End Property
        
        Public Property C_OldAltroRS() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_OldAltroRSColumn), dtIMP_088.C_OldAltroRSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.C_OldAltroRSColumn), value, dtIMP_088.C_OldAltroRSColumn.ColumnName)
            End Set
        End Property
        
        Public Property C_OldIrapUni() As String
            Get
                ' As in the other String properties, the getter and setter here refer to the same
                ' column, so a value set through C_OldIrapUni is the one read back through it.
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_OldIrapUniColumn), dtIMP_088.C_OldIrapUniColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.C_OldIrapUniColumn), value, dtIMP_088.C_OldIrapUniColumn.ColumnName)
            End Set
        End Property
        
        Public Property C_OldRiepFin() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_OldRiepFinColumn), dtIMP_088.C_OldRiepFinColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.C_OldRiepFinColumn), value, dtIMP_088.C_OldRiepFinColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' NumE_Irap is the first Short property. Its getter switches to GetFieldShort, while its
        ''' setter still calls the shared SetField, so the type-specific conversion sits only on the
        ''' read side.
        ''' </summary>
        Public Property NumE_Irap() As Short
            Get
                ' If the property's declared type changes, this helper must change to match.
                ' Otherwise the getter converts the cell to a type other than the one the property
                ' returns.
                Return Me.GetFieldShort(Me(Me.dtIMP_088.NumE_IrapColumn), dtIMP_088.NumE_IrapColumn.ColumnName)
            End Get
            Set
                ' Here a Short value is handed to the same SetField used by the String properties.
                ' SetField therefore has to accept either type for this call to compile and store
                ' the number.
                Me.SetField(Me(Me.dtIMP_088.NumE_IrapColumn), value, dtIMP_088.NumE_IrapColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' NumQ_Irap and NumP_Irap follow the NumE_Irap Short pattern. Each reads through
        ''' GetFieldShort and writes through SetField on its own column.
        ''' </summary>
        Public Property NumQ_Irap() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_088.NumQ_IrapColumn), dtIMP_088.NumQ_IrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.NumQ_IrapColumn), value, dtIMP_088.NumQ_IrapColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumP_Irap() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_088.NumP_IrapColumn), dtIMP_088.NumP_IrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.NumP_IrapColumn), value, dtIMP_088.NumP_IrapColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' From LasF_Ord onward the properties are String again and read through GetFieldString.
        ''' LasF_Ord, LasK_Ord, LasN_Ord, LasQ_Ord, LasS_Ord and LasEC_Ord differ only in the column
        ''' they name.
        ''' </summary>
        Public Property LasF_Ord() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.LasF_OrdColumn), dtIMP_088.LasF_OrdColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.LasF_OrdColumn), value, dtIMP_088.LasF_OrdColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasK_Ord() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.LasK_OrdColumn), dtIMP_088.LasK_OrdColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.LasK_OrdColumn), value, dtIMP_088.LasK_OrdColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasN_Ord() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.LasN_OrdColumn), dtIMP_088.LasN_OrdColumn.ColumnName)
            End Get
            Set
                ' The setter refers to LasN_OrdColumn both for the indexed cell and for the name.
                ' Keeping both references on the same column is what ties this write to the value
                ' the getter reads.
                Me.SetField(Me(Me.dtIMP_088.LasN_OrdColumn), value, dtIMP_088.LasN_OrdColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasQ_Ord() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.LasQ_OrdColumn), dtIMP_088.LasQ_OrdColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.LasQ_OrdColumn), value, dtIMP_088.LasQ_OrdColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasS_Ord() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.LasS_OrdColumn), dtIMP_088.LasS_OrdColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.LasS_OrdColumn), value, dtIMP_088.LasS_OrdColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasEC_Ord() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.LasEC_OrdColumn), dtIMP_088.LasEC_OrdColumn.ColumnName)
            End Get
            Set
                ' LasEC_Ord is the last of the _Ord group. The LasSC_ properties that follow use
                ' the same String accessors with their own columns.
                Me.SetField(Me(Me.dtIMP_088.LasEC_OrdColumn), value, dtIMP_088.LasEC_OrdColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The LasSC_ properties follow the same String pattern. Each accessor names bridator own
        ''' column object and column name, so a copied accessor must have both updated together,
        ''' or reads and writes go to different fields.
        ''' </summary>
        Public Property LasSC_IC() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.LasSC_ICColumn), dtIMP_088.LasSC_ICColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.LasSC_ICColumn), value, dtIMP_088.LasSC_ICColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasSC_IrapIR() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.LasSC_IrapIRColumn), dtIMP_088.LasSC_IrapIRColumn.ColumnName)
            End Get
            Set
                ' LasSC_IrapIR and LasSC_IrapIS differ by one letter in their column names. A
                ' mistaken edit between the two would make one property read or write the other's
                ' field.
                Me.SetField(Me(Me.dtIMP_088.LasSC_IrapIRColumn), value, dtIMP_088.LasSC_IrapIRColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasSC_IrapIS() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.LasSC_IrapISColumn), dtIMP_088.LasSC_IrapISColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.LasSC_IrapISColumn), value, dtIMP_088.LasSC_IrapISColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' RiepStp and UnicoStp close the row class with the same String pattern, bound to
        ''' RiepStpColumn and UnicoStpColumn respectively.
        ''' </summary>
        Public Property RiepStp() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.RiepStpColumn), dtIMP_088.RiepStpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.RiepStpColumn), value, dtIMP_088.RiepStpColumn.ColumnName)
            End Set
        End Property
        
        Public Property UnicoStp() As String
            Get
                ' The column is reached through Me.dtIMP_088 for the indexer and through dtIMP_088
                ' for the name. Both spellings refer to the same member of this row, so they
                ' resolve to the same column.
                Return Me.GetFieldString(Me(Me.dtIMP_088.UnicoStpColumn), dtIMP_088.UnicoStpColumn.ColumnName)
            End Get
            Set
                ' As in every setter here, no check or conversion happens before SetField. Any
                ' validation of the stored String is up to that base method or to the column
                ' itself.
                Me.SetField(Me(Me.dtIMP_088.UnicoStpColumn), value, dtIMP_088.UnicoStpColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
