Option Strict Off
Option Explicit On

Imports System

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

#Region " _760_032Row "

    Partial Public Class _760_032Row
        Inherits DataRowBase

#Region " Property Campi Tabella 760_032 "
        ''' <summary>
        ''' Shadows here matches the Shadows on the parameterless Q19S_Ecc. Both forms of the name
        ''' are declared the same way across the parts of this partial class and hide base members
        ''' of that name alike.
        ''' </summary>
        Public Shadows ReadOnly Property Q19S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                ' The value and the name are both taken from the same column object. Keep them
                ' paired when copying these lines, or the helper will receive one column's value
                ' under another column's name.
                Return GetFieldlong(Me(Me.dt760_032.Q19S_EccColumn), _
                       Me.dt760_032.Q19S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each amount column has two accessors sharing one name: this read/write property and a
        ''' read-only overload taking bolNegative. VB resolves them by argument count, so Q20S_Deb
        ''' and Q20S_Deb(False) make the same GetFieldlong call.
        ''' </summary>
        Public Property Q20S_Deb() As Long
            Get
                ' The plain getter always passes False. A caller that needs the other handling of
                ' negative values must use the overload with True.
                Return GetFieldlong(Me(Me.dt760_032.Q20S_DebColumn), _
                       Me.dt760_032.Q20S_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The cell is passed as Me(column), which is a property access. If SetField
                ' declares that parameter ByRef, VB writes the result back into the row through
                ' the same indexer after the call. Passing a local copy instead would leave the
                ' row unchanged.
                SetField(Me(Me.dt760_032.Q20S_DebColumn), Value, Me.dt760_032.Q20S_DebColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload has no setter, so the flag affects reads only. Writes always go through
        ''' the parameterless property.
        ''' </summary>
        Public ReadOnly Property Q20S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded as given. With False this is identical to the
                ' parameterless getter above.
                Return GetFieldlong(Me(Me.dt760_032.Q20S_DebColumn), _
                       Me.dt760_032.Q20S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike the Shadows accessors from Q17AS_Rimb to Q19S_Ecc, the Q20S and later properties
        ''' carry no Shadows. They also call GetFieldlong and SetField without the Me. prefix, which
        ''' resolves to the same inherited members.
        ''' </summary>
        Public Property Q20S_Rimb() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q20S_RimbColumn), _
                       Me.dt760_032.Q20S_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q20S_RimbColumn), Value, Me.dt760_032.Q20S_RimbColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Under Option Strict Off the flag may even arrive as a String. Q20S_Rimb("1") passes
        ''' True, Q20S_Rimb("0") passes False, and Q20S_Rimb("True") passes True. Text that is
        ''' neither a Boolean word nor a number fails with InvalidCastException before the getter
        ''' runs.
        ''' </summary>
        Public ReadOnly Property Q20S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q20S_RimbColumn), _
                       Me.dt760_032.Q20S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q20S_Comp reads and writes only Q20S_CompColumn. The Comp amounts of the Q17AS, Q17BS
        ''' and Q18S groups sit in their own cells, and nothing here keeps them in step.
        ''' </summary>
        Public Property Q20S_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q20S_CompColumn), _
                       Me.dt760_032.Q20S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value is already a Long at this point. From code compiled with Option Strict
                ' Off, an Integer 250 widens to 250 without loss and a String "250" is parsed into
                ' 250, but "abc" fails with InvalidCastException at the call site before SetField
                ' runs.
                SetField(Me(Me.dt760_032.Q20S_CompColumn), Value, Me.dt760_032.Q20S_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q20S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q20S_CompColumn), _
                       Me.dt760_032.Q20S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each getter evaluates Me(column) once per call. A read therefore reflects whatever the
        ''' row holds at that moment, including a value written just before by the matching setter.
        ''' </summary>
        Public Property Q20S_Ecc() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q20S_EccColumn), _
                       Me.dt760_032.Q20S_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q20S_EccColumn), Value, Me.dt760_032.Q20S_EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q20S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q20S_EccColumn), _
                       Me.dt760_032.Q20S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q20S_CredTra() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q20S_CredTraColumn), _
                       Me.dt760_032.Q20S_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q20S_CredTraColumn), Value, Me.dt760_032.Q20S_CredTraColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q20S_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q20S_CredTraColumn), _
                       Me.dt760_032.Q20S_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Q23S group follows the same pattern. The suffixes Deb, Rimb, Comp, Ecc and CredTra
        ''' appear in the same order in each group, which makes a misplaced column easier to spot.
        ''' </summary>
        Public Property Q23S_Deb() As Long
            Get
                ' GetFieldlong receives the cell and the column's name but not the column object
                ' itself. Inside that helper the column is identified only by the ColumnName
                ' string.
                Return GetFieldlong(Me(Me.dt760_032.Q23S_DebColumn), _
                       Me.dt760_032.Q23S_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q23S_DebColumn), Value, Me.dt760_032.Q23S_DebColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q23S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q23S_DebColumn), _
                       Me.dt760_032.Q23S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q23S_Rimb and Q20S_Rimb are separate cells, and no accessor here adds them. A total
        ''' across groups has to be summed by the caller: 120 in Q20S_Rimb and 30 in Q23S_Rimb give
        ''' 150.
        ''' </summary>
        Public Property Q23S_Rimb() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q23S_RimbColumn), _
                       Me.dt760_032.Q23S_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q23S_RimbColumn), Value, Me.dt760_032.Q23S_RimbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q23S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q23S_RimbColumn), _
                       Me.dt760_032.Q23S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q23S_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q23S_CompColumn), _
                       Me.dt760_032.Q23S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q23S_CompColumn), Value, Me.dt760_032.Q23S_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q23S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q23S_CompColumn), _
                       Me.dt760_032.Q23S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q23S_Ecc() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q23S_EccColumn), _
                       Me.dt760_032.Q23S_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q23S_EccColumn), Value, Me.dt760_032.Q23S_EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q23S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q23S_EccColumn), _
                       Me.dt760_032.Q23S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q23S_CredTra() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q23S_CredTraColumn), _
                       Me.dt760_032.Q23S_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q23S_CredTraColumn), Value, Me.dt760_032.Q23S_CredTraColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q23S_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q23S_CredTraColumn), _
                       Me.dt760_032.Q23S_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Q23CS columns are separate from the Q23S columns despite the similar names. Check
        ''' the column object on each line, because a mixed-up prefix still compiles.
        ''' </summary>
        Public Property Q23CS_Deb() As Long
            Get
                ' ColumnName is read from the column object on every call. Renaming
                ' Q23CS_DebColumn in the table's schema changes the name passed here with no edit
                ' to this line.
                Return GetFieldlong(Me(Me.dt760_032.Q23CS_DebColumn), _
                       Me.dt760_032.Q23CS_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q23CS_DebColumn), Value, Me.dt760_032.Q23CS_DebColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q23CS_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q23CS_DebColumn), _
                       Me.dt760_032.Q23CS_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q23CS_Rimb() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q23CS_RimbColumn), _
                       Me.dt760_032.Q23CS_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q23CS_RimbColumn), Value, Me.dt760_032.Q23CS_RimbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q23CS_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q23CS_RimbColumn), _
                       Me.dt760_032.Q23CS_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q23CS_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q23CS_CompColumn), _
                       Me.dt760_032.Q23CS_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q23CS_CompColumn), Value, Me.dt760_032.Q23CS_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q23CS_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q23CS_CompColumn), _
                       Me.dt760_032.Q23CS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The parameterless getters here all pass the literal False, and no row-level setting
        ''' changes that. Choosing True has to happen at each call site, through the overload.
        ''' </summary>
        Public Property Q23CS_Ecc() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q23CS_EccColumn), _
                       Me.dt760_032.Q23CS_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q23CS_EccColumn), Value, Me.dt760_032.Q23CS_EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q23CS_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q23CS_EccColumn), _
                       Me.dt760_032.Q23CS_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q23CS_CredTra() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q23CS_CredTraColumn), _
                       Me.dt760_032.Q23CS_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q23CS_CredTraColumn), Value, Me.dt760_032.Q23CS_CredTraColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q23CS_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q23CS_CredTraColumn), _
                       Me.dt760_032.Q23CS_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q100S continues the Deb, Rimb, Comp sequence with the same two-accessor shape. Its
        ''' amounts are Long like the rest, so fractional inputs are rounded during conversion just
        ''' as for the other groups.
        ''' </summary>
        Public Property Q100S_Deb() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q100S_DebColumn), _
                       Me.dt760_032.Q100S_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q100S_DebColumn), Value, Me.dt760_032.Q100S_DebColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q100S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q100S_DebColumn), _
                       Me.dt760_032.Q100S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q100S_Rimb() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q100S_RimbColumn), _
                       Me.dt760_032.Q100S_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q100S_RimbColumn), Value, Me.dt760_032.Q100S_RimbColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Any Boolean expression can be passed. With total = -5, row.Q100S_Rimb(total &lt; 0)
        ''' passes True, and with total = 3 it passes False. The getter forwards that result
        ''' unchanged.
        ''' </summary>
        Public ReadOnly Property Q100S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q100S_RimbColumn), _
                       Me.dt760_032.Q100S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Overloads, used here instead of Shadows, hides a base member only when its signature
        ''' matches. A base Q100S_Comp with a different parameter list would stay callable on this
        ''' row next to this property.
        ''' </summary>
        Public Overloads Property Q100S_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q100S_CompColumn), _
                       Me.dt760_032.Q100S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter uses the same SetField call shape as the other Q20S and later
                ' setters. The Overloads keyword on the property affects only name hiding, not how
                ' the value is written.
                SetField(Me(Me.dt760_032.Q100S_CompColumn), Value, Me.dt760_032.Q100S_CompColumn.ColumnName)
            End Set
        End Property
#End Region

    End Class

#End Region

End Class
