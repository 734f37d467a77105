' Adds typed Long accessors to the _760_027Row row type nested in the ds760_Obbligatori dataset,
' one pair for each of eighteen columns: eight prefixed A2022_, nine prefixed Med_, and S49c1.
' Every read goes through GetFieldlong from DataRowBase, which is given the cell's raw value from
' the row's default indexer, the column's name and a Boolean flag. Every write goes through
' SetField(Of Long), which is given the cell's current value, the new Long and the column name.
' All column objects come from dt760_027, so each accessor depends on that member exposing the
' matching ...Column property. The parameterless property passes False as the flag, while its
' read-only Boolean overload passes the caller's value, so both forms read the same cell.
Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_027Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read-write form. Reading it gives the same result as reading A2022_ImmA10(False), and
        ''' writing it stores into the same cell the Boolean overload reads, so the two forms cannot
        ''' disagree.
        ''' </summary>
        Public Property A2022_ImmA10() As Long
            Get
                ' Me(...) fetches the cell's raw object before GetFieldlong runs. GetFieldlong
                ' turns that object into the returned Long, with the column name passed alongside
                ' it and False fixed as the flag.
                Return Me.GetFieldlong(Me(dt760_027.A2022_ImmA10Column), dt760_027.A2022_ImmA10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The current cell value goes first, the new value second and the column name
                ' last. Every setter in this class uses that same argument order, so copying one
                ' to add a column keeps the order right.
                Me.SetField(Of Long)(Me(dt760_027.A2022_ImmA10Column), Value, dt760_027.A2022_ImmA10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB chooses this read-only overload from the argument list: row.A2022_ImmA10(True) calls
        ''' it, while row.A2022_ImmA10 calls the property above. It has no setter, so writes must
        ''' use the parameterless form.
        ''' </summary>
        Public ReadOnly Property A2022_ImmA10(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative reaches GetFieldlong unchanged, so whatever the flag alters in the
                ' returned Long is decided there and not in this row class.
                Return Me.GetFieldlong(Me(dt760_027.A2022_ImmA10Column), dt760_027.A2022_ImmA10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A2022_ImmAb and A2022_ImmA10 are separate cells, and writing one leaves the other as it
        ''' was.
        ''' </summary>
        Public Property A2022_ImmAb() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.A2022_ImmAbColumn), dt760_027.A2022_ImmAbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_027.A2022_ImmAbColumn), Value, dt760_027.A2022_ImmAbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A2022_ImmAb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.A2022_ImmAbColumn), dt760_027.A2022_ImmAbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A2022_Imm is a stored column of bridator own. Nothing here computes it from A2022_ImmA10 or
        ''' A2022_ImmAb, so any relation among the three has to be kept by whoever sets them.
        ''' </summary>
        Public Property A2022_Imm() As Long
            Get
                ' The getter only reads the A2022_ImmColumn cell and never looks at the
                ' A2022_ImmA10 or A2022_ImmAb cells.
                Return Me.GetFieldlong(Me(dt760_027.A2022_ImmColumn), dt760_027.A2022_ImmColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_027.A2022_ImmColumn), Value, dt760_027.A2022_ImmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the same read as A2022_Imm above except that the caller picks the flag. For
        ''' example, A2022_Imm(True) hands True to GetFieldlong where the plain property hands
        ''' False.
        ''' </summary>
        Public ReadOnly Property A2022_Imm(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.A2022_ImmColumn), dt760_027.A2022_ImmColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like the other properties, the getter and setter both name A2022_AltreColumn, so
        ''' renaming that column means changing both lines and the Boolean overload below.
        ''' </summary>
        Public Property A2022_Altre() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.A2022_AltreColumn), dt760_027.A2022_AltreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_027.A2022_AltreColumn), Value, dt760_027.A2022_AltreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A2022_Altre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.A2022_AltreColumn), dt760_027.A2022_AltreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A2022_Ricavi follows the same pair pattern and shares no state with any other property,
        ''' so any of these properties can be read or written in any order.
        ''' </summary>
        Public Property A2022_Ricavi() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.A2022_RicaviColumn), dt760_027.A2022_RicaviColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_027.A2022_RicaviColumn), Value, dt760_027.A2022_RicaviColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A2022_Ricavi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.A2022_RicaviColumn), dt760_027.A2022_RicaviColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each property reads the cell afresh on every access with no caching. A value written
        ''' through this setter is what the next read of A2022_IncRim passes to GetFieldlong.
        ''' </summary>
        Public Property A2022_IncRim() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.A2022_IncRimColumn), dt760_027.A2022_IncRimColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_027.A2022_IncRimColumn), Value, dt760_027.A2022_IncRimColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A2022_IncRim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.A2022_IncRimColumn), dt760_027.A2022_IncRimColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A2022_Prov and A2022_Comuni close the A2022_ group. Most Med_ columns below reuse one of
        ''' these eight suffixes.
        ''' </summary>
        Public Property A2022_Prov() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.A2022_ProvColumn), dt760_027.A2022_ProvColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_027.A2022_ProvColumn), Value, dt760_027.A2022_ProvColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A2022_Prov(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.A2022_ProvColumn), dt760_027.A2022_ProvColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A2022_Comuni() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.A2022_ComuniColumn), dt760_027.A2022_ComuniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_027.A2022_ComuniColumn), Value, dt760_027.A2022_ComuniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A2022_Comuni(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.A2022_ComuniColumn), dt760_027.A2022_ComuniColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Med_Beni opens the Med_ group and is the only Med_ column with no A2022_ column of the
        ''' same suffix in this class.
        ''' </summary>
        Public Property Med_Beni() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Med_BeniColumn), dt760_027.Med_BeniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_027.Med_BeniColumn), Value, dt760_027.Med_BeniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Med_Beni(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Med_BeniColumn), dt760_027.Med_BeniColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Med_ImmA10 has its own column. Nothing here copies it from, or derives it from,
        ''' A2022_ImmA10, so keeping the two consistent falls to the code that writes them.
        ''' </summary>
        Public Property Med_ImmA10() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Med_ImmA10Column), dt760_027.Med_ImmA10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_027.Med_ImmA10Column), Value, dt760_027.Med_ImmA10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Med_ImmA10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Med_ImmA10Column), dt760_027.Med_ImmA10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Med_ImmAb() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Med_ImmAbColumn), dt760_027.Med_ImmAbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_027.Med_ImmAbColumn), Value, dt760_027.Med_ImmAbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Med_ImmAb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Med_ImmAbColumn), dt760_027.Med_ImmAbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Med_Imm is read and written as a stored cell. It is not totalled from Med_ImmA10 and
        ''' Med_ImmAb, and setting either of those leaves it unchanged.
        ''' </summary>
        Public Property Med_Imm() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Med_ImmColumn), dt760_027.Med_ImmColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_027.Med_ImmColumn), Value, dt760_027.Med_ImmColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Med_Imm(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Med_ImmColumn), dt760_027.Med_ImmColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Med_Altre pairs by suffix with A2022_Altre, but each property reads and writes only its
        ''' own column.
        ''' </summary>
        Public Property Med_Altre() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Med_AltreColumn), dt760_027.Med_AltreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_027.Med_AltreColumn), Value, dt760_027.Med_AltreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Med_Altre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Med_AltreColumn), dt760_027.Med_AltreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Med_Ricavi() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Med_RicaviColumn), dt760_027.Med_RicaviColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_027.Med_RicaviColumn), Value, dt760_027.Med_RicaviColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Med_Ricavi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Med_RicaviColumn), dt760_027.Med_RicaviColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The default getter always passes False. A caller that needs the flag set for Med_IncRim
        ''' must use the overload below.
        ''' </summary>
        Public Property Med_IncRim() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Med_IncRimColumn), dt760_027.Med_IncRimColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_027.Med_IncRimColumn), Value, dt760_027.Med_IncRimColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Med_IncRim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Med_IncRimColumn), dt760_027.Med_IncRimColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Med_Prov() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Med_ProvColumn), dt760_027.Med_ProvColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_027.Med_ProvColumn), Value, dt760_027.Med_ProvColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Med_Prov(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Med_ProvColumn), dt760_027.Med_ProvColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Med_Comuni is the last Med_ column. Its setter hands SetField the value read from the
        ''' cell just before the write, together with the new value.
        ''' </summary>
        Public Property Med_Comuni() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Med_ComuniColumn), dt760_027.Med_ComuniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_027.Med_ComuniColumn), Value, dt760_027.Med_ComuniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Med_Comuni(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Med_ComuniColumn), dt760_027.Med_ComuniColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S49c1 has neither prefix, but it uses the same GetFieldlong and SetField pair with its
        ''' own S49c1Column.
        ''' </summary>
        Public Property S49c1() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.S49c1Column), dt760_027.S49c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_027.S49c1Column), Value, dt760_027.S49c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the last overload in the row class. A column added after it needs both the
        ''' read-write property and a read-only Boolean form so that it can be reached in both ways,
        ''' like every column here.
        ''' </summary>
        Public ReadOnly Property S49c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.S49c1Column), dt760_027.S49c1Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
