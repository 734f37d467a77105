' Gives typed get and set access to the columns of one row of table 760_029, as part of the nested
' row class _760_029Row of the ds760_029 data set. Each column is reached through the table
' reference dt760_029. Getters pass the row's stored value (Me.Item) and the column name to
' GetFieldlong, GetFieldShort or GetFieldDec from DataRowBase, and setters pass the new value and
' the column name to SetField. Most Long and Decimal columns come in pairs: a read-write property
' that passes False as the negative flag, and a read-only overload that lets the caller choose the
' flag. N7Tass_Ires is the only setter that checks its input, and it accepts only 0 or 1.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_029
    Inherits DataSetBase
    
    Partial Public Class _760_029Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Read-only overload. It passes bolNegative unchanged to GetFieldlong together with the
        ''' column's stored value and name, so how the flag changes the returned Long is decided
        ''' inside GetFieldlong, not here.
        ''' </summary>
        Public ReadOnly Property N5RimbOneri_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.N5RimbOneri_IresColumn), dt760_029.N5RimbOneri_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The parameterless getter is the same read as the overload below it with bolNegative
        ''' fixed to False, so N6DaRH14_Ires and N6DaRH14_Ires(False) give the same result.
        ''' </summary>
        Public Property N6DaRH14_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.N6DaRH14_IresColumn), dt760_029.N6DaRH14_IresColumn.ColumnName, False)
            End Get
            Set
                ' SetField receives the column name as well as the target item, just as the
                ' getters do. The getters and setters of every column in this class follow this
                ' same three-argument pattern.
                Me.SetField(Me.Item(Me.dt760_029.N6DaRH14_IresColumn), value, dt760_029.N6DaRH14_IresColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VB allows this overload to share its name with the read-write property because the
        ''' parameter list differs. Callers choose between them only by supplying or leaving out the
        ''' Boolean argument.
        ''' </summary>
        Public ReadOnly Property N6DaRH14_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.N6DaRH14_IresColumn), dt760_029.N6DaRH14_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The remaining N6 Long columns up to N6_Ires repeat the same getter, setter and
        ''' flag-overload structure. Only the column object taken from dt760_029 changes between
        ''' them.
        ''' </summary>
        Public Property N6DaRF58_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.N6DaRF58_IresColumn), dt760_029.N6DaRF58_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_029.N6DaRF58_IresColumn), value, dt760_029.N6DaRF58_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N6DaRF58_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.N6DaRF58_IresColumn), dt760_029.N6DaRF58_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N6DaRF63_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.N6DaRF63_IresColumn), dt760_029.N6DaRF63_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_029.N6DaRF63_IresColumn), value, dt760_029.N6DaRF63_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N6DaRF63_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.N6DaRF63_IresColumn), dt760_029.N6DaRF63_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' As with the other pairs, the setter always writes the value as given. The negative flag
        ''' takes part only when a value is read through the overload.
        ''' </summary>
        Public Property N6Ese_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.N6Ese_IresColumn), dt760_029.N6Ese_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_029.N6Ese_IresColumn), value, dt760_029.N6Ese_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N6Ese_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.N6Ese_IresColumn), dt760_029.N6Ese_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N6Redd_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.N6Redd_IresColumn), dt760_029.N6Redd_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_029.N6Redd_IresColumn), value, dt760_029.N6Redd_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N6Redd_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.N6Redd_IresColumn), dt760_029.N6Redd_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N6ACE_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.N6ACE_IresColumn), dt760_029.N6ACE_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_029.N6ACE_IresColumn), value, dt760_029.N6ACE_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N6ACE_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.N6ACE_IresColumn), dt760_029.N6ACE_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N6StartUp_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.N6StartUp_IresColumn), dt760_029.N6StartUp_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_029.N6StartUp_IresColumn), value, dt760_029.N6StartUp_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N6StartUp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.N6StartUp_IresColumn), dt760_029.N6StartUp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N6Liberalita_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.N6Liberalita_IresColumn), dt760_029.N6Liberalita_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_029.N6Liberalita_IresColumn), value, dt760_029.N6Liberalita_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N6Liberalita_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.N6Liberalita_IresColumn), dt760_029.N6Liberalita_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' A value stored through this setter can be read back either as-is, through the
        ''' parameterless form with the flag set to False, or through the overload with a flag the
        ''' caller picks.
        ''' </summary>
        Public Property N6ReddCompl_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.N6ReddCompl_IresColumn), dt760_029.N6ReddCompl_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_029.N6ReddCompl_IresColumn), value, dt760_029.N6ReddCompl_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N6ReddCompl_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.N6ReddCompl_IresColumn), dt760_029.N6ReddCompl_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N6CredImp_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.N6CredImp_IresColumn), dt760_029.N6CredImp_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_029.N6CredImp_IresColumn), value, dt760_029.N6CredImp_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N6CredImp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.N6CredImp_IresColumn), dt760_029.N6CredImp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N6OneriDed_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.N6OneriDed_IresColumn), dt760_029.N6OneriDed_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_029.N6OneriDed_IresColumn), value, dt760_029.N6OneriDed_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N6OneriDed_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.N6OneriDed_IresColumn), dt760_029.N6OneriDed_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N6TerzoSettore_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.N6TerzoSettore_IresColumn), dt760_029.N6TerzoSettore_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_029.N6TerzoSettore_IresColumn), value, dt760_029.N6TerzoSettore_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N6TerzoSettore_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.N6TerzoSettore_IresColumn), dt760_029.N6TerzoSettore_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' N6_Ires has the same shape as the other N6 columns. Nothing in these accessors derives
        ''' its value from the other N6 columns, so it holds whatever a caller last stored.
        ''' </summary>
        Public Property N6_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.N6_IresColumn), dt760_029.N6_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_029.N6_IresColumn), value, dt760_029.N6_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N6_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.N6_IresColumn), dt760_029.N6_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Short column read through GetFieldShort, which takes only the value and the column name.
        ''' It therefore has no negative-flag overload.
        ''' </summary>
        Public Property N7Tass_Ires() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_029.N7Tass_IresColumn), dt760_029.N7Tass_IresColumn.ColumnName)
            End Get
            Set
                ' The check is a substring test on the decimal text of the Short, not a list
                ' lookup. 0 gives "0" and 1 gives "1", and both are found. 2, 10 and -1 give "2",
                ' "10" and "-1", none of which occur in "0|1", so they are rejected. No Short
                ' converts to text containing "|", so only 0 and 1 pass.
                If Not "0|1".Contains(value.ToString()) Then
                    ' A rejected value shows a modal message box with the value and the column and
                    ' table names. The setter then returns normally without an exception, and the
                    ' column keeps its previous value. Callers can tell that a value was refused
                    ' only by reading the property back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna N7Tass_Ires della tabella 760_029", value.ToString()))
                Else
                    ' Reached only for 0 or 1, so through this property the column never receives
                    ' any other value.
                    Me.SetField(Me.Item(Me.dt760_029.N7Tass_IresColumn), value, dt760_029.N7Tass_IresColumn.ColumnName)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike N7Tass_Ires, this Short setter does not restrict its value. Any Short reaches
        ''' SetField unchanged.
        ''' </summary>
        Public Property N7DiCui_IresFlag() As Short
            Get
                ' Like N7Tass_Ires, this column is read without a negative flag, since
                ' GetFieldShort takes only the value and the column name.
                Return Me.GetFieldShort(Me.Item(Me.dt760_029.N7DiCui_IresFlagColumn), dt760_029.N7DiCui_IresFlagColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_029.N7DiCui_IresFlagColumn), value, dt760_029.N7DiCui_IresFlagColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This column and N7DiCui_IresFlag are read and written independently. Neither accessor
        ''' reads or changes the other column.
        ''' </summary>
        Public Property N7DiCui_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.N7DiCui_IresColumn), dt760_029.N7DiCui_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_029.N7DiCui_IresColumn), value, dt760_029.N7DiCui_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N7DiCui_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.N7DiCui_IresColumn), dt760_029.N7DiCui_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The only Decimal column here. It uses GetFieldDec with the same value, column name and
        ''' flag arguments as the Long columns, with the flag fixed to False in this form.
        ''' </summary>
        Public Property N7Ali_Ires() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_029.N7Ali_IresColumn), dt760_029.N7Ali_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_029.N7Ali_IresColumn), value, dt760_029.N7Ali_IresColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only Decimal overload. It forwards the caller's bolNegative to GetFieldDec in the
        ''' same way the Long overloads forward it to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property N7Ali_Ires(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_029.N7Ali_IresColumn), dt760_029.N7Ali_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' N7_Ires follows the standard Long pair: a read-write property whose reads pass False,
        ''' plus a flag-taking read-only overload below it.
        ''' </summary>
        Public Property N7_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.N7_IresColumn), dt760_029.N7_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_029.N7_IresColumn), value, dt760_029.N7_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N7_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.N7_IresColumn), dt760_029.N7_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Defined only in read-write form, so every read of this column passes False as the
        ''' negative flag to GetFieldlong.
        ''' </summary>
        Public Property N8ADiCui_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.N8ADiCui_IresColumn), dt760_029.N8ADiCui_IresColumn.ColumnName, False)
            End Get
            Set
                ' Writes without checking the value. Any Long is handed to SetField with the
                ' column name, as in the other unchecked setters.
                Me.SetField(Me.Item(Me.dt760_029.N8ADiCui_IresColumn), value, dt760_029.N8ADiCui_IresColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
