' Adds typed Long accessors to the row type of the ds760_003 dataset, with a pair for each column
' of the _760_003 table. For each column there is a read/write property and a read-only overload
' of the same name. The read/write property reads through GetFieldlong with the flag False and
' writes through SetField. The read-only overload takes bolNegative, reads the same cell and
' passes the flag on. Every read and write goes through one of these two base-row helpers, and
' each call gets the cell fetched with a column object from dt760_003 along with that column's
' ColumnName.
Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_003
    Inherits DataSetBase

#Region "Definizione della class table _760_003"
    Partial Public Class _760_003Row

        Inherits DataRowBase

#Region "Definizione delle colonne"
        ''' <summary>
        ''' Reading AdegParStudi gives the same result as AdegParStudi(False), because both getters
        ''' make the identical GetFieldlong call on the same cell. Callers that never need the flag
        ''' can use this shorter form.
        ''' </summary>
        Public Property [AdegParStudi]() As Long
            Get
                ' The conversion from the stored cell to Long happens inside GetFieldlong, along
                ' with whatever it does for a null cell. This getter passes the column, bridator name
                ' and the sign option set to False; nothing else is decided here.
                Return GetFieldlong(Of Object)(Me(dt760_003.AdegParStudiColumn), dt760_003.AdegParStudiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter does no range check or conversion of its own. The Long goes straight
                ' to SetField together with the current cell and the column name, so every rule
                ' about storing the value is applied inside that call.
                SetField(Of Long)(Me(dt760_003.AdegParStudiColumn), value, dt760_003.AdegParStudiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic allows properties to be overloaded by parameter list. So row.AdegParStudi
        ''' binds to the parameterless property above, and row.AdegParStudi(True) binds to this one.
        ''' Both address the same column, so a column renamed or removed must be changed in both.
        ''' </summary>
        Public ReadOnly Property [AdegParStudi](ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative reaches GetFieldlong unchanged, so whatever the flag does to the
                ' returned Long is decided there. This getter adds no logic of its own.
                Return GetFieldlong(Of Object)(Me(dt760_003.AdegParStudiColumn), dt760_003.AdegParStudiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as AdegParStudi, applied to the RicAltro column. When copying a pair for a
        ''' new column, the column inside Me(...) and the column whose ColumnName is passed must be
        ''' the same one. Otherwise the helper would receive one column's cell labelled with another
        ''' column's name.
        ''' </summary>
        Public Property [RicAltro]() As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt760_003.RicAltroColumn), dt760_003.RicAltroColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The parameter is Long, so a caller holding a different numeric type is converted
                ' by Visual Basic before SetField runs. Under Option Strict On, a narrowing source
                ' such as Decimal or Double needs an explicit CLng first.
                SetField(Of Long)(Me(dt760_003.RicAltroColumn), value, dt760_003.RicAltroColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload has no setter, so it can be read but not assigned. An assignment such as
        ''' row.RicAltro(True) = 5 does not compile, so writes always go through the parameterless
        ''' form.
        ''' </summary>
        Public ReadOnly Property [RicAltro](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt760_003.RicAltroColumn), dt760_003.RicAltroColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The name passed to the helpers is read from the column object on each call rather than
        ''' written as literal text. If the column is renamed in the table definition, the name
        ''' handed to GetFieldlong and SetField follows automatically.
        ''' </summary>
        Public Property [RicNoAnnotati]() As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt760_003.RicNoAnnotatiColumn), dt760_003.RicNoAnnotatiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_003.RicNoAnnotatiColumn), value, dt760_003.RicNoAnnotatiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [RicNoAnnotati](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt760_003.RicNoAnnotatiColumn), dt760_003.RicNoAnnotatiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The property name and the column member name differ only by the Column suffix, a
        ''' convention every pair in this class follows. The underscores belong to the identifier
        ''' and must match the member on dt760_003 exactly.
        ''' </summary>
        Public Property [Rim92_92b_93_94]() As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt760_003.Rim92_92b_93_94Column), dt760_003.Rim92_92b_93_94Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_003.Rim92_92b_93_94Column), value, dt760_003.Rim92_92b_93_94Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [Rim92_92b_93_94](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt760_003.Rim92_92b_93_94Column), dt760_003.Rim92_92b_93_94Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' As in every getter here, the cell is looked up with the column object itself, not with a
        ''' position or a name string.
        ''' </summary>
        Public Property [CompAmmNoCorr]() As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt760_003.CompAmmNoCorrColumn), dt760_003.CompAmmNoCorrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_003.CompAmmNoCorrColumn), value, dt760_003.CompAmmNoCorrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [CompAmmNoCorr](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt760_003.CompAmmNoCorrColumn), dt760_003.CompAmmNoCorrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [IntArt_96_61]() As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt760_003.IntArt_96_61Column), dt760_003.IntArt_96_61Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_003.IntArt_96_61Column), value, dt760_003.IntArt_96_61Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing False here gives the same value as the parameterless IntArt_96_61 getter.
        ''' </summary>
        Public ReadOnly Property [IntArt_96_61](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt760_003.IntArt_96_61Column), dt760_003.IntArt_96_61Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [AltriInt]() As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt760_003.AltriIntColumn), dt760_003.AltriIntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_003.AltriIntColumn), value, dt760_003.AltriIntColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [AltriInt](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt760_003.AltriIntColumn), dt760_003.AltriIntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Nothing in this row class computes IntTOT from IntArt_96_61 or AltriInt. It is read and
        ''' written like any other column, so its value is whatever was last stored through the
        ''' setter or loaded into the row.
        ''' </summary>
        Public Property [IntTOT]() As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt760_003.IntTOTColumn), dt760_003.IntTOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_003.IntTOTColumn), value, dt760_003.IntTOTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [IntTOT](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt760_003.IntTOTColumn), dt760_003.IntTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The accessor type is Long, so any value stored through this setter is a whole number. A
        ''' fractional amount has to be rounded or truncated by the caller before assignment.
        ''' </summary>
        Public Property [ImpCorrDiffAntInd]() As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt760_003.ImpCorrDiffAntIndColumn), dt760_003.ImpCorrDiffAntIndColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_003.ImpCorrDiffAntIndColumn), value, dt760_003.ImpCorrDiffAntIndColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [ImpCorrDiffAntInd](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt760_003.ImpCorrDiffAntIndColumn), dt760_003.ImpCorrDiffAntIndColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [EccRivDiffAnt]() As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt760_003.EccRivDiffAntColumn), dt760_003.EccRivDiffAntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_003.EccRivDiffAntColumn), value, dt760_003.EccRivDiffAntColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag is not kept on the row. It affects only the single read it is passed to, and
        ''' later reads of EccRivDiffAnt without an argument still pass False.
        ''' </summary>
        Public ReadOnly Property [EccRivDiffAnt](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt760_003.EccRivDiffAntColumn), dt760_003.EccRivDiffAntColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [ImpDiffEsPrec]() As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt760_003.ImpDiffEsPrecColumn), dt760_003.ImpDiffEsPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_003.ImpDiffEsPrecColumn), value, dt760_003.ImpDiffEsPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [ImpDiffEsPrec](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt760_003.ImpDiffEsPrecColumn), dt760_003.ImpDiffEsPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [AltreImpInd]() As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt760_003.AltreImpIndColumn), dt760_003.AltreImpIndColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_003.AltreImpIndColumn), value, dt760_003.AltreImpIndColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [AltreImpInd](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt760_003.AltreImpIndColumn), dt760_003.AltreImpIndColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpIndedTOT is a stored column like the others. No code in this class derives it from
        ''' ImpCorrDiffAntInd, EccRivDiffAnt, ImpDiffEsPrec or AltreImpInd, so the row keeps
        ''' whatever value was assigned.
        ''' </summary>
        Public Property [ImpIndedTOT]() As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt760_003.ImpIndedTOTColumn), dt760_003.ImpIndedTOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_003.ImpIndedTOTColumn), value, dt760_003.ImpIndedTOTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [ImpIndedTOT](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt760_003.ImpIndedTOTColumn), dt760_003.ImpIndedTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [OneriInded]() As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt760_003.OneriIndedColumn), dt760_003.OneriIndedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_003.OneriIndedColumn), value, dt760_003.OneriIndedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [OneriInded](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt760_003.OneriIndedColumn), dt760_003.OneriIndedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' OneriDedRedd follows the same read path as every other column. It is GetFieldlong with
        ''' False for the plain property and the caller's flag for the overload.
        ''' </summary>
        Public Property [OneriDedRedd]() As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt760_003.OneriDedReddColumn), dt760_003.OneriDedReddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_003.OneriDedReddColumn), value, dt760_003.OneriDedReddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [OneriDedRedd](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt760_003.OneriDedReddColumn), dt760_003.OneriDedReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The name Oneri_c1 is used exactly as declared on the table. Both getters and the setter
        ''' refer to Oneri_c1Column.
        ''' </summary>
        Public Property [Oneri_c1]() As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt760_003.Oneri_c1Column), dt760_003.Oneri_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_003.Oneri_c1Column), value, dt760_003.Oneri_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [Oneri_c1](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt760_003.Oneri_c1Column), dt760_003.Oneri_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [OneriAltro]() As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt760_003.OneriAltroColumn), dt760_003.OneriAltroColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_003.OneriAltroColumn), value, dt760_003.OneriAltroColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [OneriAltro](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt760_003.OneriAltroColumn), dt760_003.OneriAltroColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' OneriTOT, like IntTOT and ImpIndedTOT, is not computed here from the other Oneri
        ''' columns. Each of them is set on its own.
        ''' </summary>
        Public Property [OneriTOT]() As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt760_003.OneriTOTColumn), dt760_003.OneriTOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_003.OneriTOTColumn), value, dt760_003.OneriTOTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [OneriTOT](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt760_003.OneriTOTColumn), dt760_003.OneriTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SpeseArt164 is the last column pair in this class. A new column added to the table needs
        ''' the same two properties appended after it: a read/write one using GetFieldlong with
        ''' False and SetField, and a read-only overload taking bolNegative.
        ''' </summary>
        Public Property [SpeseArt164]() As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt760_003.SpeseArt164Column), dt760_003.SpeseArt164Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_003.SpeseArt164Column), value, dt760_003.SpeseArt164Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [SpeseArt164](ByVal bolNegative As Boolean) As Long
            Get
                ' Like every flagged getter, this one returns straight from GetFieldlong without
                ' catching or changing any exception raised there.
                Return GetFieldlong(Of Object)(Me(dt760_003.SpeseArt164Column), dt760_003.SpeseArt164Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

    End Class
#End Region


End Class
