' Typed row accessors for the 760_125 table: each column is exposed as a property that passes the
' cell value and the column name to base-class helpers, GetFieldlong or GetFieldShort for reads
' and SetField for writes. Long columns usually get two accessors over the same cell: a read-write
' form that always passes False as the flag, and a read-only form that forwards the caller's flag.
' Short columns are read without a flag, and their setters check the value against a fixed list of
' allowed codes before writing. The row's own cells are the only state these properties share, and
' no call order between them is required.
Imports System.Data

Partial Public Class ds760_125

    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    #Region " TypedTableBase  "
    
    Partial Class _760_125Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' This part of the class declares only the flagged read-only form of PerdAcc, so no setter
        ''' or parameterless getter for this column is defined here.
        ''' </summary>
        Public ReadOnly Property PerdAcc(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) returns the raw cell object, which is DBNull.Value when the column
                ' holds null. GetFieldlong receives that object and the column name, and it alone
                ' decides how null and the flag become the returned Long.
                Return Me.GetFieldlong(Me(dt760_125.PerdAccColumn), dt760_125.PerdAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The parameterless getter is the same as calling the flagged overload with False. Both
        ''' read the same column, so a change to one getter should be matched in the other or the
        ''' two forms will disagree.
        ''' </summary>
        Public Property Q_PerdNoCompAcc() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_PerdNoCompAccColumn), dt760_125.Q_PerdNoCompAccColumn.ColumnName, False)
            End Get
            
            Set
                ' Any Long is passed to SetField unchecked. Only the Short columns further down
                ' filter their input.
                Me.SetField(Me(dt760_125.Q_PerdNoCompAccColumn), value, dt760_125.Q_PerdNoCompAccColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VB resolves the overload by the argument list, so Q_PerdNoCompAcc(True) selects this
        ''' read-only form, while a plain Q_PerdNoCompAcc read or assignment selects the property
        ''' above.
        ''' </summary>
        Public ReadOnly Property Q_PerdNoCompAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_PerdNoCompAccColumn), dt760_125.Q_PerdNoCompAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q_Aiuto() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_AiutoColumn), dt760_125.Q_AiutoColumn.ColumnName, False)
            End Get
            
            Set
                Me.SetField(Me(dt760_125.Q_AiutoColumn), value, dt760_125.Q_AiutoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This has the same flag-forwarding shape as Q_PerdNoCompAcc. With False it returns
        ''' exactly what the parameterless Q_Aiuto getter returns.
        ''' </summary>
        Public ReadOnly Property Q_Aiuto(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_AiutoColumn), dt760_125.Q_AiutoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' GetFieldShort takes no flag, so Short columns have a single accessor with no read-only
        ''' overload.
        ''' </summary>
        Public Property CategIVS() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_125.CategIVSColumn), dt760_125.CategIVSColumn.ColumnName)
            End Get
            
            Set
                ' Contains is a substring test on the literal. Because the allowed digits are
                ' separated by "|", a Short passes only when its text is one of those single
                ' digits. For example, 3 gives "3" and is accepted, 12 gives "12" and is refused
                ' because "1" and "2" are not adjacent, and -1 gives "-1" and is refused. The
                ' accepted set is therefore exactly 0 to 4.
                If Not "0|1|2|3|4".Contains(value.ToString) Then
                    ' A refused value raises a modal message box and the setter returns without
                    ' writing. The column keeps bridator previous value and no exception reaches the
                    ' caller, so the only way to detect the refusal is to read the property back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CategIVS della tabella 760_125", value.ToString))
                Else
                    ' Only values that pass the list check reach SetField, so the column holds 0
                    ' to 4 unless it is written by some route other than this setter.
                    Me.SetField(Me(dt760_125.CategIVSColumn), value, dt760_125.CategIVSColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property S_AltCreAbr() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.S_AltCreAbrColumn), dt760_125.S_AltCreAbrColumn.ColumnName, False)
            End Get
            
            Set
                Me.SetField(Me(dt760_125.S_AltCreAbrColumn), value, dt760_125.S_AltCreAbrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S_AltCreAbr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.S_AltCreAbrColumn), dt760_125.S_AltCreAbrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q_AltCreAbr() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_AltCreAbrColumn), dt760_125.Q_AltCreAbrColumn.ColumnName, False)
            End Get
            
            Set
                Me.SetField(Me(dt760_125.Q_AltCreAbrColumn), value, dt760_125.Q_AltCreAbrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q_AltCreAbr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_AltCreAbrColumn), dt760_125.Q_AltCreAbrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' PassCreditiRU uses the same check-then-write scheme as CategIVS, with 0 and 1 as the
        ''' only accepted codes.
        ''' </summary>
        Public Property PassCreditiRU() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_125.PassCreditiRUColumn), dt760_125.PassCreditiRUColumn.ColumnName)
            End Get
            
            Set
                ' With "0|1", a value of 10 gives "10", which does not occur in the literal, so it
                ' is refused. The same happens to 2 and to any negative value.
                If Not "0|1".Contains(value.ToString) Then
                    ' MsgBox is modal, so the setter does not return until the box is dismissed. A
                    ' loop that assigns many rows therefore stops at every refused value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna PassCreditiRU della tabella 760_125", value.ToString))
                Else
                    Me.SetField(Me(dt760_125.PassCreditiRUColumn), value, dt760_125.PassCreditiRUColumn.ColumnName)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The list of allowed codes is written separately in each setter, once in the Contains
        ''' literal and again in the message text. Changing the accepted values for CreaFro740 means
        ''' editing this setter only.
        ''' </summary>
        Public Property CreaFro740() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_125.CreaFro740Column), dt760_125.CreaFro740Column.ColumnName)
            End Get
            
            Set
                ' The check and the message follow the PassCreditiRU setter exactly, so both
                ' columns accept the same two codes.
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CreaFro740 della tabella 760_125", value.ToString))
                Else
                    Me.SetField(Me(dt760_125.CreaFro740Column), value, dt760_125.CreaFro740Column.ColumnName)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' From here to the end, every column follows the Long pattern. Each has a read-write
        ''' property that passes False, plus a read-only overload that forwards the flag, and none
        ''' of the setters validates its input.
        ''' </summary>
        Public Property S_AceUtil() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.S_AceUtilColumn), dt760_125.S_AceUtilColumn.ColumnName, False)
            End Get
            
            Set
                Me.SetField(Me(dt760_125.S_AceUtilColumn), value, dt760_125.S_AceUtilColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S_AceUtil(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.S_AceUtilColumn), dt760_125.S_AceUtilColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S_AceUtilRid() As Long
            Get
                ' S_AceUtil and S_AceUtilRid are separate columns with separate column objects, so
                ' a write to one never changes what the other returns.
                Return Me.GetFieldlong(Me(dt760_125.S_AceUtilRidColumn), dt760_125.S_AceUtilRidColumn.ColumnName, False)
            End Get
            
            Set
                Me.SetField(Me(dt760_125.S_AceUtilRidColumn), value, dt760_125.S_AceUtilRidColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S_AceUtilRid(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.S_AceUtilRidColumn), dt760_125.S_AceUtilRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q_AceUtil() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_AceUtilColumn), dt760_125.Q_AceUtilColumn.ColumnName, False)
            End Get
            
            Set
                ' The write reaches the row through SetField with the column name. Any behaviour
                ' on assignment, such as change tracking, therefore belongs to that helper and not
                ' to this property.
                Me.SetField(Me(dt760_125.Q_AceUtilColumn), value, dt760_125.Q_AceUtilColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q_AceUtil(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_AceUtilColumn), dt760_125.Q_AceUtilColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q_AceUtilRid() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_AceUtilRidColumn), dt760_125.Q_AceUtilRidColumn.ColumnName, False)
            End Get
            
            Set
                Me.SetField(Me(dt760_125.Q_AceUtilRidColumn), value, dt760_125.Q_AceUtilRidColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q_AceUtilRid(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged getter reads the same cell as the Q_AceUtilRid getter above. Only
                ' the flag handed to GetFieldlong differs.
                Return Me.GetFieldlong(Me(dt760_125.Q_AceUtilRidColumn), dt760_125.Q_AceUtilRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S_AiutoRid() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.S_AiutoRidColumn), dt760_125.S_AiutoRidColumn.ColumnName, False)
            End Get
            
            Set
                ' S_AiutoRid accepts any Long, including zero and negative values, with no list
                ' check like the one used by CategIVS.
                Me.SetField(Me(dt760_125.S_AiutoRidColumn), value, dt760_125.S_AiutoRidColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S_AiutoRid(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.S_AiutoRidColumn), dt760_125.S_AiutoRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q_AiutoRid() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_AiutoRidColumn), dt760_125.Q_AiutoRidColumn.ColumnName, False)
            End Get
            
            Set
                Me.SetField(Me(dt760_125.Q_AiutoRidColumn), value, dt760_125.Q_AiutoRidColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q_AiutoRid(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_AiutoRidColumn), dt760_125.Q_AiutoRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S_NoleggioRid() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.S_NoleggioRidColumn), dt760_125.S_NoleggioRidColumn.ColumnName, False)
            End Get
            
            Set
                ' Each setter indexes the row by its column object, and that column's ColumnName
                ' goes along with it, so the value and the name always refer to the same column.
                Me.SetField(Me(dt760_125.S_NoleggioRidColumn), value, dt760_125.S_NoleggioRidColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S_NoleggioRid(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.S_NoleggioRidColumn), dt760_125.S_NoleggioRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q_NoleggioRid() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_NoleggioRidColumn), dt760_125.Q_NoleggioRidColumn.ColumnName, False)
            End Get
            
            Set
                Me.SetField(Me(dt760_125.Q_NoleggioRidColumn), value, dt760_125.Q_NoleggioRidColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q_NoleggioRid(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_NoleggioRidColumn), dt760_125.Q_NoleggioRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S_PlusDet() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.S_PlusDetColumn), dt760_125.S_PlusDetColumn.ColumnName, False)
            End Get
            
            Set
                ' S_PlusDet and Q_PlusDet form one more S_/Q_ pair of independent columns, each
                ' with its own two accessors.
                Me.SetField(Me(dt760_125.S_PlusDetColumn), value, dt760_125.S_PlusDetColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S_PlusDet(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.S_PlusDetColumn), dt760_125.S_PlusDetColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q_PlusDet() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_PlusDetColumn), dt760_125.Q_PlusDetColumn.ColumnName, False)
            End Get
            
            Set
                Me.SetField(Me(dt760_125.Q_PlusDetColumn), value, dt760_125.Q_PlusDetColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q_PlusDet(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_PlusDetColumn), dt760_125.Q_PlusDetColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S_StartUp() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.S_StartUpColumn), dt760_125.S_StartUpColumn.ColumnName, False)
            End Get
            
            Set
                ' Read-write forms such as S_StartUp always pass False. A caller that needs the
                ' other flag setting must use the read-only overload below.
                Me.SetField(Me(dt760_125.S_StartUpColumn), value, dt760_125.S_StartUpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S_StartUp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.S_StartUpColumn), dt760_125.S_StartUpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q_StartUp() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_StartUpColumn), dt760_125.Q_StartUpColumn.ColumnName, False)
            End Get
            
            Set
                Me.SetField(Me(dt760_125.Q_StartUpColumn), value, dt760_125.Q_StartUpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q_StartUp(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the last accessor in this part of the row class. Like the others, it
                ' reads the current cell through Me(column) and leaves the conversion to
                ' GetFieldlong.
                Return Me.GetFieldlong(Me(dt760_125.Q_StartUpColumn), dt760_125.Q_StartUpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
    #End Region
End Class
