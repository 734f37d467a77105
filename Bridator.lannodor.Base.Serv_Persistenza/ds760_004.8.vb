' Exposes the Int64 amount columns of the _760_004 row of the ds760_004 dataset as typed
' properties, adding to the partial classes built on DataSetBase and DataRowBase. For most columns
' there is a pair: a read/write property that reads through MyBase.GetFieldlong with the flag
' fixed to False and writes through MyBase.SetField, and a read-only overload that passes the
' caller's Boolean to Me.GetFieldlong. Every accessor finds its column through dt760_004, reads
' the current field with the row's default indexer and hands the column name along with it. The
' properties keep no state of their own: all values live in the row's columns, and totals are
' stored rather than derived.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_004
    Inherits DataSetBase

    Partial Public Class _760_004Row
        Inherits DataRowBase
        ''' <summary>
        ''' Only the flag-taking form of SpeseNewCostDed appears here, so each read of this column
        ''' chooses the flag explicitly. Passing False gives the same arguments that the plain
        ''' getters below use.
        ''' </summary>
        Public Overloads ReadOnly Property SpeseNewCostDed(ByVal bolNegative As Boolean) As Int64
            Get
                ' Me.GetFieldlong binds to the most derived GetFieldlong visible from this row,
                ' whereas the plain getters call MyBase.GetFieldlong and skip any override or
                ' shadow declared in this class. If such a member is added, the two forms of one
                ' property can return different results.
                Return Me.GetFieldlong(Me(Me.dt760_004.SpeseNewCostDedColumn), Me.dt760_004.SpeseNewCostDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the pattern for every amount below. The getter fixes the sign flag to False, and
        ''' the setter stores the value as given, with no sign handling on write. Overloads lets the
        ''' property share bridator name with the read-only form that takes the flag.
        ''' </summary>
        Public Overloads Property SpeAlb As Int64
            Get
                ' Me(column) reads the field value through the row's default indexer before the
                ' call, and the column name is passed alongside it. The getter adds no conversion
                ' or check of its own, so any handling of empty or missing values rests with
                ' GetFieldlong.
                Return MyBase.GetFieldlong(Me(Me.dt760_004.SpeAlbColumn), Me.dt760_004.SpeAlbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The setter adds no range or sign check. A negative Int64 is passed through as
                ' is, and whatever validation applies happens inside SetField.
                MyBase.SetField(Me(Me.dt760_004.SpeAlbColumn), value, Me.dt760_004.SpeAlbColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only, so it cannot be assigned. SpeAlb(True) and SpeAlb(False) read the same column
        ''' and differ only in the flag GetFieldlong receives. SpeAlb(False) matches the plain
        ''' SpeAlb getter except for the Me versus MyBase dispatch.
        ''' </summary>
        Public Overloads ReadOnly Property SpeAlb(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.SpeAlbColumn), Me.dt760_004.SpeAlbColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' SpeAlbDed has its own column, so writing SpeAlb leaves it unchanged and vice versa. For
        ''' instance, assigning SpeAlb = 1000 does not put any part of that amount into SpeAlbDed.
        ''' </summary>
        Public Overloads Property SpeAlbDed As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_004.SpeAlbDedColumn), Me.dt760_004.SpeAlbDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(Me.dt760_004.SpeAlbDedColumn), value, Me.dt760_004.SpeAlbDedColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property SpeAlbDed(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.SpeAlbDedColumn), Me.dt760_004.SpeAlbDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' SpeRappAltA follows the same pair pattern and is one of the values stored beside
        ''' TotSpeRapp. Code that changes it must also write TotSpeRapp if the stored total is to
        ''' match.
        ''' </summary>
        Public Overloads Property SpeRappAltA As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_004.SpeRappAltAColumn), Me.dt760_004.SpeRappAltAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(Me.dt760_004.SpeRappAltAColumn), value, Me.dt760_004.SpeRappAltAColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property SpeRappAltA(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.SpeRappAltAColumn), Me.dt760_004.SpeRappAltAColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TotSpeRapp reads and writes bridator own column, and nothing in this row computes it from
        ''' SpeAlb, SpeAlbDed or SpeRappAltA. The total is set through bridator own setter like any other
        ''' amount.
        ''' </summary>
        Public Overloads Property TotSpeRapp As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_004.TotSpeRappColumn), Me.dt760_004.TotSpeRappColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(Me.dt760_004.TotSpeRappColumn), value, Me.dt760_004.TotSpeRappColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotSpeRapp(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.TotSpeRappColumn), Me.dt760_004.TotSpeRappColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' DedAttAgrit, IrapVirtuale10 and the following amounts use the same getter, setter and
        ''' flag-overload shape. A change to the access pattern has to be repeated on every pair to
        ''' keep their behaviour aligned.
        ''' </summary>
        Public Overloads Property DedAttAgrit As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_004.DedAttAgritColumn), Me.dt760_004.DedAttAgritColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(Me.dt760_004.DedAttAgritColumn), value, Me.dt760_004.DedAttAgritColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property DedAttAgrit(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.DedAttAgritColumn), Me.dt760_004.DedAttAgritColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' IrapVirtuale10 is used as it stands. Its trailing digits belong to the column name and
        ''' take no part in the value read or written.
        ''' </summary>
        Public Overloads Property IrapVirtuale10 As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_004.IrapVirtuale10Column), Me.dt760_004.IrapVirtuale10Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(Me.dt760_004.IrapVirtuale10Column), value, Me.dt760_004.IrapVirtuale10Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property IrapVirtuale10(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.IrapVirtuale10Column), Me.dt760_004.IrapVirtuale10Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TotAltriCompNeg and TotCompNeg below are separate columns with no link in this row.
        ''' Setting TotAltriCompNeg to 500 leaves TotCompNeg at whatever it held before.
        ''' </summary>
        Public Overloads Property TotAltriCompNeg As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_004.TotAltriCompNegColumn), Me.dt760_004.TotAltriCompNegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(Me.dt760_004.TotAltriCompNegColumn), value, Me.dt760_004.TotAltriCompNegColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotAltriCompNeg(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.TotAltriCompNegColumn), Me.dt760_004.TotAltriCompNegColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property TotCompNeg As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_004.TotCompNegColumn), Me.dt760_004.TotCompNegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(Me.dt760_004.TotCompNegColumn), value, Me.dt760_004.TotCompNegColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotCompNeg(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.TotCompNegColumn), Me.dt760_004.TotCompNegColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ReddDetAltro, BonusCap and RetiImprese are plain stored amounts. Each setter writes only
        ''' its own column, so editing one leaves the other two and ReddDetTOT as they were.
        ''' </summary>
        Public Overloads Property ReddDetAltro As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_004.ReddDetAltroColumn), Me.dt760_004.ReddDetAltroColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(Me.dt760_004.ReddDetAltroColumn), value, Me.dt760_004.ReddDetAltroColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ReddDetAltro(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.ReddDetAltroColumn), Me.dt760_004.ReddDetAltroColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property BonusCap As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_004.BonusCapColumn), Me.dt760_004.BonusCapColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(Me.dt760_004.BonusCapColumn), value, Me.dt760_004.BonusCapColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property BonusCap(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.BonusCapColumn), Me.dt760_004.BonusCapColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Values are Int64 and these properties do no arithmetic. Overflow can arise only where
        ''' other code adds such amounts, for example when building a figure to store in ReddDetTOT.
        ''' </summary>
        Public Overloads Property RetiImprese As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_004.RetiImpreseColumn), Me.dt760_004.RetiImpreseColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(Me.dt760_004.RetiImpreseColumn), value, Me.dt760_004.RetiImpreseColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property RetiImprese(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.RetiImpreseColumn), Me.dt760_004.RetiImpreseColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ReddDetTOT is a stored amount, not a sum the row computes from ReddDetAltro, BonusCap or
        ''' RetiImprese. Reading it returns whatever was last written to bridator column.
        ''' </summary>
        Public Overloads Property ReddDetTOT As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_004.ReddDetTOTColumn), Me.dt760_004.ReddDetTOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(Me.dt760_004.ReddDetTOTColumn), value, Me.dt760_004.ReddDetTOTColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ReddDetTOT(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.ReddDetTOTColumn), Me.dt760_004.ReddDetTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Differenza is stored like the others, not derived from any two properties here. With two
        ''' amounts of, say, 900 and 600, it reads 300 only if 300 was written to it.
        ''' </summary>
        Public Overloads Property Differenza As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_004.DifferenzaColumn), Me.dt760_004.DifferenzaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(Me.dt760_004.DifferenzaColumn), value, Me.dt760_004.DifferenzaColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Differenza(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.DifferenzaColumn), Me.dt760_004.DifferenzaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property ReddPart_c1 As Int64
            Get
                ' The name passed to GetFieldlong and SetField comes from the column object's
                ' ColumnName. It therefore stays consistent with the table even where a property
                ' name and its column's name differ.
                Return MyBase.GetFieldlong(Me(Me.dt760_004.ReddPart_c1Column), Me.dt760_004.ReddPart_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(Me.dt760_004.ReddPart_c1Column), value, Me.dt760_004.ReddPart_c1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ReddPart_c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.ReddPart_c1Column), Me.dt760_004.ReddPart_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property ReddPart_c2 As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_004.ReddPart_c2Column), Me.dt760_004.ReddPart_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(Me.dt760_004.ReddPart_c2Column), value, Me.dt760_004.ReddPart_c2Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ReddPart_c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.ReddPart_c2Column), Me.dt760_004.ReddPart_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property ReddPart_c3 As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_004.ReddPart_c3Column), Me.dt760_004.ReddPart_c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(Me.dt760_004.ReddPart_c3Column), value, Me.dt760_004.ReddPart_c3Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ReddPart_c3(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.ReddPart_c3Column), Me.dt760_004.ReddPart_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ReddPart_TOT is bridator own column rather than a computed sum of ReddPart_c1 to ReddPart_c3.
        ''' For example, with 100, 200 and 300 in the three parts, reading this property returns 600
        ''' only if 600 has been assigned here.
        ''' </summary>
        Public Overloads Property ReddPart_TOT As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_004.ReddPart_TOTColumn), Me.dt760_004.ReddPart_TOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The setter accepts any Int64, including one that differs from the sum of the
                ' three parts. Nothing here rejects such a mismatch.
                MyBase.SetField(Me(Me.dt760_004.ReddPart_TOTColumn), value, Me.dt760_004.ReddPart_TOTColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ReddPart_TOT(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.ReddPart_TOTColumn), Me.dt760_004.ReddPart_TOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' PerdPart_c1 and PerdPart_c2 use the same pattern as the ReddPart parts, but for separate
        ''' columns. No total for them is computed in this row.
        ''' </summary>
        Public Overloads Property PerdPart_c1 As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_004.PerdPart_c1Column), Me.dt760_004.PerdPart_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(Me.dt760_004.PerdPart_c1Column), value, Me.dt760_004.PerdPart_c1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property PerdPart_c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.PerdPart_c1Column), Me.dt760_004.PerdPart_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Only the plain form of PerdPart_c2 appears here. Reads through it pass False, and the
        ''' caller cannot choose the flag for this column.
        ''' </summary>
        Public Overloads Property PerdPart_c2 As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_004.PerdPart_c2Column), Me.dt760_004.PerdPart_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(Me.dt760_004.PerdPart_c2Column), value, Me.dt760_004.PerdPart_c2Column.ColumnName)
            End Set
        End Property
    End Class   'chiude la classe datarow

End Class
