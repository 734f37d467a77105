' Extends the typed dataset with a row type whose properties each map onto one string column of
' the table reached through dtIVA_088. Every getter reads the cell through the row's column
' indexer and hands it, with the column's name, to the inherited GetFieldString. Every setter
' hands the current cell, the new value and the column name to the inherited SetField. No property
' converts, validates or links its value to another column, so each paired column changes only
' when its own property is written. Each access goes through dtIVA_088, so that table reference
' must be set before any property is read or written.
Partial Public Class dsTraIva_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IVA_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The Yes and No values are two independent columns, and neither setter clears or checks
        ''' the other, so both can hold a value at once. Callers that treat them as a choice must
        ''' write both.
        ''' </summary>
        Public Property ChkLst_Altro08Yes() As String
            Get
                ' The column object is looked up on dtIVA_088 on every call, not cached. Renaming
                ' the column means changing it in all three places in the getter and the three in
                ' the setter, or the value and the name passed on will disagree.
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro08YesColumn), Me.dtIVA_088.ChkLst_Altro08YesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The current cell value is read before the write and passed first, ahead of the
                ' new value and the column name. Whatever SetField does with them happens in the
                ' base class, not here.
                Me.SetField(Me(Me.dtIVA_088.ChkLst_Altro08YesColumn), Value, Me.dtIVA_088.ChkLst_Altro08YesColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the No half of the 08 pair, stored in its own column with the same get and set
        ''' pattern as its Yes partner.
        ''' </summary>
        Public Property ChkLst_Altro08No() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro08NoColumn), Me.dtIVA_088.ChkLst_Altro08NoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_088.ChkLst_Altro08NoColumn), Value, Me.dtIVA_088.ChkLst_Altro08NoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The code and bridator description are stored separately with no cross-check. Changing the
        ''' code leaves the old description in place until it is written too.
        ''' </summary>
        Public Property ChkLst_Altro09Cod() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro09CodColumn), Me.dtIVA_088.ChkLst_Altro09CodColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_088.ChkLst_Altro09CodColumn), Value, Me.dtIVA_088.ChkLst_Altro09CodColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The description half of the 09 pair is written through its own column. Setting it alone
        ''' does not touch ChkLst_Altro09Cod.
        ''' </summary>
        Public Property ChkLst_Altro09Dex() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro09DexColumn), Me.dtIVA_088.ChkLst_Altro09DexColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_088.ChkLst_Altro09DexColumn), Value, Me.dtIVA_088.ChkLst_Altro09DexColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This repeats the 08 layout for item 09. Yes and No are separate string columns, so their
        ''' agreement is up to the caller.
        ''' </summary>
        Public Property ChkLst_Altro09Yes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro09YesColumn), Me.dtIVA_088.ChkLst_Altro09YesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_088.ChkLst_Altro09YesColumn), Value, Me.dtIVA_088.ChkLst_Altro09YesColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A write here leaves ChkLst_Altro09Yes as it was. Clearing the other flag needs its own
        ''' set.
        ''' </summary>
        Public Property ChkLst_Altro09No() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro09NoColumn), Me.dtIVA_088.ChkLst_Altro09NoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_088.ChkLst_Altro09NoColumn), Value, Me.dtIVA_088.ChkLst_Altro09NoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Item 10 has the same four columns as item 09: code, description, Yes and No. As there,
        ''' the code and the description are not cross-checked on write.
        ''' </summary>
        Public Property ChkLst_Altro10Cod() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro10CodColumn), Me.dtIVA_088.ChkLst_Altro10CodColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_088.ChkLst_Altro10CodColumn), Value, Me.dtIVA_088.ChkLst_Altro10CodColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The description is stored on its own, so changing ChkLst_Altro10Cod leaves this value in
        ''' place until it is written too.
        ''' </summary>
        Public Property ChkLst_Altro10Dex() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro10DexColumn), Me.dtIVA_088.ChkLst_Altro10DexColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_088.ChkLst_Altro10DexColumn), Value, Me.dtIVA_088.ChkLst_Altro10DexColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the Yes flag for item 10, independent of ChkLst_Altro10No in the same way as the
        ''' other pairs.
        ''' </summary>
        Public Property ChkLst_Altro10Yes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro10YesColumn), Me.dtIVA_088.ChkLst_Altro10YesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_088.ChkLst_Altro10YesColumn), Value, Me.dtIVA_088.ChkLst_Altro10YesColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_Altro10No() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro10NoColumn), Me.dtIVA_088.ChkLst_Altro10NoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_088.ChkLst_Altro10NoColumn), Value, Me.dtIVA_088.ChkLst_Altro10NoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The date is kept as a string with no parsing or format check here. Any format rule has
        ''' to be applied by the caller or inside the base helpers.
        ''' </summary>
        Public Property DatVarF24() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.DatVarF24Column), Me.dtIVA_088.DatVarF24Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_088.DatVarF24Column), Value, Me.dtIVA_088.DatVarF24Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The time sits in a column separate from DatVarF24, so a date and a time written at
        ''' different moments are not kept in step.
        ''' </summary>
        Public Property OraVarF24() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.OraVarF24Column), Me.dtIVA_088.OraVarF24Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_088.OraVarF24Column), Value, Me.dtIVA_088.OraVarF24Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Despite the name, the value is a plain string, and nothing here converts or checks it as
        ''' a number.
        ''' </summary>
        Public Property IvaMini() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.IvaMiniColumn), Me.dtIVA_088.IvaMiniColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_088.IvaMiniColumn), Value, Me.dtIVA_088.IvaMiniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is a free-text column passed through unchanged, subject to whatever length the
        ''' column itself sets.
        ''' </summary>
        Public Property Annotazioni() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.AnnotazioniColumn), Me.dtIVA_088.AnnotazioniColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_088.AnnotazioniColumn), Value, Me.dtIVA_088.AnnotazioniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is a column distinct from DatVarF24, and neither property reads or writes the
        ''' other. A value set through one is not seen through the other.
        ''' </summary>
        Public Property Var_DataF24() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.Var_DataF24Column), Me.dtIVA_088.Var_DataF24Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_088.Var_DataF24Column), Value, Me.dtIVA_088.Var_DataF24Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This pairs with Var_DataF24 as OraVarF24 pairs with DatVarF24. Each of the four columns
        ''' is stored on its own.
        ''' </summary>
        Public Property Var_OraF24() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.Var_OraF24Column), Me.dtIVA_088.Var_OraF24Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_088.Var_OraF24Column), Value, Me.dtIVA_088.Var_OraF24Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The ChkLstA_ group follows the same Yes and No layout as the Altro items, one string
        ''' column per flag, with no exclusivity between them.
        ''' </summary>
        Public Property ChkLstA_CodAttYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstA_CodAttYesColumn), Me.dtIVA_088.ChkLstA_CodAttYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_088.ChkLstA_CodAttYesColumn), Value, Me.dtIVA_088.ChkLstA_CodAttYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The No flag for the CodAtt entry is written without regard to ChkLstA_CodAttYes.
        ''' </summary>
        Public Property ChkLstA_CodAttNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstA_CodAttNoColumn), Me.dtIVA_088.ChkLstA_CodAttNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_088.ChkLstA_CodAttNoColumn), Value, Me.dtIVA_088.ChkLstA_CodAttNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The AliMedia flags follow the same pattern: two columns, and a set on one leaves the
        ''' other as it was.
        ''' </summary>
        Public Property ChkLstA_AliMediaYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstA_AliMediaYesColumn), Me.dtIVA_088.ChkLstA_AliMediaYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_088.ChkLstA_AliMediaYesColumn), Value, Me.dtIVA_088.ChkLstA_AliMediaYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstA_AliMediaNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstA_AliMediaNoColumn), Me.dtIVA_088.ChkLstA_AliMediaNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_088.ChkLstA_AliMediaNoColumn), Value, Me.dtIVA_088.ChkLstA_AliMediaNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The OpNoImp Yes flag goes through the shared helper pair, so any null handling comes
        ''' from GetFieldString and SetField, not from this property.
        ''' </summary>
        Public Property ChkLstA_OpNoImpYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstA_OpNoImpYesColumn), Me.dtIVA_088.ChkLstA_OpNoImpYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_088.ChkLstA_OpNoImpYesColumn), Value, Me.dtIVA_088.ChkLstA_OpNoImpYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstA_OpNoImpNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstA_OpNoImpNoColumn), Me.dtIVA_088.ChkLstA_OpNoImpNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_088.ChkLstA_OpNoImpNoColumn), Value, Me.dtIVA_088.ChkLstA_OpNoImpNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The OpAcq flags are stored as two strings, and a reader that checks only one of them can
        ''' miss a value left in the other.
        ''' </summary>
        Public Property ChkLstA_OpAcqYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstA_OpAcqYesColumn), Me.dtIVA_088.ChkLstA_OpAcqYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_088.ChkLstA_OpAcqYesColumn), Value, Me.dtIVA_088.ChkLstA_OpAcqYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstA_OpAcqNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstA_OpAcqNoColumn), Me.dtIVA_088.ChkLstA_OpAcqNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_088.ChkLstA_OpAcqNoColumn), Value, Me.dtIVA_088.ChkLstA_OpAcqNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The OpNoSogg Yes flag follows the same independent-column pattern as the other ChkLstA_
        ''' pairs.
        ''' </summary>
        Public Property ChkLstA_OpNoSoggYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstA_OpNoSoggYesColumn), Me.dtIVA_088.ChkLstA_OpNoSoggYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_088.ChkLstA_OpNoSoggYesColumn), Value, Me.dtIVA_088.ChkLstA_OpNoSoggYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the last flag of the group. Like every property in the row, it reaches its
        ''' column through dtIVA_088 on each access.
        ''' </summary>
        Public Property ChkLstA_OpNoSoggNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLstA_OpNoSoggNoColumn), Me.dtIVA_088.ChkLstA_OpNoSoggNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_088.ChkLstA_OpNoSoggNoColumn), Value, Me.dtIVA_088.ChkLstA_OpNoSoggNoColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
