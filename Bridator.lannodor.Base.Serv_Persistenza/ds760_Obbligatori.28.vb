' Exposes the cells of one row type of the dataset as typed properties, each a thin wrapper over
' the row's base-class accessors. Every getter reads the raw cell through the row indexer with the
' matching column object of dt760_027. It then hands that raw value and the column's name to
' GetFieldlong or GetFieldShort, and any conversion or null handling happens there. Every setter
' hands the current cell, the new value and the column name to SetField. Most Long columns come in
' pairs: a read-write property that always passes False as the flag, and a read-only overload that
' forwards a caller-supplied flag. With Option Strict Off, implicit narrowing conversions compile
' without casts, so a mismatch between what the base accessors return and these property types
' would show up only at run time.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_027Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Reading this property gives the same result as calling the Boolean overload below with
        ''' False, because that constant is the only difference between the two getters.
        ''' </summary>
        Public Property A2020_ImmAb() As Long
            Get
                ' Me.Item with a DataColumn follows the standard DataRow indexer. It throws if the
                ' column does not belong to this row's table, or if the row is deleted and has no
                ' current version to read.
                Return GetFieldlong(Me.Item(dt760_027.A2020_ImmAbColumn), dt760_027.A2020_ImmAbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The current cell is passed along with the new value, so SetField can see both
                ' before writing. Whatever comparison or conversion it applies is decided in the
                ' base class, not here.
                SetField(Me.Item(dt760_027.A2020_ImmAbColumn), Value, dt760_027.A2020_ImmAbColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload has no setter, so writes always go through the parameterless property. The
        ''' flag is handed to the base accessor unchanged, and bridator effect on the sign is decided
        ''' there.
        ''' </summary>
        Public ReadOnly Property A2020_ImmAb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_027.A2020_ImmAbColumn), dt760_027.A2020_ImmAbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same read-write pattern as A2020_ImmAb, bound to a different column. Both properties
        ''' read and write only their own cell, so setting one never changes the other.
        ''' </summary>
        Public Property A2020_Imm() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_027.A2020_ImmColumn), dt760_027.A2020_ImmColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_027.A2020_ImmColumn), Value, dt760_027.A2020_ImmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' For example, row.A2020_Imm(True) and row.A2020_Imm read the identical cell and differ
        ''' only in the third argument given to GetFieldlong. Any difference between their results
        ''' comes from that flag alone.
        ''' </summary>
        Public ReadOnly Property A2020_Imm(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_027.A2020_ImmColumn), dt760_027.A2020_ImmColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The column name is read from the column object on every call rather than stored as a
        ''' literal. The name that reaches the base accessors therefore always matches the column
        ''' actually indexed.
        ''' </summary>
        Public Property A2020_Altre() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_027.A2020_AltreColumn), dt760_027.A2020_AltreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_027.A2020_AltreColumn), Value, dt760_027.A2020_AltreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only by design. Code that needs to store a value must use the parameterless
        ''' A2020_Altre, which writes through SetField.
        ''' </summary>
        Public ReadOnly Property A2020_Altre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_027.A2020_AltreColumn), dt760_027.A2020_AltreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each property pairs its getter and setter with the same column object. When adding a
        ''' column, keep the getter, setter and Boolean overload pointing at that one column, or
        ''' reads and writes would land in different cells.
        ''' </summary>
        Public Property A2020_Ricavi() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_027.A2020_RicaviColumn), dt760_027.A2020_RicaviColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_027.A2020_RicaviColumn), Value, dt760_027.A2020_RicaviColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A2020_Ricavi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_027.A2020_RicaviColumn), dt760_027.A2020_RicaviColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like the other Long columns, this reads with the flag fixed at False. Callers wanting
        ''' the alternative handling must use the overload below.
        ''' </summary>
        Public Property A2020_IncRim() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_027.A2020_IncRimColumn), dt760_027.A2020_IncRimColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_027.A2020_IncRimColumn), Value, dt760_027.A2020_IncRimColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A2020_IncRim(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_027.A2020_IncRimColumn), dt760_027.A2020_IncRimColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Identical in shape to its neighbours, so all behaviour beyond picking the column lives
        ''' in GetFieldlong and SetField.
        ''' </summary>
        Public Property A2020_Prov() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_027.A2020_ProvColumn), dt760_027.A2020_ProvColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_027.A2020_ProvColumn), Value, dt760_027.A2020_ProvColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A2020_Prov(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_027.A2020_ProvColumn), dt760_027.A2020_ProvColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last Long column of the A2020 group here. The A2021 group starts next with a Short
        ''' column.
        ''' </summary>
        Public Property A2020_Comuni() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_027.A2020_ComuniColumn), dt760_027.A2020_ComuniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_027.A2020_ComuniColumn), Value, dt760_027.A2020_ComuniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A2020_Comuni(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_027.A2020_ComuniColumn), dt760_027.A2020_ComuniColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short columns use GetFieldShort, which takes no flag, so they have no Boolean overload.
        ''' Their getter and setter pass only the cell and the column name.
        ''' </summary>
        Public Property A2021_GG() As Short
            Get
                ' Because no flag reaches GetFieldShort, a Short column always reads the same way
                ' regardless of caller.
                Return GetFieldShort(Me.Item(dt760_027.A2021_GGColumn), dt760_027.A2021_GGColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The value is a Short here, while the Long properties pass a Long. The same
                ' SetField name therefore resolves according to the value's type, through an
                ' overload or a widening parameter in the base class.
                SetField(Me.Item(dt760_027.A2021_GGColumn), Value, dt760_027.A2021_GGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' From here the A2021 properties repeat the A2020 layout column by column, each with its
        ''' own dt760_027 column object.
        ''' </summary>
        Public Property A2021_Beni() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_027.A2021_BeniColumn), dt760_027.A2021_BeniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_027.A2021_BeniColumn), Value, dt760_027.A2021_BeniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards the caller's flag unchanged to GetFieldlong, exactly as the A2020 overloads do.
        ''' </summary>
        Public ReadOnly Property A2021_Beni(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_027.A2021_BeniColumn), dt760_027.A2021_BeniColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same getter and setter pattern as the other Long columns, bound to A2021_ImmA10Column.
        ''' </summary>
        Public Property A2021_ImmA10() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_027.A2021_ImmA10Column), dt760_027.A2021_ImmA10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_027.A2021_ImmA10Column), Value, dt760_027.A2021_ImmA10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A2021_ImmA10(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_027.A2021_ImmA10Column), dt760_027.A2021_ImmA10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Mirrors A2020_ImmAb but is bound to the A2021 column, so the two never share a cell.
        ''' </summary>
        Public Property A2021_ImmAb() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_027.A2021_ImmAbColumn), dt760_027.A2021_ImmAbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_027.A2021_ImmAbColumn), Value, dt760_027.A2021_ImmAbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A2021_ImmAb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_027.A2021_ImmAbColumn), dt760_027.A2021_ImmAbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read-write access with the flag fixed at False, as for every parameterless Long property
        ''' here.
        ''' </summary>
        Public Property A2021_Imm() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_027.A2021_ImmColumn), dt760_027.A2021_ImmColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_027.A2021_ImmColumn), Value, dt760_027.A2021_ImmColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A2021_Imm(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_027.A2021_ImmColumn), dt760_027.A2021_ImmColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as the other A2021 Long columns.
        ''' </summary>
        Public Property A2021_Altre() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_027.A2021_AltreColumn), dt760_027.A2021_AltreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_027.A2021_AltreColumn), Value, dt760_027.A2021_AltreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A2021_Altre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_027.A2021_AltreColumn), dt760_027.A2021_AltreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A2021_Ricavi(False) returns what this property returns, since that is the constant used
        ''' here.
        ''' </summary>
        Public Property A2021_Ricavi() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_027.A2021_RicaviColumn), dt760_027.A2021_RicaviColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_027.A2021_RicaviColumn), Value, dt760_027.A2021_RicaviColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A2021_Ricavi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_027.A2021_RicaviColumn), dt760_027.A2021_RicaviColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern, bound to A2021_IncRimColumn.
        ''' </summary>
        Public Property A2021_IncRim() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_027.A2021_IncRimColumn), dt760_027.A2021_IncRimColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_027.A2021_IncRimColumn), Value, dt760_027.A2021_IncRimColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A2021_IncRim(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_027.A2021_IncRimColumn), dt760_027.A2021_IncRimColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern, bound to A2021_ProvColumn.
        ''' </summary>
        Public Property A2021_Prov() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_027.A2021_ProvColumn), dt760_027.A2021_ProvColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_027.A2021_ProvColumn), Value, dt760_027.A2021_ProvColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A2021_Prov(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_027.A2021_ProvColumn), dt760_027.A2021_ProvColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern, bound to A2021_ComuniColumn. It closes the A2021 group.
        ''' </summary>
        Public Property A2021_Comuni() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_027.A2021_ComuniColumn), dt760_027.A2021_ComuniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_027.A2021_ComuniColumn), Value, dt760_027.A2021_ComuniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A2021_Comuni(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_027.A2021_ComuniColumn), dt760_027.A2021_ComuniColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Opens the A2022 group with a Short column, read through GetFieldShort with no flag, as
        ''' A2021_GG is.
        ''' </summary>
        Public Property A2022_GG() As Short
            Get
                Return GetFieldShort(Me.Item(dt760_027.A2022_GGColumn), dt760_027.A2022_GGColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me.Item(dt760_027.A2022_GGColumn), Value, dt760_027.A2022_GGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A2022 Long column following the same read-write pattern, with the flag fixed at False.
        ''' </summary>
        Public Property A2022_Beni() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_027.A2022_BeniColumn), dt760_027.A2022_BeniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_027.A2022_BeniColumn), Value, dt760_027.A2022_BeniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only companion of A2022_Beni that forwards the caller's flag to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property A2022_Beni(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_027.A2022_BeniColumn), dt760_027.A2022_BeniColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
