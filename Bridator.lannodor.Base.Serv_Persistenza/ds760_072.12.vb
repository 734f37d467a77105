Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_072
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        
        ''' <summary>
        ''' Entries 41 to 51 each pair a String code with a Long amount. Every amount has a
        ''' read/write property and a read-only overload taking the sign flag, so a new entry needs
        ''' all three members to match the rest.
        ''' </summary>
        Public Property VarAumCod41() As String
            Get
                ' The cell value and the column name are passed to the base helper as separate
                ' arguments. The value is always taken from the column object, so renaming the
                ' column changes only the name the helper receives, not which cell is read.
                Return Me.GetFieldString(Me(Me.dt760_072.VarAumCod41Column), Me.dt760_072.VarAumCod41Column.ColumnName)
            End Get
            Set
                ' The setter reads the current cell through the row indexer before it writes. A
                ' write therefore fails in every case where reading this column would fail.
                Me.SetField(Me(Me.dt760_072.VarAumCod41Column), value, Me.dt760_072.VarAumCod41Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flags are typed Short and go through the Short helper. The property type accepts any
        ''' Short value, not only 0 and 1.
        ''' </summary>
        Public Property Art106_c2_Flag() As Short
            Get
                ' The cell is fetched through the row indexer with the column object, and the same
                ' object supplies the name, so both arguments refer to one column. Unlike the
                ' amounts, a flag read passes no sign argument.
                Return Me.GetFieldShort(Me(Me.dt760_072.Art106_c2_FlagColumn), Me.dt760_072.Art106_c2_FlagColumn.ColumnName)
            End Get
            Set
                ' A Short such as 2 or -1 is handed to SetField just like 0 or 1, since nothing
                ' between the property and the helper narrows the range of -32768 to 32767.
                Me.SetField(Me(Me.dt760_072.Art106_c2_FlagColumn), value, Me.dt760_072.Art106_c2_FlagColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The plain getter always passes False as the sign argument. Callers that need the other
        ''' behaviour must use the read-only overload with True.
        ''' </summary>
        Public Property VarAumVal41() As Long
            Get
                ' The False literal is the only difference from the overload's getter, so
                ' VarAumVal41 and VarAumVal41(False) make identical calls and return the same
                ' result for the same cell.
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal41Column), Me.dt760_072.VarAumVal41Column.ColumnName, False)
            End Get
            Set
                ' No sign argument reaches SetField. A value read with VarAumVal41(True) and
                ' assigned back here is passed on as the returned Long, with nothing recording
                ' which getter produced it.
                Me.SetField(Me(Me.dt760_072.VarAumVal41Column), value, Me.dt760_072.VarAumVal41Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic picks between the two forms by argument count. VarAumVal41(True) resolves
        ''' here, and VarAumVal41 with no argument resolves to the read/write property above. This
        ''' overload has no setter, so every write goes through the parameterless form, which takes
        ''' no sign argument.
        ''' </summary>
        Public ReadOnly Property VarAumVal41(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded unchanged as the third argument. The property adds no
                ' logic of its own, so any effect of True comes from GetFieldlong alone.
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal41Column), Me.dt760_072.VarAumVal41Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Entry 42 repeats entry 41's shape. Each accessor must name its own numbered column in
        ''' both the indexer and the ColumnName argument, or it would read one cell while reporting
        ''' another column's name.
        ''' </summary>
        Public Property VarAumCod42() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarAumCod42Column), Me.dt760_072.VarAumCod42Column.ColumnName)
            End Get
            Set
                ' The new String is passed alongside the current VarAumCod42 cell and the column
                ' name, in the same argument order used by every setter here: current cell, value,
                ' name.
                Me.SetField(Me(Me.dt760_072.VarAumCod42Column), value, Me.dt760_072.VarAumCod42Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Like every parameterless amount getter from 41 to 51, this passes False, so changing the
        ''' default sign handling for one entry means editing only its own getter line.
        ''' </summary>
        Public Property VarAumVal42() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal42Column), Me.dt760_072.VarAumVal42Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarAumVal42Column), value, Me.dt760_072.VarAumVal42Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VarAumVal42(True) is the only call in this entry that reaches GetFieldlong with True for
        ''' VarAumVal42Column.
        ''' </summary>
        Public ReadOnly Property VarAumVal42(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal42Column), Me.dt760_072.VarAumVal42Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Entry 43 code. The String helper takes no third argument, so codes have no counterpart
        ''' to the amounts' sign overload.
        ''' </summary>
        Public Property VarAumCod43() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarAumCod43Column), Me.dt760_072.VarAumCod43Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarAumCod43Column), value, Me.dt760_072.VarAumCod43Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The amount of entry 43 is read from VarAumVal43Column, which is independent of
        ''' VarAumCod43Column. Setting one of the pair does not change the other.
        ''' </summary>
        Public Property VarAumVal43() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal43Column), Me.dt760_072.VarAumVal43Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarAumVal43Column), value, Me.dt760_072.VarAumVal43Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload and the property above share one name. A call with one Boolean argument
        ''' always binds here, and a call with none binds to the read/write form.
        ''' </summary>
        Public ReadOnly Property VarAumVal43(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal43Column), Me.dt760_072.VarAumVal43Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Entry 44 follows the same code, amount and overload layout as entries 41 to 43.
        ''' </summary>
        Public Property VarAumCod44() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarAumCod44Column), Me.dt760_072.VarAumCod44Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarAumCod44Column), value, Me.dt760_072.VarAumCod44Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns Long. Any conversion from the stored cell to Long happens inside
        ''' GetFieldlong, not in this property.
        ''' </summary>
        Public Property VarAumVal44() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal44Column), Me.dt760_072.VarAumVal44Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarAumVal44Column), value, Me.dt760_072.VarAumVal44Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The overload duplicates the getter above except for the third argument, so the two must
        ''' stay pointed at the same column when either is edited.
        ''' </summary>
        Public ReadOnly Property VarAumVal44(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal44Column), Me.dt760_072.VarAumVal44Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Entry 45 code, declared before the entry's extra flag column. Declaration order among
        ''' these properties has no effect on behaviour.
        ''' </summary>
        Public Property VarAumCod45() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarAumCod45Column), Me.dt760_072.VarAumCod45Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarAumCod45Column), value, Me.dt760_072.VarAumCod45Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Entry 45 is the only entry with bridator own flag column. The flag is a separate column
        ''' that the VarAumVal45 getters do not read, so the amount they return is the same whatever
        ''' the flag holds.
        ''' </summary>
        Public Property FlagVarAumVal45() As Short
            Get
                ' The flag goes through the Short helper, as Art106_c2_Flag does. Its value is
                ' never passed to the VarAumVal45 getters, so any link between flag and amount
                ' must be made by callers.
                Return Me.GetFieldShort(Me(Me.dt760_072.FlagVarAumVal45Column), Me.dt760_072.FlagVarAumVal45Column.ColumnName)
            End Get
            Set
                ' Writing the flag touches only FlagVarAumVal45Column. The amount cell of entry 45
                ' is left as it was.
                Me.SetField(Me(Me.dt760_072.FlagVarAumVal45Column), value, Me.dt760_072.FlagVarAumVal45Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal45() As Long
            Get
                ' Despite the separate flag, this getter is built exactly like those of the other
                ' entries and still passes False.
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal45Column), Me.dt760_072.VarAumVal45Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarAumVal45Column), value, Me.dt760_072.VarAumVal45Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' A caller wanting the flag's value to decide the sign must read FlagVarAumVal45 itself
        ''' and pass the result here, for example VarAumVal45(FlagVarAumVal45 &lt;&gt; 0).
        ''' </summary>
        Public ReadOnly Property VarAumVal45(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal45Column), Me.dt760_072.VarAumVal45Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Entry 46 code, back to the plain pattern with no flag column.
        ''' </summary>
        Public Property VarAumCod46() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarAumCod46Column), Me.dt760_072.VarAumCod46Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarAumCod46Column), value, Me.dt760_072.VarAumCod46Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal46() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal46Column), Me.dt760_072.VarAumVal46Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarAumVal46Column), value, Me.dt760_072.VarAumVal46Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The read-only overload for entry 46. Assignment through VarAumVal46(True) is not
        ''' possible, so writes use the parameterless form.
        ''' </summary>
        Public ReadOnly Property VarAumVal46(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal46Column), Me.dt760_072.VarAumVal46Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Entry 47 code. A mismatch between the column used in the indexer and the one named in
        ''' ColumnName would compile without error, so each pair has to be checked by eye.
        ''' </summary>
        Public Property VarAumCod47() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarAumCod47Column), Me.dt760_072.VarAumCod47Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarAumCod47Column), value, Me.dt760_072.VarAumCod47Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal47() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal47Column), Me.dt760_072.VarAumVal47Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarAumVal47Column), value, Me.dt760_072.VarAumVal47Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The overload for entry 47, identical in form to those of the other entries apart from
        ''' the column.
        ''' </summary>
        Public ReadOnly Property VarAumVal47(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal47Column), Me.dt760_072.VarAumVal47Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Entry 48 code, read and written through VarAumCod48Column only.
        ''' </summary>
        Public Property VarAumCod48() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarAumCod48Column), Me.dt760_072.VarAumCod48Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarAumCod48Column), value, Me.dt760_072.VarAumCod48Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal48() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal48Column), Me.dt760_072.VarAumVal48Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarAumVal48Column), value, Me.dt760_072.VarAumVal48Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' bolNegative goes to GetFieldlong for VarAumVal48Column. The Boolean is neither stored
        ''' nor remembered between calls.
        ''' </summary>
        Public ReadOnly Property VarAumVal48(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal48Column), Me.dt760_072.VarAumVal48Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Entry 49 code, same layout as the rest.
        ''' </summary>
        Public Property VarAumCod49() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarAumCod49Column), Me.dt760_072.VarAumCod49Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarAumCod49Column), value, Me.dt760_072.VarAumCod49Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal49() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal49Column), Me.dt760_072.VarAumVal49Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarAumVal49Column), value, Me.dt760_072.VarAumVal49Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The overload for entry 49. Both forms of VarAumVal49 read the same cell, differing only
        ''' in the Boolean passed on.
        ''' </summary>
        Public ReadOnly Property VarAumVal49(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal49Column), Me.dt760_072.VarAumVal49Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Entry 50 code.
        ''' </summary>
        Public Property VarAumCod50() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarAumCod50Column), Me.dt760_072.VarAumCod50Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarAumCod50Column), value, Me.dt760_072.VarAumCod50Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal50() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal50Column), Me.dt760_072.VarAumVal50Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarAumVal50Column), value, Me.dt760_072.VarAumVal50Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The overload for entry 50, mirroring entry 49.
        ''' </summary>
        Public ReadOnly Property VarAumVal50(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal50Column), Me.dt760_072.VarAumVal50Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Entry 51 is the last in this part. Adding entry 52 needs VarAumCod52Column and
        ''' VarAumVal52Column members on dt760_072, or the new accessors will not compile.
        ''' </summary>
        Public Property VarAumCod51() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarAumCod51Column), Me.dt760_072.VarAumCod51Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarAumCod51Column), value, Me.dt760_072.VarAumCod51Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal51() As Long
            Get
                ' This is the final parameterless amount getter. Across entries 41 to 51, the row
                ' now exposes 11 codes, 11 amounts, 11 sign overloads and two flags, 35 properties
                ' in all.
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal51Column), Me.dt760_072.VarAumVal51Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarAumVal51Column), value, Me.dt760_072.VarAumVal51Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal51(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the last use of bolNegative. Every overload in this class forwards it in
                ' the same third position, so a change to the GetFieldlong signature affects all
                ' 11 overloads and 11 plain getters alike.
                Return Me.GetFieldlong(Me(Me.dt760_072.VarAumVal51Column), Me.dt760_072.VarAumVal51Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
