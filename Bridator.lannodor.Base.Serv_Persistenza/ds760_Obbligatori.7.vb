' Exposes the columns of table 760_005 as typed properties on its row class, so callers read and
' write cells by name instead of through the untyped row indexer. Each getter takes the raw cell
' with Item on a column object from dt760_005 and passes it, with that column's name, to a
' base-class helper that returns the converted value. Each setter that accepts its value passes
' it, the cell and the column name to SetField. The two Short columns check their setters against
' a list of allowed values, and most Long columns come in pairs: a read-write property and a
' read-only overload taking bolNegative. Option Strict Off permits the implicit narrowing and
' late-bound conversions these helper calls may need.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase
    
    Partial Public Class _760_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Short column limited to 0, 1 or 2, the entries of the combo bound to it. Reads go
        ''' through GetFieldShort, which takes no sign flag, and the Short columns in this class
        ''' have no bolNegative overload.
        ''' </summary>
        Public Property ProspRS_Flag() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_005.ProspRS_FlagColumn), dt760_005.ProspRS_FlagColumn.ColumnName)
            End Get
            Set
                ' The value is tested as a substring of the pipe-separated list. This works
                ' because a Short's text never contains a pipe and no two digits sit next to each
                ' other in the list: 2 gives "2" and is found; 12 gives "12" and -1 gives "-1",
                ' and neither is found.
                If "0|1|2".Contains(value.ToString) = False Then
                    ' MsgBox shows a modal box and waits until the user closes it before the
                    ' setter goes on.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ProspRS_Flag della tabella 760_005", value.ToString))
                    ' Leaving here skips SetField, so the cell keeps its previous value. No
                    ' exception reaches the caller, which learns of the rejection only from the
                    ' message box or by reading the property back.
                    Exit Property
                End If
                ' Writes go through SetField with the cell and the column name, the same pair the
                ' getters use, rather than assigning Item directly, so whatever SetField does for
                ' every column also happens here.
                Me.SetField(Me.Item(Me.dt760_005.ProspRS_FlagColumn), value, dt760_005.ProspRS_FlagColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The plain getter is the bolNegative overload with the flag fixed at False. Call the
        ''' overload with True when the other handling GetFieldlong gives that flag is wanted.
        ''' </summary>
        Public Property S2PerdNoLimMan() As Long
            Get
                ' GetFieldlong gets the raw cell, the column name and the flag and returns the
                ' Long exposed here. Whatever a null or empty cell turns into is decided inside
                ' that helper, not in this class.
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.S2PerdNoLimManColumn), dt760_005.S2PerdNoLimManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_005.S2PerdNoLimManColumn), value, dt760_005.S2PerdNoLimManColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Overloads the property by parameter and is ReadOnly, so both forms read the same cell
        ''' and writes go only through the parameterless form. The same pattern repeats for each
        ''' Long column below that has a bolNegative overload.
        ''' </summary>
        Public ReadOnly Property S2PerdNoLimMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.S2PerdNoLimManColumn), dt760_005.S2PerdNoLimManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' S2PerdNoLim and S2PerdNoLimMan are bound to different columns, so setting one never
        ''' changes the other.
        ''' </summary>
        Public Property S2PerdNoLim() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.S2PerdNoLimColumn), dt760_005.S2PerdNoLimColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_005.S2PerdNoLimColumn), value, dt760_005.S2PerdNoLimColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S2PerdNoLim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.S2PerdNoLimColumn), dt760_005.S2PerdNoLimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' E21 and E21_Ires map to separate columns with separate cells. Code that keeps them in
        ''' step must assign both.
        ''' </summary>
        Public Property E21() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.E21Column), dt760_005.E21Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_005.E21Column), value, dt760_005.E21Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E21(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.E21Column), dt760_005.E21Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The _Ires variant reads and writes its own column through the same helpers as E21, with
        ''' no link between the two values.
        ''' </summary>
        Public Property E21_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.E21_IresColumn), dt760_005.E21_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_005.E21_IresColumn), value, dt760_005.E21_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E21_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.E21_IresColumn), dt760_005.E21_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' S284 follows the same read-write plus bolNegative pattern, bound to S284Column.
        ''' </summary>
        Public Property S284() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.S284Column), dt760_005.S284Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_005.S284Column), value, dt760_005.S284Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S284(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.S284Column), dt760_005.S284Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' S284_Ires is stored in its own column, apart from S284.
        ''' </summary>
        Public Property S284_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.S284_IresColumn), dt760_005.S284_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_005.S284_IresColumn), value, dt760_005.S284_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S284_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.S284_IresColumn), dt760_005.S284_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' E22 and E22_Ires repeat the pairing of E21 and E21_Ires on their own two columns.
        ''' </summary>
        Public Property E22() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.E22Column), dt760_005.E22Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_005.E22Column), value, dt760_005.E22Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E22(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.E22Column), dt760_005.E22Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E22_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.E22_IresColumn), dt760_005.E22_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_005.E22_IresColumn), value, dt760_005.E22_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E22_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.E22_IresColumn), dt760_005.E22_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' AddIresPrec is a plain Long column with the usual getter flag of False and an unchecked
        ''' setter. Any value fitting in a Long is handed to SetField.
        ''' </summary>
        Public Property AddIresPrec() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.AddIresPrecColumn), dt760_005.AddIresPrecColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_005.AddIresPrecColumn), value, dt760_005.AddIresPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AddIresPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.AddIresPrecColumn), dt760_005.AddIresPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' H_MaxPerd_Ires has no range check in its setter; any limit on its value is left to
        ''' SetField or to the calling code.
        ''' </summary>
        Public Property H_MaxPerd_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.H_MaxPerd_IresColumn), dt760_005.H_MaxPerd_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_005.H_MaxPerd_IresColumn), value, dt760_005.H_MaxPerd_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property H_MaxPerd_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.H_MaxPerd_IresColumn), dt760_005.H_MaxPerd_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The ReddDaRF and ReddImpDaRF properties are four separate columns, with RF and RG each
        ''' in a plain and an Imp form. None of them derives its value from another, so totals
        ''' between them are kept only by whoever writes them.
        ''' </summary>
        Public Property ReddDaRF_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.ReddDaRF_IresColumn), dt760_005.ReddDaRF_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_005.ReddDaRF_IresColumn), value, dt760_005.ReddDaRF_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddDaRF_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.ReddDaRF_IresColumn), dt760_005.ReddDaRF_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddImpDaRF_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.ReddImpDaRF_IresColumn), dt760_005.ReddImpDaRF_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_005.ReddImpDaRF_IresColumn), value, dt760_005.ReddImpDaRF_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddImpDaRF_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.ReddImpDaRF_IresColumn), dt760_005.ReddImpDaRF_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddDaRG_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.ReddDaRG_IresColumn), dt760_005.ReddDaRG_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_005.ReddDaRG_IresColumn), value, dt760_005.ReddDaRG_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddDaRG_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.ReddDaRG_IresColumn), dt760_005.ReddDaRG_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddImpDaRG_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.ReddImpDaRG_IresColumn), dt760_005.ReddImpDaRG_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_005.ReddImpDaRG_IresColumn), value, dt760_005.ReddImpDaRG_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddImpDaRG_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.ReddImpDaRG_IresColumn), dt760_005.ReddImpDaRG_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Short column limited to 0 or 1. It is read through GetFieldShort, like ProspRS_Flag.
        ''' </summary>
        Public Property TipoPerd() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_005.TipoPerdColumn), dt760_005.TipoPerdColumn.ColumnName)
            End Get
            Set
                ' With the shorter list, 1 gives "1" and is stored, while 2 gives "2", which is
                ' absent from "0|1". That value is then rejected, with the message naming
                ' TipoPerd.
                If "0|1".Contains(value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoPerd della tabella 760_005", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me.Item(Me.dt760_005.TipoPerdColumn), value, dt760_005.TipoPerdColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' S9MisuraLim and S9MisuraPiena are independent Long columns. Each follows the same
        ''' getter, overload and unchecked-setter pattern.
        ''' </summary>
        Public Property S9MisuraLim() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.S9MisuraLimColumn), dt760_005.S9MisuraLimColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_005.S9MisuraLimColumn), value, dt760_005.S9MisuraLimColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S9MisuraLim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.S9MisuraLimColumn), dt760_005.S9MisuraLimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S9MisuraPiena() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.S9MisuraPienaColumn), dt760_005.S9MisuraPienaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_005.S9MisuraPienaColumn), value, dt760_005.S9MisuraPienaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S9MisuraPiena(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.S9MisuraPienaColumn), dt760_005.S9MisuraPienaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' S10PresPer is declared only in its parameterless read-write form. It reads with the flag
        ''' False like the other plain getters and writes without any check.
        ''' </summary>
        Public Property S10PresPer() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.S10PresPerColumn), dt760_005.S10PresPerColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_005.S10PresPerColumn), value, dt760_005.S10PresPerColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
