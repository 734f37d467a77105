' Gives the row class of the 760_015 data set typed properties, one per column of dt760_015, each
' returning Decimal or Short. Every getter reads the cell with the DataRow indexer keyed by the
' column object and passes the raw value and the column name to a base helper, GetFieldDec or
' GetFieldShort. Every setter passes the current cell, the new value and the column name to
' SetField. Most Decimal columns come in pairs: a read/write property that fixes the negation flag
' at False, and a read-only overload that forwards the caller's flag. The Short Calc_C columns
' accept only 0 or 1 and show a dialog instead of writing any other value. No state is held
' outside the row's own cells, so the accessors can be called in any order.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class ds760_015
    Inherits DataSetBase
    
    Partial Public Class _760_015Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Only the flag overload is declared for this column, with no setter beside it, so this
        ''' accessor can read the column but never assign it, and every read must choose the flag.
        ''' </summary>
        Public ReadOnly Property C_Ded5_22(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Me(column) is the DataRow indexer keyed by the DataColumn object, and its value
                ' is passed on unchecked, so any DBNull or conversion handling is left to
                ' GetFieldDec.
                Return Me.GetFieldDec(Me(Me.dt760_015.C_Ded5_22Column), Me.dt760_015.C_Ded5_22Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The getter fixes the flag at False, and the setter stores the Decimal as given, with no
        ''' range or sign check in this property.
        ''' </summary>
        Public Property C_Res5_22() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_Res5_22Column), Me.dt760_015.C_Res5_22Column.ColumnName, False)
            End Get
            Set
                ' This setter does no check of its own. What happens to the new value is decided
                ' by SetField, which receives the current cell value, the new value and the column
                ' name.
                Me.SetField(Me(Me.dt760_015.C_Res5_22Column), value, Me.dt760_015.C_Res5_22Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only overload selected by bridator parameter. Passing False gives the same result as the
        ''' parameterless getter above.
        ''' </summary>
        Public ReadOnly Property C_Res5_22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_Res5_22Column), Me.dt760_015.C_Res5_22Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' C_Plus_22 follows the same pair shape as C_Res5_22: the plain property reads with False
        ''' and writes through SetField, while the overload below is read-only.
        ''' </summary>
        Public Property C_Plus_22() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_Plus_22Column), Me.dt760_015.C_Plus_22Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_015.C_Plus_22Column), value, Me.dt760_015.C_Plus_22Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic picks between the two by argument count. C_Plus_22 with no argument
        ''' resolves to the read/write property, and C_Plus_22(True) resolves to this overload.
        ''' Passing False here returns the same as the plain getter.
        ''' </summary>
        Public ReadOnly Property C_Plus_22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_Plus_22Column), Me.dt760_015.C_Plus_22Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' C_Plus_23 through C_Plus_27 repeat the C_Plus_22 pattern one column at a time. A new
        ''' column in this series needs both the read/write property and the flag overload, each
        ''' naming its own Column object everywhere, or reads and writes would reach different
        ''' cells.
        ''' </summary>
        Public Property C_Plus_23() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_Plus_23Column), Me.dt760_015.C_Plus_23Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_015.C_Plus_23Column), value, Me.dt760_015.C_Plus_23Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Plus_23(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_Plus_23Column), Me.dt760_015.C_Plus_23Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Plus_24() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_Plus_24Column), Me.dt760_015.C_Plus_24Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_015.C_Plus_24Column), value, Me.dt760_015.C_Plus_24Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Plus_24(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_Plus_24Column), Me.dt760_015.C_Plus_24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Plus_25() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_Plus_25Column), Me.dt760_015.C_Plus_25Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_015.C_Plus_25Column), value, Me.dt760_015.C_Plus_25Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Plus_25(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_Plus_25Column), Me.dt760_015.C_Plus_25Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Each call names the column object twice, once to fetch the cell and once for its
        ''' ColumnName. If a copied block is edited in only one of those places, the helper gets a
        ''' value from one column and the name of another.
        ''' </summary>
        Public Property C_Plus_26() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_Plus_26Column), Me.dt760_015.C_Plus_26Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_015.C_Plus_26Column), value, Me.dt760_015.C_Plus_26Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Plus_26(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_Plus_26Column), Me.dt760_015.C_Plus_26Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_Plus_27() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_Plus_27Column), Me.dt760_015.C_Plus_27Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_015.C_Plus_27Column), value, Me.dt760_015.C_Plus_27Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_Plus_27(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_Plus_27Column), Me.dt760_015.C_Plus_27Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The flag column is read through GetFieldShort, which takes no negation flag, so these
        ''' Short columns have no overload.
        ''' </summary>
        Public Property Calc_C_18() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_015.Calc_C_18Column), Me.dt760_015.Calc_C_18Column.ColumnName)
            End Get
            Set
                ' The test searches for the value's text inside the string "0|1"; it is not a list
                ' lookup. 0 gives "0" and 1 gives "1", and both are found. 2 gives "2" and 10
                ' gives "10", and neither is found. -1 gives "-1", which is also not found. So
                ' only 0 and 1 pass.
                If Not ("0|1".Contains(value.ToString())) Then
                    ' MsgBox opens a modal dialog that names the rejected value and this column.
                    ' The setter returns only after the user closes it.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_C_18 della tabella 760_015", value.ToString()))
                    ' A rejected value is not written and no exception is raised. The column keeps
                    ' bridator previous value, and the caller has no way to detect the failed
                    ' assignment except through the dialog.
                    Return
                End If
                ' This line is reached only after the check passes, so this setter never hands
                ' SetField a value other than 0 or 1.
                Me.SetField(Me(Me.dt760_015.Calc_C_18Column), value, Me.dt760_015.Calc_C_18Column.ColumnName)
            End Set
        End Property
        
        Public Property Calc_C_19() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_015.Calc_C_19Column), Me.dt760_015.Calc_C_19Column.ColumnName)
            End Get
            Set
                ' Calc_C_19 through Calc_C_23 repeat the Calc_C_18 guard. The allowed text "0|1"
                ' and the column name in the message are written out in each setter, so changing
                ' the allowed values means editing every copy.
                If Not ("0|1".Contains(value.ToString())) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_C_19 della tabella 760_015", value.ToString()))
                    Return
                End If
                Me.SetField(Me(Me.dt760_015.Calc_C_19Column), value, Me.dt760_015.Calc_C_19Column.ColumnName)
            End Set
        End Property
        
        Public Property Calc_C_20() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_015.Calc_C_20Column), Me.dt760_015.Calc_C_20Column.ColumnName)
            End Get
            Set
                If Not ("0|1".Contains(value.ToString())) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_C_20 della tabella 760_015", value.ToString()))
                    Return
                End If
                Me.SetField(Me(Me.dt760_015.Calc_C_20Column), value, Me.dt760_015.Calc_C_20Column.ColumnName)
            End Set
        End Property
        
        Public Property Calc_C_21() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_015.Calc_C_21Column), Me.dt760_015.Calc_C_21Column.ColumnName)
            End Get
            Set
                If Not ("0|1".Contains(value.ToString())) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_C_21 della tabella 760_015", value.ToString()))
                    Return
                End If
                Me.SetField(Me(Me.dt760_015.Calc_C_21Column), value, Me.dt760_015.Calc_C_21Column.ColumnName)
            End Set
        End Property
        
        Public Property Calc_C_22() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_015.Calc_C_22Column), Me.dt760_015.Calc_C_22Column.ColumnName)
            End Get
            Set
                If Not ("0|1".Contains(value.ToString())) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_C_22 della tabella 760_015", value.ToString()))
                    Return
                End If
                Me.SetField(Me(Me.dt760_015.Calc_C_22Column), value, Me.dt760_015.Calc_C_22Column.ColumnName)
            End Set
        End Property
        
        Public Property Calc_C_23() As Short
            Get
                ' The getter does no check, so the 0/1 rule applies only to writes through these
                ' setters. A cell filled another way, such as by loading the table, is returned as
                ' GetFieldShort converts it.
                Return Me.GetFieldShort(Me(Me.dt760_015.Calc_C_23Column), Me.dt760_015.Calc_C_23Column.ColumnName)
            End Get
            Set
                If Not ("0|1".Contains(value.ToString())) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_C_23 della tabella 760_015", value.ToString()))
                    Return
                End If
                Me.SetField(Me(Me.dt760_015.Calc_C_23Column), value, Me.dt760_015.Calc_C_23Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' C_18_22 onward pair Decimal columns the same way as the C_Plus series. None of these
        ''' setters has the 0/1 guard, which belongs only to the Short Calc_C columns.
        ''' </summary>
        Public Property C_18_22() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_18_22Column), Me.dt760_015.C_18_22Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_015.C_18_22Column), value, Me.dt760_015.C_18_22Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_18_22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_18_22Column), Me.dt760_015.C_18_22Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_19_22() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_19_22Column), Me.dt760_015.C_19_22Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_015.C_19_22Column), value, Me.dt760_015.C_19_22Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_19_22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_19_22Column), Me.dt760_015.C_19_22Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The second number in these names does not change the access pattern: C_19_23, C_20_23
        ''' and C_20_24 each wrap their own column exactly as C_19_22 does.
        ''' </summary>
        Public Property C_19_23() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_19_23Column), Me.dt760_015.C_19_23Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_015.C_19_23Column), value, Me.dt760_015.C_19_23Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_19_23(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_19_23Column), Me.dt760_015.C_19_23Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_20_22() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_20_22Column), Me.dt760_015.C_20_22Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_015.C_20_22Column), value, Me.dt760_015.C_20_22Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_20_22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_20_22Column), Me.dt760_015.C_20_22Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_20_23() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_20_23Column), Me.dt760_015.C_20_23Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_015.C_20_23Column), value, Me.dt760_015.C_20_23Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_20_23(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_20_23Column), Me.dt760_015.C_20_23Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C_20_24() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_20_24Column), Me.dt760_015.C_20_24Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_015.C_20_24Column), value, Me.dt760_015.C_20_24Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_20_24(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_20_24Column), Me.dt760_015.C_20_24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' C_21_22 has only the read/write property and no flag overload after it, so a caller that
        ''' needs a flagged read of this column cannot get one from this class.
        ''' </summary>
        Public Property C_21_22() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_21_22Column), Me.dt760_015.C_21_22Column.ColumnName, False)
            End Get
            Set
                ' As with every Decimal setter here, the value goes to SetField with no
                ' validation, so any column rule must be enforced by SetField or by the caller.
                Me.SetField(Me(Me.dt760_015.C_21_22Column), value, Me.dt760_015.C_21_22Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
