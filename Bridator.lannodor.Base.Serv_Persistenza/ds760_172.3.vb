' Exposes the cells of one table in the ds760_172 data set as typed properties on its row class,
' so callers read and write columns by property name instead of looking up columns themselves.
' Each getter finds the row's cell through a column object held by dt760_172 and passes that cell
' and the column's name to a helper inherited from DataRowBase. Each setter hands the current cell
' value, the new value and the column name to the inherited SetField. Every Long column except
' GC22Ace comes as a pair: a read-write property that fixes the sign flag at False, and a
' read-only overload that lets the caller choose the flag. Short columns take no flag, and RipGC22
' checks the value it receives before writing.
Option Strict Off
Option Explicit On

Partial Public Class ds760_172
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_172Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Read-write Long view of the GC15VocSociale cell. The getter always passes False as the
        ''' flag that the overload below exposes, so reading GC15VocSociale gives the same result as
        ''' reading GC15VocSociale(False).
        ''' </summary>
        Public Property GC15VocSociale() As Long
            Get
                ' Me.Item(column) fetches this row's raw cell through the column object rather
                ' than an index or a name string. The column name is passed to GetFieldlong
                ' separately, alongside the cell.
                Return Me.GetFieldlong(Me.Item(Me.dt760_172.GC15VocSocialeColumn), Me.dt760_172.GC15VocSocialeColumn.ColumnName, False)
            End Get
            Set
                ' SetField receives the cell's current value ahead of the new one, so both values
                ' are available when the write happens. The property itself does no range or type
                ' check on value.
                Me.SetField(Me.Item(Me.dt760_172.GC15VocSocialeColumn), value, Me.dt760_172.GC15VocSocialeColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB picks a property overload by its argument list, so callers write
        ''' row.GC15VocSociale(True) to choose the flag. This form is read-only, so assignments
        ''' always go through the parameterless property above.
        ''' </summary>
        Public ReadOnly Property GC15VocSociale(bolNegative As Boolean) As Long
            Get
                ' Same cell lookup as the parameterless getter. The only difference is that
                ' bolNegative is forwarded instead of the fixed False.
                Return Me.GetFieldlong(Me.Item(Me.dt760_172.GC15VocSocialeColumn), Me.dt760_172.GC15VocSocialeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same pair layout as GC15VocSociale. No shared helper is used, so any change to how the
        ''' flag is passed has to be repeated in every pair.
        ''' </summary>
        Public Property GC15Erog() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_172.GC15ErogColumn), Me.dt760_172.GC15ErogColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_172.GC15ErogColumn), value, Me.dt760_172.GC15ErogColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload that forwards the caller's flag for GC15Erog.
        ''' </summary>
        Public ReadOnly Property GC15Erog(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_172.GC15ErogColumn), Me.dt760_172.GC15ErogColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same read-write getter with False, plus setter, as the columns above.
        ''' </summary>
        Public Property GC15AltriOneri() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_172.GC15AltriOneriColumn), Me.dt760_172.GC15AltriOneriColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_172.GC15AltriOneriColumn), value, Me.dt760_172.GC15AltriOneriColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GC15AltriOneri(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_172.GC15AltriOneriColumn), Me.dt760_172.GC15AltriOneriColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Long pair for TotSpese_IV, following the same pattern as the GC15 columns.
        ''' </summary>
        Public Property TotSpese_IV() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_172.TotSpese_IVColumn), Me.dt760_172.TotSpese_IVColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_172.TotSpese_IVColumn), value, Me.dt760_172.TotSpese_IVColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotSpese_IV(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_172.TotSpese_IVColumn), Me.dt760_172.TotSpese_IVColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' NumMod_IV is read through GetFieldShort, which takes no sign flag, so this column has no
        ''' read-only overload.
        ''' </summary>
        Public Property NumMod_IV() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_172.NumMod_IVColumn), Me.dt760_172.NumMod_IVColumn.ColumnName)
            End Get
            Set
                ' Unlike RipGC22, nothing here checks value before the write, so any Short reaches
                ' SetField.
                Me.SetField(Me.Item(Me.dt760_172.NumMod_IVColumn), value, Me.dt760_172.NumMod_IVColumn.ColumnName)
            End Set
        End Property
        
        
        ''' <summary>
        ''' GC17 follows the usual pair layout: the flag is fixed at False here and caller-chosen in
        ''' the overload below.
        ''' </summary>
        Public Property GC17() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_172.GC17Column), Me.dt760_172.GC17Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_172.GC17Column), value, Me.dt760_172.GC17Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GC17(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_172.GC17Column), Me.dt760_172.GC17Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' GC18_Abruzzo, GC18_AlloggiSoc and GC18 are three separate cells, each with its own
        ''' column object. No property here derives one of them from the others.
        ''' </summary>
        Public Property GC18_Abruzzo() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_172.GC18_AbruzzoColumn), Me.dt760_172.GC18_AbruzzoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_172.GC18_AbruzzoColumn), value, Me.dt760_172.GC18_AbruzzoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GC18_Abruzzo(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_172.GC18_AbruzzoColumn), Me.dt760_172.GC18_AbruzzoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property GC18_AlloggiSoc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_172.GC18_AlloggiSocColumn), Me.dt760_172.GC18_AlloggiSocColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_172.GC18_AlloggiSocColumn), value, Me.dt760_172.GC18_AlloggiSocColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GC18_AlloggiSoc(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_172.GC18_AlloggiSocColumn), Me.dt760_172.GC18_AlloggiSocColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' GC18 is stored and read independently of the two GC18_ columns above.
        ''' </summary>
        Public Property GC18() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_172.GC18Column), Me.dt760_172.GC18Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_172.GC18Column), value, Me.dt760_172.GC18Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GC18(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_172.GC18Column), Me.dt760_172.GC18Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Long pair for GC19, using the same lookup and write path as the others.
        ''' </summary>
        Public Property GC19() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_172.GC19Column), Me.dt760_172.GC19Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_172.GC19Column), value, Me.dt760_172.GC19Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GC19(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_172.GC19Column), Me.dt760_172.GC19Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The GC21 group begins here. Each column is a plain stored Long with its own pair of
        ''' properties.
        ''' </summary>
        Public Property GC21Ecc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_172.GC21EccColumn), Me.dt760_172.GC21EccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_172.GC21EccColumn), value, Me.dt760_172.GC21EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GC21Ecc(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_172.GC21EccColumn), Me.dt760_172.GC21EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property GC21ImpVer() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_172.GC21ImpVerColumn), Me.dt760_172.GC21ImpVerColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_172.GC21ImpVerColumn), value, Me.dt760_172.GC21ImpVerColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GC21ImpVer(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_172.GC21ImpVerColumn), Me.dt760_172.GC21ImpVerColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' GC21Riduzione is read and written exactly like its GC21 neighbours. Whether its stored
        ''' value is meant to be positive is not enforced here, and the caller controls the flag
        ''' only through the overload.
        ''' </summary>
        Public Property GC21Riduzione() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_172.GC21RiduzioneColumn), Me.dt760_172.GC21RiduzioneColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_172.GC21RiduzioneColumn), value, Me.dt760_172.GC21RiduzioneColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GC21Riduzione(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_172.GC21RiduzioneColumn), Me.dt760_172.GC21RiduzioneColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property GC21AccCed() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_172.GC21AccCedColumn), Me.dt760_172.GC21AccCedColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_172.GC21AccCedColumn), value, Me.dt760_172.GC21AccCedColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GC21AccCed(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_172.GC21AccCedColumn), Me.dt760_172.GC21AccCedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The property name matches the column name GC21_NXSezIX one-to-one, as it does for every
        ''' property in this class.
        ''' </summary>
        Public Property GC21_NXSezIX() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_172.GC21_NXSezIXColumn), Me.dt760_172.GC21_NXSezIXColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_172.GC21_NXSezIXColumn), value, Me.dt760_172.GC21_NXSezIXColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GC21_NXSezIX(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_172.GC21_NXSezIXColumn), Me.dt760_172.GC21_NXSezIXColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property GC21RecImpSos() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_172.GC21RecImpSosColumn), Me.dt760_172.GC21RecImpSosColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_172.GC21RecImpSosColumn), value, Me.dt760_172.GC21RecImpSosColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GC21RecImpSos(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_172.GC21RecImpSosColumn), Me.dt760_172.GC21RecImpSosColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property GC21CreRecupero() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_172.GC21CreRecuperoColumn), Me.dt760_172.GC21CreRecuperoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_172.GC21CreRecuperoColumn), value, Me.dt760_172.GC21CreRecuperoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GC21CreRecupero(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_172.GC21CreRecuperoColumn), Me.dt760_172.GC21CreRecuperoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' GC21Tot is a stored cell like the others, and no property here computes it from the
        ''' other GC21 columns. A caller that changes one of them has to set this cell separately if
        ''' it needs to stay in step.
        ''' </summary>
        Public Property GC21Tot() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_172.GC21TotColumn), Me.dt760_172.GC21TotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_172.GC21TotColumn), value, Me.dt760_172.GC21TotColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GC21Tot(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_172.GC21TotColumn), Me.dt760_172.GC21TotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This is a Short read through GetFieldShort, like NumMod_IV, so it has no bolNegative
        ''' overload. Only bridator setter restricts the value.
        ''' </summary>
        Public Property RipGC22() As Short
            Get
                ' The getter returns the stored Short as it is. The 0/1 restriction applies only
                ' to writes through this setter, so a value put into the cell by any other route
                ' comes back even if it is neither 0 nor 1.
                Return Me.GetFieldShort(Me.Item(Me.dt760_172.RipGC22Column), Me.dt760_172.RipGC22Column.ColumnName)
            End Get
            Set
                ' value.ToString() is searched for as a substring of "0|1". For 0 the text is "0"
                ' and for 1 it is "1", and both are found. For 2 the text is "2" and for -1 it is
                ' "-1", and neither is found, so both are rejected. A Short's text holds only
                ' digits and an optional minus sign, so 0 and 1 are the only values that pass.
                If (Not ("0|1".Contains(value.ToString()))) Then
                    ' A rejected value only opens a modal message box. No exception is thrown and
                    ' the cell keeps bridator old value, so the caller cannot tell the assignment was
                    ' refused. Any code path that sets this property, including non-interactive
                    ' ones, can raise this dialog.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RipGC22 della tabella 760_172", value.ToString))
                Else
                    ' This line is reached only for 0 or 1. From here the write goes through
                    ' SetField exactly as it does for the unrestricted columns.
                    Me.SetField(Me.Item(Me.dt760_172.RipGC22Column), value, Me.dt760_172.RipGC22Column.ColumnName)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' GC22Ace is the only Long column in this class without a bolNegative overload, so it can
        ''' only be read with the flag fixed at False.
        ''' </summary>
        Public Property GC22Ace() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_172.GC22AceColumn), Me.dt760_172.GC22AceColumn.ColumnName, False)
            End Get
            Set
                ' The setter writes through SetField with no value check, unlike RipGC22 just
                ' above.
                Me.SetField(Me.Item(Me.dt760_172.GC22AceColumn), value, Me.dt760_172.GC22AceColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
