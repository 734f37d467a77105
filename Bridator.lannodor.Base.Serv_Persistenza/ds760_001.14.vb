' Gives typed access to the cells of one row of the dt760_001 table: the nested row class turns
' each column into a String or Short property. Getters pass the cell from the row's default
' indexer, plus the column's name, to the inherited GetFieldString or GetFieldShort helpers.
' Setters pass the new value the same way to SetField. The four Short setters first test the value
' against a fixed list of allowed values. A value outside that list raises a modal message and is
' not written, so the check must stay ahead of the write.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_001
    Inherits DataSetBase

#Region "760_001Row"
    Partial Public Class _760_001Row
        Inherits DataRowBase

        ''' <summary>
        ''' String getters pass both the cell object and its column name to GetFieldString. Any
        ''' conversion, or any handling of a missing value, is done in that inherited helper, not
        ''' here, so changing that helper changes every string property below.
        ''' </summary>
        Public Property E_OldEC() As String
            Get
                Return GetFieldString(Me(dt760_001.E_OldECColumn), dt760_001.E_OldECColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writes go through SetField, not through a direct assignment to the cell. This
                ' keeps string columns on the same path as the Short columns, which reach SetField
                ' only after their check passes.
                SetField(Me(dt760_001.E_OldECColumn), Value, dt760_001.E_OldECColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldCE() As String
            Get
                Return GetFieldString(Me(dt760_001.E_OldCEColumn), dt760_001.E_OldCEColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.E_OldCEColumn), Value, dt760_001.E_OldCEColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldComp() As String
            Get
                Return GetFieldString(Me(dt760_001.E_OldCompColumn), dt760_001.E_OldCompColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.E_OldCompColumn), Value, dt760_001.E_OldCompColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldSocNoOp() As String
            Get
                Return GetFieldString(Me(dt760_001.E_OldSocNoOpColumn), dt760_001.E_OldSocNoOpColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.E_OldSocNoOpColumn), Value, dt760_001.E_OldSocNoOpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodFisInt through TitoloInt form a five-property group that repeats below with _CNM and
        ''' _IRAP suffixes. Each group reads and writes its own columns, so setting a value in one
        ''' group leaves the matching property of the other groups unchanged.
        ''' </summary>
        Public Property CodFisInt() As String
            Get
                Return GetFieldString(Me(dt760_001.CodFisIntColumn), dt760_001.CodFisIntColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.CodFisIntColumn), Value, dt760_001.CodFisIntColumn.ColumnName)
            End Set
        End Property

        Public Property CognomeInt() As String
            Get
                Return GetFieldString(Me(dt760_001.CognomeIntColumn), dt760_001.CognomeIntColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.CognomeIntColumn), Value, dt760_001.CognomeIntColumn.ColumnName)
            End Set
        End Property

        Public Property NomeInt() As String
            Get
                Return GetFieldString(Me(dt760_001.NomeIntColumn), dt760_001.NomeIntColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.NomeIntColumn), Value, dt760_001.NomeIntColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read as a Short through GetFieldShort; unlike the string setters, this setter filters
        ''' its input before writing.
        ''' </summary>
        Public Property FirmaInt() As Short
            Get
                Return GetFieldShort(Me(dt760_001.FirmaIntColumn), dt760_001.FirmaIntColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The allowed values are joined by pipes, and the test searches for the value's
                ' text inside that string. 0 gives "0" and 1 gives "1", so both are found. 2, -1
                ' and 10 give "2", "-1" and "10", which are not substrings of "0|1", so they are
                ' rejected. A Short's text never contains the pipe, so exactly the listed values
                ' pass.
                If Not ("0|1").Contains(Value.ToString) Then
                    ' The message box is modal and waits for the user before the setter returns.
                    ' Bridator text shows the rejected value and the column name.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna FirmaInt della tabella 760_001", Value.ToString), MsgBoxStyle.OkOnly)
                    ' Leaving here skips SetField, so the cell keeps its previous value. No
                    ' exception is raised, so a calling routine cannot tell from the call itself
                    ' that the write was dropped.
                    Exit Property
                End If
                ' Reached only with 0 or 1, so this setter never stores anything else in FirmaInt.
                SetField(Me(dt760_001.FirmaIntColumn), Value, dt760_001.FirmaIntColumn.ColumnName)
            End Set
        End Property

        Public Property TitoloInt() As String
            Get
                Return GetFieldString(Me(dt760_001.TitoloIntColumn), dt760_001.TitoloIntColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.TitoloIntColumn), Value, dt760_001.TitoloIntColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Start of the _CNM group. It uses the same helper pair as the plain group but addresses
        ''' the _CNM columns of dt760_001.
        ''' </summary>
        Public Property CodFisInt_CNM() As String
            Get
                Return GetFieldString(Me(dt760_001.CodFisInt_CNMColumn), dt760_001.CodFisInt_CNMColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.CodFisInt_CNMColumn), Value, dt760_001.CodFisInt_CNMColumn.ColumnName)
            End Set
        End Property

        Public Property CognomeInt_CNM() As String
            Get
                Return GetFieldString(Me(dt760_001.CognomeInt_CNMColumn), dt760_001.CognomeInt_CNMColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.CognomeInt_CNMColumn), Value, dt760_001.CognomeInt_CNMColumn.ColumnName)
            End Set
        End Property

        Public Property NomeInt_CNM() As String
            Get
                Return GetFieldString(Me(dt760_001.NomeInt_CNMColumn), dt760_001.NomeInt_CNMColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.NomeInt_CNMColumn), Value, dt760_001.NomeInt_CNMColumn.ColumnName)
            End Set
        End Property

        Public Property FirmaInt_CNM() As Short
            Get
                Return GetFieldShort(Me(dt760_001.FirmaInt_CNMColumn), dt760_001.FirmaInt_CNMColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Same 0-or-1 rule as FirmaInt. Only the column named in the message differs,
                ' which lets the user tell which combo refused the value.
                If Not ("0|1").Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna FirmaInt_CNM della tabella 760_001", Value.ToString), MsgBoxStyle.OkOnly)
                    ' A rejected value exits before the write, so FirmaInt_CNM keeps its earlier
                    ' content.
                    Exit Property
                End If
                SetField(Me(dt760_001.FirmaInt_CNMColumn), Value, dt760_001.FirmaInt_CNMColumn.ColumnName)
            End Set
        End Property

        Public Property TitoloInt_CNM() As String
            Get
                Return GetFieldString(Me(dt760_001.TitoloInt_CNMColumn), dt760_001.TitoloInt_CNMColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.TitoloInt_CNMColumn), Value, dt760_001.TitoloInt_CNMColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Start of the _IRAP group, mirroring the plain and _CNM groups column for column.
        ''' </summary>
        Public Property CodFisInt_IRAP() As String
            Get
                Return GetFieldString(Me(dt760_001.CodFisInt_IRAPColumn), dt760_001.CodFisInt_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.CodFisInt_IRAPColumn), Value, dt760_001.CodFisInt_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property CognomeInt_IRAP() As String
            Get
                Return GetFieldString(Me(dt760_001.CognomeInt_IRAPColumn), dt760_001.CognomeInt_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.CognomeInt_IRAPColumn), Value, dt760_001.CognomeInt_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property NomeInt_IRAP() As String
            Get
                Return GetFieldString(Me(dt760_001.NomeInt_IRAPColumn), dt760_001.NomeInt_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.NomeInt_IRAPColumn), Value, dt760_001.NomeInt_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property FirmaInt_IRAP() As Short
            Get
                Return GetFieldShort(Me(dt760_001.FirmaInt_IRAPColumn), dt760_001.FirmaInt_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Same substring test on "0|1": 0 and 1 are written, while 2 or any negative value
                ' is refused with the message below.
                If Not ("0|1").Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna FirmaInt_IRAP della tabella 760_001", Value.ToString), MsgBoxStyle.OkOnly)
                    ' Returning here leaves FirmaInt_IRAP untouched for a refused value.
                    Exit Property
                End If
                SetField(Me(dt760_001.FirmaInt_IRAPColumn), Value, dt760_001.FirmaInt_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property TitoloInt_IRAP() As String
            Get
                Return GetFieldString(Me(dt760_001.TitoloInt_IRAPColumn), dt760_001.TitoloInt_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.TitoloInt_IRAPColumn), Value, dt760_001.TitoloInt_IRAPColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The E_Old and S_Old string properties from here on are plain pass-throughs with no
        ''' check. Whatever text the caller supplies, an empty string included, goes straight to
        ''' SetField.
        ''' </summary>
        Public Property E_OldTR() As String
            Get
                Return GetFieldString(Me(dt760_001.E_OldTRColumn), dt760_001.E_OldTRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.E_OldTRColumn), Value, dt760_001.E_OldTRColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldAcconti() As String
            Get
                Return GetFieldString(Me(dt760_001.E_OldAccontiColumn), dt760_001.E_OldAccontiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.E_OldAccontiColumn), Value, dt760_001.E_OldAccontiColumn.ColumnName)
            End Set
        End Property

        Public Property S_OldTR() As String
            Get
                Return GetFieldString(Me(dt760_001.S_OldTRColumn), dt760_001.S_OldTRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.S_OldTRColumn), Value, dt760_001.S_OldTRColumn.ColumnName)
            End Set
        End Property

        Public Property S_OldAcconti() As String
            Get
                Return GetFieldString(Me(dt760_001.S_OldAccontiColumn), dt760_001.S_OldAccontiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.S_OldAccontiColumn), Value, dt760_001.S_OldAccontiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The only Short column with three allowed values; its setter otherwise follows the same
        ''' check-then-write order as the Firma properties.
        ''' </summary>
        Public Property ModVersEP() As Short
            Get
                Return GetFieldShort(Me(dt760_001.ModVersEPColumn), dt760_001.ModVersEPColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The list here is "0|1|2". 0, 1 and 2 give "0", "1" and "2", which are found and
                ' accepted. 3 gives "3", which is not found, so the message appears and the cell
                ' is left as it was.
                If Not ("0|1|2").Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ModVersEP della tabella 760_001", Value.ToString), MsgBoxStyle.OkOnly)
                    Exit Property
                End If
                ' Reached only with 0, 1 or 2 after the check above.
                SetField(Me(dt760_001.ModVersEPColumn), Value, dt760_001.ModVersEPColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VarLeg and VarFis are unchecked string columns, read and written with the same helper
        ''' pair as the other string properties.
        ''' </summary>
        Public Property VarLeg() As String
            Get
                Return GetFieldString(Me(dt760_001.VarLegColumn), dt760_001.VarLegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.VarLegColumn), Value, dt760_001.VarLegColumn.ColumnName)
            End Set
        End Property

        Public Property VarFis() As String
            Get
                Return GetFieldString(Me(dt760_001.VarFisColumn), dt760_001.VarFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.VarFisColumn), Value, dt760_001.VarFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S_OldI_2, S_OldO_2 and S_OldV_2 follow the unchecked string pattern. Nothing in this
        ''' class links them to S_OldTR or S_OldAcconti, so each is set independently.
        ''' </summary>
        Public Property S_OldI_2() As String
            Get
                Return GetFieldString(Me(dt760_001.S_OldI_2Column), dt760_001.S_OldI_2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.S_OldI_2Column), Value, dt760_001.S_OldI_2Column.ColumnName)
            End Set
        End Property

        Public Property S_OldO_2() As String
            Get
                Return GetFieldString(Me(dt760_001.S_OldO_2Column), dt760_001.S_OldO_2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.S_OldO_2Column), Value, dt760_001.S_OldO_2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last property of the row. Like the other string setters, it performs no check and relies
        ''' only on SetField for the write.
        ''' </summary>
        Public Property S_OldV_2() As String
            Get
                Return GetFieldString(Me(dt760_001.S_OldV_2Column), dt760_001.S_OldV_2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.S_OldV_2Column), Value, dt760_001.S_OldV_2Column.ColumnName)
            End Set
        End Property


    End Class

#End Region

End Class
