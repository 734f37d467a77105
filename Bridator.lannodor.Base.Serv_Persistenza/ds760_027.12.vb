' Gives typed access to the cells of one row of the 760_027 data set, one Long or Short property
' per column. Each property reads through the base row's GetFieldlong or GetFieldShort and writes
' through SetField. Each call hands over the row's current cell, found by indexing the row with
' the column object from dt760_027, together with that column's name. Every Long column has two
' forms: a read/write property that always passes False as the sign flag, and a read-only overload
' that lets the caller choose the flag. The two Short columns are read without any flag and have
' no overload. No property keeps state of its own, so all values live only in the row's cells.
Partial Public Class ds760_027
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_027Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read/write form for S84. Reading it gives the same result as S84(False), because its
        ''' getter hard-codes False as the sign flag, while the overload forwards whatever the
        ''' caller passes.
        ''' </summary>
        Public Property S84() As Long
            Get
                ' Me(column) hands over the current cell object without converting it. Turning
                ' that object into a Long is left to GetFieldlong, which also receives the column
                ' name.
                Return Me.GetFieldlong(Me(dt760_027.S84Column), dt760_027.S84Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter uses the same column object and name as both getters, so a value
                ' written here is what they read back. Nothing is checked here before SetField is
                ' called.
                Me.SetField(Me(dt760_027.S84Column), Value, dt760_027.S84Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload has no setter, so any write must go through the parameterless S84.
        ''' S84(True) differs from S84 only in the flag handed to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property S84(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.S84Column), dt760_027.S84Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' This is one of only two Short columns in the row; the other is Q62Calc. Because the
        ''' setter takes a Short, a caller's value must fit between -32768 and 32767 before it
        ''' reaches SetField. An Integer such as 40000 fails in the conversion to Short.
        ''' </summary>
        Public Property FlagS85c2() As Short
            Get
                ' GetFieldShort takes no sign flag, which is why this column has no bolNegative
                ' overload.
                Return Me.GetFieldShort(Me(dt760_027.FlagS85c2Column), dt760_027.FlagS85c2Column.ColumnName)
            End Get

            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_027.FlagS85c2Column), Value, dt760_027.FlagS85c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S85c2 uses the same property pair as S84. FlagS85c2 is kept in its own column, and
        ''' neither property reads or sets the other.
        ''' </summary>
        Public Property S85c2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.S85c2Column), dt760_027.S85c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_027.S85c2Column), Value, dt760_027.S85c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passes the caller's flag instead of False; S85c2(False) returns the same value as S85c2.
        ''' </summary>
        Public ReadOnly Property S85c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.S85c2Column), dt760_027.S85c2Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Stored in bridator own column, separate from S85c2; nothing here derives one from the other.
        ''' </summary>
        Public Property S85() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.S85Column), dt760_027.S85Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_027.S85Column), Value, dt760_027.S85Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S85(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.S85Column), dt760_027.S85Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The four Q62DaR* amounts share the same accessor shape. Adding another one means copying
        ''' both the read/write property and bridator bolNegative overload, or callers lose one of the
        ''' two forms.
        ''' </summary>
        Public Property Q62DaRC() As Long
            Get
                ' Each Q62DaR property reads and writes only its own column, so setting one leaves
                ' its siblings and every other cell unchanged.
                Return Me.GetFieldlong(Me(dt760_027.Q62DaRCColumn), dt760_027.Q62DaRCColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_027.Q62DaRCColumn), Value, dt760_027.Q62DaRCColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The overload is read-only, so code that assigns Q62DaRC(True) = x does not compile; the
        ''' assignment must target Q62DaRC.
        ''' </summary>
        Public ReadOnly Property Q62DaRC(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62DaRCColumn), dt760_027.Q62DaRCColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same shape as Q62DaRC, bound to Q62DaRDColumn. If a copied accessor is given the wrong
        ''' column object, it reads and writes the wrong cell without any error, because nothing
        ''' here checks the name against the column.
        ''' </summary>
        Public Property Q62DaRD() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62DaRDColumn), dt760_027.Q62DaRDColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_027.Q62DaRDColumn), Value, dt760_027.Q62DaRDColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62DaRD(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62DaRDColumn), dt760_027.Q62DaRDColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Bound to Q62DaRFColumn in the getter, the setter and the overload; all three must name
        ''' the same column.
        ''' </summary>
        Public Property Q62DaRF() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62DaRFColumn), dt760_027.Q62DaRFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_027.Q62DaRFColumn), Value, dt760_027.Q62DaRFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62DaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62DaRFColumn), dt760_027.Q62DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Bound to Q62DaRGColumn; writing it does not alter Q62DaRF or Q62DaRH.
        ''' </summary>
        Public Property Q62DaRG() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62DaRGColumn), dt760_027.Q62DaRGColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_027.Q62DaRGColumn), Value, dt760_027.Q62DaRGColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62DaRG(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62DaRGColumn), dt760_027.Q62DaRGColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Bound to Q62DaRHColumn, and built like the other Q62DaR accessors.
        ''' </summary>
        Public Property Q62DaRH() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62DaRHColumn), dt760_027.Q62DaRHColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_027.Q62DaRHColumn), Value, dt760_027.Q62DaRHColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62DaRH(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62DaRHColumn), dt760_027.Q62DaRHColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The two S175 parts are separate Long columns, each with bridator own overload pair.
        ''' </summary>
        Public Property Q62_S175c1() As Long
            Get
                ' The getter forwards False, so Q62_S175c1 and Q62_S175c1(False) agree.
                Return Me.GetFieldlong(Me(dt760_027.Q62_S175c1Column), dt760_027.Q62_S175c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_027.Q62_S175c1Column), Value, dt760_027.Q62_S175c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62_S175c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62_S175c1Column), dt760_027.Q62_S175c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q62_S175c2() As Long
            Get
                ' Both the getter and the setter name only Q62_S175c2Column, so writing the second
                ' part never touches Q62_S175c1.
                Return Me.GetFieldlong(Me(dt760_027.Q62_S175c2Column), dt760_027.Q62_S175c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_027.Q62_S175c2Column), Value, dt760_027.Q62_S175c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62_S175c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62_S175c2Column), dt760_027.Q62_S175c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The second Short column; like FlagS85c2, it has a single read/write property and no flag
        ''' overload.
        ''' </summary>
        Public Property Q62Calc() As Short
            Get
                ' Read with GetFieldShort, so no sign flag is passed, unlike the Long columns
                ' around it.
                Return Me.GetFieldShort(Me(dt760_027.Q62CalcColumn), dt760_027.Q62CalcColumn.ColumnName)
            End Get

            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_027.Q62CalcColumn), Value, dt760_027.Q62CalcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Q62ReddCompl, Q62Fondi, Q62Redd and Q62ImpEst are independent Long columns, each with
        ''' the standard property pair; no property derives one of them from another.
        ''' </summary>
        Public Property Q62ReddCompl() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62ReddComplColumn), dt760_027.Q62ReddComplColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_027.Q62ReddComplColumn), Value, dt760_027.Q62ReddComplColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with every Long column here, only this overload lets the caller pass True to
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property Q62ReddCompl(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62ReddComplColumn), dt760_027.Q62ReddComplColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Q62Fondi() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62FondiColumn), dt760_027.Q62FondiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_027.Q62FondiColumn), Value, dt760_027.Q62FondiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62Fondi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62FondiColumn), dt760_027.Q62FondiColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Setting Q62Redd writes only its own cell. Any total that includes it must be updated by
        ''' the caller.
        ''' </summary>
        Public Property Q62Redd() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62ReddColumn), dt760_027.Q62ReddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_027.Q62ReddColumn), Value, dt760_027.Q62ReddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62ReddColumn), dt760_027.Q62ReddColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Q62ImpEst() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62ImpEstColumn), dt760_027.Q62ImpEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_027.Q62ImpEstColumn), Value, dt760_027.Q62ImpEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62ImpEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62ImpEstColumn), dt760_027.Q62ImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Stored as a value of bridator own. This row never computes it from the other Q62 columns, so
        ''' whoever sets the parts must also set this total.
        ''' </summary>
        Public Property Q62Totale() As Long
            Get
                ' The getter returns the stored cell as it is. For example, if Q62Redd is changed
                ' from 100 to 150 after Q62Totale was set, Q62Totale still returns its old value
                ' until it is written again.
                Return Me.GetFieldlong(Me(dt760_027.Q62TotaleColumn), dt760_027.Q62TotaleColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_027.Q62TotaleColumn), Value, dt760_027.Q62TotaleColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like the parameterless getter, this overload reads the stored total without adding
        ''' anything.
        ''' </summary>
        Public ReadOnly Property Q62Totale(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62TotaleColumn), dt760_027.Q62TotaleColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Q62StartUp and Q62ACE use the same standard Long pair, each bound to its own column
        ''' object.
        ''' </summary>
        Public Property Q62StartUp() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62StartUpColumn), dt760_027.Q62StartUpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_027.Q62StartUpColumn), Value, dt760_027.Q62StartUpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62StartUp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62StartUpColumn), dt760_027.Q62StartUpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to Q62ACEColumn; its getter, setter and overload all name that one column.
        ''' </summary>
        Public Property Q62ACE() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62ACEColumn), dt760_027.Q62ACEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_027.Q62ACEColumn), Value, dt760_027.Q62ACEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62ACE(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62ACEColumn), dt760_027.Q62ACEColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Last column of this row. A new column needs bridator own pair of properties added here, and
        ''' the matching column object on the table.
        ''' </summary>
        Public Property Q62TerzoSettore() As Long
            Get
                ' Like every parameterless Long getter, this one forwards False. Call
                ' Q62TerzoSettore(True) to pass True instead.
                Return Me.GetFieldlong(Me(dt760_027.Q62TerzoSettoreColumn), dt760_027.Q62TerzoSettoreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_027.Q62TerzoSettoreColumn), Value, dt760_027.Q62TerzoSettoreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Because this overload is read-only, it cannot be the target of an assignment; write
        ''' through Q62TerzoSettore with no argument.
        ''' </summary>
        Public ReadOnly Property Q62TerzoSettore(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62TerzoSettoreColumn), dt760_027.Q62TerzoSettoreColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
