' Exposes the columns of one row of the 760_199 table as typed properties, and each property reads
' or writes its cell through helpers inherited from DataRowBase. A getter takes the column object
' from dt760_199 and uses it with the DataRow indexer to fetch the current cell value. It then
' passes that value and the column's name to GetFieldString, GetFieldShort, GetFieldlong or
' GetFieldDec. A setter passes the same cell value, the new value and the name to SetField. Long
' and Decimal fields also get a read-only overload that takes a Boolean and forwards it to the
' getter helper, while their plain getter passes False.
Partial Public Class ds760_199
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _760_199Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' String columns have only this getter and setter pair. Unlike the Long and Decimal fields
        ''' there is no Boolean overload, so the caller has no choice in how GetFieldString treats
        ''' the stored value.
        ''' </summary>
        Public Property S401DataFin() As String
            Get
                ' Me(column) indexes the DataRow by its DataColumn object and yields the cell as
                ' Object; the typed result comes from GetFieldString, not from this line.
                Return Me.GetFieldString(Me(dt760_199.S401DataFinColumn), dt760_199.S401DataFinColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter mirrors the getter: the current cell value and the column name go to
                ' SetField together with Value, and Value is not checked here before the call.
                Me.SetField(Me(dt760_199.S401DataFinColumn), Value, dt760_199.S401DataFinColumn.ColumnName)
            End Set
        End Property
        Public Property S401CodRegProg() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S401CodRegProgColumn), dt760_199.S401CodRegProgColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_199.S401CodRegProgColumn), Value, dt760_199.S401CodRegProgColumn.ColumnName)
            End Set
        End Property
        Public Property S401CodCom() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S401CodComColumn), dt760_199.S401CodComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_199.S401CodComColumn), Value, dt760_199.S401CodComColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Short columns are read with GetFieldShort, which takes no Boolean argument, so this
        ''' property has no read-only overload the way the Long fields do.
        ''' </summary>
        Public Property S401TipologiaCosti() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_199.S401TipologiaCostiColumn), dt760_199.S401TipologiaCostiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_199.S401TipologiaCostiColumn), Value, dt760_199.S401TipologiaCostiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The plain getter fixes the third argument of GetFieldlong to False, and the Boolean
        ''' overload below is the only way to pass True. The two properties differ only by parameter
        ''' list, so row.S401CostiAgev binds here and row.S401CostiAgev(True) binds to the overload.
        ''' </summary>
        Public Property S401CostiAgev() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S401CostiAgevColumn), dt760_199.S401CostiAgevColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_199.S401CostiAgevColumn), Value, dt760_199.S401CostiAgevColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload has no setter, so writes still go through the parameterless S401CostiAgev.
        ''' Called with False, it makes the same GetFieldlong call as the plain getter and so
        ''' returns the same value.
        ''' </summary>
        Public ReadOnly Property S401CostiAgev(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S401CostiAgevColumn), dt760_199.S401CostiAgevColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This field is held as Decimal, unlike the Long amounts around it. A fractional value
        ''' such as 12.5 keeps bridator fraction here, but a Long field cannot hold it.
        ''' </summary>
        Public Property S401IntAiuto() As Decimal
            Get
                ' GetFieldDec gets the same False default as the Long getters, and the Boolean
                ' overload further down is the way to pass True.
                Return Me.GetFieldDec(Me(dt760_199.S401IntAiutoColumn), dt760_199.S401IntAiutoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' A Long amount assigned here widens to Decimal implicitly. Reading this field
                ' into a Long needs a conversion, though, and CLng(12.5) gives 12 because VB
                ' rounds half to even.
                Me.SetField(Me(dt760_199.S401IntAiutoColumn), Value, dt760_199.S401IntAiutoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S401IntAiuto(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This is the same GetFieldDec call as the plain getter, except that the caller's
                ' flag replaces False.
                Return Me.GetFieldDec(Me(dt760_199.S401IntAiutoColumn), dt760_199.S401IntAiutoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S401ImpAiutoSpet() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S401ImpAiutoSpetColumn), dt760_199.S401ImpAiutoSpetColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_199.S401ImpAiutoSpetColumn), Value, dt760_199.S401ImpAiutoSpetColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S401ImpAiutoSpet(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S401ImpAiutoSpetColumn), dt760_199.S401ImpAiutoSpetColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The six S402ParIva properties are separate String cells with identical accessors.
        ''' Nothing here links them or fills them in order, so setting S402ParIva3 leaves 1, 2 and 4
        ''' to 6 untouched.
        ''' </summary>
        Public Property S402ParIva1() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S402ParIva1Column), dt760_199.S402ParIva1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_199.S402ParIva1Column), Value, dt760_199.S402ParIva1Column.ColumnName)
            End Set
        End Property
        Public Property S402ParIva2() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S402ParIva2Column), dt760_199.S402ParIva2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_199.S402ParIva2Column), Value, dt760_199.S402ParIva2Column.ColumnName)
            End Set
        End Property
        Public Property S402ParIva3() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S402ParIva3Column), dt760_199.S402ParIva3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_199.S402ParIva3Column), Value, dt760_199.S402ParIva3Column.ColumnName)
            End Set
        End Property
        Public Property S402ParIva4() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S402ParIva4Column), dt760_199.S402ParIva4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_199.S402ParIva4Column), Value, dt760_199.S402ParIva4Column.ColumnName)
            End Set
        End Property
        Public Property S402ParIva5() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S402ParIva5Column), dt760_199.S402ParIva5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_199.S402ParIva5Column), Value, dt760_199.S402ParIva5Column.ColumnName)
            End Set
        End Property
        Public Property S402ParIva6() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S402ParIva6Column), dt760_199.S402ParIva6Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_199.S402ParIva6Column), Value, dt760_199.S402ParIva6Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' S410 has its own column and is not computed from the S411c fields below, so a change to
        ''' S411c1 does not update S410 here.
        ''' </summary>
        Public Property S410() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S410Column), dt760_199.S410Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_199.S410Column), Value, dt760_199.S410Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S410(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S410Column), dt760_199.S410Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S411c1 to S411c3 are three independent columns, each with bridator own default getter and
        ''' read-only overload. None of them is derived from the others here.
        ''' </summary>
        Public Property S411c1() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S411c1Column), dt760_199.S411c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_199.S411c1Column), Value, dt760_199.S411c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like the other Boolean overloads this one is read-only; writing S411c1 goes through the
        ''' parameterless property above.
        ''' </summary>
        Public ReadOnly Property S411c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S411c1Column), dt760_199.S411c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S411c2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S411c2Column), dt760_199.S411c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_199.S411c2Column), Value, dt760_199.S411c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S411c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S411c2Column), dt760_199.S411c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S411c3() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S411c3Column), dt760_199.S411c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_199.S411c3Column), Value, dt760_199.S411c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S411c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S411c3Column), dt760_199.S411c3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S420Anno is typed String, so the value is not parsed as a number here. Comparing two of
        ''' them uses string order, in which "9" sorts after "10".
        ''' </summary>
        Public Property S420Anno() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S420AnnoColumn), dt760_199.S420AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_199.S420AnnoColumn), Value, dt760_199.S420AnnoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' S420Tipo is a Short read with GetFieldShort, so it has no Boolean overload, and
        ''' assigning a number above 32767 to it overflows during conversion before SetField is
        ''' reached.
        ''' </summary>
        Public Property S420Tipo() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_199.S420TipoColumn), dt760_199.S420TipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_199.S420TipoColumn), Value, dt760_199.S420TipoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The three Long amounts of the S420 group (S420SpesaSost, S420Detrazione, S420ImpRata)
        ''' are stored independently. Setting S420SpesaSost does not recompute S420Detrazione or
        ''' S420ImpRata in this class.
        ''' </summary>
        Public Property S420SpesaSost() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S420SpesaSostColumn), dt760_199.S420SpesaSostColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_199.S420SpesaSostColumn), Value, dt760_199.S420SpesaSostColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S420SpesaSost(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S420SpesaSostColumn), dt760_199.S420SpesaSostColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S420Detrazione() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S420DetrazioneColumn), dt760_199.S420DetrazioneColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_199.S420DetrazioneColumn), Value, dt760_199.S420DetrazioneColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S420Detrazione(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S420DetrazioneColumn), dt760_199.S420DetrazioneColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S420NumRata is a Short with no overload. Nothing here multiplies it by S420ImpRata or
        ''' checks the product against S420SpesaSost.
        ''' </summary>
        Public Property S420NumRata() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_199.S420NumRataColumn), dt760_199.S420NumRataColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_199.S420NumRataColumn), Value, dt760_199.S420NumRataColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The plain getter passes False, like the other Long fields; read S420ImpRata(True) to
        ''' hand True to GetFieldlong.
        ''' </summary>
        Public Property S420ImpRata() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S420ImpRataColumn), dt760_199.S420ImpRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_199.S420ImpRataColumn), Value, dt760_199.S420ImpRataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S420ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S420ImpRataColumn), dt760_199.S420ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S421Anno starts a group separate from the S420 fields and, like S420Anno, is a String
        ''' with no Boolean overload.
        ''' </summary>
        Public Property S421Anno() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S421AnnoColumn), dt760_199.S421AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writing S421Anno touches only its own column and leaves the S420 values of the
                ' same row as they were.
                Me.SetField(Me(dt760_199.S421AnnoColumn), Value, dt760_199.S421AnnoColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
