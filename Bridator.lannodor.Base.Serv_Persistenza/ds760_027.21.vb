' Exposes one row of table 760_027 as typed properties on a nested row class. Each property
' forwards to a base row helper: GetFieldShort, GetFieldLong or SetField. The helper receives the
' cell, read through the row's default indexer with a column object from dt760_027, plus that
' column's name. Day counts and the case code are Int16. The per-year amounts are Int64, and each
' has a read-only overload taking bolNegative, which goes straight to GetFieldLong while the plain
' getter passes False. Writes go only through the parameterless properties, and only S_CasiPar
' checks its value before storing it.
Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.Framework.Base.Serv_Utilities
Imports System.Data.Common
Partial Public Class ds760_027
Inherits DataSetBase
    Partial Public Class _760_027Row
    Inherits DataRowBase

        ''' <summary>
        ''' Case code restricted to the same values as bridator associated combo. The getter reads
        ''' through GetFieldShort with no negative flag, like the day counts.
        ''' </summary>
        Public Property S_CasiPar() As Int16
            Get
                ' The raw cell comes from Me(column) and GetFieldShort turns it into Int16; how an
                ' empty or non-numeric cell converts is left entirely to that helper.
                Return MyBase.GetFieldShort(Me(Me.dt760_027.S_CasiParColumn), Me.dt760_027.S_CasiParColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The test is a substring search in the text "0|1|2", not a split list. An Int16
                ' rendered by ToString holds only digits and perhaps a minus sign, never a pipe,
                ' so only "0", "1" and "2" match. For example, 2 gives "2", which is found; 12
                ' gives "12", which is not, because the 1 and the 2 are separated by a pipe; -1
                ' gives "-1" and is refused.
                If Not "0|1|2".Contains(Value.ToString) Then
                    ' A refused value only shows a modal message naming the value, the column and
                    ' the table. No exception is raised and the cell keeps its previous content,
                    ' so a caller cannot tell from the assignment that nothing was stored.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S_CasiPar della tabella 760_027", Value.ToString))
                Else
                    ' Only values that pass the check reach SetField, with the same argument order
                    ' as every other setter here: cell, new value, column name.
                    MyBase.SetField(Me(Me.dt760_027.S_CasiParColumn), Value, Me.dt760_027.S_CasiParColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Day count for 2020, kept as Int16 and, unlike the amounts, offered without a bolNegative
        ''' overload.
        ''' </summary>
        Public Property A2020_GG() As Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_027.A2020_GGColumn), Me.dt760_027.A2020_GGColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' No range check here, so zero or a negative count is written exactly as given.
                MyBase.SetField(Me(Me.dt760_027.A2020_GGColumn), Value, Me.dt760_027.A2020_GGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless getter always passes False as the flag, so it returns the same as
        ''' A2020_Beni(False).
        ''' </summary>
        Public Property A2020_Beni() As Int64
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_027.A2020_BeniColumn), Me.dt760_027.A2020_BeniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' The Int64 is stored as given. The flagged overload has no setter, so code that
                ' reads with bolNegative True still writes through this property.
                MyBase.SetField(Me(Me.dt760_027.A2020_BeniColumn), Value, Me.dt760_027.A2020_BeniColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload differs from the property above only by its Boolean parameter, so
        ''' A2020_Beni and A2020_Beni(True) bind to different properties of the same name.
        ''' </summary>
        Public ReadOnly Property A2020_Beni(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_027.A2020_BeniColumn), Me.dt760_027.A2020_BeniColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as A2020_Beni but on A2020_ImmA10Column. When copying a block for a new
        ''' column, every column reference in the getter, setter and overload must change together.
        ''' A missed one compiles fine and silently reads or writes the other column.
        ''' </summary>
        Public Property A2020_ImmA10() As Int64
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_027.A2020_ImmA10Column), Me.dt760_027.A2020_ImmA10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt760_027.A2020_ImmA10Column), Value, Me.dt760_027.A2020_ImmA10Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag passed through untouched; this overload adds no logic beyond choosing the flag.
        ''' </summary>
        Public ReadOnly Property A2020_ImmA10(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_027.A2020_ImmA10Column), Me.dt760_027.A2020_ImmA10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Another 2020 amount with the same getter, setter and overload triple as the ones before
        ''' it.
        ''' </summary>
        Public Property A2020_ImmAb() As Int64
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_027.A2020_ImmAbColumn), Me.dt760_027.A2020_ImmAbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt760_027.A2020_ImmAbColumn), Value, Me.dt760_027.A2020_ImmAbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A2020_ImmAb(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_027.A2020_ImmAbColumn), Me.dt760_027.A2020_ImmAbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Pointing at A2020_ImmColumn, a column distinct from the ImmA10 and ImmAb columns above
        ''' despite the shared prefix.
        ''' </summary>
        Public Property A2020_Imm() As Int64
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_027.A2020_ImmColumn), Me.dt760_027.A2020_ImmColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt760_027.A2020_ImmColumn), Value, Me.dt760_027.A2020_ImmColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A2020_Imm(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_027.A2020_ImmColumn), Me.dt760_027.A2020_ImmColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Int64 pattern; any value of that type, including zero or a negative one, passes to
        ''' SetField unchecked.
        ''' </summary>
        Public Property A2020_Altre() As Int64
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_027.A2020_AltreColumn), Me.dt760_027.A2020_AltreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt760_027.A2020_AltreColumn), Value, Me.dt760_027.A2020_AltreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A2020_Altre(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_027.A2020_AltreColumn), Me.dt760_027.A2020_AltreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Another 2020 amount, read with False by default and with the caller's flag through the
        ''' overload below.
        ''' </summary>
        Public Property A2020_Ricavi() As Int64
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_027.A2020_RicaviColumn), Me.dt760_027.A2020_RicaviColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt760_027.A2020_RicaviColumn), Value, Me.dt760_027.A2020_RicaviColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A2020_Ricavi(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_027.A2020_RicaviColumn), Me.dt760_027.A2020_RicaviColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same triple pattern, bound to A2020_IncRimColumn in all three accessors.
        ''' </summary>
        Public Property A2020_IncRim() As Int64
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_027.A2020_IncRimColumn), Me.dt760_027.A2020_IncRimColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt760_027.A2020_IncRimColumn), Value, Me.dt760_027.A2020_IncRimColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A2020_IncRim(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_027.A2020_IncRimColumn), Me.dt760_027.A2020_IncRimColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern, bound to A2020_ProvColumn.
        ''' </summary>
        Public Property A2020_Prov() As Int64
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_027.A2020_ProvColumn), Me.dt760_027.A2020_ProvColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt760_027.A2020_ProvColumn), Value, Me.dt760_027.A2020_ProvColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A2020_Prov(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_027.A2020_ProvColumn), Me.dt760_027.A2020_ProvColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A2020_Comuni is the last 2020 amount. Among the properties in this class it has no 2021
        ''' counterpart, and the 2021 group ends with A2021_Prov.
        ''' </summary>
        Public Property A2020_Comuni() As Int64
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_027.A2020_ComuniColumn), Me.dt760_027.A2020_ComuniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt760_027.A2020_ComuniColumn), Value, Me.dt760_027.A2020_ComuniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A2020_Comuni(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_027.A2020_ComuniColumn), Me.dt760_027.A2020_ComuniColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' 2021 day count, handled like A2020_GG: Int16 through GetFieldShort, no flagged overload
        ''' and no range check.
        ''' </summary>
        Public Property A2021_GG() As Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_027.A2021_GGColumn), Me.dt760_027.A2021_GGColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                MyBase.SetField(Me(Me.dt760_027.A2021_GGColumn), Value, Me.dt760_027.A2021_GGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The 2021 monetary columns mirror the 2020 ones one for one. A change to how one year's
        ''' figure is read or written should be repeated for bridator counterpart.
        ''' </summary>
        Public Property A2021_Beni() As Int64
            Get
                ' Passes False just as the 2020 getters do, so unflagged reads of either year go
                ' through the same GetFieldLong call shape.
                Return MyBase.GetFieldLong(Me(Me.dt760_027.A2021_BeniColumn), Me.dt760_027.A2021_BeniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt760_027.A2021_BeniColumn), Value, Me.dt760_027.A2021_BeniColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only; the flag changes only how the stored value is returned, never the cell.
        ''' </summary>
        Public ReadOnly Property A2021_Beni(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_027.A2021_BeniColumn), Me.dt760_027.A2021_BeniColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to A2021_ImmA10Column; keep it distinct from the 2020 column of the same suffix
        ''' when editing.
        ''' </summary>
        Public Property A2021_ImmA10() As Int64
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_027.A2021_ImmA10Column), Me.dt760_027.A2021_ImmA10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt760_027.A2021_ImmA10Column), Value, Me.dt760_027.A2021_ImmA10Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A2021_ImmA10(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_027.A2021_ImmA10Column), Me.dt760_027.A2021_ImmA10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same triple pattern for the 2021 ImmAb column.
        ''' </summary>
        Public Property A2021_ImmAb() As Int64
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_027.A2021_ImmAbColumn), Me.dt760_027.A2021_ImmAbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt760_027.A2021_ImmAbColumn), Value, Me.dt760_027.A2021_ImmAbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A2021_ImmAb(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_027.A2021_ImmAbColumn), Me.dt760_027.A2021_ImmAbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern, bound to A2021_ImmColumn.
        ''' </summary>
        Public Property A2021_Imm() As Int64
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_027.A2021_ImmColumn), Me.dt760_027.A2021_ImmColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt760_027.A2021_ImmColumn), Value, Me.dt760_027.A2021_ImmColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A2021_Imm(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_027.A2021_ImmColumn), Me.dt760_027.A2021_ImmColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern, bound to A2021_AltreColumn.
        ''' </summary>
        Public Property A2021_Altre() As Int64
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_027.A2021_AltreColumn), Me.dt760_027.A2021_AltreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt760_027.A2021_AltreColumn), Value, Me.dt760_027.A2021_AltreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A2021_Altre(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_027.A2021_AltreColumn), Me.dt760_027.A2021_AltreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern, bound to A2021_RicaviColumn.
        ''' </summary>
        Public Property A2021_Ricavi() As Int64
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_027.A2021_RicaviColumn), Me.dt760_027.A2021_RicaviColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt760_027.A2021_RicaviColumn), Value, Me.dt760_027.A2021_RicaviColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A2021_Ricavi(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_027.A2021_RicaviColumn), Me.dt760_027.A2021_RicaviColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern, bound to A2021_IncRimColumn.
        ''' </summary>
        Public Property A2021_IncRim() As Int64
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_027.A2021_IncRimColumn), Me.dt760_027.A2021_IncRimColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt760_027.A2021_IncRimColumn), Value, Me.dt760_027.A2021_IncRimColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A2021_IncRim(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_027.A2021_IncRimColumn), Me.dt760_027.A2021_IncRimColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last property of the row; its three accessors all point at A2021_ProvColumn.
        ''' </summary>
        Public Property A2021_Prov() As Int64
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_027.A2021_ProvColumn), Me.dt760_027.A2021_ProvColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt760_027.A2021_ProvColumn), Value, Me.dt760_027.A2021_ProvColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A2021_Prov(ByVal bolNegative As Boolean) As Int64
            Get
                ' Final flagged overload; like the others it only reads and hands bolNegative to
                ' GetFieldLong unchanged.
                Return MyBase.GetFieldLong(Me(Me.dt760_027.A2021_ProvColumn), Me.dt760_027.A2021_ProvColumn.ColumnName, bolNegative)
            End Get
        End Property


    End Class

End Class
