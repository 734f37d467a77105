' Gives typed access to the cells of one row of the dt760_063 table by extending the partial row
' class _760_063Row. Reads go through DataRowBase's GetFieldlong, which receives the raw cell
' value from the row indexer, the column's name and a Boolean flag. Writes go through SetField,
' which receives the current cell, the new value and the column name. Every column from
' S98AttFinNoImm through S112_c2Costi has two properties: a read/write one that fixes the flag at
' False, and a read-only overload where the caller chooses it. NumModRiqEne is the exception, a
' Short read through GetFieldShort with no flag. With Option Strict Off, implicit narrowing
' conversions and late binding compile in this file, so type mismatches surface only at run time.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_063
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

   
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_063Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read-only overload for S97AltriCred. The caller's bolNegative reaches GetFieldlong
        ''' unchanged as its third argument, so the same stored cell can yield different results
        ''' depending on the flag.
        ''' </summary>
        Public ReadOnly Property S97AltriCred(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) indexes the DataRow by the DataColumn object rather than by name, so
                ' the lookup never depends on the name string. A DataRow throws if the column
                ' belongs to a different table.
                Return Me.GetFieldlong(Me(Me.dt760_063.S97AltriCredColumn), Me.dt760_063.S97AltriCredColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reading S98AttFinNoImm with no argument gives the same result as S98AttFinNoImm(False),
        ''' because both getters pass the same cell and column name and differ only in the
        ''' hard-coded flag.
        ''' </summary>
        Public Property S98AttFinNoImm() As Long
            Get
                ' The flag is fixed at False, so this form can never request the True behaviour of
                ' GetFieldlong; callers who need it must use the overload below.
                Return Me.GetFieldlong(Me(Me.dt760_063.S98AttFinNoImmColumn), Me.dt760_063.S98AttFinNoImmColumn.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                ' Every setter in this class passes its arguments to SetField in the same order:
                ' current cell value, new value, column name. Any column added here should keep
                ' that order.
                Me.SetField(Me(Me.dt760_063.S98AttFinNoImmColumn), value, Me.dt760_063.S98AttFinNoImmColumn.ColumnName)

            End Set
        End Property
        ''' <summary>
        ''' VB distinguishes this overload by its parameter list. Writing S98AttFinNoImm(True)
        ''' therefore binds to this read-only form, and assigning to it does not compile.
        ''' </summary>
        Public ReadOnly Property S98AttFinNoImm(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S98AttFinNoImmColumn), Me.dt760_063.S98AttFinNoImmColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S99DispLiq follows the same read/write pair pattern: the getter passes False, and the
        ''' setter writes through SetField.
        ''' </summary>
        Public Property S99DispLiq() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S99DispLiqColumn), Me.dt760_063.S99DispLiqColumn.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_063.S99DispLiqColumn), value, Me.dt760_063.S99DispLiqColumn.ColumnName)

            End Set
        End Property
        ''' <summary>
        ''' The bolNegative overload of S99DispLiq; the flag is forwarded untouched to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property S99DispLiq(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S99DispLiqColumn), Me.dt760_063.S99DispLiqColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S100RatRiscAtt is another Long column with the same paired getter, setter and flag
        ''' overload.
        ''' </summary>
        Public Property S100RatRiscAtt() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S100RatRiscAttColumn), Me.dt760_063.S100RatRiscAttColumn.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_063.S100RatRiscAttColumn), value, Me.dt760_063.S100RatRiscAttColumn.ColumnName)

            End Set
        End Property
        Public ReadOnly Property S100RatRiscAtt(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S100RatRiscAttColumn), Me.dt760_063.S100RatRiscAttColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S101TotAttivo is stored as its own column. Nothing in this class computes it from other
        ''' columns, so it holds only what was assigned or loaded.
        ''' </summary>
        Public Property S101TotAttivo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S101TotAttivoColumn), Me.dt760_063.S101TotAttivoColumn.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_063.S101TotAttivoColumn), value, Me.dt760_063.S101TotAttivoColumn.ColumnName)

            End Set
        End Property
        Public ReadOnly Property S101TotAttivo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S101TotAttivoColumn), Me.dt760_063.S101TotAttivoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PNDaContab and DiffArrotondamento, unlike their neighbours, carry no S-number prefix but
        ''' use the same access pattern.
        ''' </summary>
        Public Property PNDaContab() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.PNDaContabColumn), Me.dt760_063.PNDaContabColumn.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_063.PNDaContabColumn), value, Me.dt760_063.PNDaContabColumn.ColumnName)

            End Set
        End Property
        Public ReadOnly Property PNDaContab(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.PNDaContabColumn), Me.dt760_063.PNDaContabColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' DiffArrotondamento is read and written like any other Long column here; this class
        ''' applies no rounding of its own.
        ''' </summary>
        Public Property DiffArrotondamento() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.DiffArrotondamentoColumn), Me.dt760_063.DiffArrotondamentoColumn.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_063.DiffArrotondamentoColumn), value, Me.dt760_063.DiffArrotondamentoColumn.ColumnName)

            End Set
        End Property
        Public ReadOnly Property DiffArrotondamento(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.DiffArrotondamentoColumn), Me.dt760_063.DiffArrotondamentoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S102PN follows the standard pair: a read/write form passing False and a read-only form
        ''' with the caller's flag.
        ''' </summary>
        Public Property S102PN() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S102PNColumn), Me.dt760_063.S102PNColumn.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_063.S102PNColumn), value, Me.dt760_063.S102PNColumn.ColumnName)

            End Set
        End Property
        Public ReadOnly Property S102PN(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S102PNColumn), Me.dt760_063.S102PNColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S103FdoRisc has the same read/write plus flag-overload layout.
        ''' </summary>
        Public Property S103FdoRisc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S103FdoRiscColumn), Me.dt760_063.S103FdoRiscColumn.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_063.S103FdoRiscColumn), value, Me.dt760_063.S103FdoRiscColumn.ColumnName)

            End Set
        End Property
        Public ReadOnly Property S103FdoRisc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S103FdoRiscColumn), Me.dt760_063.S103FdoRiscColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S104TFR is read with the flag at False unless the overload below is used.
        ''' </summary>
        Public Property S104TFR() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S104TFRColumn), Me.dt760_063.S104TFRColumn.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_063.S104TFRColumn), value, Me.dt760_063.S104TFRColumn.ColumnName)

            End Set
        End Property
        Public ReadOnly Property S104TFR(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S104TFRColumn), Me.dt760_063.S104TFRColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S105DebEntro12 and S106DebOltre12 are two independent columns. This class does not check
        ''' them against each other or against any total.
        ''' </summary>
        Public Property S105DebEntro12() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S105DebEntro12Column), Me.dt760_063.S105DebEntro12Column.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_063.S105DebEntro12Column), value, Me.dt760_063.S105DebEntro12Column.ColumnName)

            End Set
        End Property
        Public ReadOnly Property S105DebEntro12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S105DebEntro12Column), Me.dt760_063.S105DebEntro12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S106DebOltre12() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S106DebOltre12Column), Me.dt760_063.S106DebOltre12Column.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_063.S106DebOltre12Column), value, Me.dt760_063.S106DebOltre12Column.ColumnName)

            End Set
        End Property
        Public ReadOnly Property S106DebOltre12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S106DebOltre12Column), Me.dt760_063.S106DebOltre12Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S107DebFor uses the standard Long pair.
        ''' </summary>
        Public Property S107DebFor() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S107DebForColumn), Me.dt760_063.S107DebForColumn.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_063.S107DebForColumn), value, Me.dt760_063.S107DebForColumn.ColumnName)

            End Set
        End Property
        Public ReadOnly Property S107DebFor(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S107DebForColumn), Me.dt760_063.S107DebForColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S108AltriDeb uses the standard Long pair.
        ''' </summary>
        Public Property S108AltriDeb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S108AltriDebColumn), Me.dt760_063.S108AltriDebColumn.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_063.S108AltriDebColumn), value, Me.dt760_063.S108AltriDebColumn.ColumnName)

            End Set
        End Property
        Public ReadOnly Property S108AltriDeb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S108AltriDebColumn), Me.dt760_063.S108AltriDebColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S109RatRiscPass uses the standard Long pair.
        ''' </summary>
        Public Property S109RatRiscPass() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S109RatRiscPassColumn), Me.dt760_063.S109RatRiscPassColumn.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_063.S109RatRiscPassColumn), value, Me.dt760_063.S109RatRiscPassColumn.ColumnName)

            End Set
        End Property
        Public ReadOnly Property S109RatRiscPass(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S109RatRiscPassColumn), Me.dt760_063.S109RatRiscPassColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S110TotPassivo is stored directly, like S101TotAttivo. Nothing here checks that it
        ''' equals the individual liability columns.
        ''' </summary>
        Public Property S110TotPassivo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S110TotPassivoColumn), Me.dt760_063.S110TotPassivoColumn.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_063.S110TotPassivoColumn), value, Me.dt760_063.S110TotPassivoColumn.ColumnName)

            End Set
        End Property
        Public ReadOnly Property S110TotPassivo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S110TotPassivoColumn), Me.dt760_063.S110TotPassivoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S111Ric uses the standard Long pair.
        ''' </summary>
        Public Property S111Ric() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S111RicColumn), Me.dt760_063.S111RicColumn.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_063.S111RicColumn), value, Me.dt760_063.S111RicColumn.ColumnName)

            End Set
        End Property
        Public ReadOnly Property S111Ric(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S111RicColumn), Me.dt760_063.S111RicColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The suffixed name is used as it stands. This column is separate from S112_c2Costi, and
        ''' each has bridator own table column.
        ''' </summary>
        Public Property S112_c1CostiDip() As Long
            Get
                ' The column object S112_c1CostiDipColumn supplies both the indexer key and the
                ' name string, so the two always refer to the same column.
                Return Me.GetFieldlong(Me(Me.dt760_063.S112_c1CostiDipColumn), Me.dt760_063.S112_c1CostiDipColumn.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_063.S112_c1CostiDipColumn), value, Me.dt760_063.S112_c1CostiDipColumn.ColumnName)

            End Set
        End Property
        Public ReadOnly Property S112_c1CostiDip(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S112_c1CostiDipColumn), Me.dt760_063.S112_c1CostiDipColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S112_c2Costi reads and writes its own column, independent of S112_c1CostiDip.
        ''' </summary>
        Public Property S112_c2Costi() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S112_c2CostiColumn), Me.dt760_063.S112_c2CostiColumn.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_063.S112_c2CostiColumn), value, Me.dt760_063.S112_c2CostiColumn.ColumnName)

            End Set
        End Property
        Public ReadOnly Property S112_c2Costi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_063.S112_c2CostiColumn), Me.dt760_063.S112_c2CostiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' NumModRiqEne breaks the pattern: it is typed Short and has no bolNegative overload, so
        ''' there is no caller-chosen flag variant.
        ''' </summary>
        Public Property NumModRiqEne() As Short
            Get
                ' GetFieldShort takes only the cell and the column name, with no third argument,
                ' unlike every GetFieldlong call above.
                Return Me.GetFieldShort(Me(Me.dt760_063.NumModRiqEneColumn), Me.dt760_063.NumModRiqEneColumn.ColumnName)

            End Get
            Set(ByVal value As Short)
                ' The value is a Short, so a wider number assigned here must fit from -32768 to
                ' 32767. Under Option Strict Off an implicit narrowing from Integer compiles, but
                ' it throws an OverflowException at run time when out of range.
                Me.SetField(Me(Me.dt760_063.NumModRiqEneColumn), value, Me.dt760_063.NumModRiqEneColumn.ColumnName)

            End Set
        End Property

    End Class

End Class
