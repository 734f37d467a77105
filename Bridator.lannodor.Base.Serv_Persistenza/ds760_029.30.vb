Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_029
    Inherits DataSetBase

    Partial Public Class _760_029Row
        Inherits DataRowBase

        ''' <summary>
        ''' This is the only field that is not an amount. It is a 16-bit value read through
        ''' GetFieldShort. Unlike the Int64 amounts that follow, it has no bolNegative option and no
        ''' read-only overload.
        ''' </summary>
        Public Property Q62ReddFlag() As Int16
            Get
                ' The column name is taken from the column object itself. Renaming the column in
                ' the table therefore changes what is passed here without any edit to this line.
                Return GetFieldShort(Me(Me.dt760_029.Q62ReddFlagColumn), Me.dt760_029.Q62ReddFlagColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' The setter hands SetField the cell's current contents, the new Int16 and the
                ' column name, with no flag. Because Option Strict is Off, a caller may assign an
                ' Integer such as 40000 here. The implicit narrowing to Int16, whose range is
                ' -32768 to 32767, raises an OverflowException before the setter body runs.
                SetField(Me(Me.dt760_029.Q62ReddFlagColumn), value, Me.dt760_029.Q62ReddFlagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each amount comes as a pair: this read-write property and a read-only overload that
        ''' takes bolNegative. The plain getter always passes False, so ReddImpr_P and
        ''' ReddImpr_P(False) return the same value. With 1500 stored, both return 1500.
        ''' </summary>
        Public Property ReddImpr_P() As Int64
            Get
                ' Me(column) is the row's default indexer called with the column object.
                ' GetFieldLong therefore receives the raw cell contents typed as Object, and
                ' turning them into an Int64 is left to GetFieldLong.
                Return GetFieldLong(Me(Me.dt760_029.ReddImpr_PColumn), Me.dt760_029.ReddImpr_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Writes go only through the parameterless form. The bolNegative overload has no
                ' setter, so the flag can affect what is read but never what is stored.
                SetField(Me(Me.dt760_029.ReddImpr_PColumn), value, Me.dt760_029.ReddImpr_PColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' bolNegative is handed to GetFieldLong unchanged. This overload and the plain property
        ''' read the same column, so they start from the same stored value and differ only in the
        ''' flag passed along.
        ''' </summary>
        Public ReadOnly Property ReddImpr_P(ByVal bolNegative As Boolean) As Int64
            Get
                ' The parameterless property and this overload share a name and differ only by
                ' argument count. So ReddImpr_P resolves to the read-write form, and
                ' ReddImpr_P(True) or ReddImpr_P(False) resolves here. Adding or dropping the
                ' argument at a call site switches between them without any compiler warning.
                Return GetFieldLong(Me(Me.dt760_029.ReddImpr_PColumn), Me.dt760_029.ReddImpr_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter, setter and bolNegative overload repeat for every amount below. A new amount
        ''' needs all three, each naming bridator own column in both arguments. Nothing here checks that
        ''' a cell value and the column name passed with it belong together.
        ''' </summary>
        Public Property ReddImpMar_P() As Int64
            Get
                ' Nothing is cached. Every read calls GetFieldLong on the live cell, so the next
                ' read starts from whatever the setter last stored. Two reads in a row can differ
                ' if the row is changed in between.
                Return GetFieldLong(Me(Me.dt760_029.ReddImpMar_PColumn), Me.dt760_029.ReddImpMar_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The property type is Int64, so amounts are whole numbers. Any fractional part
                ' has to be dealt with before the value reaches the setter.
                SetField(Me(Me.dt760_029.ReddImpMar_PColumn), value, Me.dt760_029.ReddImpMar_PColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload has no Set block, so a statement such as ReddImpMar_P(True) = 10 does not
        ''' compile. To store the amount, assign to ReddImpMar_P without an argument.
        ''' </summary>
        Public ReadOnly Property ReddImpMar_P(ByVal bolNegative As Boolean) As Int64
            Get
                ' ReddImpMar_P(False) makes exactly the same GetFieldLong call as the plain getter
                ' above, so the two can be swapped freely. Only a True argument can lead to a
                ' different result.
                Return GetFieldLong(Me(Me.dt760_029.ReddImpMar_PColumn), Me.dt760_029.ReddImpMar_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddPartecip_P() As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_029.ReddPartecip_PColumn), Me.dt760_029.ReddPartecip_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Under Option Strict Off a Decimal or Double can be assigned directly. The
                ' implicit conversion to Int64 rounds half to even, so 12.5 is stored as 12 and
                ' 13.5 as 14, and no error is raised.
                SetField(Me(Me.dt760_029.ReddPartecip_PColumn), value, Me.dt760_029.ReddPartecip_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddPartecip_P(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_029.ReddPartecip_PColumn), Me.dt760_029.ReddPartecip_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddDiv_P() As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_029.ReddDiv_PColumn), Me.dt760_029.ReddDiv_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_029.ReddDiv_PColumn), value, Me.dt760_029.ReddDiv_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddDiv_P(ByVal bolNegative As Boolean) As Int64
            Get
                ' Mixing ReddDiv_P(True) with plain reads of other amounts combines values fetched
                ' with different flags. Whatever GetFieldLong does with the flag then applies to
                ' only some of the terms of the sum or comparison.
                Return GetFieldLong(Me(Me.dt760_029.ReddDiv_PColumn), Me.dt760_029.ReddDiv_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddTerr_P() As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_029.ReddTerr_PColumn), Me.dt760_029.ReddTerr_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Int64 tops out at 9,223,372,036,854,775,807. A Decimal such as 1E19 assigned
                ' here fails the implicit conversion with an OverflowException, and SetField is
                ' never reached.
                SetField(Me(Me.dt760_029.ReddTerr_PColumn), value, Me.dt760_029.ReddTerr_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddTerr_P(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_029.ReddTerr_PColumn), Me.dt760_029.ReddTerr_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddFabb_P() As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_029.ReddFabb_PColumn), Me.dt760_029.ReddFabb_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_029.ReddFabb_PColumn), value, Me.dt760_029.ReddFabb_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddFabb_P(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_029.ReddFabb_PColumn), Me.dt760_029.ReddFabb_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PlusvNatFin_P() As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_029.PlusvNatFin_PColumn), Me.dt760_029.PlusvNatFin_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_029.PlusvNatFin_PColumn), value, Me.dt760_029.PlusvNatFin_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PlusvNatFin_P(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_029.PlusvNatFin_PColumn), Me.dt760_029.PlusvNatFin_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddCompl_P() As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_029.ReddCompl_PColumn), Me.dt760_029.ReddCompl_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_029.ReddCompl_PColumn), value, Me.dt760_029.ReddCompl_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddCompl_P(ByVal bolNegative As Boolean) As Int64
            Get
                ' With 800 stored, ReddCompl_P and ReddCompl_P(False) give the same result. Only
                ' ReddCompl_P(True) can differ, and how it differs depends on GetFieldLong alone.
                Return GetFieldLong(Me(Me.dt760_029.ReddCompl_PColumn), Me.dt760_029.ReddCompl_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CredImp_P() As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_029.CredImp_PColumn), Me.dt760_029.CredImp_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_029.CredImp_PColumn), value, Me.dt760_029.CredImp_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredImp_P(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_029.CredImp_PColumn), Me.dt760_029.CredImp_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdScomp_P() As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_029.PerdScomp_PColumn), Me.dt760_029.PerdScomp_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_029.PerdScomp_PColumn), value, Me.dt760_029.PerdScomp_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdScomp_P(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_029.PerdScomp_PColumn), Me.dt760_029.PerdScomp_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ACEStartLib_P() As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_029.ACEStartLib_PColumn), Me.dt760_029.ACEStartLib_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_029.ACEStartLib_PColumn), value, Me.dt760_029.ACEStartLib_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ACEStartLib_P(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_029.ACEStartLib_PColumn), Me.dt760_029.ACEStartLib_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddImpon_P() As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_029.ReddImpon_PColumn), Me.dt760_029.ReddImpon_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Each setter passes only its own column to SetField. Storing ReddImpon_P does not
                ' by itself change ImpReddImpon_P or any other amount here, so related values have
                ' to be set one by one.
                SetField(Me(Me.dt760_029.ReddImpon_PColumn), value, Me.dt760_029.ReddImpon_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddImpon_P(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_029.ReddImpon_PColumn), Me.dt760_029.ReddImpon_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpReddImpon_P() As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_029.ImpReddImpon_PColumn), Me.dt760_029.ImpReddImpon_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_029.ImpReddImpon_PColumn), value, Me.dt760_029.ImpReddImpon_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpReddImpon_P(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_029.ImpReddImpon_PColumn), Me.dt760_029.ImpReddImpon_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DetrazImp_P() As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_029.DetrazImp_PColumn), Me.dt760_029.DetrazImp_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_029.DetrazImp_PColumn), value, Me.dt760_029.DetrazImp_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DetrazImp_P(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_029.DetrazImp_PColumn), Me.dt760_029.DetrazImp_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpNetta_P() As Int64
            Get
                ' This getter reads the stored ImpNetta_P cell. It does not compute a result here
                ' from ImpReddImpon_P, DetrazImp_P or any other property, so it reflects only what
                ' was last stored into its own column.
                Return GetFieldLong(Me(Me.dt760_029.ImpNetta_PColumn), Me.dt760_029.ImpNetta_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_029.ImpNetta_PColumn), value, Me.dt760_029.ImpNetta_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpNetta_P(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_029.ImpNetta_PColumn), Me.dt760_029.ImpNetta_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AltCredImp_P() As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_029.AltCredImp_PColumn), Me.dt760_029.AltCredImp_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_029.AltCredImp_PColumn), value, Me.dt760_029.AltCredImp_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltCredImp_P(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_029.AltCredImp_PColumn), Me.dt760_029.AltCredImp_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RitTot_P() As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_029.RitTot_PColumn), Me.dt760_029.RitTot_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_029.RitTot_PColumn), value, Me.dt760_029.RitTot_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RitTot_P(ByVal bolNegative As Boolean) As Int64
            Get
                ' The same rule holds at the end of the list as at the start. The flag overload
                ' reads RitTot_PColumn, the same column the read-write property writes, so it
                ' always starts from the latest stored value.
                Return GetFieldLong(Me(Me.dt760_029.RitTot_PColumn), Me.dt760_029.RitTot_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ires_P() As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_029.Ires_PColumn), Me.dt760_029.Ires_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_029.Ires_PColumn), value, Me.dt760_029.Ires_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ires_P(ByVal bolNegative As Boolean) As Int64
            Get
                ' Because each amount has two properties with the same name,
                ' Type.GetProperty("Ires_P") finds two matches and throws an
                ' AmbiguousMatchException. Code that reaches these amounts by reflection must pick
                ' the overload by the length of GetIndexParameters.
                Return GetFieldLong(Me(Me.dt760_029.Ires_PColumn), Me.dt760_029.Ires_PColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
