' Exposes each column of the 760_034 table as a typed property on its row class, so callers write
' row.I_TotSal instead of indexing the row and converting the value themselves. Each getter reads
' the row's cell for a column object held by dt760_034. It hands that cell, with the column's
' name, to a read helper chosen by the property type: GetFieldDec for Decimal, GetFieldString for
' String, GetFieldlong for Long. Each setter hands the cell, the new value and the name to
' SetField(Of T) with the same T. No property keeps state of its own, so every value lives in the
' row.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_034
    Inherits DataSetBase

#Region "        RowClass  - Implementazione per la Tabella [760_034]"
    Partial Public Class _760_034Row
        Inherits DataRowBase

#Region "Proprietà relative alla colonna [I_ImpostaRM]"
        ''' <summary>
        ''' The Decimal columns run from I_ImpostaRM through I_TotAccII. Each pairs this read/write
        ''' property with a read-only overload of the same name that takes bolNegative, and VB picks
        ''' between them by whether an argument is given. So row.I_ImpostaRM reads through this
        ''' getter, while row.I_ImpostaRM(True) reads through the overload below.
        ''' </summary>
        Public Property I_ImpostaRM() As Decimal
            Get
                ' The DataColumn object indexes the row and bridator ColumnName goes along as a
                ' separate argument. Both come from the same column in dt760_034, so renaming the
                ' column in the table needs no change here.
                Return GetFieldDec(Me(dt760_034.I_ImpostaRMColumn), dt760_034.I_ImpostaRMColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                ' Assigning row.I_ImpostaRM = 1500.5D calls SetField(Of Decimal) with the
                ' I_ImpostaRM cell, 1500.5 and the column name. The type argument has to stay
                ' Decimal to match the property: because this file has Option Strict Off, writing
                ' SetField(Of Long) here would still compile and round the value half to even,
                ' turning 1500.5 into 1500.
                SetField(Of Decimal)(Me(dt760_034.I_ImpostaRMColumn), Value, dt760_034.I_ImpostaRMColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The overload is read-only, so all writes go through the parameterless property above. It
        ''' differs from that getter only by passing bolNegative as a third argument to GetFieldDec,
        ''' so whatever the flag changes is decided inside the helper, not in this class.
        ''' </summary>
        Public ReadOnly Property I_ImpostaRM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_ImpostaRMColumn), dt760_034.I_ImpostaRMColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Proprietà relative alla colonna [I_ImpostaRM_IAcc]"
        Public Property I_ImpostaRM_IAcc() As Decimal
            Get
                ' Same shape as I_ImpostaRM, using the I_ImpostaRM_IAcc column object both to
                ' index the row and to supply the name, so the cell read and the name reported
                ' always refer to one column.
                Return GetFieldDec(Me(dt760_034.I_ImpostaRM_IAccColumn), dt760_034.I_ImpostaRM_IAccColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt760_034.I_ImpostaRM_IAccColumn), Value, dt760_034.I_ImpostaRM_IAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpostaRM_IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_ImpostaRM_IAccColumn), dt760_034.I_ImpostaRM_IAccColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Proprietà relative alla colonna [I_TotSal]"
        ''' <summary>
        ''' The getter, setter and overload of I_TotSal must all name I_TotSalColumn. Mixing in
        ''' another column object would still compile, but it would read one column's cell while
        ''' reporting a different column's name to the helper.
        ''' </summary>
        Public Property I_TotSal() As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_TotSalColumn), dt760_034.I_TotSalColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt760_034.I_TotSalColumn), Value, dt760_034.I_TotSalColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_TotSal(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_TotSalColumn), dt760_034.I_TotSalColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Proprietà relative alla colonna [I_Ac2Irpeg]"
        ''' <summary>
        ''' I_Ac2Irpeg starts the group of Decimal columns whose names begin with I_Ac2, and it
        ''' follows the same getter, setter and overload pattern as the columns before it.
        ''' </summary>
        Public Property I_Ac2Irpeg() As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_Ac2IrpegColumn), dt760_034.I_Ac2IrpegColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt760_034.I_Ac2IrpegColumn), Value, dt760_034.I_Ac2IrpegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Ac2Irpeg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_Ac2IrpegColumn), dt760_034.I_Ac2IrpegColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Proprietà relative alla colonna [I_Ac2Irap]"
        Public Property I_Ac2Irap() As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_Ac2IrapColumn), dt760_034.I_Ac2IrapColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt760_034.I_Ac2IrapColumn), Value, dt760_034.I_Ac2IrapColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Ac2Irap(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_Ac2IrapColumn), dt760_034.I_Ac2IrapColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Proprietà relative alla colonna [I_Ac2QuadroM]"
        Public Property I_Ac2QuadroM() As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_Ac2QuadroMColumn), dt760_034.I_Ac2QuadroMColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt760_034.I_Ac2QuadroMColumn), Value, dt760_034.I_Ac2QuadroMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Ac2QuadroM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_Ac2QuadroMColumn), dt760_034.I_Ac2QuadroMColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Proprietà relative alla colonna [I_Ac2Q48]"
        ''' <summary>
        ''' I_Ac2Q48 and I_Ac2Q49 sit in separate regions with identical shapes. When one is copied
        ''' to make the other, each of the three column references has to be changed, because a
        ''' leftover Q48 reference would compile without complaint.
        ''' </summary>
        Public Property I_Ac2Q48() As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_Ac2Q48Column), dt760_034.I_Ac2Q48Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt760_034.I_Ac2Q48Column), Value, dt760_034.I_Ac2Q48Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Ac2Q48(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_Ac2Q48Column), dt760_034.I_Ac2Q48Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Proprietà relative alla colonna [I_Ac2Q49]"
        Public Property I_Ac2Q49() As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_Ac2Q49Column), dt760_034.I_Ac2Q49Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt760_034.I_Ac2Q49Column), Value, dt760_034.I_Ac2Q49Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Ac2Q49(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_Ac2Q49Column), dt760_034.I_Ac2Q49Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Proprietà relative alla colonna [I_Ac2MaggIres]"
        Public Property I_Ac2MaggIres() As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_Ac2MaggIresColumn), dt760_034.I_Ac2MaggIresColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt760_034.I_Ac2MaggIresColumn), Value, dt760_034.I_Ac2MaggIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Ac2MaggIres(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_Ac2MaggIresColumn), dt760_034.I_Ac2MaggIresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Proprietà relative alla colonna [I_Ac2AddIres]"
        ''' <summary>
        ''' Like the other I_Ac2 columns, I_Ac2AddIres stores a Decimal, so its value keeps its
        ''' fractional part through both SetField(Of Decimal) and GetFieldDec.
        ''' </summary>
        Public Property I_Ac2AddIres() As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_Ac2AddIresColumn), dt760_034.I_Ac2AddIresColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt760_034.I_Ac2AddIresColumn), Value, dt760_034.I_Ac2AddIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Ac2AddIres(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_Ac2AddIresColumn), dt760_034.I_Ac2AddIresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Proprietà relative alla colonna [I_TotAccII]"
        ''' <summary>
        ''' I_TotAccII is the last Decimal column. The properties after it switch to String and then
        ''' Long, and their read helpers and SetField type arguments switch with them.
        ''' </summary>
        Public Property I_TotAccII() As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_TotAccIIColumn), dt760_034.I_TotAccIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt760_034.I_TotAccIIColumn), Value, dt760_034.I_TotAccIIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_TotAccII(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_TotAccIIColumn), dt760_034.I_TotAccIIColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Proprietà relative alla colonna [DatPre]"
        ''' <summary>
        ''' DatPre is the only String column, and unlike every other column in this row it has no
        ''' bolNegative overload.
        ''' </summary>
        Public Property DatPre() As String
            Get
                Return GetFieldString(Me(dt760_034.DatPreColumn), dt760_034.DatPreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The value is passed to SetField(Of String) exactly as given, including Nothing
                ' or an empty string. Any handling of those cases is left to SetField, not done
                ' here.
                SetField(Of String)(Me(dt760_034.DatPreColumn), Value, dt760_034.DatPreColumn.ColumnName)
            End Set
        End Property

        'IMPORT PER COMPENSAZIONE ACCONTO
        'ACCONTO IRPEG PER COMPENSAZIONE
#End Region

#Region "Proprietà relative alla colonna [I_Irpeg_Comp]"
        ''' <summary>
        ''' From here to the end every column is a Long read through GetFieldlong. VB Long is a
        ''' 64-bit integer, so these columns hold whole numbers only.
        ''' </summary>
        Public Property I_Irpeg_Comp() As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_Irpeg_CompColumn), dt760_034.I_Irpeg_CompColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' A caller whose file also has Option Strict Off may assign a Decimal here. VB
                ' converts it to Long by rounding half to even, so 2.5D is stored as 2 and 3.5D as
                ' 4.
                SetField(Of Long)(Me(dt760_034.I_Irpeg_CompColumn), Value, dt760_034.I_Irpeg_CompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Long overloads mirror the Decimal ones, forwarding bolNegative to GetFieldlong as a
        ''' third argument and returning Long.
        ''' </summary>
        Public ReadOnly Property I_Irpeg_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_Irpeg_CompColumn), dt760_034.I_Irpeg_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Proprietà relative alla colonna [I_Irap_Comp]"
        Public Property I_Irap_Comp() As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_Irap_CompColumn), dt760_034.I_Irap_CompColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_034.I_Irap_CompColumn), Value, dt760_034.I_Irap_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Irap_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_Irap_CompColumn), dt760_034.I_Irap_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Proprietà relative alla colonna [I_K_Comp]"
        ''' <summary>
        ''' I_K_Comp uses its own column object in all three places. Since all the _Comp columns
        ''' share the Long type, a wrong column name here would not be caught by the compiler.
        ''' </summary>
        Public Property I_K_Comp() As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_K_CompColumn), dt760_034.I_K_CompColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_034.I_K_CompColumn), Value, dt760_034.I_K_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_K_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_K_CompColumn), dt760_034.I_K_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Proprietà relative alla colonna [I_I1_Comp]"
        ''' <summary>
        ''' I_I1_Comp and I_I2_Comp differ only by the digit in their column objects. Each property
        ''' must use its own, because both are Long and a swap would compile silently.
        ''' </summary>
        Public Property I_I1_Comp() As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_I1_CompColumn), dt760_034.I_I1_CompColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_034.I_I1_CompColumn), Value, dt760_034.I_I1_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_I1_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_I1_CompColumn), dt760_034.I_I1_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Proprietà relative alla colonna [I_I2_Comp]"
        Public Property I_I2_Comp() As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_I2_CompColumn), dt760_034.I_I2_CompColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_034.I_I2_CompColumn), Value, dt760_034.I_I2_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_I2_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_I2_CompColumn), dt760_034.I_I2_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Proprietà relative alla colonna [I_M_Comp]"
        ''' <summary>
        ''' I_M_Comp keeps the same Long pattern, so reading row.I_M_Comp and assigning it back
        ''' passes the value through GetFieldlong and SetField(Of Long) with no conversion.
        ''' </summary>
        Public Property I_M_Comp() As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_M_CompColumn), dt760_034.I_M_CompColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_034.I_M_CompColumn), Value, dt760_034.I_M_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_M_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_M_CompColumn), dt760_034.I_M_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Proprietà relative alla colonna [I_Q2S_Comp]"
        ''' <summary>
        ''' I_Q2S_Comp is the last column in this row. A new column added after it needs bridator own
        ''' region with both the property and the bolNegative overload, using the helper that
        ''' matches bridator type.
        ''' </summary>
        Public Property I_Q2S_Comp() As Long
            Get
                ' Reading calls GetFieldlong with no third argument, which is the only difference
                ' from the overload further down.
                Return GetFieldlong(Me(dt760_034.I_Q2S_CompColumn), dt760_034.I_Q2S_CompColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_034.I_Q2S_CompColumn), Value, dt760_034.I_Q2S_CompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every overload in this class, this one has no setter. So an assignment such as
        ''' row.I_Q2S_Comp(True) = 5 does not compile, and writes must go through the property
        ''' above.
        ''' </summary>
        Public ReadOnly Property I_Q2S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' With bolNegative False or True, the same I_Q2S_Comp cell is read; only the flag
                ' given to GetFieldlong changes.
                Return GetFieldlong(Me(dt760_034.I_Q2S_CompColumn), dt760_034.I_Q2S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

    End Class

#End Region

End Class
