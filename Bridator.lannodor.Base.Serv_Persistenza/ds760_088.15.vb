' Exposes the checklist columns of one row of a typed dataset table as String properties. Each
' accessor finds its column object through dt760_088, reads that cell through the row's default
' indexer, and passes the cell together with the column's name to GetFieldString or SetField,
' which the row inherits from DataRowBase. All conversion and change handling therefore happens in
' those base-class helpers. The properties do not depend on one another, so they can be read or
' written in any order. Most items are Yes/No column pairs; a plain text field and one ChkLstI
' column come last.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_088
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Each checklist item is stored as a pair of separate Yes and No text columns. A setter
        ''' writes only bridator own column, so marking one side never clears the other. A caller that
        ''' wants a single answer per item has to set both properties itself.
        ''' </summary>
        Public Property ChkLst_UtileRFYes() As String
            Get
                ' The row indexer Me(column) returns the cell as an Object, and GetFieldString
                ' turns it into the String this property returns. The column name is passed only
                ' as a second argument, so what comes back for an empty cell depends on
                ' GetFieldString, not on this property.
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_UtileRFYesColumn), Me.dt760_088.ChkLst_UtileRFYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Me(column) is evaluated before SetField runs, so the helper receives the value
                ' the cell held before this assignment, then the new value, then the column name.
                ' The property does not check Value itself, and Nothing or an empty string reaches
                ' SetField unchanged.
                Me.SetField(Me(Me.dt760_088.ChkLst_UtileRFYesColumn), Value, Me.dt760_088.ChkLst_UtileRFYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Every getter and setter names bridator column twice, once for the value and once for the
        ''' name. When an accessor is added or copied, all four references must use the same column.
        ''' Otherwise one column is read or written while another column's name is reported to the
        ''' base class.
        ''' </summary>
        Public Property ChkLst_UtileRFNo() As String
            Get
                ' This getter reads only the No column. The value it returns does not take into
                ' account whatever the Yes column of the same item holds.
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_UtileRFNoColumn), Me.dt760_088.ChkLst_UtileRFNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Nothing in these accessors compares a Yes column with bridator No partner. Both
                ' columns of a pair can therefore hold a value at the same time, or both can be
                ' left empty.
                Me.SetField(Me(Me.dt760_088.ChkLst_UtileRFNoColumn), Value, Me.dt760_088.ChkLst_UtileRFNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RettFiscF and RettFiscG are separate items whose names differ by a single letter. When
        ''' editing either pair, check that every F accessor uses the F columns and every G accessor
        ''' uses the G columns, because a crossed reference still compiles.
        ''' </summary>
        Public Property ChkLst_RettFiscFYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_RettFiscFYesColumn), Me.dt760_088.ChkLst_RettFiscFYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' For example, setting this property to "X" changes only
                ' ChkLst_RettFiscFYesColumn. A later read of ChkLst_RettFiscFNo still returns
                ' whatever that column held before.
                Me.SetField(Me(Me.dt760_088.ChkLst_RettFiscFYesColumn), Value, Me.dt760_088.ChkLst_RettFiscFYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_RettFiscFNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_RettFiscFNoColumn), Me.dt760_088.ChkLst_RettFiscFNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_RettFiscFNoColumn), Value, Me.dt760_088.ChkLst_RettFiscFNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Both G accessors follow the same getter and setter pattern as the F pair above. Only the
        ''' column members differ between the two pairs.
        ''' </summary>
        Public Property ChkLst_RettFiscGYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_RettFiscGYesColumn), Me.dt760_088.ChkLst_RettFiscGYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_RettFiscGYesColumn), Value, Me.dt760_088.ChkLst_RettFiscGYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_RettFiscGNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_RettFiscGNoColumn), Me.dt760_088.ChkLst_RettFiscGNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_RettFiscGNoColumn), Value, Me.dt760_088.ChkLst_RettFiscGNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each property in the CredEmerg pair maps to its own column member on dt760_088. Renaming
        ''' a column in the table therefore means updating both the value reference and the
        ''' ColumnName reference in this pair.
        ''' </summary>
        Public Property ChkLst_CredEmergYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_CredEmergYesColumn), Me.dt760_088.ChkLst_CredEmergYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_CredEmergYesColumn), Value, Me.dt760_088.ChkLst_CredEmergYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_CredEmergNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_CredEmergNoColumn), Me.dt760_088.ChkLst_CredEmergNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_CredEmergNoColumn), Value, Me.dt760_088.ChkLst_CredEmergNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The CompAnno getter and setter go through the same base-class helpers as the other
        ''' items. Any formatting of the stored text is therefore decided by those helpers, not by
        ''' this property.
        ''' </summary>
        Public Property ChkLst_CompAnnoYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_CompAnnoYesColumn), Me.dt760_088.ChkLst_CompAnnoYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_CompAnnoYesColumn), Value, Me.dt760_088.ChkLst_CompAnnoYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_CompAnnoNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_CompAnnoNoColumn), Me.dt760_088.ChkLst_CompAnnoNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_CompAnnoNoColumn), Value, Me.dt760_088.ChkLst_CompAnnoNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ConF24Sal and ConF24Acc share the prefix ConF24 and differ only in the last three
        ''' letters. A copied accessor that keeps the wrong suffix in one of its references would
        ''' read one column while naming the other to the base class.
        ''' </summary>
        Public Property ChkLst_ConF24SalYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_ConF24SalYesColumn), Me.dt760_088.ChkLst_ConF24SalYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_ConF24SalYesColumn), Value, Me.dt760_088.ChkLst_ConF24SalYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ConF24SalNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_ConF24SalNoColumn), Me.dt760_088.ChkLst_ConF24SalNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_ConF24SalNoColumn), Value, Me.dt760_088.ChkLst_ConF24SalNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ConF24AccYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_ConF24AccYesColumn), Me.dt760_088.ChkLst_ConF24AccYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_ConF24AccYesColumn), Value, Me.dt760_088.ChkLst_ConF24AccYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The setter writes only ChkLst_ConF24AccNoColumn. ChkLst_ConF24AccYes keeps its value
        ''' until it is assigned on its own.
        ''' </summary>
        Public Property ChkLst_ConF24AccNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_ConF24AccNoColumn), Me.dt760_088.ChkLst_ConF24AccNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_ConF24AccNoColumn), Value, Me.dt760_088.ChkLst_ConF24AccNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every pair here, RitenSub stores its answer as two independent text cells rather
        ''' than as one cell holding a choice.
        ''' </summary>
        Public Property ChkLst_RitenSubYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_RitenSubYesColumn), Me.dt760_088.ChkLst_RitenSubYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_RitenSubYesColumn), Value, Me.dt760_088.ChkLst_RitenSubYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_RitenSubNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_RitenSubNoColumn), Me.dt760_088.ChkLst_RitenSubNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_RitenSubNoColumn), Value, Me.dt760_088.ChkLst_RitenSubNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The CreImpInd accessors follow the same getter and setter pattern as the other checklist
        ''' items, with no added checks.
        ''' </summary>
        Public Property ChkLst_CreImpIndYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_CreImpIndYesColumn), Me.dt760_088.ChkLst_CreImpIndYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_CreImpIndYesColumn), Value, Me.dt760_088.ChkLst_CreImpIndYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_CreImpIndNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_CreImpIndNoColumn), Me.dt760_088.ChkLst_CreImpIndNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_CreImpIndNoColumn), Value, Me.dt760_088.ChkLst_CreImpIndNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' PerdPreg and UtiPerPre, the next pair, have similar names. Each of their four properties
        ''' must still refer only to its own column member.
        ''' </summary>
        Public Property ChkLst_PerdPregYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_PerdPregYesColumn), Me.dt760_088.ChkLst_PerdPregYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_PerdPregYesColumn), Value, Me.dt760_088.ChkLst_PerdPregYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_PerdPregNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_PerdPregNoColumn), Me.dt760_088.ChkLst_PerdPregNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_PerdPregNoColumn), Value, Me.dt760_088.ChkLst_PerdPregNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_UtiPerPreYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_UtiPerPreYesColumn), Me.dt760_088.ChkLst_UtiPerPreYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_UtiPerPreYesColumn), Value, Me.dt760_088.ChkLst_UtiPerPreYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' No value is computed here. The getter returns the stored text through GetFieldString,
        ''' and the setter stores the text through SetField.
        ''' </summary>
        Public Property ChkLst_UtiPerPreNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_UtiPerPreNoColumn), Me.dt760_088.ChkLst_UtiPerPreNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_UtiPerPreNoColumn), Value, Me.dt760_088.ChkLst_UtiPerPreNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The ContrPos pair keeps the same Yes-then-No order used throughout the row.
        ''' </summary>
        Public Property ChkLst_ContrPosYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_ContrPosYesColumn), Me.dt760_088.ChkLst_ContrPosYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_ContrPosYesColumn), Value, Me.dt760_088.ChkLst_ContrPosYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ContrPosNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_ContrPosNoColumn), Me.dt760_088.ChkLst_ContrPosNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_ContrPosNoColumn), Value, Me.dt760_088.ChkLst_ContrPosNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VistoCon is the last Yes/No pair with the ChkLst_ prefix. The properties after it break
        ''' that pattern.
        ''' </summary>
        Public Property ChkLst_VistoConYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_VistoConYesColumn), Me.dt760_088.ChkLst_VistoConYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_VistoConYesColumn), Value, Me.dt760_088.ChkLst_VistoConYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_VistoConNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_VistoConNoColumn), Me.dt760_088.ChkLst_VistoConNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_VistoConNoColumn), Value, Me.dt760_088.ChkLst_VistoConNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This property is not part of a Yes/No pair. It is typed as String and passes its text
        ''' through without parsing or validation, so callers decide what format is written to and
        ''' read from the column.
        ''' </summary>
        Public Property DatChkLst_Redd() As String
            Get
                ' Whatever GetFieldString makes of the cell is returned as is. No conversion to
                ' another type happens in this property.
                Return Me.GetFieldString(Me(Me.dt760_088.DatChkLst_ReddColumn), Me.dt760_088.DatChkLst_ReddColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter stores whatever text it receives. Two callers writing different
                ' formats into this column would both succeed.
                Me.SetField(Me(Me.dt760_088.DatChkLst_ReddColumn), Value, Me.dt760_088.DatChkLst_ReddColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The prefix here is ChkLstI_, not ChkLst_. A search or rename that matches only ChkLst_
        ''' will skip this property and its column member ChkLstI_LibriContYesColumn.
        ''' </summary>
        Public Property ChkLstI_LibriContYes() As String
            Get
                ' The getter reads only ChkLstI_LibriContYesColumn, by the same route as the other
                ' getters.
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLstI_LibriContYesColumn), Me.dt760_088.ChkLstI_LibriContYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter writes only this one column, through SetField with the cell's
                ' previous value and the column's name, like every other setter in the row.
                Me.SetField(Me(Me.dt760_088.ChkLstI_LibriContYesColumn), Value, Me.dt760_088.ChkLstI_LibriContYesColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
