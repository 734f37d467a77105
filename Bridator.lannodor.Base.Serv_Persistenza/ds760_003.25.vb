' Extends the ds760_003 typed dataset with strongly typed accessors on its _760_003Row rows, one
' group per column of dt760_003. Each getter takes the column object from dt760_003, reads the
' cell through the DataRow indexer, and passes that raw value and the column name to a helper
' chosen by type: GetFieldString, GetFieldlong, GetFieldDec or GetFieldShort. Each setter passes
' the cell, the new value and the column name to SetField. Every Long and Decimal column also has
' a read-only overload that takes bolNegative and forwards it where the plain getter forwards
' False. The string columns and FlagCod03 have only the plain form, and the row class declares no
' fields of its own.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System

Partial Public Class ds760_003
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_003Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' This column has only the flagged, read-only form. There is no parameterless overload and
        ''' no setter, so bridator value cannot be assigned through this row class.
        ''' </summary>
        Public ReadOnly Property TotCredUtiliDist(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag must always be given, as in row.TotCredUtiliDist(False). A bare
                ' row.TotCredUtiliDist does not compile, because the parameter is not Optional.
                Return GetFieldlong(Me(Me.dt760_003.TotCredUtiliDistColumn), Me.dt760_003.TotCredUtiliDistColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Both TotCredUtiliPN overloads read the same column, and the plain getter is the flagged
        ''' one with False fixed. So TotCredUtiliPN() and TotCredUtiliPN(False) always make the same
        ''' GetFieldlong call and return the same value.
        ''' </summary>
        Public Property TotCredUtiliPN() As Long
            Get
                ' Me(column) yields the cell as an Object, which is DBNull.Value when the cell
                ' holds no value. Converting it to Long, and any handling of DBNull, is left to
                ' GetFieldlong, which also gets the column name.
                Return GetFieldlong(Me(Me.dt760_003.TotCredUtiliPNColumn), Me.dt760_003.TotCredUtiliPNColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                ' SetField receives the current cell, the new value and the column name. Whether
                ' the cell is written, and any check on the value, is decided inside SetField, not
                ' here.
                SetField(Me(Me.dt760_003.TotCredUtiliPNColumn), value, Me.dt760_003.TotCredUtiliPNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic lets a property be overloaded by bridator parameter list. TotCredUtiliPN(True)
        ''' selects this read-only form, while TotCredUtiliPN with no argument selects the
        ''' read-write one. Every flagged overload in this class follows the same shape and differs
        ''' only in the flag it forwards.
        ''' </summary>
        Public ReadOnly Property TotCredUtiliPN(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.TotCredUtiliPNColumn), Me.dt760_003.TotCredUtiliPNColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PossessoDoc() As String
            Get
                ' GetFieldString takes no flag, so string columns have only this parameterless
                ' read-write pair and no read-only overload like the numeric ones.
                Return GetFieldString(Me(Me.dt760_003.PossessoDocColumn), Me.dt760_003.PossessoDocColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                SetField(Me(Me.dt760_003.PossessoDocColumn), value, Me.dt760_003.PossessoDocColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TipoContrattoA, B and C each map to a separate column. When copying this pattern, the
        ''' column must be changed in both the getter and the setter, or one property would read one
        ''' column and write another.
        ''' </summary>
        Public Property TipoContrattoA() As String
            Get
                Return GetFieldString(Me(Me.dt760_003.TipoContrattoAColumn), Me.dt760_003.TipoContrattoAColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                SetField(Me(Me.dt760_003.TipoContrattoAColumn), value, Me.dt760_003.TipoContrattoAColumn.ColumnName)
            End Set
        End Property

        Public Property TipoContrattoB() As String
            Get
                Return GetFieldString(Me(Me.dt760_003.TipoContrattoBColumn), Me.dt760_003.TipoContrattoBColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                SetField(Me(Me.dt760_003.TipoContrattoBColumn), value, Me.dt760_003.TipoContrattoBColumn.ColumnName)
            End Set
        End Property

        Public Property TipoContrattoC() As String
            Get
                Return GetFieldString(Me(Me.dt760_003.TipoContrattoCColumn), Me.dt760_003.TipoContrattoCColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                SetField(Me(Me.dt760_003.TipoContrattoCColumn), value, Me.dt760_003.TipoContrattoCColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CompPositivi and CompNegativi use the same GetFieldlong and SetField calls with only the
        ''' column differing. This class enforces no sign on either stored value, and any Long is
        ''' passed through to SetField.
        ''' </summary>
        Public Property CompPositivi() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.CompPositiviColumn), Me.dt760_003.CompPositiviColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                SetField(Me(Me.dt760_003.CompPositiviColumn), value, Me.dt760_003.CompPositiviColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every flagged overload here, this one has no setter, so an assignment such as
        ''' row.CompPositivi(True) = 5 is a compile error.
        ''' </summary>
        Public ReadOnly Property CompPositivi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.CompPositiviColumn), Me.dt760_003.CompPositiviColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CompNegativi() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.CompNegativiColumn), Me.dt760_003.CompNegativiColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                SetField(Me(Me.dt760_003.CompNegativiColumn), value, Me.dt760_003.CompNegativiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompNegativi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.CompNegativiColumn), Me.dt760_003.CompNegativiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Despite its name, FlagPerditaIlli is a String column read with GetFieldString, unlike
        ''' FlagCod03, which is a Short. Values are assigned as text.
        ''' </summary>
        Public Property FlagPerditaIlli() As String
            Get
                Return GetFieldString(Me(Me.dt760_003.FlagPerditaIlliColumn), Me.dt760_003.FlagPerditaIlliColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                SetField(Me(Me.dt760_003.FlagPerditaIlliColumn), value, Me.dt760_003.FlagPerditaIlliColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Follows the same pair of plain read-write and flagged read-only forms as the other Long
        ''' columns, both on PerdNoCompPNIresColumn.
        ''' </summary>
        Public Property PerdNoCompPNIres() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.PerdNoCompPNIresColumn), Me.dt760_003.PerdNoCompPNIresColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                SetField(Me(Me.dt760_003.PerdNoCompPNIresColumn), value, Me.dt760_003.PerdNoCompPNIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdNoCompPNIres(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.PerdNoCompPNIresColumn), Me.dt760_003.PerdNoCompPNIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The three AvegTerrReddito columns share the same handling, yet each has bridator own column
        ''' and bridator own pair of properties. Adding another such column means adding both the
        ''' read-write and the flagged property for it.
        ''' </summary>
        Public Property AvegTerrReddito_1() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.AvegTerrReddito_1Column), Me.dt760_003.AvegTerrReddito_1Column.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                SetField(Me(Me.dt760_003.AvegTerrReddito_1Column), value, Me.dt760_003.AvegTerrReddito_1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AvegTerrReddito_1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.AvegTerrReddito_1Column), Me.dt760_003.AvegTerrReddito_1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Uses AvegTerrReddito_2Column in all three accessors. No code here loops over the
        ''' numbered columns, so each is reached only through its own property.
        ''' </summary>
        Public Property AvegTerrReddito_2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.AvegTerrReddito_2Column), Me.dt760_003.AvegTerrReddito_2Column.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                SetField(Me(Me.dt760_003.AvegTerrReddito_2Column), value, Me.dt760_003.AvegTerrReddito_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AvegTerrReddito_2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.AvegTerrReddito_2Column), Me.dt760_003.AvegTerrReddito_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AvegTerrReddito_3() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.AvegTerrReddito_3Column), Me.dt760_003.AvegTerrReddito_3Column.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                SetField(Me(Me.dt760_003.AvegTerrReddito_3Column), value, Me.dt760_003.AvegTerrReddito_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AvegTerrReddito_3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.AvegTerrReddito_3Column), Me.dt760_003.AvegTerrReddito_3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ReddPartAltro is read and written on its own column, and nothing in this class derives
        ''' it from the other income columns.
        ''' </summary>
        Public Property ReddPartAltro() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.ReddPartAltroColumn), Me.dt760_003.ReddPartAltroColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                SetField(Me(Me.dt760_003.ReddPartAltroColumn), value, Me.dt760_003.ReddPartAltroColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddPartAltro(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.ReddPartAltroColumn), Me.dt760_003.ReddPartAltroColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AttAgr is stored as text through GetFieldString and SetField, with no check on its
        ''' content in this class.
        ''' </summary>
        Public Property AttAgr() As String
            Get
                Return GetFieldString(Me(Me.dt760_003.AttAgrColumn), Me.dt760_003.AttAgrColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                SetField(Me(Me.dt760_003.AttAgrColumn), value, Me.dt760_003.AttAgrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TotOnPas, TotOnPasDed, TotOnPasInd and RappDed are each stored and read independently.
        ''' Any relation between these totals must be kept by the code that sets them, because this
        ''' row computes nothing from them.
        ''' </summary>
        Public Property TotOnPas() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.TotOnPasColumn), Me.dt760_003.TotOnPasColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                SetField(Me(Me.dt760_003.TotOnPasColumn), value, Me.dt760_003.TotOnPasColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotOnPas(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.TotOnPasColumn), Me.dt760_003.TotOnPasColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotRicComp and TotRicNoTas are separate Long columns with the usual plain and flagged
        ''' pair and no link between them here.
        ''' </summary>
        Public Property TotRicComp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.TotRicCompColumn), Me.dt760_003.TotRicCompColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                SetField(Me(Me.dt760_003.TotRicCompColumn), value, Me.dt760_003.TotRicCompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRicComp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.TotRicCompColumn), Me.dt760_003.TotRicCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotRicNoTas() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.TotRicNoTasColumn), Me.dt760_003.TotRicNoTasColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                SetField(Me(Me.dt760_003.TotRicNoTasColumn), value, Me.dt760_003.TotRicNoTasColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRicNoTas(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.TotRicNoTasColumn), Me.dt760_003.TotRicNoTasColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RappDed is the only Decimal column here and is read with GetFieldDec, which takes the
        ''' same trailing flag as GetFieldlong. Assigning a Long such as 3 widens implicitly to 3D.
        ''' </summary>
        Public Property RappDed() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_003.RappDedColumn), Me.dt760_003.RappDedColumn.ColumnName, False)
            End Get

            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_003.RappDedColumn), value, Me.dt760_003.RappDedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative to GetFieldDec, so RappDed(False) makes the same call as the plain
        ''' RappDed getter.
        ''' </summary>
        Public ReadOnly Property RappDed(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_003.RappDedColumn), Me.dt760_003.RappDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotOnPasDed() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.TotOnPasDedColumn), Me.dt760_003.TotOnPasDedColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                SetField(Me(Me.dt760_003.TotOnPasDedColumn), value, Me.dt760_003.TotOnPasDedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotOnPasDed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.TotOnPasDedColumn), Me.dt760_003.TotOnPasDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotOnPasInd repeats the TotOnPasDed shape on its own column. Both forms pass the column
        ''' name so that the helper can tell which field it is handling.
        ''' </summary>
        Public Property TotOnPasInd() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.TotOnPasIndColumn), Me.dt760_003.TotOnPasIndColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                SetField(Me(Me.dt760_003.TotOnPasIndColumn), value, Me.dt760_003.TotOnPasIndColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotOnPasInd(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.TotOnPasIndColumn), Me.dt760_003.TotOnPasIndColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property FlagCod03() As Short
            Get
                ' GetFieldShort takes no flag, so unlike the other numeric columns FlagCod03 has
                ' no bolNegative overload.
                Return GetFieldShort(Me(Me.dt760_003.FlagCod03Column), Me.dt760_003.FlagCod03Column.ColumnName)
            End Get

            Set(ByVal value As Short)
                ' Assigning an Integer to this Short property is a narrowing conversion. Under
                ' Option Strict On it needs an explicit cast, and with the default overflow checks
                ' a value such as 40000 raises OverflowException before SetField is reached.
                SetField(Me(Me.dt760_003.FlagCod03Column), value, Me.dt760_003.FlagCod03Column.ColumnName)
            End Set
        End Property

    End Class
End Class
