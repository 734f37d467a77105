' Gives the row type nested in ds760_072 typed access to single columns of the current row, using
' helpers inherited from DataRowBase. Each getter fetches the raw value with the row indexer
' Me(column) and passes it, together with that column's ColumnName, to GetFieldlong or
' GetFieldShort. Each setter passes the current value, the new value and the column name to
' SetField. Long columns come in pairs of the same name: a read-write property that passes False
' as bolNegative, and a read-only overload that passes the caller's bolNegative through. Short
' flag columns have only the read-write form. No property reads or writes more than one column, so
' related values stay in step only if callers set each one.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_072
    Inherits DataSetBase


    Partial Public Class _760_072Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read-only and keyed by bolNegative, which goes unchanged to GetFieldlong as its third
        ''' argument. What GetFieldlong does with it decides the returned Long; this property adds
        ''' no logic of its own.
        ''' </summary>
        Public Overloads ReadOnly Property AmmNoDed104(ByVal bolNegative As Boolean) As Long
            Get
                ' The column object comes from dt760_072 rather than a string literal, so the
                ' indexer lookup and the name passed alongside always refer to the same column. In
                ' ADO.NET, reading a field of a deleted row through the default indexer throws
                ' before GetFieldlong is reached.
                Return GetFieldlong(Me(dt760_072.AmmNoDed104Column), dt760_072.AmmNoDed104Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This parameterless form reads exactly as AltriAmmoInded(False) does. VB picks it for
        ''' plain reads and for every assignment, because the bolNegative overload is ReadOnly and
        ''' cannot be assigned to.
        ''' </summary>
        Public Property AltriAmmoInded() As Long
            Get
                Return GetFieldlong(Me(dt760_072.AltriAmmoIndedColumn), dt760_072.AltriAmmoIndedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Me(column) is evaluated before SetField runs, so SetField receives the old value
                ' alongside Value. A DBNull field arrives as DBNull.Value, not as zero.
                SetField(Me(dt760_072.AltriAmmoIndedColumn), Value, dt760_072.AltriAmmoIndedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' For example, row.AltriAmmoInded(True) and row.AltriAmmoInded read the same column and
        ''' differ only in the flag handed to GetFieldlong: True here, False there.
        ''' </summary>
        Public ReadOnly Property AltriAmmoInded(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.AltriAmmoIndedColumn), dt760_072.AltriAmmoIndedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property FlagAmmInded() As Short
            Get
                ' No bolNegative overload exists for flags, because GetFieldShort takes only the
                ' raw value and the column name.
                Return GetFieldShort(Me(dt760_072.FlagAmmIndedColumn), dt760_072.FlagAmmIndedColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Value is a Short, so a Long or Integer argument must fit -32768 to 32767.
                ' Outside that range, the narrowing fails at run time with an OverflowException
                ' under Option Strict Off, and is rejected at compile time under Option Strict On.
                SetField(Me(dt760_072.FlagAmmIndedColumn), Value, dt760_072.FlagAmmIndedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This total reads and writes only bridator own column. It is not computed here from
        ''' AmmNoDed104 or AltriAmmoInded, so changing either leaves it as it was.
        ''' </summary>
        Public Property AmmNoDedTOT() As Long
            Get
                Return GetFieldlong(Me(dt760_072.AmmNoDedTOTColumn), dt760_072.AmmNoDedTOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.AmmNoDedTOTColumn), Value, dt760_072.AmmNoDedTOTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AmmNoDedTOT(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing True here still reads only the stored total, with bolNegative forwarded
                ' as for the other columns.
                Return GetFieldlong(Me(dt760_072.AmmNoDedTOTColumn), dt760_072.AmmNoDedTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VariazExArt_c1, _c2 and _c3 each map to their own column through the same pair pattern,
        ''' so writing one never changes the other two or VariazExArt_TOT.
        ''' </summary>
        Public Property VariazExArt_c1() As Long
            Get
                Return GetFieldlong(Me(dt760_072.VariazExArt_c1Column), dt760_072.VariazExArt_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.VariazExArt_c1Column), Value, dt760_072.VariazExArt_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VariazExArt_c1(ByVal bolNegative As Boolean) As Long
            Get
                ' Same column as the parameterless VariazExArt_c1, with the caller's flag in place
                ' of False.
                Return GetFieldlong(Me(dt760_072.VariazExArt_c1Column), dt760_072.VariazExArt_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VariazExArt_c2() As Long
            Get
                Return GetFieldlong(Me(dt760_072.VariazExArt_c2Column), dt760_072.VariazExArt_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.VariazExArt_c2Column), Value, dt760_072.VariazExArt_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VariazExArt_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.VariazExArt_c2Column), dt760_072.VariazExArt_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VariazExArt_c3() As Long
            Get
                Return GetFieldlong(Me(dt760_072.VariazExArt_c3Column), dt760_072.VariazExArt_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.VariazExArt_c3Column), Value, dt760_072.VariazExArt_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VariazExArt_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.VariazExArt_c3Column), dt760_072.VariazExArt_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is a Short flag like FlagAmmInded, stored in bridator own column. It is written
        ''' independently of VariazExArt_c1 to VariazExArt_c3, and nothing here checks it against
        ''' them.
        ''' </summary>
        Public Property FlagExArt118e123() As Short
            Get
                Return GetFieldShort(Me(dt760_072.FlagExArt118e123Column), dt760_072.FlagExArt118e123Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_072.FlagExArt118e123Column), Value, dt760_072.FlagExArt118e123Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VariazExArt_TOT holds its own stored value. A caller that changes any of VariazExArt_c1
        ''' to _c3 and needs the total to agree must set this property too.
        ''' </summary>
        Public Property VariazExArt_TOT() As Long
            Get
                Return GetFieldlong(Me(dt760_072.VariazExArt_TOTColumn), dt760_072.VariazExArt_TOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Any Long is accepted, including negatives and zero; no range check happens
                ' before SetField.
                SetField(Me(dt760_072.VariazExArt_TOTColumn), Value, dt760_072.VariazExArt_TOTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VariazExArt_TOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.VariazExArt_TOTColumn), dt760_072.VariazExArt_TOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SpeDedParziale and SpeDedParziale75 are separate columns, and neither value is scaled or
        ''' derived from the other here.
        ''' </summary>
        Public Property SpeDedParziale() As Long
            Get
                Return GetFieldlong(Me(dt760_072.SpeDedParzialeColumn), dt760_072.SpeDedParzialeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.SpeDedParzialeColumn), Value, dt760_072.SpeDedParzialeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeDedParziale(ByVal bolNegative As Boolean) As Long
            Get
                ' Read-only variant: the only difference from the getter above is that bolNegative
                ' replaces the fixed False.
                Return GetFieldlong(Me(dt760_072.SpeDedParzialeColumn), dt760_072.SpeDedParzialeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeDedParziale75() As Long
            Get
                Return GetFieldlong(Me(dt760_072.SpeDedParziale75Column), dt760_072.SpeDedParziale75Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.SpeDedParziale75Column), Value, dt760_072.SpeDedParziale75Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeDedParziale75(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.SpeDedParziale75Column), dt760_072.SpeDedParziale75Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SpeAlb follows the Long pair pattern, with its own column and no link to the SpeRapp
        ''' properties.
        ''' </summary>
        Public Property SpeAlb() As Long
            Get
                Return GetFieldlong(Me(dt760_072.SpeAlbColumn), dt760_072.SpeAlbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.SpeAlbColumn), Value, dt760_072.SpeAlbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeAlb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.SpeAlbColumn), dt760_072.SpeAlbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SpeRappInded and SpeRappDed100 are independent columns. Setting one leaves the other
        ''' unchanged, and neither is checked against RapprLimDed.
        ''' </summary>
        Public Property SpeRappInded() As Long
            Get
                Return GetFieldlong(Me(dt760_072.SpeRappIndedColumn), dt760_072.SpeRappIndedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.SpeRappIndedColumn), Value, dt760_072.SpeRappIndedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeRappInded(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.SpeRappIndedColumn), dt760_072.SpeRappIndedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeRappDed100() As Long
            Get
                Return GetFieldlong(Me(dt760_072.SpeRappDed100Column), dt760_072.SpeRappDed100Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.SpeRappDed100Column), Value, dt760_072.SpeRappDed100Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeRappDed100(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.SpeRappDed100Column), dt760_072.SpeRappDed100Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SpeseNewCost, RicGestCaratt, RapprLimDed, SpesePiuEs, CostiInd and AltreSpSost repeat
        ''' the pair pattern with no validation in either direction. Any Long goes straight to
        ''' SetField, and any stored value comes back through GetFieldlong.
        ''' </summary>
        Public Property SpeseNewCost() As Long
            Get
                Return GetFieldlong(Me(dt760_072.SpeseNewCostColumn), dt760_072.SpeseNewCostColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.SpeseNewCostColumn), Value, dt760_072.SpeseNewCostColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeseNewCost(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.SpeseNewCostColumn), dt760_072.SpeseNewCostColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RicGestCaratt() As Long
            Get
                Return GetFieldlong(Me(dt760_072.RicGestCarattColumn), dt760_072.RicGestCarattColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.RicGestCarattColumn), Value, dt760_072.RicGestCarattColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RicGestCaratt(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.RicGestCarattColumn), dt760_072.RicGestCarattColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RapprLimDed() As Long
            Get
                Return GetFieldlong(Me(dt760_072.RapprLimDedColumn), dt760_072.RapprLimDedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing a limit here neither clamps nor revisits the SpeRapp columns; each is
                ' stored as given.
                SetField(Me(dt760_072.RapprLimDedColumn), Value, dt760_072.RapprLimDedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RapprLimDed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.RapprLimDedColumn), dt760_072.RapprLimDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpesePiuEs() As Long
            Get
                Return GetFieldlong(Me(dt760_072.SpesePiuEsColumn), dt760_072.SpesePiuEsColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.SpesePiuEsColumn), Value, dt760_072.SpesePiuEsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpesePiuEs(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.SpesePiuEsColumn), dt760_072.SpesePiuEsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CostiInd() As Long
            Get
                Return GetFieldlong(Me(dt760_072.CostiIndColumn), dt760_072.CostiIndColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.CostiIndColumn), Value, dt760_072.CostiIndColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CostiInd(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.CostiIndColumn), dt760_072.CostiIndColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' When adding a column, declare both forms against its dt760_072 column. Keep False in the
        ''' parameterless getter so that plain reads behave like every other pair in this row.
        ''' </summary>
        Public Property AltreSpSost() As Long
            Get
                Return GetFieldlong(Me(dt760_072.AltreSpSostColumn), dt760_072.AltreSpSostColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.AltreSpSostColumn), Value, dt760_072.AltreSpSostColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltreSpSost(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is forwarded untouched, as in every other read-only overload of this
                ' row type.
                Return GetFieldlong(Me(dt760_072.AltreSpSostColumn), dt760_072.AltreSpSostColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
