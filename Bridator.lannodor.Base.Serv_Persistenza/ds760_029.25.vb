Option Strict Off
Option Explicit On

Partial Public Class ds760_029
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

   
Partial Public Class _760_029Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Each Long figure comes as a read/write property paired with a read-only overload that
        ''' takes a sign flag; VB tells the two apart only by the argument list.
        ''' </summary>
        Public Property A2020_Comuni() As Long 
            Get     
                ' This getter passes Nothing where the signed overload passes bolNegative, so a
                ' read through the plain property never asks GetFieldlong to reverse the sign.
                Return Me.GetFieldlong(Me(dt760_029.A2020_ComuniColumn), dt760_029.A2020_ComuniColumn.ColumnName, Nothing)     
            End Get
            Set 
                ' The setter always stores the value as given. A figure read with bridator sign
                ' reversed must be negated again by the caller before it is written back here, or
                ' the stored sign flips.
                Me.SetField(Me(dt760_029.A2020_ComuniColumn), Value, dt760_029.A2020_ComuniColumn.ColumnName)    
            End Set
        End Property
        
        ''' <summary>
        ''' The attribute makes the debugger step over the signed readers. The plain getters do not
        ''' carry it, so stepping still stops inside those.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property A2020_Comuni(ByVal bolNegative as Boolean) As Long 
            Get     
                ' With bolNegative set to True the figure comes back with bridator sign reversed, so a
                ' stored 1500 is returned as -1500. This overload is read-only, so writes go
                ' through the plain property.
                Return Me.GetFieldlong(Me(dt760_029.A2020_ComuniColumn), dt760_029.A2020_ComuniColumn.ColumnName, bolNegative)     
            End Get
        End Property
        
        ''' <summary>
        ''' Day counts are Short and are read through GetFieldShort, which takes no sign flag, so
        ''' the GG columns have no signed reader.
        ''' </summary>
        Public Property A2021_GG() As Short
            Get     
                ' The getter passes two things to GetFieldShort: the value fetched through the
                ' row's default indexer with the column object, and that column's name. The helper
                ' gets the name separately from the value it converts.
                Return Me.GetFieldShort(Me(dt760_029.A2021_GGColumn), dt760_029.A2021_GGColumn.ColumnName)     
            End Get
            Set 
                ' With Option Strict Off, assigning a wider value here narrows it to Short
                ' implicitly. A value outside -32768..32767 raises an OverflowException before
                ' SetField runs.
                Me.SetField(Me(dt760_029.A2021_GGColumn), Value, dt760_029.A2021_GGColumn.ColumnName)    
            End Set
        End Property
        
        ''' <summary>
        ''' For 2021 and 2022 the same pair repeats for each figure. Both members of a pair must use
        ''' the same column object, or a signed read and a plain write would touch different fields.
        ''' </summary>
        Public Property A2021_Beni() As Long 
            Get     
                ' The plain getter for Beni puts Nothing in the third argument, as A2020_Comuni
                ' does. Replacing it with a literal True would make plain reads pass the same flag
                ' that a signed read with True passes.
                Return Me.GetFieldlong(Me(dt760_029.A2021_BeniColumn), dt760_029.A2021_BeniColumn.ColumnName, Nothing)     
            End Get
            Set 
                ' The setter passes the Long it receives to SetField unchanged, along with the
                ' column name. Nothing in this accessor clamps, rounds or rejects the value first.
                Me.SetField(Me(dt760_029.A2021_BeniColumn), Value, dt760_029.A2021_BeniColumn.ColumnName)    
            End Set
        End Property
        
        ''' <summary>
        ''' DebuggerNonUserCodeAttribute applies to one member at a time. A new signed reader added
        ''' later needs its own copy to step the same way as the ones here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property A2021_Beni(ByVal bolNegative as Boolean) As Long 
            Get     
                ' Both Beni overloads name the same column object. A2021_Beni(False) hands
                ' GetFieldlong the Boolean False, while the plain A2021_Beni hands it Nothing, so
                ' the two calls differ only in that third argument.
                Return Me.GetFieldlong(Me(dt760_029.A2021_BeniColumn), dt760_029.A2021_BeniColumn.ColumnName, bolNegative)     
            End Get
        End Property
        
        ''' <summary>
        ''' The ImmA10 pair repeats the Beni shape. A2021_ImmA10Column is named separately in the
        ''' getter, the setter and the signed getter, so renaming the column means editing all
        ''' three.
        ''' </summary>
        Public Property A2021_ImmA10() As Long 
            Get     
                ' The column name is read from the column object on every call, so GetFieldlong
                ' always receives the name the table currently holds, not a copied string.
                Return Me.GetFieldlong(Me(dt760_029.A2021_ImmA10Column), dt760_029.A2021_ImmA10Column.ColumnName, Nothing)     
            End Get
            Set 
                ' Writing through this setter and then reading with A2021_ImmA10(True) passes the
                ' stored value to GetFieldlong with True. Any sign handling therefore happens at
                ' read time, not on store.
                Me.SetField(Me(dt760_029.A2021_ImmA10Column), Value, dt760_029.A2021_ImmA10Column.ColumnName)    
            End Set
        End Property
        
        ''' <summary>
        ''' This signed overload has no setter, so it cannot be assigned to. An assignment must
        ''' target the parameterless A2021_ImmA10.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property A2021_ImmA10(ByVal bolNegative as Boolean) As Long 
            Get     
                ' The bolNegative parameter is forwarded as given. It is passed on and not
                ' inverted, defaulted or checked here.
                Return Me.GetFieldlong(Me(dt760_029.A2021_ImmA10Column), dt760_029.A2021_ImmA10Column.ColumnName, bolNegative)     
            End Get
        End Property
        
        ''' <summary>
        ''' The ImmAb accessors follow the same three-part pattern: a plain getter with Nothing, a
        ''' setter, and a read-only signed getter over one column.
        ''' </summary>
        Public Property A2021_ImmAb() As Long 
            Get     
                ' The row indexer is evaluated before GetFieldlong runs, so whatever that indexer
                ' raises for this column surfaces from this getter.
                Return Me.GetFieldlong(Me(dt760_029.A2021_ImmAbColumn), dt760_029.A2021_ImmAbColumn.ColumnName, Nothing)     
            End Get
            Set 
                ' There is no check here that the value differs from what is already stored. Every
                ' assignment reaches SetField.
                Me.SetField(Me(dt760_029.A2021_ImmAbColumn), Value, dt760_029.A2021_ImmAbColumn.ColumnName)    
            End Set
        End Property
        
        ''' <summary>
        ''' The same attribute placement as the other signed readers: only the overload taking
        ''' bolNegative is marked.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property A2021_ImmAb(ByVal bolNegative as Boolean) As Long 
            Get     
                ' The signed ImmAb read uses the same column object as the plain property above
                ' it, so the two can never read different fields unless one of them is edited
                ' alone.
                Return Me.GetFieldlong(Me(dt760_029.A2021_ImmAbColumn), dt760_029.A2021_ImmAbColumn.ColumnName, bolNegative)     
            End Get
        End Property
        
        ''' <summary>
        ''' Imm keeps the pattern. The plain getter and setter form the read/write pair that binding
        ''' or assignment code sees as the property named A2021_Imm.
        ''' </summary>
        Public Property A2021_Imm() As Long 
            Get     
                ' Passing Nothing rather than omitting the argument keeps the call at three
                ' arguments, the same count the signed overload uses.
                Return Me.GetFieldlong(Me(dt760_029.A2021_ImmColumn), dt760_029.A2021_ImmColumn.ColumnName, Nothing)     
            End Get
            Set 
                ' With Option Strict Off, a caller assigning a Decimal or Double here gets an
                ' implicit conversion to Long before SetField sees it. A fractional value is
                ' rounded by VB's conversion rules.
                Me.SetField(Me(dt760_029.A2021_ImmColumn), Value, dt760_029.A2021_ImmColumn.ColumnName)    
            End Set
        End Property
        
        ''' <summary>
        ''' The overloads are resolved at compile time by argument count. A2021_Imm picks the
        ''' read/write property, and A2021_Imm(x) picks this one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property A2021_Imm(ByVal bolNegative as Boolean) As Long 
            Get     
                ' Example: if the caller passes a variable holding True, GetFieldlong receives
                ' True for A2021_ImmColumn. Passing False sends False, which is a distinct call
                ' from the plain getter's Nothing.
                Return Me.GetFieldlong(Me(dt760_029.A2021_ImmColumn), dt760_029.A2021_ImmColumn.ColumnName, bolNegative)     
            End Get
        End Property
        
        ''' <summary>
        ''' Altre follows the identical shape, with A2021_AltreColumn shared by all three accessors.
        ''' </summary>
        Public Property A2021_Altre() As Long 
            Get     
                ' The return type is Long, so whatever GetFieldlong yields is returned as a 64-bit
                ' integer to the caller.
                Return Me.GetFieldlong(Me(dt760_029.A2021_AltreColumn), dt760_029.A2021_AltreColumn.ColumnName, Nothing)     
            End Get
            Set 
                ' The column name is passed alongside the column object, so SetField receives both
                ' forms of the same column identity.
                Me.SetField(Me(dt760_029.A2021_AltreColumn), Value, dt760_029.A2021_AltreColumn.ColumnName)    
            End Set
        End Property
        
        ''' <summary>
        ''' The signed Altre reader is marked for the debugger like the others, so stepping into
        ''' A2021_Altre(True) passes over it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property A2021_Altre(ByVal bolNegative as Boolean) As Long 
            Get     
                ' This is the only path in this class that reads Altre with a caller-chosen sign
                ' flag.
                Return Me.GetFieldlong(Me(dt760_029.A2021_AltreColumn), dt760_029.A2021_AltreColumn.ColumnName, bolNegative)     
            End Get
        End Property
        
        ''' <summary>
        ''' Ricavi repeats the pair over A2021_RicaviColumn. Its plain and signed getters differ
        ''' only in the third argument.
        ''' </summary>
        Public Property A2021_Ricavi() As Long 
            Get     
                Return Me.GetFieldlong(Me(dt760_029.A2021_RicaviColumn), dt760_029.A2021_RicaviColumn.ColumnName, Nothing)     
            End Get
            Set 
                ' Assigning through this setter affects only A2021_RicaviColumn. The 2022 Ricavi
                ' figure has its own column and accessors further down.
                Me.SetField(Me(dt760_029.A2021_RicaviColumn), Value, dt760_029.A2021_RicaviColumn.ColumnName)    
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property A2021_Ricavi(ByVal bolNegative as Boolean) As Long 
            Get     
                ' The flag travels straight from the caller to GetFieldlong, with no defaulting in
                ' between.
                Return Me.GetFieldlong(Me(dt760_029.A2021_RicaviColumn), dt760_029.A2021_RicaviColumn.ColumnName, bolNegative)     
            End Get
        End Property
        
        ''' <summary>
        ''' The IncRim accessors use A2021_IncRimColumn in all three places, which keeps the plain
        ''' and signed views of one figure aligned.
        ''' </summary>
        Public Property A2021_IncRim() As Long 
            Get     
                Return Me.GetFieldlong(Me(dt760_029.A2021_IncRimColumn), dt760_029.A2021_IncRimColumn.ColumnName, Nothing)     
            End Get
            Set 
                Me.SetField(Me(dt760_029.A2021_IncRimColumn), Value, dt760_029.A2021_IncRimColumn.ColumnName)    
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only with a parameter: a write attempted with the flag, such as A2021_IncRim(True)
        ''' = 5, does not compile.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property A2021_IncRim(ByVal bolNegative as Boolean) As Long 
            Get     
                Return Me.GetFieldlong(Me(dt760_029.A2021_IncRimColumn), dt760_029.A2021_IncRimColumn.ColumnName, bolNegative)     
            End Get
        End Property
        
        ''' <summary>
        ''' Prov for 2021 has both the plain and the signed form, like the figures before it.
        ''' </summary>
        Public Property A2021_Prov() As Long 
            Get     
                Return Me.GetFieldlong(Me(dt760_029.A2021_ProvColumn), dt760_029.A2021_ProvColumn.ColumnName, Nothing)     
            End Get
            Set 
                Me.SetField(Me(dt760_029.A2021_ProvColumn), Value, dt760_029.A2021_ProvColumn.ColumnName)    
            End Set
        End Property
        
        ''' <summary>
        ''' The signed reader for A2021_Prov mirrors the others. It forwards bolNegative together
        ''' with the column and its name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property A2021_Prov(ByVal bolNegative as Boolean) As Long 
            Get     
                Return Me.GetFieldlong(Me(dt760_029.A2021_ProvColumn), dt760_029.A2021_ProvColumn.ColumnName, bolNegative)     
            End Get
        End Property
        
        ''' <summary>
        ''' A2021_Comuni and A2020_Comuni are separate properties over separate column objects. A
        ''' value written to one is not seen by the other.
        ''' </summary>
        Public Property A2021_Comuni() As Long 
            Get     
                Return Me.GetFieldlong(Me(dt760_029.A2021_ComuniColumn), dt760_029.A2021_ComuniColumn.ColumnName, Nothing)     
            End Get
            Set 
                Me.SetField(Me(dt760_029.A2021_ComuniColumn), Value, dt760_029.A2021_ComuniColumn.ColumnName)    
            End Set
        End Property
        
        ''' <summary>
        ''' The signed reader for the 2021 Comuni figure has the same shape as the 2020 one
        ''' documented above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property A2021_Comuni(ByVal bolNegative as Boolean) As Long 
            Get     
                Return Me.GetFieldlong(Me(dt760_029.A2021_ComuniColumn), dt760_029.A2021_ComuniColumn.ColumnName, bolNegative)     
            End Get
        End Property
        
        ''' <summary>
        ''' The 2022 day count follows the same rules as A2021_GG: it is a Short, has no sign flag,
        ''' and out-of-range assignments overflow.
        ''' </summary>
        Public Property A2022_GG() As Short
            Get     
                ' As with the 2021 day count, GetFieldShort receives only the value and the column
                ' name, with no third argument.
                Return Me.GetFieldShort(Me(dt760_029.A2022_GGColumn), dt760_029.A2022_GGColumn.ColumnName)     
            End Get
            Set 
                ' The setter writes only to A2022_GGColumn. Setting the 2022 day count does not
                ' touch A2021_GG.
                Me.SetField(Me(dt760_029.A2022_GGColumn), Value, dt760_029.A2022_GGColumn.ColumnName)    
            End Set
        End Property
        
        ''' <summary>
        ''' The 2022 figures reuse the 2021 pattern column for column, each over its own A2022
        ''' column object.
        ''' </summary>
        Public Property A2022_Beni() As Long 
            Get     
                Return Me.GetFieldlong(Me(dt760_029.A2022_BeniColumn), dt760_029.A2022_BeniColumn.ColumnName, Nothing)     
            End Get
            Set 
                Me.SetField(Me(dt760_029.A2022_BeniColumn), Value, dt760_029.A2022_BeniColumn.ColumnName)    
            End Set
        End Property
        
        ''' <summary>
        ''' Marked for the debugger in the same way as the 2021 signed readers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property A2022_Beni(ByVal bolNegative as Boolean) As Long 
            Get     
                Return Me.GetFieldlong(Me(dt760_029.A2022_BeniColumn), dt760_029.A2022_BeniColumn.ColumnName, bolNegative)     
            End Get
        End Property
        
        ''' <summary>
        ''' ImmA10 for 2022 has the plain getter with Nothing, the setter, and the signed getter,
        ''' all on A2022_ImmA10Column.
        ''' </summary>
        Public Property A2022_ImmA10() As Long 
            Get     
                Return Me.GetFieldlong(Me(dt760_029.A2022_ImmA10Column), dt760_029.A2022_ImmA10Column.ColumnName, Nothing)     
            End Get
            Set 
                Me.SetField(Me(dt760_029.A2022_ImmA10Column), Value, dt760_029.A2022_ImmA10Column.ColumnName)    
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property A2022_ImmA10(ByVal bolNegative as Boolean) As Long 
            Get     
                Return Me.GetFieldlong(Me(dt760_029.A2022_ImmA10Column), dt760_029.A2022_ImmA10Column.ColumnName, bolNegative)     
            End Get
        End Property
        
        ''' <summary>
        ''' ImmAb for 2022 keeps the same three accessors over A2022_ImmAbColumn.
        ''' </summary>
        Public Property A2022_ImmAb() As Long 
            Get     
                Return Me.GetFieldlong(Me(dt760_029.A2022_ImmAbColumn), dt760_029.A2022_ImmAbColumn.ColumnName, Nothing)     
            End Get
            Set 
                Me.SetField(Me(dt760_029.A2022_ImmAbColumn), Value, dt760_029.A2022_ImmAbColumn.ColumnName)    
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property A2022_ImmAb(ByVal bolNegative as Boolean) As Long 
            Get     
                Return Me.GetFieldlong(Me(dt760_029.A2022_ImmAbColumn), dt760_029.A2022_ImmAbColumn.ColumnName, bolNegative)     
            End Get
        End Property
        
        ''' <summary>
        ''' Imm for 2022 follows the same layout. Callers choose signed or plain by whether they
        ''' supply the flag.
        ''' </summary>
        Public Property A2022_Imm() As Long 
            Get     
                Return Me.GetFieldlong(Me(dt760_029.A2022_ImmColumn), dt760_029.A2022_ImmColumn.ColumnName, Nothing)     
            End Get
            Set 
                Me.SetField(Me(dt760_029.A2022_ImmColumn), Value, dt760_029.A2022_ImmColumn.ColumnName)    
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property A2022_Imm(ByVal bolNegative as Boolean) As Long 
            Get     
                Return Me.GetFieldlong(Me(dt760_029.A2022_ImmColumn), dt760_029.A2022_ImmColumn.ColumnName, bolNegative)     
            End Get
        End Property
        
        ''' <summary>
        ''' Altre for 2022 is resolved by argument count exactly as its 2021 counterpart is.
        ''' </summary>
        Public Property A2022_Altre() As Long 
            Get     
                Return Me.GetFieldlong(Me(dt760_029.A2022_AltreColumn), dt760_029.A2022_AltreColumn.ColumnName, Nothing)     
            End Get
            Set 
                Me.SetField(Me(dt760_029.A2022_AltreColumn), Value, dt760_029.A2022_AltreColumn.ColumnName)    
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property A2022_Altre(ByVal bolNegative as Boolean) As Long 
            Get     
                Return Me.GetFieldlong(Me(dt760_029.A2022_AltreColumn), dt760_029.A2022_AltreColumn.ColumnName, bolNegative)     
            End Get
        End Property
        
        ''' <summary>
        ''' Ricavi for 2022 pairs a read/write property with a flag-taking reader on
        ''' A2022_RicaviColumn.
        ''' </summary>
        Public Property A2022_Ricavi() As Long 
            Get     
                Return Me.GetFieldlong(Me(dt760_029.A2022_RicaviColumn), dt760_029.A2022_RicaviColumn.ColumnName, Nothing)     
            End Get
            Set 
                Me.SetField(Me(dt760_029.A2022_RicaviColumn), Value, dt760_029.A2022_RicaviColumn.ColumnName)    
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property A2022_Ricavi(ByVal bolNegative as Boolean) As Long 
            Get     
                Return Me.GetFieldlong(Me(dt760_029.A2022_RicaviColumn), dt760_029.A2022_RicaviColumn.ColumnName, bolNegative)     
            End Get
        End Property
        
        ''' <summary>
        ''' IncRim for 2022 keeps the plain and signed getters on one column object.
        ''' </summary>
        Public Property A2022_IncRim() As Long 
            Get     
                Return Me.GetFieldlong(Me(dt760_029.A2022_IncRimColumn), dt760_029.A2022_IncRimColumn.ColumnName, Nothing)     
            End Get
            Set 
                Me.SetField(Me(dt760_029.A2022_IncRimColumn), Value, dt760_029.A2022_IncRimColumn.ColumnName)    
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property A2022_IncRim(ByVal bolNegative as Boolean) As Long 
            Get     
                Return Me.GetFieldlong(Me(dt760_029.A2022_IncRimColumn), dt760_029.A2022_IncRimColumn.ColumnName, bolNegative)     
            End Get
        End Property
        
        ''' <summary>
        ''' Unlike the other Long figures, only the plain read/write property exists for A2022_Prov
        ''' in this class. Every read of it passes Nothing as the sign argument.
        ''' </summary>
        Public Property A2022_Prov() As Long 
            Get     
                Return Me.GetFieldlong(Me(dt760_029.A2022_ProvColumn), dt760_029.A2022_ProvColumn.ColumnName, Nothing)     
            End Get
            Set 
                ' Writes to A2022_Prov reach SetField unchanged, as for every other Long setter
                ' here.
                Me.SetField(Me(dt760_029.A2022_ProvColumn), Value, dt760_029.A2022_ProvColumn.ColumnName)    
            End Set
        End Property
        
    End Class
    
    
End Class
