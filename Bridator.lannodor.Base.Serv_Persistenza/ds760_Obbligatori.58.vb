' Exposes one dataset row as typed properties: a 2020 amount, then per-category amounts and a
' Short day count for 2021 and for 2022. Each property looks up its column through dt760_029,
' takes the current cell with Me(column) and passes that cell with the column name to inherited
' helpers (GetFieldLong, GetFieldShort, SetField), which do the conversion and storage. Most Long
' amounts come in pairs: a settable parameterless property that always passes False to
' GetFieldLong, and a read-only overload that forwards the caller's bolNegative flag. Nothing is
' cached between calls, so every get or set acts directly on the row's current cell and no call
' order is required. With Option Strict Off, implicit narrowing conversions and late binding are
' allowed throughout this file.
Option Strict Off
Option Explicit On

Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_029Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' A2020_Comuni exists only in this read-only flagged form, so this class gives no
        ''' parameterless getter and no setter for the 2020 column.
        ''' </summary>
        Public ReadOnly Property [A2020_Comuni](ByVal bolNegative As Boolean) As Long
            Get
                ' The flag reaches GetFieldLong unchanged. How it affects the returned Long is
                ' decided there, not in this class.
                Return GetFieldLong(Me(dt760_029.A2020_ComuniColumn), dt760_029.A2020_ComuniColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Day counts are Short and are read through GetFieldShort, which takes no flag, so GG has
        ''' no bolNegative overload. The same holds for A2022_GG.
        ''' </summary>
        Public Property [A2021_GG]() As Short
            Get
                ' The getter passes the raw cell and the column name; handling of a missing or
                ' null cell is left entirely to GetFieldShort.
                Return GetFieldShort(Me(dt760_029.A2021_GGColumn), dt760_029.A2021_GGColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' SetField receives the current cell, the new value and the column name. The
                ' actual write, and any conversion for the column, happen inside SetField.
                SetField(Me(dt760_029.A2021_GGColumn), Value, dt760_029.A2021_GGColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the first of the paired amounts. The parameterless property is the only way to
        ''' write the column; the flagged overload below only reads it.
        ''' </summary>
        Public Property [A2021_Beni]() As Long
            Get
                ' Passing False here makes A2021_Beni return the same result as A2021_Beni(False)
                ' for the same cell. Callers that never need the flag can use this form.
                Return GetFieldLong(Me(dt760_029.A2021_BeniColumn), dt760_029.A2021_BeniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter keeps no local copy. A read right after a write goes back through
                ' GetFieldLong on whatever SetField stored.
                SetField(Me(dt760_029.A2021_BeniColumn), Value, dt760_029.A2021_BeniColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB tells this overload apart from the settable property only by bridator parameter list.
        ''' Writes always go through the parameterless form, because this one has no setter.
        ''' </summary>
        Public ReadOnly Property [A2021_Beni](ByVal bolNegative As Boolean) As Long
            Get
                ' Reads the same column as the parameterless getter, and only the flag differs.
                ' A2021_Beni(True) and A2021_Beni therefore differ only in what GetFieldLong does
                ' with True.
                Return GetFieldLong(Me(dt760_029.A2021_BeniColumn), dt760_029.A2021_BeniColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ImmA10 follows the same pair pattern as Beni: read with False and write through SetField
        ''' here, flagged read in the overload.
        ''' </summary>
        Public Property [A2021_ImmA10]() As Long
            Get
                Return GetFieldLong(Me(dt760_029.A2021_ImmA10Column), dt760_029.A2021_ImmA10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.A2021_ImmA10Column), Value, dt760_029.A2021_ImmA10Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload reads A2021_ImmA10Column, the same column as the parameterless form, with
        ''' the caller's flag.
        ''' </summary>
        Public ReadOnly Property [A2021_ImmA10](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_029.A2021_ImmA10Column), dt760_029.A2021_ImmA10Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ImmAb keeps its own column, separate from ImmA10 and Imm, so writing one of these three
        ''' never changes the others.
        ''' </summary>
        Public Property [A2021_ImmAb]() As Long
            Get
                Return GetFieldLong(Me(dt760_029.A2021_ImmAbColumn), dt760_029.A2021_ImmAbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.A2021_ImmAbColumn), Value, dt760_029.A2021_ImmAbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [A2021_ImmAb](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_029.A2021_ImmAbColumn), dt760_029.A2021_ImmAbColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Imm is another independent column, using the same read-with-False and SetField pattern.
        ''' </summary>
        Public Property [A2021_Imm]() As Long
            Get
                Return GetFieldLong(Me(dt760_029.A2021_ImmColumn), dt760_029.A2021_ImmColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.A2021_ImmColumn), Value, dt760_029.A2021_ImmColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [A2021_Imm](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_029.A2021_ImmColumn), dt760_029.A2021_ImmColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Altre is paired the same way. Renaming its column means changing both the getter and
        ''' setter here and the overload below.
        ''' </summary>
        Public Property [A2021_Altre]() As Long
            Get
                Return GetFieldLong(Me(dt760_029.A2021_AltreColumn), dt760_029.A2021_AltreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.A2021_AltreColumn), Value, dt760_029.A2021_AltreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [A2021_Altre](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_029.A2021_AltreColumn), dt760_029.A2021_AltreColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Ricavi uses the same pair, with its setter writing through SetField.
        ''' </summary>
        Public Property [A2021_Ricavi]() As Long
            Get
                Return GetFieldLong(Me(dt760_029.A2021_RicaviColumn), dt760_029.A2021_RicaviColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.A2021_RicaviColumn), Value, dt760_029.A2021_RicaviColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [A2021_Ricavi](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_029.A2021_RicaviColumn), dt760_029.A2021_RicaviColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' IncRim is handled the same way, read with False by default.
        ''' </summary>
        Public Property [A2021_IncRim]() As Long
            Get
                Return GetFieldLong(Me(dt760_029.A2021_IncRimColumn), dt760_029.A2021_IncRimColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.A2021_IncRimColumn), Value, dt760_029.A2021_IncRimColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [A2021_IncRim](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_029.A2021_IncRimColumn), dt760_029.A2021_IncRimColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Prov for 2021 has both forms. The 2022 Prov further down has only the parameterless one.
        ''' </summary>
        Public Property [A2021_Prov]() As Long
            Get
                Return GetFieldLong(Me(dt760_029.A2021_ProvColumn), dt760_029.A2021_ProvColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.A2021_ProvColumn), Value, dt760_029.A2021_ProvColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [A2021_Prov](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_029.A2021_ProvColumn), dt760_029.A2021_ProvColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' A2021_Comuni has the same shape as the other amounts; bridator flagged overload reads the
        ''' same column as A2020_Comuni(bolNegative) does for the earlier year.
        ''' </summary>
        Public Property [A2021_Comuni]() As Long
            Get
                ' Reads A2021_ComuniColumn with False, the same as every other parameterless
                ' amount getter.
                Return GetFieldLong(Me(dt760_029.A2021_ComuniColumn), dt760_029.A2021_ComuniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.A2021_ComuniColumn), Value, dt760_029.A2021_ComuniColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged overload reads A2021_ComuniColumn, the 2021 column. The 2020 value is only
        ''' available through A2020_Comuni(bolNegative), which reads A2020_ComuniColumn.
        ''' </summary>
        Public ReadOnly Property [A2021_Comuni](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_029.A2021_ComuniColumn), dt760_029.A2021_ComuniColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The 2022 block repeats the 2021 block category by category with the same helper calls. A
        ''' change to how one year is read or written needs the matching edit in the other year.
        ''' </summary>
        Public Property [A2022_GG]() As Short
            Get
                ' This is the same unflagged Short read used for A2021_GG, on the 2022 column.
                Return GetFieldShort(Me(dt760_029.A2022_GGColumn), dt760_029.A2022_GGColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_029.A2022_GGColumn), Value, dt760_029.A2022_GGColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Beni for 2022 starts the same pairing again: read with False, write through SetField,
        ''' plus a flagged read.
        ''' </summary>
        Public Property [A2022_Beni]() As Long
            Get
                Return GetFieldLong(Me(dt760_029.A2022_BeniColumn), dt760_029.A2022_BeniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.A2022_BeniColumn), Value, dt760_029.A2022_BeniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [A2022_Beni](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_029.A2022_BeniColumn), dt760_029.A2022_BeniColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ImmA10 for 2022 has both forms, like its 2021 counterpart.
        ''' </summary>
        Public Property [A2022_ImmA10]() As Long
            Get
                Return GetFieldLong(Me(dt760_029.A2022_ImmA10Column), dt760_029.A2022_ImmA10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.A2022_ImmA10Column), Value, dt760_029.A2022_ImmA10Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [A2022_ImmA10](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_029.A2022_ImmA10Column), dt760_029.A2022_ImmA10Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ImmAb for 2022 has both forms.
        ''' </summary>
        Public Property [A2022_ImmAb]() As Long
            Get
                Return GetFieldLong(Me(dt760_029.A2022_ImmAbColumn), dt760_029.A2022_ImmAbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.A2022_ImmAbColumn), Value, dt760_029.A2022_ImmAbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [A2022_ImmAb](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_029.A2022_ImmAbColumn), dt760_029.A2022_ImmAbColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Imm for 2022 has both forms.
        ''' </summary>
        Public Property [A2022_Imm]() As Long
            Get
                Return GetFieldLong(Me(dt760_029.A2022_ImmColumn), dt760_029.A2022_ImmColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.A2022_ImmColumn), Value, dt760_029.A2022_ImmColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [A2022_Imm](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_029.A2022_ImmColumn), dt760_029.A2022_ImmColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Altre for 2022 has both forms.
        ''' </summary>
        Public Property [A2022_Altre]() As Long
            Get
                Return GetFieldLong(Me(dt760_029.A2022_AltreColumn), dt760_029.A2022_AltreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.A2022_AltreColumn), Value, dt760_029.A2022_AltreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [A2022_Altre](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_029.A2022_AltreColumn), dt760_029.A2022_AltreColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Ricavi for 2022 has both forms.
        ''' </summary>
        Public Property [A2022_Ricavi]() As Long
            Get
                Return GetFieldLong(Me(dt760_029.A2022_RicaviColumn), dt760_029.A2022_RicaviColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.A2022_RicaviColumn), Value, dt760_029.A2022_RicaviColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [A2022_Ricavi](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_029.A2022_RicaviColumn), dt760_029.A2022_RicaviColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' IncRim for 2022 has both forms.
        ''' </summary>
        Public Property [A2022_IncRim]() As Long
            Get
                Return GetFieldLong(Me(dt760_029.A2022_IncRimColumn), dt760_029.A2022_IncRimColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.A2022_IncRimColumn), Value, dt760_029.A2022_IncRimColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [A2022_IncRim](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_029.A2022_IncRimColumn), dt760_029.A2022_IncRimColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' A2022_Prov is declared Overloads and has only this parameterless form. Reads of this
        ''' column through the class always pass False to GetFieldLong, and no bolNegative variant
        ''' exists for it.
        ''' </summary>
        Public Overloads Property [A2022_Prov]() As Long
            Get
                ' Because the flag is fixed at False, a caller needing the flagged read of this
                ' column has no overload to call in this class.
                Return GetFieldLong(Me(dt760_029.A2022_ProvColumn), dt760_029.A2022_ProvColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes go through SetField like every other amount, so storage and conversion
                ' stay the same as for the 2021 Prov column.
                SetField(Me(dt760_029.A2022_ProvColumn), Value, dt760_029.A2022_ProvColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
