' Typed accessors for one row of the ds760_004 dataset, where each property maps to one column of
' dt760_004 and keeps no value of its own. Reads go to the base row's GetFieldlong, GetFieldDec or
' GetFieldShort, and writes go to SetField(Of T). Most Int64 and Decimal columns come as a pair: a
' read/write property that passes a fixed False as the reader's last argument, and a read-only
' overload that passes the caller's bolNegative instead. Both halves of a pair use the same
' column, so a value stored by the plain setter is what either getter sees. The Int16 columns take
' a two-argument reader and have no overload.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_004
    Inherits DataSetBase

    Partial Public Class _760_004Row
        Inherits DataRowBase

        ''' <summary>
        ''' Template for every Int64 pair below: the getter hands GetFieldlong the row's current
        ''' value for the column, the column name and False. The name is read from the column object
        ''' rather than typed as a string, so renaming the column in dt760_004 keeps the two in
        ''' step.
        ''' </summary>
        Public Property AltriCompNegDivSucc() As System.Int64

            Get
                Return Me.GetFieldlong( _
                Me(dt760_004.AltriCompNegDivSuccColumn), dt760_004.AltriCompNegDivSuccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                ' The current column value is evaluated and passed before the new Value, so
                ' SetField receives the old value, the new value and the column name together.
                ' Under Option Strict Off a caller may assign a Decimal or Double here, and it is
                ' converted to Int64 before this setter runs.
                Me.SetField(Of System.Int64)( _
                Me(dt760_004.AltriCompNegDivSuccColumn), Value, dt760_004.AltriCompNegDivSuccColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' This overload has the same name as the plain property and differs only by bridator
        ''' parameter. It reads the same column, so it returns whatever the plain setter stored,
        ''' but it passes bolNegative to the reader instead of the fixed False. It is read-only,
        ''' so writes still go through the plain property.
        ''' </summary>
        Public ReadOnly Property AltriCompNegDivSucc(ByVal bolNegative As Boolean) As System.Int64

            Get
                Return Me.GetFieldlong(Me(dt760_004.AltriCompNegDivSuccColumn), dt760_004.AltriCompNegDivSuccColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same Int64 shape as AltriCompNegDivSucc: the plain getter always passes False, and the
        ''' overload below is the only way to pass True for this column.
        ''' </summary>
        Public Property DedAttRegimeForf() As System.Int64

            Get
                Return Me.GetFieldlong( _
                Me(dt760_004.DedAttRegimeForfColumn), dt760_004.DedAttRegimeForfColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Of System.Int64)( _
                Me(dt760_004.DedAttRegimeForfColumn), Value, dt760_004.DedAttRegimeForfColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Read-only, so a caller that wants to store a value must use the parameterless
        ''' DedAttRegimeForf; a value stored with 250 reads back through both properties from the
        ''' same column.
        ''' </summary>
        Public ReadOnly Property DedAttRegimeForf(ByVal bolNegative As Boolean) As System.Int64

            Get
                Return Me.GetFieldlong(Me(dt760_004.DedAttRegimeForfColumn), dt760_004.DedAttRegimeForfColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' First of four Decimal columns that share one pattern with GetFieldDec in place of
        ''' GetFieldlong. Fractions are kept here, so assigning 12.75D stores 12.75 rather than a
        ''' rounded whole number.
        ''' </summary>
        Public Property SpesePiuEs_C() As System.Decimal

            Get
                Return Me.GetFieldDec( _
                Me(dt760_004.SpesePiuEs_CColumn), dt760_004.SpesePiuEs_CColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                Me.SetField(Of System.Decimal)( _
                Me(dt760_004.SpesePiuEs_CColumn), Value, dt760_004.SpesePiuEs_CColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Passes bolNegative straight through to GetFieldDec; with False it makes the same call as
        ''' the plain SpesePiuEs_C getter above.
        ''' </summary>
        Public ReadOnly Property SpesePiuEs_C(ByVal bolNegative As Boolean) As System.Decimal

            Get
                Return Me.GetFieldDec(Me(dt760_004.SpesePiuEs_CColumn), dt760_004.SpesePiuEs_CColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Decimal column with the same read and write path as SpesePiuEs_C, only the column object
        ''' differs.
        ''' </summary>
        Public Property SpesePiuEs_D() As System.Decimal

            Get
                Return Me.GetFieldDec( _
                Me(dt760_004.SpesePiuEs_DColumn), dt760_004.SpesePiuEs_DColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                Me.SetField(Of System.Decimal)( _
                Me(dt760_004.SpesePiuEs_DColumn), Value, dt760_004.SpesePiuEs_DColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Read-only overload; writes to this column go through the parameterless SpesePiuEs_D.
        ''' </summary>
        Public ReadOnly Property SpesePiuEs_D(ByVal bolNegative As Boolean) As System.Decimal

            Get
                Return Me.GetFieldDec(Me(dt760_004.SpesePiuEs_DColumn), dt760_004.SpesePiuEs_DColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Decimal column with the same read and write path as SpesePiuEs_C.
        ''' </summary>
        Public Property SpesePiuEs_E() As System.Decimal

            Get
                Return Me.GetFieldDec( _
                Me(dt760_004.SpesePiuEs_EColumn), dt760_004.SpesePiuEs_EColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                Me.SetField(Of System.Decimal)( _
                Me(dt760_004.SpesePiuEs_EColumn), Value, dt760_004.SpesePiuEs_EColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Read-only overload of SpesePiuEs_E passing the caller's flag to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property SpesePiuEs_E(ByVal bolNegative As Boolean) As System.Decimal

            Get
                Return Me.GetFieldDec(Me(dt760_004.SpesePiuEs_EColumn), dt760_004.SpesePiuEs_EColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Decimal column with the same read and write path as SpesePiuEs_C.
        ''' </summary>
        Public Property SpesePiuEs_G() As System.Decimal

            Get
                Return Me.GetFieldDec( _
                Me(dt760_004.SpesePiuEs_GColumn), dt760_004.SpesePiuEs_GColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                Me.SetField(Of System.Decimal)( _
                Me(dt760_004.SpesePiuEs_GColumn), Value, dt760_004.SpesePiuEs_GColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Read-only overload of SpesePiuEs_G passing the caller's flag to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property SpesePiuEs_G(ByVal bolNegative As Boolean) As System.Decimal

            Get
                Return Me.GetFieldDec(Me(dt760_004.SpesePiuEs_GColumn), dt760_004.SpesePiuEs_GColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' SpesePiuEs is Int64 even though bridator lettered siblings above are Decimal. Copying a
        ''' total from them into this property rounds it, for example 100.5 becomes 100.
        ''' </summary>
        Public Property SpesePiuEs() As System.Int64

            Get
                Return Me.GetFieldlong( _
                Me(dt760_004.SpesePiuEsColumn), dt760_004.SpesePiuEsColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                ' Value is already an Int64 when this line runs, so any conversion from a Decimal
                ' source has already happened in the caller's assignment.
                Me.SetField(Of System.Int64)( _
                Me(dt760_004.SpesePiuEsColumn), Value, dt760_004.SpesePiuEsColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property SpesePiuEs(ByVal bolNegative As Boolean) As System.Int64

            Get
                ' Uses the Int64 reader like the other Int64 columns, not GetFieldDec as its
                ' lettered siblings do.
                Return Me.GetFieldlong(Me(dt760_004.SpesePiuEsColumn), dt760_004.SpesePiuEsColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Int16 column read with GetFieldShort, which takes no sign flag, so this property has no
        ''' overload. Int16 holds -32768 to 32767, so a larger value cannot be stored in this
        ''' column.
        ''' </summary>
        Public Property NumGGComAut() As System.Int16

            Get
                Return Me.GetFieldShort( _
                Me(dt760_004.NumGGComAutColumn), dt760_004.NumGGComAutColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' With Option Strict Off, an Integer or Long assigned to this property is narrowed
                ' to Int16 before SetField sees it, and a value outside the Int16 range does not
                ' fit.
                Me.SetField(Of System.Int16)( _
                Me(dt760_004.NumGGComAutColumn), Value, dt760_004.NumGGComAutColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int16 column with the same two-argument read and no flag overload as NumGGComAut.
        ''' </summary>
        Public Property NumGGItaAut() As System.Int16

            Get
                Return Me.GetFieldShort( _
                Me(dt760_004.NumGGItaAutColumn), dt760_004.NumGGItaAutColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Me.SetField(Of System.Int16)( _
                Me(dt760_004.NumGGItaAutColumn), Value, dt760_004.NumGGItaAutColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int64 column with the standard pair: a read/write property here and a flag overload
        ''' below.
        ''' </summary>
        Public Property DedForfAut() As System.Int64

            Get
                Return Me.GetFieldlong( _
                Me(dt760_004.DedForfAutColumn), dt760_004.DedForfAutColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Of System.Int64)( _
                Me(dt760_004.DedForfAutColumn), Value, dt760_004.DedForfAutColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Read-only overload of DedForfAut; passing False gives the same call as the plain getter.
        ''' </summary>
        Public ReadOnly Property DedForfAut(ByVal bolNegative As Boolean) As System.Int64

            Get
                Return Me.GetFieldlong(Me(dt760_004.DedForfAutColumn), dt760_004.DedForfAutColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Int16 column read without a sign flag, like NumGGComAut and NumGGItaAut.
        ''' </summary>
        Public Property NumAutoMoto() As System.Int16

            Get
                Return Me.GetFieldShort( _
                Me(dt760_004.NumAutoMotoColumn), dt760_004.NumAutoMotoColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Me.SetField(Of System.Int16)( _
                Me(dt760_004.NumAutoMotoColumn), Value, dt760_004.NumAutoMotoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Decimal column even though the neighbouring DedForfAut is Int64, so copying a fractional
        ''' value from here into DedForfAut goes through an implicit conversion to a whole number.
        ''' </summary>
        Public Property DedAutoMoto() As System.Decimal

            Get
                Return Me.GetFieldDec( _
                Me(dt760_004.DedAutoMotoColumn), dt760_004.DedAutoMotoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                Me.SetField(Of System.Decimal)( _
                Me(dt760_004.DedAutoMotoColumn), Value, dt760_004.DedAutoMotoColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Read-only overload of DedAutoMoto passing the caller's flag to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property DedAutoMoto(ByVal bolNegative As Boolean) As System.Decimal

            Get
                Return Me.GetFieldDec(Me(dt760_004.DedAutoMotoColumn), dt760_004.DedAutoMotoColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Int64 column with the standard plain and flag pair.
        ''' </summary>
        Public Property UlterioreDed() As System.Int64

            Get
                Return Me.GetFieldlong( _
                Me(dt760_004.UlterioreDedColumn), dt760_004.UlterioreDedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Of System.Int64)( _
                Me(dt760_004.UlterioreDedColumn), Value, dt760_004.UlterioreDedColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Read-only overload of UlterioreDed; writes go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property UlterioreDed(ByVal bolNegative As Boolean) As System.Int64

            Get
                Return Me.GetFieldlong(Me(dt760_004.UlterioreDedColumn), dt760_004.UlterioreDedColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Int64 column with the standard plain and flag pair.
        ''' </summary>
        Public Property SpBeniUsoProm() As System.Int64

            Get
                Return Me.GetFieldlong( _
                Me(dt760_004.SpBeniUsoPromColumn), dt760_004.SpBeniUsoPromColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Of System.Int64)( _
                Me(dt760_004.SpBeniUsoPromColumn), Value, dt760_004.SpBeniUsoPromColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Read-only overload of SpBeniUsoProm passing bolNegative to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property SpBeniUsoProm(ByVal bolNegative As Boolean) As System.Int64

            Get
                Return Me.GetFieldlong(Me(dt760_004.SpBeniUsoPromColumn), dt760_004.SpBeniUsoPromColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Int64 column with the standard plain and flag pair.
        ''' </summary>
        Public Property SpeRappDed100() As System.Int64

            Get
                Return Me.GetFieldlong( _
                Me(dt760_004.SpeRappDed100Column), dt760_004.SpeRappDed100Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Of System.Int64)( _
                Me(dt760_004.SpeRappDed100Column), Value, dt760_004.SpeRappDed100Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Read-only overload of SpeRappDed100 passing bolNegative to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property SpeRappDed100(ByVal bolNegative As Boolean) As System.Int64

            Get
                Return Me.GetFieldlong(Me(dt760_004.SpeRappDed100Column), dt760_004.SpeRappDed100Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Int64 column with the standard plain and flag pair, distinct from SpeDedParziale75,
        ''' which has its own column.
        ''' </summary>
        Public Property SpeDedParziale() As System.Int64

            Get
                Return Me.GetFieldlong( _
                Me(dt760_004.SpeDedParzialeColumn), dt760_004.SpeDedParzialeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Of System.Int64)( _
                Me(dt760_004.SpeDedParzialeColumn), Value, dt760_004.SpeDedParzialeColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Read-only overload of SpeDedParziale passing bolNegative to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property SpeDedParziale(ByVal bolNegative As Boolean) As System.Int64

            Get
                Return Me.GetFieldlong(Me(dt760_004.SpeDedParzialeColumn), dt760_004.SpeDedParzialeColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Int64 column with the standard plain and flag pair.
        ''' </summary>
        Public Property SpeDedParziale75() As System.Int64

            Get
                Return Me.GetFieldlong( _
                Me(dt760_004.SpeDedParziale75Column), dt760_004.SpeDedParziale75Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Of System.Int64)( _
                Me(dt760_004.SpeDedParziale75Column), Value, dt760_004.SpeDedParziale75Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Read-only overload of SpeDedParziale75 passing bolNegative to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property SpeDedParziale75(ByVal bolNegative As Boolean) As System.Int64

            Get
                Return Me.GetFieldlong(Me(dt760_004.SpeDedParziale75Column), dt760_004.SpeDedParziale75Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Int64 column with the standard plain and flag pair.
        ''' </summary>
        Public Property RicGestCaratt() As System.Int64

            Get
                Return Me.GetFieldlong( _
                Me(dt760_004.RicGestCarattColumn), dt760_004.RicGestCarattColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Of System.Int64)( _
                Me(dt760_004.RicGestCarattColumn), Value, dt760_004.RicGestCarattColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of RicGestCaratt passing bolNegative to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property RicGestCaratt(ByVal bolNegative As Boolean) As System.Int64

            Get
                Return Me.GetFieldlong(Me(dt760_004.RicGestCarattColumn), dt760_004.RicGestCarattColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int64 column with the standard plain and flag pair.
        ''' </summary>
        Public Property RapprLimDed() As System.Int64

            Get
                Return Me.GetFieldlong( _
                Me(dt760_004.RapprLimDedColumn), dt760_004.RapprLimDedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Of System.Int64)( _
                Me(dt760_004.RapprLimDedColumn), Value, dt760_004.RapprLimDedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of RapprLimDed passing bolNegative to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property RapprLimDed(ByVal bolNegative As Boolean) As System.Int64

            Get
                Return Me.GetFieldlong(Me(dt760_004.RapprLimDedColumn), dt760_004.RapprLimDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Declared with Overloads, which Visual Basic then requires on every other property named
        ''' SpeseNewCostDed in the class. A bolNegative overload added for this column must also
        ''' carry that keyword. Until one exists, its getter reads with the fixed False only.
        ''' </summary>
        Public Overloads Property SpeseNewCostDed() As System.Int64

            Get
                Return Me.GetFieldlong( _
                Me(dt760_004.SpeseNewCostDedColumn), dt760_004.SpeseNewCostDedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Of System.Int64)( _
                Me(dt760_004.SpeseNewCostDedColumn), Value, dt760_004.SpeseNewCostDedColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
