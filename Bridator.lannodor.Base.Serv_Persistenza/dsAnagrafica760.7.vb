Option Strict On
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data.SqlClient

#Region "dsAnagrafica760"

Partial Public Class dsAnagrafica760
    Inherits DataSetBase


#Region "Derived Class: _760_001Row"

    Partial Public Class _760_001Row
        Inherits DataRowBase
        'NOTA: riferimento al datatable reale

#Region "Proprieta' associate ai campi degli schemi informativi"

        ''' <summary>
        ''' Descrizione: Variazione
        ''' </summary>
        Public Property VariazioneCodFis() As Short
            Get
                ' The row value and the column name are passed separately, but both come from
                ' the same column object. A renamed column therefore keeps the two in step.
                Return GetFieldShort(Me.Item(dt760_001.VariazioneCodFisColumn), dt760_001.VariazioneCodFisColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' "0|1".Contains is a substring test on the value's text, not a lookup in a
                ' list of codes. It accepts exactly 0 and 1 only because each code is one
                ' digit between pipes. A negative value such as -1 fails because "-" never
                ' appears in the string. If a two-digit code were added, as in "0|1|12", then
                ' 2 would also pass, since "2" is a substring of "12".
                If "0|1".Contains(value.ToString) = False Then
                    ' On a rejected code the warning is shown and Exit Property returns before
                    ' SetField. The column keeps bridator previous value and no exception reaches
                    ' the caller, so the setter alone does not tell the caller whether the
                    ' write took place.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna VariazioneCodFis della tabella 760_001", value.ToString)) : Exit Property
                End If
                ' Reached only for 0 or 1. The column object and bridator name both come from
                ' dt760_001, so that field must refer to the table before any accessor here is
                ' used, or this line dereferences Nothing.
                SetField(Me.Item(dt760_001.VariazioneCodFisColumn), value, dt760_001.VariazioneCodFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Descrizione: Stato Posit.
        ''' </summary>
        Public Property StatoPost() As Short
            Get
                ' The value is read as Short, so the stored column must hold a value
                ' GetFieldShort can return as Short. The 0 to 4 limit applies to writes
                ' through this property only, not to values already in the row.
                Return GetFieldShort(Me.Item(dt760_001.StatoPostColumn), dt760_001.StatoPostColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' This is the same substring test as in VariazioneCodFis. Values 0 to 4 pass
                ' because every code is a single digit; 5, 10 and -1 fail. A code above 9
                ' cannot be added to this string without also admitting bridator digits one by one,
                ' e.g. "0|1|2|3|4|15" would let 5 through.
                If "0|1|2|3|4".Contains(value.ToString) = False Then
                    ' A rejected status leaves the stored StatoPost unchanged. The message
                    ' names the column and the table so the warning can be matched to the
                    ' combo that supplies these codes.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna StatoPost della tabella 760_001", value.ToString)) : Exit Property
                End If
                ' Reached only for 0 to 4.
                SetField(Me.Item(dt760_001.StatoPostColumn), value, dt760_001.StatoPostColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Descrizione: Vecch Cod
        ''' </summary>
        Public Property S_OldIC() As String
            Get
                ' Each S_Old property from here on reads and writes only the dt760_001 column
                ' with bridator own name plus "Column", through GetFieldString and SetField. No two
                ' properties share a column.
                Return GetFieldString(Me.Item(dt760_001.S_OldICColumn), dt760_001.S_OldICColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Unlike VariazioneCodFis and StatoPost, the string setters check nothing
                ' before the write. Any value, including an empty string, goes straight to
                ' SetField, and any rule on length or content is left to SetField and the
                ' column itself.
                SetField(Me.Item(dt760_001.S_OldICColumn), value, dt760_001.S_OldICColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Descrizione: Vecch Fab
        ''' </summary>
        Public Property S_OldF() As String
            Get
                Return GetFieldString(Me.Item(dt760_001.S_OldFColumn), dt760_001.S_OldFColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dt760_001.S_OldFColumn), value, dt760_001.S_OldFColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Descrizione: Vecch I
        ''' </summary>
        Public Property S_OldI() As String
            Get
                Return GetFieldString(Me.Item(dt760_001.S_OldIColumn), dt760_001.S_OldIColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dt760_001.S_OldIColumn), value, dt760_001.S_OldIColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Descrizione: Vecch Tg Carro
        ''' </summary>
        Public Property S_OldK() As String
            Get
                Return GetFieldString(Me.Item(dt760_001.S_OldKColumn), dt760_001.S_OldKColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dt760_001.S_OldKColumn), value, dt760_001.S_OldKColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Descrizione: Vecch Gestoro
        ''' </summary>
        Public Property S_OldM() As String
            Get
                Return GetFieldString(Me.Item(dt760_001.S_OldMColumn), dt760_001.S_OldMColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dt760_001.S_OldMColumn), value, dt760_001.S_OldMColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Descrizione: Vecch Intest N
        ''' </summary>
        Public Property S_OldN() As String
            Get
                Return GetFieldString(Me.Item(dt760_001.S_OldNColumn), dt760_001.S_OldNColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dt760_001.S_OldNColumn), value, dt760_001.S_OldNColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Descrizione: Vecch P.N
        ''' </summary>
        Public Property S_OldPN() As String
            Get
                Return GetFieldString(Me.Item(dt760_001.S_OldPNColumn), dt760_001.S_OldPNColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dt760_001.S_OldPNColumn), value, dt760_001.S_OldPNColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Descrizione: Vecch N.o Iscriz
        ''' </summary>
        Public Property S_OldX() As String
            Get
                Return GetFieldString(Me.Item(dt760_001.S_OldXColumn), dt760_001.S_OldXColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dt760_001.S_OldXColumn), value, dt760_001.S_OldXColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Descrizione: Vecch O
        ''' </summary>
        Public Property S_OldO() As String
            Get
                Return GetFieldString(Me.Item(dt760_001.S_OldOColumn), dt760_001.S_OldOColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dt760_001.S_OldOColumn), value, dt760_001.S_OldOColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Descrizione: Vecch Q
        ''' </summary>
        Public Property S_OldQ() As String
            Get
                Return GetFieldString(Me.Item(dt760_001.S_OldQColumn), dt760_001.S_OldQColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dt760_001.S_OldQColumn), value, dt760_001.S_OldQColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Descrizione: Vecch U
        ''' </summary>
        Public Property S_OldU() As String
            Get
                Return GetFieldString(Me.Item(dt760_001.S_OldUColumn), dt760_001.S_OldUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dt760_001.S_OldUColumn), value, dt760_001.S_OldUColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Descrizione: Vecch Compat
        ''' </summary>
        Public Property S_OldComp() As String
            Get
                Return GetFieldString(Me.Item(dt760_001.S_OldCompColumn), dt760_001.S_OldCompColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dt760_001.S_OldCompColumn), value, dt760_001.S_OldCompColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Descrizione: Vecch V
        ''' </summary>
        Public Property S_OldV() As String
            Get
                Return GetFieldString(Me.Item(dt760_001.S_OldVColumn), dt760_001.S_OldVColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dt760_001.S_OldVColumn), value, dt760_001.S_OldVColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Descrizione: Vecch Z
        ''' </summary>
        Public Property S_OldZ() As String
            Get
                Return GetFieldString(Me.Item(dt760_001.S_OldZColumn), dt760_001.S_OldZColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dt760_001.S_OldZColumn), value, dt760_001.S_OldZColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Descrizione: Vecch Titol
        ''' </summary>
        Public Property S_OldTer() As String
            Get
                Return GetFieldString(Me.Item(dt760_001.S_OldTerColumn), dt760_001.S_OldTerColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dt760_001.S_OldTerColumn), value, dt760_001.S_OldTerColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Descrizione: Vecch Fabb.
        ''' </summary>
        Public Property S_OldFab() As String
            Get
                Return GetFieldString(Me.Item(dt760_001.S_OldFabColumn), dt760_001.S_OldFabColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dt760_001.S_OldFabColumn), value, dt760_001.S_OldFabColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Descrizione: Vecch Asses
        ''' </summary>
        Public Property S_OldAC() As String
            Get
                Return GetFieldString(Me.Item(dt760_001.S_OldACColumn), dt760_001.S_OldACColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dt760_001.S_OldACColumn), value, dt760_001.S_OldACColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Descrizione: Vecch Cod.Fisc
        ''' </summary>
        Public Property S_OldFC() As String
            Get
                Return GetFieldString(Me.Item(dt760_001.S_OldFCColumn), dt760_001.S_OldFCColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dt760_001.S_OldFCColumn), value, dt760_001.S_OldFCColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Descrizione: Vecch Codice Ent
        ''' </summary>
        Public Property S_OldEC() As String
            Get
                Return GetFieldString(Me.Item(dt760_001.S_OldECColumn), dt760_001.S_OldECColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dt760_001.S_OldECColumn), value, dt760_001.S_OldECColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Descrizione: Vecch Titol.Nom
        ''' </summary>
        Public Property S_OldTN() As String
            Get
                Return GetFieldString(Me.Item(dt760_001.S_OldTNColumn), dt760_001.S_OldTNColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dt760_001.S_OldTNColumn), value, dt760_001.S_OldTNColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Descrizione: Vecch Gestore N
        ''' </summary>
        Public Property S_OldGN() As String
            Get
                Return GetFieldString(Me.Item(dt760_001.S_OldGNColumn), dt760_001.S_OldGNColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dt760_001.S_OldGNColumn), value, dt760_001.S_OldGNColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Descrizione: Vecch Cod.Gest
        ''' </summary>
        Public Property S_OldGC() As String
            Get
                Return GetFieldString(Me.Item(dt760_001.S_OldGCColumn), dt760_001.S_OldGCColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dt760_001.S_OldGCColumn), value, dt760_001.S_OldGCColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Descrizione: Vecch R
        ''' </summary>
        Public Property S_OldRJ() As String
            Get
                Return GetFieldString(Me.Item(dt760_001.S_OldRJColumn), dt760_001.S_OldRJColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dt760_001.S_OldRJColumn), value, dt760_001.S_OldRJColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Descrizione: Vecch Cen Elab
        ''' </summary>
        Public Property S_OldCE() As String
            Get
                Return GetFieldString(Me.Item(dt760_001.S_OldCEColumn), dt760_001.S_OldCEColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dt760_001.S_OldCEColumn), value, dt760_001.S_OldCEColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Descrizione: Vecch Numer.Inv
        ''' </summary>
        Public Property S_OldNI() As String
            Get
                Return GetFieldString(Me.Item(dt760_001.S_OldNIColumn), dt760_001.S_OldNIColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dt760_001.S_OldNIColumn), value, dt760_001.S_OldNIColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Descrizione: Vecch Org.Assi
        ''' </summary>
        Public Property S_OldOS() As String
            Get
                Return GetFieldString(Me.Item(dt760_001.S_OldOSColumn), dt760_001.S_OldOSColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dt760_001.S_OldOSColumn), value, dt760_001.S_OldOSColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Descrizione: Vecch S
        ''' </summary>
        Public Property S_OldS() As String
            Get
                Return GetFieldString(Me.Item(dt760_001.S_OldSColumn), dt760_001.S_OldSColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dt760_001.S_OldSColumn), value, dt760_001.S_OldSColumn.ColumnName)
            End Set
        End Property
#End Region

    End Class

#End Region

End Class

#End Region
