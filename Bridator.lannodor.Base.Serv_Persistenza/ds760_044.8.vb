' Exposes the cells of one row type in the dt760_044 table as typed Long and Short properties, so
' callers never touch the column objects or raw cell values themselves. Each getter reads the cell
' through the row's indexer with the matching column object and hands that value and the column
' name to GetFieldlong or GetFieldShort. Each setter hands the current cell, the new value and the
' column name to SetField, which does the writing. Most Long amounts also have a read-only
' overload taking a Boolean, which is forwarded unchanged as a third argument to GetFieldlong. No
' property reads or updates any other column.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_044
    Inherits DataSetBase

    Partial Public Class _760_044Row
        Inherits DataRowBase

#Region "Property"

        ''' <summary>
        ''' Parameterless form of the pattern used throughout: the getter returns whatever
        ''' GetFieldlong produces from the cell, so conversion and the result for an empty cell are
        ''' decided there, not here.
        ''' </summary>
        Public Property CostiAggDistr() As Long
            Get
                ' Me(column) indexes the row by the column object and yields the stored object;
                ' the column name travels alongside it because the helper receives only the value,
                ' not the column.
                Return GetFieldlong(Me(dt760_044.CostiAggDistrColumn), dt760_044.CostiAggDistrColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives the cell's current content as its first argument along with
                ' the new value, so any comparison between old and new values, or a change check,
                ' happens inside SetField.
                SetField(Me(dt760_044.CostiAggDistrColumn), Value, dt760_044.CostiAggDistrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overloads the property by parameter list; having only a Get makes it read-only, so
        ''' writing still goes through the parameterless form. CostiAggDistr(True) and
        ''' CostiAggDistr(False) read the same cell and differ only in the flag passed to
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property CostiAggDistr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.CostiAggDistrColumn), dt760_044.CostiAggDistrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same getter, setter and overload shape as CostiAggDistr, bound to CostiDistrColumn
        ''' instead.
        ''' </summary>
        Public Property CostiDistr() As Long
            Get
                Return GetFieldlong(Me(dt760_044.CostiDistrColumn), dt760_044.CostiDistrColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_044.CostiDistrColumn), Value, dt760_044.CostiDistrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Boolean is passed through without being checked or changed, so what a True value
        ''' does depends only on GetFieldlong.
        ''' </summary>
        Public ReadOnly Property CostiDistr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.CostiDistrColumn), dt760_044.CostiDistrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to CompAmmArt95c5Column; the value is stored as entered and nothing here checks it
        ''' against any other amount in the row.
        ''' </summary>
        Public Property CompAmmArt95c5() As Long
            Get
                Return GetFieldlong(Me(dt760_044.CompAmmArt95c5Column), dt760_044.CompAmmArt95c5Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_044.CompAmmArt95c5Column), Value, dt760_044.CompAmmArt95c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompAmmArt95c5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.CompAmmArt95c5Column), dt760_044.CompAmmArt95c5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Pattern as above over CompNoSociColumn; the setter takes any Long, including negative
        ''' values and zero.
        ''' </summary>
        Public Property CompNoSoci() As Long
            Get
                Return GetFieldlong(Me(dt760_044.CompNoSociColumn), dt760_044.CompNoSociColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_044.CompNoSociColumn), Value, dt760_044.CompNoSociColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompNoSoci(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.CompNoSociColumn), dt760_044.CompNoSociColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reads and writes CompProfColumn only; it is not linked to G15DiCuiProf, which is a
        ''' separate column with its own setter.
        ''' </summary>
        Public Property CompProf() As Long
            Get
                Return GetFieldlong(Me(dt760_044.CompProfColumn), dt760_044.CompProfColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_044.CompProfColumn), Value, dt760_044.CompProfColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompProf(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.CompProfColumn), dt760_044.CompProfColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to CompCoCoCoColumn; kept apart from G15CoCoCo, so writing one leaves the other
        ''' unchanged.
        ''' </summary>
        Public Property CompCoCoCo() As Long
            Get
                Return GetFieldlong(Me(dt760_044.CompCoCoCoColumn), dt760_044.CompCoCoCoColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_044.CompCoCoCoColumn), Value, dt760_044.CompCoCoCoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompCoCoCo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.CompCoCoCoColumn), dt760_044.CompCoCoCoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Uses the same Long accessor pair and Boolean overload as the other amounts, over
        ''' AltreSpeseLavDipColumn.
        ''' </summary>
        Public Property AltreSpeseLavDip() As Long
            Get
                Return GetFieldlong(Me(dt760_044.AltreSpeseLavDipColumn), dt760_044.AltreSpeseLavDipColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_044.AltreSpeseLavDipColumn), Value, dt760_044.AltreSpeseLavDipColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltreSpeseLavDip(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.AltreSpeseLavDipColumn), dt760_044.AltreSpeseLavDipColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short-typed counter read through GetFieldShort; unlike the Long amounts it has no
        ''' Boolean overload, so there is only one way to read it.
        ''' </summary>
        Public Property NumGGIta() As Short
            Get
                Return GetFieldShort(Me(dt760_044.NumGGItaColumn), dt760_044.NumGGItaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The setter accepts any Short, so no range check on the count happens at this
                ' level; callers must keep the value meaningful.
                SetField(Me(dt760_044.NumGGItaColumn), Value, dt760_044.NumGGItaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Pattern as NumGGIta over NumGGEstColumn; the two counts are separate columns, and
        ''' neither is derived from the other.
        ''' </summary>
        Public Property NumGGEst() As Short
            Get
                Return GetFieldShort(Me(dt760_044.NumGGEstColumn), dt760_044.NumGGEstColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_044.NumGGEstColumn), Value, dt760_044.NumGGEstColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long amount over SpeTrasCorrColumn with the usual read-only Boolean overload.
        ''' </summary>
        Public Property SpeTrasCorr() As Long
            Get
                Return GetFieldlong(Me(dt760_044.SpeTrasCorrColumn), dt760_044.SpeTrasCorrColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_044.SpeTrasCorrColumn), Value, dt760_044.SpeTrasCorrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeTrasCorr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.SpeTrasCorrColumn), dt760_044.SpeTrasCorrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short-typed and without a Boolean overload; although treated as a flag, the setter
        ''' stores any Short it is given, so the code does not hold the value to a fixed set.
        ''' </summary>
        Public Property FlagDedArt95c4() As Short
            Get
                Return GetFieldShort(Me(dt760_044.FlagDedArt95c4Column), dt760_044.FlagDedArt95c4Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_044.FlagDedArt95c4Column), Value, dt760_044.FlagDedArt95c4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Stored as its own column rather than computed: nothing in this row adds up the component
        ''' amounts, so a caller that changes a component must also set this value if it has to
        ''' match.
        ''' </summary>
        Public Property DedComplessiva() As Long
            Get
                Return GetFieldlong(Me(dt760_044.DedComplessivaColumn), dt760_044.DedComplessivaColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_044.DedComplessivaColumn), Value, dt760_044.DedComplessivaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload; it passes the flag through just as the other amount overloads do.
        ''' </summary>
        Public ReadOnly Property DedComplessiva(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.DedComplessivaColumn), dt760_044.DedComplessivaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This amount and the two that follow share the same G15 prefix and pattern; each reads
        ''' and writes only bridator own column.
        ''' </summary>
        Public Property G15SpeLavDip() As Long
            Get
                ' Getter for G15SpeLavDipColumn, built like the others from the cell value and the
                ' column name.
                Return GetFieldlong(Me(dt760_044.G15SpeLavDipColumn), dt760_044.G15SpeLavDipColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_044.G15SpeLavDipColumn), Value, dt760_044.G15SpeLavDipColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G15SpeLavDip(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.G15SpeLavDipColumn), dt760_044.G15SpeLavDipColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Second amount of the G15 group, over G15DiCuiProfColumn; the setter does not compare it
        ''' with G15SpeLavDip.
        ''' </summary>
        Public Property G15DiCuiProf() As Long
            Get
                Return GetFieldlong(Me(dt760_044.G15DiCuiProfColumn), dt760_044.G15DiCuiProfColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_044.G15DiCuiProfColumn), Value, dt760_044.G15DiCuiProfColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G15DiCuiProf(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.G15DiCuiProfColumn), dt760_044.G15DiCuiProfColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Third amount of the G15 group, with the same accessor pair and overload.
        ''' </summary>
        Public Property G15CoCoCo() As Long
            Get
                Return GetFieldlong(Me(dt760_044.G15CoCoCoColumn), dt760_044.G15CoCoCoColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_044.G15CoCoCoColumn), Value, dt760_044.G15CoCoCoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G15CoCoCo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.G15CoCoCoColumn), dt760_044.G15CoCoCoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A plain stored column: setting the G15 amounts or AltreSpeseLavDip does not refresh this
        ''' total, and reading it does not add them up.
        ''' </summary>
        Public Property TotSpeseLavDip() As Long
            Get
                Return GetFieldlong(Me(dt760_044.TotSpeseLavDipColumn), dt760_044.TotSpeseLavDipColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_044.TotSpeseLavDipColumn), Value, dt760_044.TotSpeseLavDipColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotSpeseLavDip(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.TotSpeseLavDipColumn), dt760_044.TotSpeseLavDipColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long amount over UtiliAssociatiColumn, following the shared getter and setter pattern.
        ''' </summary>
        Public Property UtiliAssociati() As Long
            Get
                Return GetFieldlong(Me(dt760_044.UtiliAssociatiColumn), dt760_044.UtiliAssociatiColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_044.UtiliAssociatiColumn), Value, dt760_044.UtiliAssociatiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property UtiliAssociati(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.UtiliAssociatiColumn), dt760_044.UtiliAssociatiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Stored independently of AmmBeniMobili and BeniNoSupEuro516; the row does not sum or cap
        ''' them.
        ''' </summary>
        Public Property QuoteAmmortamento() As Long
            Get
                Return GetFieldlong(Me(dt760_044.QuoteAmmortamentoColumn), dt760_044.QuoteAmmortamentoColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_044.QuoteAmmortamentoColumn), Value, dt760_044.QuoteAmmortamentoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoteAmmortamento(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.QuoteAmmortamentoColumn), dt760_044.QuoteAmmortamentoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Accessor pair and Boolean overload over AmmBeniMobiliColumn.
        ''' </summary>
        Public Property AmmBeniMobili() As Long
            Get
                Return GetFieldlong(Me(dt760_044.AmmBeniMobiliColumn), dt760_044.AmmBeniMobiliColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_044.AmmBeniMobiliColumn), Value, dt760_044.AmmBeniMobiliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AmmBeniMobili(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.AmmBeniMobiliColumn), dt760_044.AmmBeniMobiliColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Long pattern over BeniNoSupEuro516Column; the digits in the name belong to the
        ''' column name only, and no threshold is applied to the stored value here.
        ''' </summary>
        Public Property BeniNoSupEuro516() As Long
            Get
                Return GetFieldlong(Me(dt760_044.BeniNoSupEuro516Column), dt760_044.BeniNoSupEuro516Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_044.BeniNoSupEuro516Column), Value, dt760_044.BeniNoSupEuro516Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last read-only overload, built the same way as the others: same cell and column name,
        ''' with the flag added as the third argument.
        ''' </summary>
        Public ReadOnly Property BeniNoSupEuro516(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.BeniNoSupEuro516Column), dt760_044.BeniNoSupEuro516Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

    End Class

End Class
