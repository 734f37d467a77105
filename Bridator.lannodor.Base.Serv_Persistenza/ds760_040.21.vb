Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_040
    Inherits DataSetBase

    Partial Public Class _760_040Row
        Inherits DataRowBase

        ''' <summary>
        ''' Whatever flag the caller passes goes to GetFieldlong unchanged as its third argument.
        ''' The property adds no logic of its own, so any difference between a True read and a False
        ''' read comes from GetFieldlong alone.
        ''' </summary>
        Public Overloads ReadOnly Property DedCosPersDip_Rid(ByVal bolNegative As Boolean) As Long
            Get
                ' One column object supplies both the cell and the name handed on. When this line
                ' is copied for a new column, both references must change together, or the name
                ' passed will describe a different cell from the one read.
                Return GetFieldlong(Me(dt760_040.DedCosPersDip_RidColumn), dt760_040.DedCosPersDip_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each amount follows one pattern: a read-write property with no argument plus a read-only
        ''' overload taking bolNegative. Adding a column means copying both forms, with the same
        ''' column used in every call.
        ''' </summary>
        Public Overloads Property DedRicercatori_Rid() As Long
            Get
                ' Me(column) returns the raw cell, which is DBNull.Value when the field is empty.
                ' Turning that into a Long is left to GetFieldlong. The parameterless form always
                ' passes False as the sign option.
                Return GetFieldlong(Me(dt760_040.DedRicercatori_RidColumn), dt760_040.DedRicercatori_RidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The cell is passed as the first argument. If SetField declares that parameter
                ' ByRef, Visual Basic copies the new value back into the row after the call. With
                ' ByVal the row would stay unchanged, so this call shape and the SetField
                ' signature depend on each other.
                SetField(Me(dt760_040.DedRicercatori_RidColumn), value, dt760_040.DedRicercatori_RidColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload reads the same column as the setter above. Only the sign option differs,
        ''' and it comes from the caller instead of being fixed to False.
        ''' </summary>
        Public Overloads ReadOnly Property DedRicercatori_Rid(ByVal bolNegative As Boolean) As Long
            Get
                ' DedRicercatori_Rid(False) builds the same call as the parameterless getter, so
                ' it returns the same result. Only a True argument can give a different reading of
                ' the stored cell.
                Return GetFieldlong(Me(dt760_040.DedRicercatori_RidColumn), dt760_040.DedRicercatori_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' As with every Long amount in this row, only the parameterless form has a setter. The
        ''' overload taking the flag is read-only, so all writes to this column go through this
        ''' property.
        ''' </summary>
        Public Overloads Property DedCoopSoc_Rid() As Long
            Get
                ' Both getters of this column pass through GetFieldlong, so whatever handling it
                ' applies to an empty cell is the same for either form.
                Return GetFieldlong(Me(dt760_040.DedCoopSoc_RidColumn), dt760_040.DedCoopSoc_RidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The value is stored exactly as given. No sign change is applied on the way in,
                ' whatever flag a later read may use.
                SetField(Me(dt760_040.DedCoopSoc_RidColumn), value, dt760_040.DedCoopSoc_RidColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload reads the same column as DedCoopSoc_Rid above and cannot write it.
        ''' </summary>
        Public Overloads ReadOnly Property DedCoopSoc_Rid(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.DedCoopSoc_RidColumn), dt760_040.DedCoopSoc_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is an independent Long column. Changing it has no effect on ValProd_Rid or the
        ''' other production-value columns in this row.
        ''' </summary>
        Public Overloads Property ValProdEsSIIQ_Rid() As Long
            Get
                Return GetFieldlong(Me(dt760_040.ValProdEsSIIQ_RidColumn), dt760_040.ValProdEsSIIQ_RidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' No range or sign check is done here before SetField, so any Long, including
                ' negatives and zero, is passed on.
                SetField(Me(dt760_040.ValProdEsSIIQ_RidColumn), value, dt760_040.ValProdEsSIIQ_RidColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The caller's flag is the only input besides the stored cell. There is no cached value,
        ''' so each read goes back to the row.
        ''' </summary>
        Public Overloads ReadOnly Property ValProdEsSIIQ_Rid(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.ValProdEsSIIQ_RidColumn), dt760_040.ValProdEsSIIQ_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The same accessor pair is used here: a read/write property that reads with False, plus a
        ''' read-only form that takes the flag.
        ''' </summary>
        Public Overloads Property Dedart15c4_Rid() As Long
            Get
                Return GetFieldlong(Me(dt760_040.Dedart15c4_RidColumn), dt760_040.Dedart15c4_RidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The column is written only through this setter. The flag overload below has no
                ' Set, so it cannot be used to assign a value.
                SetField(Me(dt760_040.Dedart15c4_RidColumn), value, dt760_040.Dedart15c4_RidColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Dedart15c4_Rid(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.Dedart15c4_RidColumn), dt760_040.Dedart15c4_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' DedContrCons_Rid has its own column, and nothing in this row adds it into Deduzioni_Rid
        ''' or TotImpRid_Rid.
        ''' </summary>
        Public Overloads Property DedContrCons_Rid() As Long
            Get
                Return GetFieldlong(Me(dt760_040.DedContrCons_RidColumn), dt760_040.DedContrCons_RidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The assigned value reaches SetField together with the column name, which lets
                ' SetField identify the column it was given.
                SetField(Me(dt760_040.DedContrCons_RidColumn), value, dt760_040.DedContrCons_RidColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property DedContrCons_Rid(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.DedContrCons_RidColumn), dt760_040.DedContrCons_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' UlterioreDed_Rid and UltDedGEIE_Rid below are separate columns. Writing one leaves the
        ''' other as it was.
        ''' </summary>
        Public Overloads Property UlterioreDed_Rid() As Long
            Get
                Return GetFieldlong(Me(dt760_040.UlterioreDed_RidColumn), dt760_040.UlterioreDed_RidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter stores the value with no validation, as every Long setter in this row
                ' does.
                SetField(Me(dt760_040.UlterioreDed_RidColumn), value, dt760_040.UlterioreDed_RidColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property UlterioreDed_Rid(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.UlterioreDed_RidColumn), dt760_040.UlterioreDed_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The getter reads with False. Use UltDedGEIE_Rid(True) when the other flag is needed for
        ''' the same cell.
        ''' </summary>
        Public Overloads Property UltDedGEIE_Rid() As Long
            Get
                Return GetFieldlong(Me(dt760_040.UltDedGEIE_RidColumn), dt760_040.UltDedGEIE_RidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_040.UltDedGEIE_RidColumn), value, dt760_040.UltDedGEIE_RidColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property UltDedGEIE_Rid(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.UltDedGEIE_RidColumn), dt760_040.UltDedGEIE_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This column is separate from ValProdNet_Rid. Writing one leaves the other untouched.
        ''' </summary>
        Public Overloads Property ValProdNet_GEIE_Rid() As Long
            Get
                ' The parameterless read is equivalent to ValProdNet_GEIE_Rid(False), since both
                ' pass the same column and the same flag.
                Return GetFieldlong(Me(dt760_040.ValProdNet_GEIE_RidColumn), dt760_040.ValProdNet_GEIE_RidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_040.ValProdNet_GEIE_RidColumn), value, dt760_040.ValProdNet_GEIE_RidColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The read-only overload for ValProdNet_GEIE_Rid has no setter counterpart with a flag, so
        ''' writing with a flag is not possible.
        ''' </summary>
        Public Overloads ReadOnly Property ValProdNet_GEIE_Rid(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.ValProdNet_GEIE_RidColumn), dt760_040.ValProdNet_GEIE_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Nothing in this row derives ValProdNet_Rid from ValProd_Rid or the deductions. The
        ''' stored value is whatever was last set.
        ''' </summary>
        Public Overloads Property ValProdNet_Rid() As Long
            Get
                Return GetFieldlong(Me(dt760_040.ValProdNet_RidColumn), dt760_040.ValProdNet_RidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_040.ValProdNet_RidColumn), value, dt760_040.ValProdNet_RidColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Reads the ValProdNet_Rid column with the caller's flag. The stored cell is not modified
        ''' by reading.
        ''' </summary>
        Public Overloads ReadOnly Property ValProdNet_Rid(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.ValProdNet_RidColumn), dt760_040.ValProdNet_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The exemption flag is text, so it is read with GetFieldString and has no sign overload.
        ''' </summary>
        Public Overloads Property Esonero_Rid() As String
            Get
                ' Any conversion of an empty (DBNull) cell into a string happens inside
                ' GetFieldString.
                Return GetFieldString(Me(dt760_040.Esonero_RidColumn), dt760_040.Esonero_RidColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Any string, Nothing included, is passed to SetField unchecked. There is no
                ' allowed-value list here, unlike the Tipo and Stato setters of the 760_044 row.
                SetField(Me(dt760_040.Esonero_RidColumn), value, dt760_040.Esonero_RidColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ReddMin_Rid follows the standard pair: a read/write property with False, plus a
        ''' read-only overload with the flag.
        ''' </summary>
        Public Overloads Property ReddMin_Rid() As Long
            Get
                Return GetFieldlong(Me(dt760_040.ReddMin_RidColumn), dt760_040.ReddMin_RidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' No lower or upper bound is enforced before the write, so a value below zero is
                ' stored as given.
                SetField(Me(dt760_040.ReddMin_RidColumn), value, dt760_040.ReddMin_RidColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ReddMin_Rid(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.ReddMin_RidColumn), dt760_040.ReddMin_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' RetrSomme_Cont_Rid and RetrSomme_Rid are distinct columns, and setting one does not
        ''' change the other.
        ''' </summary>
        Public Overloads Property RetrSomme_Cont_Rid() As Long
            Get
                ' The Cont variant is read with the same column object for both the cell and the
                ' name, so it never reads the RetrSomme_Rid cell.
                Return GetFieldlong(Me(dt760_040.RetrSomme_Cont_RidColumn), dt760_040.RetrSomme_Cont_RidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_040.RetrSomme_Cont_RidColumn), value, dt760_040.RetrSomme_Cont_RidColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property RetrSomme_Cont_Rid(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.RetrSomme_Cont_RidColumn), dt760_040.RetrSomme_Cont_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' RetrSomme_Rid is set independently. Updating it does not update RetrSomme_Cont_Rid.
        ''' </summary>
        Public Overloads Property RetrSomme_Rid() As Long
            Get
                Return GetFieldlong(Me(dt760_040.RetrSomme_RidColumn), dt760_040.RetrSomme_RidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_040.RetrSomme_RidColumn), value, dt760_040.RetrSomme_RidColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property RetrSomme_Rid(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.RetrSomme_RidColumn), dt760_040.RetrSomme_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' IntPass_Cont_Rid and IntPass_Rid are distinct columns, and setting one does not change
        ''' the other.
        ''' </summary>
        Public Overloads Property IntPass_Cont_Rid() As Long
            Get
                ' The parameterless getter always passes False. Switch to IntPass_Cont_Rid(True)
                ' for the other reading.
                Return GetFieldlong(Me(dt760_040.IntPass_Cont_RidColumn), dt760_040.IntPass_Cont_RidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_040.IntPass_Cont_RidColumn), value, dt760_040.IntPass_Cont_RidColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property IntPass_Cont_Rid(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.IntPass_Cont_RidColumn), dt760_040.IntPass_Cont_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This column holds its own stored value, separate from IntPass_Cont_Rid. A write here
        ''' does not touch that column.
        ''' </summary>
        Public Overloads Property IntPass_Rid() As Long
            Get
                Return GetFieldlong(Me(dt760_040.IntPass_RidColumn), dt760_040.IntPass_RidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_040.IntPass_RidColumn), value, dt760_040.IntPass_RidColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property IntPass_Rid(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.IntPass_RidColumn), dt760_040.IntPass_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Deduzioni_Rid is bridator own column. This row does not sum the individual deduction amounts
        ''' above into it.
        ''' </summary>
        Public Overloads Property Deduzioni_Rid() As Long
            Get
                ' The getter returns the stored cell through GetFieldlong. It does not sum the
                ' other deduction columns.
                Return GetFieldlong(Me(dt760_040.Deduzioni_RidColumn), dt760_040.Deduzioni_RidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_040.Deduzioni_RidColumn), value, dt760_040.Deduzioni_RidColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Deduzioni_Rid(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.Deduzioni_RidColumn), dt760_040.Deduzioni_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ValProd_Rid is a plain stored amount. Nothing in this row computes it or keeps it in
        ''' step with the net values.
        ''' </summary>
        Public Overloads Property ValProd_Rid() As Long
            Get
                Return GetFieldlong(Me(dt760_040.ValProd_RidColumn), dt760_040.ValProd_RidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writing ValProd_Rid does not change ValProdNet_Rid or ValProdNet_GEIE_Rid, which
                ' must be set separately if they depend on it.
                SetField(Me(dt760_040.ValProd_RidColumn), value, dt760_040.ValProd_RidColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ValProd_Rid(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.ValProd_RidColumn), dt760_040.ValProd_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The total is stored exactly as assigned. This row never derives it from the other
        ''' amounts, so it changes only when it is set.
        ''' </summary>
        Public Overloads Property TotImpRid_Rid() As Long
            Get
                ' The parameterless read passes False, matching every other amount getter in this
                ' row.
                Return GetFieldlong(Me(dt760_040.TotImpRid_RidColumn), dt760_040.TotImpRid_RidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_040.TotImpRid_RidColumn), value, dt760_040.TotImpRid_RidColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotImpRid_Rid(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the last accessor pair of the row. The flag overload reads the same
                ' TotImpRid_Rid column as the property above.
                Return GetFieldlong(Me(dt760_040.TotImpRid_RidColumn), dt760_040.TotImpRid_RidColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
