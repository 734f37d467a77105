Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase
    Partial Public Class _760_034Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Each amount is exposed twice: this read-write form, and a read-only overload that takes
        ''' bolNegative. Visual Basic tells them apart by their parameter lists, so ImpSosQ52 and
        ''' ImpSosQ52(False) make the same GetFieldDec call.
        ''' </summary>
        Public Property ImpSosQ52() As Decimal
            Get
                ' The plain getter always passes False, which keeps it identical to the overload
                ' called with False. If one of them changes, the other must change with it.
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ52Column), Me.dt760_034.ImpSosQ52Column.ColumnName, False)
            End Get
            Set
                ' Setters take no sign flag, so the value the caller passes is what reaches
                ' SetField. The negative option exists only on reads.
                Me.SetField(Me(Me.dt760_034.ImpSosQ52Column), value, Me.dt760_034.ImpSosQ52Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload is read-only because the flag only shapes how the stored amount is
        ''' returned; there is nothing to store under it.
        ''' </summary>
        Public ReadOnly Property ImpSosQ52(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The column name comes from the same column object as the cell, so the cell and
                ' the name handed to GetFieldDec cannot refer to different columns.
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ52Column), Me.dt760_034.ImpSosQ52Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Read-write form of ImpSosQ53. A call with no argument list, or with an empty one, binds
        ''' to this property and not to the overload below that takes bolNegative.
        ''' </summary>
        Public Property ImpSosQ53() As Decimal
            Get
                ' The DataRow indexer, keyed by the column object, returns the cell untyped.
                ' GetFieldDec gets that cell together with the column name, so the conversion to
                ' Decimal happens inside GetFieldDec and not here.
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ53Column), Me.dt760_034.ImpSosQ53Column.ColumnName, False)
            End Get
            Set
                ' An assignment such as row.ImpSosQ53 = 10D arrives here with value = 10D.
                ' SetField then receives the cell's current content first, then 10D, then the
                ' column name.
                Me.SetField(Me(Me.dt760_034.ImpSosQ53Column), value, Me.dt760_034.ImpSosQ53Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Because this overload is ReadOnly, row.ImpSosQ53(True) = 10D does not compile, and all
        ''' writes must go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property ImpSosQ53(ByVal bolNegative As Boolean) As Decimal
            Get
                ' bolNegative is passed straight through, so ImpSosQ53(False) returns exactly what
                ' the parameterless getter returns, and True is the only way to ask GetFieldDec
                ' for its other behaviour.
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ53Column), Me.dt760_034.ImpSosQ53Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Every amount from here on follows the same pattern as ImpSosQ52. When adding a column,
        ''' copy both the property and bridator bolNegative overload, and point every column reference in
        ''' them at the new column.
        ''' </summary>
        Public Property ImpSosQ58IRata() As Decimal
            Get
                ' The cell lookup and the name both use ImpSosQ58IRataColumn. A copy that updated
                ' only one of them would read one column while giving GetFieldDec another column's
                ' name.
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ58IRataColumn), Me.dt760_034.ImpSosQ58IRataColumn.ColumnName, False)
            End Get
            Set
                ' The value is written with no check against the other IRata amounts, so any
                ' relation between them is left to the callers.
                Me.SetField(Me(Me.dt760_034.ImpSosQ58IRataColumn), value, Me.dt760_034.ImpSosQ58IRataColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload reads the same column as the property above, so a value stored through
        ''' that setter is the one it returns.
        ''' </summary>
        Public ReadOnly Property ImpSosQ58IRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ58IRataColumn), Me.dt760_034.ImpSosQ58IRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' ImpSosQ60IRata has its own column, and setting ImpSosQ58IRata or ImpSosQ61IRata leaves
        ''' it unchanged.
        ''' </summary>
        Public Property ImpSosQ60IRata() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ60IRataColumn), Me.dt760_034.ImpSosQ60IRataColumn.ColumnName, False)
            End Get
            Set
                ' The new value replaces whatever the column held, and the arguments follow the
                ' same order as every other setter here: old cell, new value, column name.
                Me.SetField(Me(Me.dt760_034.ImpSosQ60IRataColumn), value, Me.dt760_034.ImpSosQ60IRataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ60IRata(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Apart from the column object, this overload is the same as the ImpSosQ52 one, so
                ' true and false readings behave alike across these amounts.
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ60IRataColumn), Me.dt760_034.ImpSosQ60IRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ61IRata() As Decimal
            Get
                ' The indexer is read again on each call, so the getter reflects changes made
                ' directly through the row indexer as well as changes made through this property.
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ61IRataColumn), Me.dt760_034.ImpSosQ61IRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.ImpSosQ61IRataColumn), value, Me.dt760_034.ImpSosQ61IRataColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Callers that need the flagged reading of ImpSosQ61IRata must use this overload, because
        ''' the parameterless form fixes the flag at False.
        ''' </summary>
        Public ReadOnly Property ImpSosQ61IRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ61IRataColumn), Me.dt760_034.ImpSosQ61IRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Nothing in this class limits the range or scale of ImpSosQ69Cod1 before it reaches
        ''' SetField.
        ''' </summary>
        Public Property ImpSosQ69Cod1() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ69Cod1Column), Me.dt760_034.ImpSosQ69Cod1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.ImpSosQ69Cod1Column), value, Me.dt760_034.ImpSosQ69Cod1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' A caller that wants the flagged reading has to pass the Boolean explicitly. Leaving it
        ''' out selects the read-write form, which always passes False.
        ''' </summary>
        Public ReadOnly Property ImpSosQ69Cod1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ69Cod1Column), Me.dt760_034.ImpSosQ69Cod1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The Saldo and IAcc members for Q62 and Q43 are separate columns. Each one is read and
        ''' written on bridator own, and nothing here keeps one in step with another.
        ''' </summary>
        Public Property ImpSosQ62Saldo() As Decimal
            Get
                ' This reads only the Q62 Saldo column; ImpSosQ62IAcc goes through a different
                ' column object.
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ62SaldoColumn), Me.dt760_034.ImpSosQ62SaldoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.ImpSosQ62SaldoColumn), value, Me.dt760_034.ImpSosQ62SaldoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Because this overload is read-only, a Saldo value can be changed only through
        ''' ImpSosQ62Saldo without arguments.
        ''' </summary>
        Public ReadOnly Property ImpSosQ62Saldo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ62SaldoColumn), Me.dt760_034.ImpSosQ62SaldoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Q43 is split the same way as Q62: this Saldo member and ImpSosQ43IAcc each address their
        ''' own column.
        ''' </summary>
        Public Property ImpSosQ43Saldo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ43SaldoColumn), Me.dt760_034.ImpSosQ43SaldoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.ImpSosQ43SaldoColumn), value, Me.dt760_034.ImpSosQ43SaldoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Changing ImpSosQ43IAcc does not affect what this overload returns, since it reads only
        ''' the Saldo column.
        ''' </summary>
        Public ReadOnly Property ImpSosQ43Saldo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ43SaldoColumn), Me.dt760_034.ImpSosQ43SaldoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' ImpSosNoleggio follows the ImpSosQ52 pattern, differing only in the column object used
        ''' for the cell and the name.
        ''' </summary>
        Public Property ImpSosNoleggio() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosNoleggioColumn), Me.dt760_034.ImpSosNoleggioColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.ImpSosNoleggioColumn), value, Me.dt760_034.ImpSosNoleggioColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosNoleggio(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosNoleggioColumn), Me.dt760_034.ImpSosNoleggioColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' RiconosciQ92IRata does not carry the ImpSos prefix, but it takes the same path through
        ''' GetFieldDec and SetField as the ImpSos amounts.
        ''' </summary>
        Public Property RiconosciQ92IRata() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.RiconosciQ92IRataColumn), Me.dt760_034.RiconosciQ92IRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.RiconosciQ92IRataColumn), value, Me.dt760_034.RiconosciQ92IRataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RiconosciQ92IRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.RiconosciQ92IRataColumn), Me.dt760_034.RiconosciQ92IRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' AffrancaQ93IRata is read and written the same way, and no code here links it to
        ''' RiconosciQ92IRata.
        ''' </summary>
        Public Property AffrancaQ93IRata() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.AffrancaQ93IRataColumn), Me.dt760_034.AffrancaQ93IRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.AffrancaQ93IRataColumn), value, Me.dt760_034.AffrancaQ93IRataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AffrancaQ93IRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.AffrancaQ93IRataColumn), Me.dt760_034.AffrancaQ93IRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' ImpSosT29, ImpSosT10 and ImpSosT105 are separate columns. No code in this class compares
        ''' them or puts them in any order.
        ''' </summary>
        Public Property ImpSosT29() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosT29Column), Me.dt760_034.ImpSosT29Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.ImpSosT29Column), value, Me.dt760_034.ImpSosT29Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This flagged reading of ImpSosT29 returns a Decimal computed by GetFieldDec, with no
        ''' further arithmetic applied here.
        ''' </summary>
        Public ReadOnly Property ImpSosT29(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosT29Column), Me.dt760_034.ImpSosT29Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosT10() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosT10Column), Me.dt760_034.ImpSosT10Column.ColumnName, False)
            End Get
            Set
                ' As in every setter here, the value is passed on as given; the class applies no
                ' negative handling or rounding on writes.
                Me.SetField(Me(Me.dt760_034.ImpSosT10Column), value, Me.dt760_034.ImpSosT10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosT10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosT10Column), Me.dt760_034.ImpSosT10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' ImpSosT105 is declared after ImpSosT10, but declaration order has no effect on which
        ''' column either member reads.
        ''' </summary>
        Public Property ImpSosT105() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosT105Column), Me.dt760_034.ImpSosT105Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.ImpSosT105Column), value, Me.dt760_034.ImpSosT105Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosT105(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosT105Column), Me.dt760_034.ImpSosT105Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' ImpSosQ62IAcc is declared apart from ImpSosQ62Saldo. Keeping the two values consistent,
        ''' if that matters, is up to the code that sets them.
        ''' </summary>
        Public Property ImpSosQ62IAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ62IAccColumn), Me.dt760_034.ImpSosQ62IAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.ImpSosQ62IAccColumn), value, Me.dt760_034.ImpSosQ62IAccColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The column names for IAcc and Saldo differ, so GetFieldDec receives the IAcc name here
        ''' even when both values are read one after the other.
        ''' </summary>
        Public ReadOnly Property ImpSosQ62IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ62IAccColumn), Me.dt760_034.ImpSosQ62IAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ43IAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ43IAccColumn), Me.dt760_034.ImpSosQ43IAccColumn.ColumnName, False)
            End Get
            Set
                ' Writing ImpSosQ43IAcc touches only its own cell, through the same SetField
                ' argument order as the other setters.
                Me.SetField(Me(Me.dt760_034.ImpSosQ43IAccColumn), value, Me.dt760_034.ImpSosQ43IAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ43IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ43IAccColumn), Me.dt760_034.ImpSosQ43IAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' EccVersVS is the last amount in this class that has both forms.
        ''' </summary>
        Public Property EccVersVS() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.EccVersVSColumn), Me.dt760_034.EccVersVSColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.EccVersVSColumn), value, Me.dt760_034.EccVersVSColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last flagged overload in the row class. Any amount added after it needs its
        ''' own overload if callers are to get the flagged reading.
        ''' </summary>
        Public ReadOnly Property EccVersVS(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.EccVersVSColumn), Me.dt760_034.EccVersVSColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Unlike the members above, this amount has only the read-write form, so every read
        ''' through this class passes False.
        ''' </summary>
        Public Property TassPlusvIres() As Decimal
            Get
                ' No TassPlusvIres member takes a Boolean, so a caller that needs the flagged
                ' reading of this column cannot get it through this class.
                Return Me.GetFieldDec(Me(Me.dt760_034.TassPlusvIresColumn), Me.dt760_034.TassPlusvIresColumn.ColumnName, False)
            End Get
            Set
                ' The setter is the same as the others, so writes behave alike whether or not a
                ' member also has a flagged overload.
                Me.SetField(Me(Me.dt760_034.TassPlusvIresColumn), value, Me.dt760_034.TassPlusvIresColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
