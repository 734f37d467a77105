' Exposes each column of one row of table 760_040 as a typed property, reading and writing the
' cell through helpers inherited from DataRowBase. Every Long column gets two overloads: a
' read-only one that forwards a caller's bolNegative flag to GetFieldlong, and a read/write one
' whose getter fixes that flag at False and whose setter hands the old cell value, the new value
' and the column name to SetField. Each column object and its name come from the row's dt760_040
' member, so that member must be set before any accessor runs. FlagIC66IS5 is the one Short
' column. It is read through GetFieldShort, and its setter drops any value other than 0, 1 or 2
' after showing a message box.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_040
    Inherits DataSetBase
    
    Partial Public Class _760_040Row
        Inherits DataRowBase
        
        '''<summary>
        '''Gets the AltVarDim value.
        '''</summary>
        Public ReadOnly Property AltVarDim(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's bolNegative goes straight through to GetFieldlong, so
                ' AltVarDim(False) yields exactly what the parameterless AltVarDim getter yields;
                ' what the flag changes is decided by GetFieldlong alone.
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.AltVarDimColumn),
                            Me.dt760_040.AltVarDimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Gets or sets the AltVarDim value.
        '''</summary>
        Public Property AltVarDim() As Long
            Get
                ' The parameterless getter always passes False. How a missing or DBNull cell
                ' becomes a Long is left to GetFieldlong, not to this property.
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.AltVarDimColumn),
                            Me.dt760_040.AltVarDimColumn.ColumnName, False)
            End Get
            Set
                ' SetField receives the cell's current value as well as the new one and the column
                ' name. No range check is made here, unlike in the FlagIC66IS5 setter.
                Me.SetField(Me.Item(Me.dt760_040.AltVarDimColumn), Value,
                            Me.dt760_040.AltVarDimColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets the TotVarDim value.
        '''</summary>
        Public ReadOnly Property TotVarDim(ByVal bolNegative As Boolean) As Long
            Get
                ' The two TotVarDim members differ only in their parameter list. VB therefore
                ' binds TotVarDim(True) to this read-only overload and a bare TotVarDim to the
                ' read/write one.
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.TotVarDimColumn),
                            Me.dt760_040.TotVarDimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Gets or sets the TotVarDim value.
        '''</summary>
        Public Property TotVarDim() As Long
            Get
                ' Both the column object and its name come from TotVarDimColumn. The ColumnName
                ' handed to GetFieldlong is therefore read from the column each time, not fixed in
                ' this code.
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.TotVarDimColumn),
                            Me.dt760_040.TotVarDimColumn.ColumnName, False)
            End Get
            Set
                ' A write here changes only the TotVarDim cell. No other column of the row is
                ' recomputed by this setter.
                Me.SetField(Me.Item(Me.dt760_040.TotVarDimColumn), Value,
                            Me.dt760_040.TotVarDimColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets the ReddimpDetforf value.
        '''</summary>
        Public ReadOnly Property ReddimpDetforf(ByVal bolNegative As Boolean) As Long
            Get
                ' Same read path as the other Long columns: Item fetches the raw cell for
                ' ReddimpDetforfColumn, and GetFieldlong turns it into a Long using the caller's
                ' flag.
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.ReddimpDetforfColumn),
                            Me.dt760_040.ReddimpDetforfColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Gets or sets the ReddimpDetforf value.
        '''</summary>
        Public Property ReddimpDetforf() As Long
            Get
                ' The result equals ReddimpDetforf(False), since both calls reach GetFieldlong
                ' with identical arguments.
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.ReddimpDetforfColumn),
                            Me.dt760_040.ReddimpDetforfColumn.ColumnName, False)
            End Get
            Set
                ' The value is stored only through SetField, so any change tracking or validation
                ' on writes lives there rather than in this row class.
                Me.SetField(Me.Item(Me.dt760_040.ReddimpDetforfColumn), Value,
                            Me.dt760_040.ReddimpDetforfColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets the RetCompAltSomme value.
        '''</summary>
        Public ReadOnly Property RetCompAltSomme(ByVal bolNegative As Boolean) As Long
            Get
                ' Read-only overload for RetCompAltSomme. A caller wanting the flag set to True
                ' must use this form, because the read/write property never passes True.
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.RetCompAltSommeColumn),
                            Me.dt760_040.RetCompAltSommeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Gets or sets the RetCompAltSomme value.
        '''</summary>
        Public Property RetCompAltSomme() As Long
            Get
                ' The column name is passed alongside the cell value, which lets GetFieldlong
                ' refer to RetCompAltSomme by name when converting.
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.RetCompAltSommeColumn),
                            Me.dt760_040.RetCompAltSommeColumn.ColumnName, False)
            End Get
            Set
                ' Nothing limits the Long written here. Any value the caller supplies reaches
                ' SetField unchanged by this code.
                Me.SetField(Me.Item(Me.dt760_040.RetCompAltSommeColumn), Value,
                            Me.dt760_040.RetCompAltSommeColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets the IntPassivi value.
        '''</summary>
        Public ReadOnly Property IntPassivi(ByVal bolNegative As Boolean) As Long
            Get
                ' Indexed read of IntPassivi with the sign flag forwarded as given.
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.IntPassiviColumn),
                            Me.dt760_040.IntPassiviColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Gets or sets the IntPassivi value.
        '''</summary>
        Public Property IntPassivi() As Long
            Get
                ' Parameterless read of IntPassivi; it is equivalent to IntPassivi(False).
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.IntPassiviColumn),
                            Me.dt760_040.IntPassiviColumn.ColumnName, False)
            End Get
            Set
                ' Writes IntPassivi through SetField with the column's current name.
                Me.SetField(Me.Item(Me.dt760_040.IntPassiviColumn), Value,
                            Me.dt760_040.IntPassiviColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets the ValProdArti value.
        '''</summary>
        Public ReadOnly Property ValProdArti(ByVal bolNegative As Boolean) As Long
            Get
                ' ValProdArti follows the same two-overload pattern. Adding a new Long column
                ' means copying this pair and pointing both at the new column member of dt760_040.
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.ValProdArtiColumn),
                            Me.dt760_040.ValProdArtiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Gets or sets the ValProdArti value.
        '''</summary>
        Public Property ValProdArti() As Long
            Get
                ' False here is the only difference from the indexed overload above; everything
                ' else passed to GetFieldlong is the same.
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.ValProdArtiColumn),
                            Me.dt760_040.ValProdArtiColumn.ColumnName, False)
            End Get
            Set
                ' The order of arguments is old cell value, new Value, then column name, the same
                ' order every setter in this class uses.
                Me.SetField(Me.Item(Me.dt760_040.ValProdArtiColumn), Value,
                            Me.dt760_040.ValProdArtiColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets the RetredAltriComp value.
        '''</summary>
        Public ReadOnly Property RetredAltriComp(ByVal bolNegative As Boolean) As Long
            Get
                ' Forwards the flag for RetredAltriComp exactly as given, so RetredAltriComp(True)
                ' and RetredAltriComp(False) may return different results only through
                ' GetFieldlong.
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.RetredAltriCompColumn),
                            Me.dt760_040.RetredAltriCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Gets or sets the RetredAltriComp value.
        '''</summary>
        Public Property RetredAltriComp() As Long
            Get
                ' The plain getter cannot request the True behaviour; code needing it must call
                ' the indexed overload.
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.RetredAltriCompColumn),
                            Me.dt760_040.RetredAltriCompColumn.ColumnName, False)
            End Get
            Set
                ' A write of RetredAltriComp is independent of every other column setter here; the
                ' order in which a caller assigns columns does not matter to this code.
                Me.SetField(Me.Item(Me.dt760_040.RetredAltriCompColumn), Value,
                            Me.dt760_040.RetredAltriCompColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets the ValProdLorda value.
        '''</summary>
        Public ReadOnly Property ValProdLorda(ByVal bolNegative As Boolean) As Long
            Get
                ' Read-only access to ValProdLorda with the caller's sign flag.
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.ValProdLordaColumn),
                            Me.dt760_040.ValProdLordaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Gets or sets the ValProdLorda value.
        '''</summary>
        Public Property ValProdLorda() As Long
            Get
                ' Read/write getter for ValProdLorda with the flag fixed at False.
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.ValProdLordaColumn),
                            Me.dt760_040.ValProdLordaColumn.ColumnName, False)
            End Get
            Set
                ' Stores ValProdLorda via SetField, passing the column's ColumnName read at the
                ' time of the call.
                Me.SetField(Me.Item(Me.dt760_040.ValProdLordaColumn), Value,
                            Me.dt760_040.ValProdLordaColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets the ValProdEstero value.
        '''</summary>
        Public ReadOnly Property ValProdEstero(ByVal bolNegative As Boolean) As Long
            Get
                ' Reads ValProdEstero. Item is indexed by the column object, not by name or
                ' position, so the lookup does not depend on column order in the table.
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.ValProdEsteroColumn),
                            Me.dt760_040.ValProdEsteroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Gets or sets the ValProdEstero value.
        '''</summary>
        Public Property ValProdEstero() As Long
            Get
                ' Equivalent to ValProdEstero(False).
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.ValProdEsteroColumn),
                            Me.dt760_040.ValProdEsteroColumn.ColumnName, False)
            End Get
            Set
                ' Writes ValProdEstero through SetField without any range or sign check.
                Me.SetField(Me.Item(Me.dt760_040.ValProdEsteroColumn), Value,
                            Me.dt760_040.ValProdEsteroColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets the TotValProduzione value.
        '''</summary>
        Public ReadOnly Property TotValProduzione(ByVal bolNegative As Boolean) As Long
            Get
                ' Read-only TotValProduzione. The value comes from its own column, and no sum of
                ' other columns is taken here.
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.TotValProduzioneColumn),
                            Me.dt760_040.TotValProduzioneColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Gets or sets the TotValProduzione value.
        '''</summary>
        Public Property TotValProduzione() As Long
            Get
                ' Returns the stored TotValProduzione with the flag at False. It matches
                ' TotValProduzione(False).
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.TotValProduzioneColumn),
                            Me.dt760_040.TotValProduzioneColumn.ColumnName, False)
            End Get
            Set
                ' Assigning TotValProduzione stores the given number as is. No other column is
                ' read or updated to keep it consistent.
                Me.SetField(Me.Item(Me.dt760_040.TotValProduzioneColumn), Value,
                            Me.dt760_040.TotValProduzioneColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets the DedArt11C1LettA value.
        '''</summary>
        Public ReadOnly Property DedArt11C1LettA(ByVal bolNegative As Boolean) As Long
            Get
                ' Reads DedArt11C1LettA with the caller's flag passed on to GetFieldlong.
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.DedArt11C1LettAColumn),
                            Me.dt760_040.DedArt11C1LettAColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Gets or sets the DedArt11C1LettA value.
        '''</summary>
        Public Property DedArt11C1LettA() As Long
            Get
                ' Parameterless read of DedArt11C1LettA, fixed to False.
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.DedArt11C1LettAColumn),
                            Me.dt760_040.DedArt11C1LettAColumn.ColumnName, False)
            End Get
            Set
                ' Writes DedArt11C1LettA via SetField along with the column name.
                Me.SetField(Me.Item(Me.dt760_040.DedArt11C1LettAColumn), Value,
                            Me.dt760_040.DedArt11C1LettAColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets the DedArt11c_4Bis value.
        '''</summary>
        Public ReadOnly Property DedArt11c_4Bis(ByVal bolNegative As Boolean) As Long
            Get
                ' The underscore in DedArt11c_4Bis is part of the property and column member
                ' names. Both overloads and dt760_040's DedArt11c_4BisColumn must keep the same
                ' spelling.
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.DedArt11c_4BisColumn),
                            Me.dt760_040.DedArt11c_4BisColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Gets or sets the DedArt11c_4Bis value.
        '''</summary>
        Public Property DedArt11c_4Bis() As Long
            Get
                ' Same cell as DedArt11c_4Bis(False).
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.DedArt11c_4BisColumn),
                            Me.dt760_040.DedArt11c_4BisColumn.ColumnName, False)
            End Get
            Set
                ' Stores DedArt11c_4Bis through SetField without validation.
                Me.SetField(Me.Item(Me.dt760_040.DedArt11c_4BisColumn), Value,
                            Me.dt760_040.DedArt11c_4BisColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets the DedCosResPersDip value.
        '''</summary>
        Public ReadOnly Property DedCosResPersDip(ByVal bolNegative As Boolean) As Long
            Get
                ' Indexed read of DedCosResPersDip, forwarding bolNegative unchanged.
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.DedCosResPersDipColumn),
                            Me.dt760_040.DedCosResPersDipColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Gets or sets the DedCosResPersDip value.
        '''</summary>
        Public Property DedCosResPersDip() As Long
            Get
                ' Read of DedCosResPersDip with the flag at False.
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.DedCosResPersDipColumn),
                            Me.dt760_040.DedCosResPersDipColumn.ColumnName, False)
            End Get
            Set
                ' Writes DedCosResPersDip through SetField.
                Me.SetField(Me.Item(Me.dt760_040.DedCosResPersDipColumn), Value,
                            Me.dt760_040.DedCosResPersDipColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets the DeduzRicercatori value.
        '''</summary>
        Public ReadOnly Property DeduzRicercatori(ByVal bolNegative As Boolean) As Long
            Get
                ' Read-only DeduzRicercatori with the caller's flag.
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.DeduzRicercatoriColumn),
                            Me.dt760_040.DeduzRicercatoriColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Gets or sets the DeduzRicercatori value.
        '''</summary>
        Public Property DeduzRicercatori() As Long
            Get
                ' DeduzRicercatori read with False, matching the indexed form called with False.
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.DeduzRicercatoriColumn),
                            Me.dt760_040.DeduzRicercatoriColumn.ColumnName, False)
            End Get
            Set
                ' Any Long the caller gives is passed to SetField for DeduzRicercatori.
                Me.SetField(Me.Item(Me.dt760_040.DeduzRicercatoriColumn), Value,
                            Me.dt760_040.DeduzRicercatoriColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets the DedCoopSociali value.
        '''</summary>
        Public ReadOnly Property DedCoopSociali(ByVal bolNegative As Boolean) As Long
            Get
                ' Reads DedCoopSociali with the sign flag forwarded.
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.DedCoopSocialiColumn),
                            Me.dt760_040.DedCoopSocialiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Gets or sets the DedCoopSociali value.
        '''</summary>
        Public Property DedCoopSociali() As Long
            Get
                ' Parameterless DedCoopSociali read, fixed to False.
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.DedCoopSocialiColumn),
                            Me.dt760_040.DedCoopSocialiColumn.ColumnName, False)
            End Get
            Set
                ' Writes DedCoopSociali via SetField with the column name.
                Me.SetField(Me.Item(Me.dt760_040.DedCoopSocialiColumn), Value,
                            Me.dt760_040.DedCoopSocialiColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets the ValProdEsSIIQSIINQ value.
        '''</summary>
        Public ReadOnly Property ValProdEsSIIQSIINQ(ByVal bolNegative As Boolean) As Long
            Get
                ' Reads ValProdEsSIIQSIINQ; the flag goes straight through to GetFieldlong.
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.ValProdEsSIIQSIINQColumn),
                            Me.dt760_040.ValProdEsSIIQSIINQColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Gets or sets the ValProdEsSIIQSIINQ value.
        '''</summary>
        Public Property ValProdEsSIIQSIINQ() As Long
            Get
                ' Equivalent to ValProdEsSIIQSIINQ(False).
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.ValProdEsSIIQSIINQColumn),
                            Me.dt760_040.ValProdEsSIIQSIINQColumn.ColumnName, False)
            End Get
            Set
                ' Stores ValProdEsSIIQSIINQ through SetField without checking the value.
                Me.SetField(Me.Item(Me.dt760_040.ValProdEsSIIQSIINQColumn), Value,
                            Me.dt760_040.ValProdEsSIIQSIINQColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets the DedArt15c4DL185 value.
        '''</summary>
        Public ReadOnly Property DedArt15c4DL185(ByVal bolNegative As Boolean) As Long
            Get
                ' Indexed read of DedArt15c4DL185 with the caller's flag.
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.DedArt15c4DL185Column),
                            Me.dt760_040.DedArt15c4DL185Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Gets or sets the DedArt15c4DL185 value.
        '''</summary>
        Public Property DedArt15c4DL185() As Long
            Get
                ' Read of DedArt15c4DL185 with False.
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.DedArt15c4DL185Column),
                            Me.dt760_040.DedArt15c4DL185Column.ColumnName, False)
            End Get
            Set
                ' Writes DedArt15c4DL185 via SetField.
                Me.SetField(Me.Item(Me.dt760_040.DedArt15c4DL185Column), Value,
                            Me.dt760_040.DedArt15c4DL185Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets the DedContrCons value.
        '''</summary>
        Public ReadOnly Property DedContrCons(ByVal bolNegative As Boolean) As Long
            Get
                ' Last Long column. DedContrCons keeps the same two-overload pattern as every Long
                ' column above.
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.DedContrConsColumn),
                            Me.dt760_040.DedContrConsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Gets or sets the DedContrCons value.
        '''</summary>
        Public Property DedContrCons() As Long
            Get
                ' Parameterless DedContrCons read, equal to DedContrCons(False).
                Return Me.GetFieldlong(
                            Me.Item(Me.dt760_040.DedContrConsColumn),
                            Me.dt760_040.DedContrConsColumn.ColumnName, False)
            End Get
            Set
                ' Writes DedContrCons through SetField with no range check.
                Me.SetField(Me.Item(Me.dt760_040.DedContrConsColumn), Value,
                            Me.dt760_040.DedContrConsColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the FlagIC66IS5 value.
        '''</summary>
        Public Property FlagIC66IS5() As Short
            Get
                ' The Short column is read through GetFieldShort, which takes no sign flag. For
                ' that reason FlagIC66IS5 has no read-only overload taking bolNegative.
                Return Me.GetFieldShort(
                            Me.Item(Me.dt760_040.FlagIC66IS5Column),
                            Me.dt760_040.FlagIC66IS5Column.ColumnName)
            End Get
            Set
                ' This is a substring test on the text "0|1|2", not a list lookup. A Short's
                ' ToString holds only digits and possibly a minus sign, so the only substrings
                ' that can match are "0", "1" or "2". For example, 1 gives "1", which is found, so
                ' it passes; 12 gives "12", which is absent; -1 gives "-1", which is absent.
                If Not "0|1|2".Contains(Value.ToString) Then
                    ' MsgBox opens a modal dialog whose Italian text says the value is not allowed
                    ' in the combo tied to column FlagIC66IS5 of table 760_040. The assignment
                    ' waits until the user closes the dialog.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna FlagIC66IS5 della tabella 760_040",
                    Value.ToString))
                    ' Leaving here skips SetField, so the row keeps bridator previous value. The caller
                    ' gets no exception or return value telling it the assignment was dropped.
                    Exit Property
                End If

                ' Reached only for 0, 1 or 2, so through this property no other value ever reaches
                ' SetField for FlagIC66IS5.
                Me.SetField(Me.Item(Me.dt760_040.FlagIC66IS5Column), Value,
                            Me.dt760_040.FlagIC66IS5Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
