Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Xml.Serialization

Partial Public Class ds760_103
    Inherits DataSetBase

#Region "Table _760_103"
    '''<summary>
    '''Represents strongly named System.Data.DataRow class.
    '''</summary>
    Partial Public Class _760_103Row
        Inherits DataRowBase

#Region "Campo VarAumVal17"
        ''' <summary>
        ''' Restituisce l'ammontare traccia tecnica AUM dell'investimento per incremento di specifici fattori di rischio ed incremento della volatilità.
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks>
        ''' <retCodes>
        ''' <Tabella>
        ''' <DBTable isRequired="true" isView="false">760_103</DBTable>
        ''' </Tabella>
        ''' </retCodes>
        ''' </remarks>
        Public ReadOnly Property VarAumVal17(ByVal bolNegative As Boolean) As Long
            Get
                ' This column has only the flagged read and no setter in this class, so
                ' callers must always pass the flag. False gives the stored amount, and True
                ' gives bridator negative: a stored 1200 reads as -1200.
                Return Me.GetFieldlong(Me(dt760_103.VarAumVal17Column), dt760_103.VarAumVal17Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Campo VarAumCod18"
        ''' <summary>
        ''' Codice attribuito dagli emittenti al proprio Fondo comune di investimento o SICAV.
        ''' </summary>
        ''' <retCodes>
        ''' <Tabella>
        ''' <DBTable isRequired="true" isView="false">760_103</DBTable>
        ''' <Dominio>
        ''' xs:string
        ''' </Dominio>
        ''' </Tabella>
        ''' </retCodes>
        ''' </remarks>
        Public Property VarAumCod18() As String
            Get
                ' Me(column) hands over the raw cell as an Object, which is DBNull.Value for
                ' an empty cell. Turning that into a String is left to GetFieldString, so this
                ' getter adds no null handling of bridator own.
                Return Me.GetFieldString(Me(dt760_103.VarAumCod18Column), dt760_103.VarAumCod18Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The column is addressed by bridator DataColumn object rather than by name, so
                ' renaming the column in the table schema does not break this setter. The name
                ' is passed alongside only as text for the helper.
                Me.SetField(Of System.String)(Me(dt760_103.VarAumCod18Column), value, dt760_103.VarAumCod18Column.ColumnName)
            End Set
        End Property
#End Region

#Region "Campo VarAumVal18"
        ''' <summary>
        ''' Valore della quota del Fondo comune di investimento o SICAV alla data di riferimento.

        ''' </summary>
        ''' <retCodes>
        ''' <Tabella>
        ''' <DBTable isRequired="true" isView="false">760_103</DBTable>
        ''' <Dominio>
        ''' Long da 9
        ''' </Dominio>
        ''' </Tabella>
        ''' </retCodes>
        ''' </remarks>
        Public Property VarAumVal18() As Long
            Get
                ' The parameterless read always passes False, so VarAumVal18 and
                ' VarAumVal18(False) return the same value. Only the flagged overload can give
                ' the negated reading.
                Return Me.GetFieldlong(Me(dt760_103.VarAumVal18Column), dt760_103.VarAumVal18Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Long and System.Int64 are the same type in Visual Basic, so no conversion
                ' happens between the property value and the type argument of SetField.
                Me.SetField(Of System.Int64)(Me(dt760_103.VarAumVal18Column), value, dt760_103.VarAumVal18Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic tells the two VarAumVal18 properties apart by their parameter list.
        ''' This one is ReadOnly, so every write to the column has to go through the
        ''' parameterless property. With True a stored 350000 reads as -350000, and negating any
        ''' 9-digit value stays well inside the Long range.
        ''' </summary>
        Public ReadOnly Property VarAumVal18(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_103.VarAumVal18Column), dt760_103.VarAumVal18Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Campo VarAumCod19"
        ''' <summary>
        ''' Codice attribuito dagli emittenti al proprio Fondo comune di investimento o SICAV.
        ''' </summary>
        ''' <retCodes>
        ''' <Tabella>
        ''' <DBTable isRequired="true" isView="false">760_103</DBTable>
        ''' <Dominio>
        ''' xs:string
        ''' </Dominio>
        ''' </Tabella>
        ''' </retCodes>
        ''' </remarks>
        Public Property VarAumCod19() As String
            Get
                ' VarAumCod19 through VarAumCod27, and the matching VarAumVal columns, repeat
                ' the pattern of number 18 line for line. A change to how one pair reads or
                ' writes has to be made in every pair, or the numbered fields will start to
                ' behave differently from one another.
                Return Me.GetFieldString(Me(dt760_103.VarAumCod19Column), dt760_103.VarAumCod19Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of System.String)(Me(dt760_103.VarAumCod19Column), value, dt760_103.VarAumCod19Column.ColumnName)
            End Set
        End Property
#End Region

#Region "Campo VarAumVal19"
        ''' <summary>
        ''' Valore della quota del Fondo comune di investimento o SICAV alla data di riferimento.

        ''' </summary>
        ''' <retCodes>
        ''' <Tabella>
        ''' <DBTable isRequired="true" isView="false">760_103</DBTable>
        ''' <Dominio>
        ''' Long da 9
        ''' </Dominio>
        ''' </Tabella>
        ''' </retCodes>
        ''' </remarks>
        Public Property VarAumVal19() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_103.VarAumVal19Column), dt760_103.VarAumVal19Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of System.Int64)(Me(dt760_103.VarAumVal19Column), value, dt760_103.VarAumVal19Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal19(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_103.VarAumVal19Column), dt760_103.VarAumVal19Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Campo VarAumCod20"
        ''' <summary>
        ''' Codice attribuito dagli emittenti al proprio Fondo comune di investimento o SICAV.
        ''' </summary>
        ''' <retCodes>
        ''' <Tabella>
        ''' <DBTable isRequired="true" isView="false">760_103</DBTable>
        ''' <Dominio>
        ''' xs:string
        ''' </Dominio>
        ''' </Tabella>
        ''' </retCodes>
        ''' </remarks>
        Public Property VarAumCod20() As String
            Get
                Return Me.GetFieldString(Me(dt760_103.VarAumCod20Column), dt760_103.VarAumCod20Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of System.String)(Me(dt760_103.VarAumCod20Column), value, dt760_103.VarAumCod20Column.ColumnName)
            End Set
        End Property
#End Region

#Region "Campo VarAumVal20"
        ''' <summary>
        ''' Valore della quota del Fondo comune di investimento o SICAV alla data di riferimento.

        ''' </summary>
        ''' <retCodes>
        ''' <Tabella>
        ''' <DBTable isRequired="true" isView="false">760_103</DBTable>
        ''' <Dominio>
        ''' Long da 9
        ''' </Dominio>
        ''' </Tabella>
        ''' </retCodes>
        ''' </remarks>
        Public Property VarAumVal20() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_103.VarAumVal20Column), dt760_103.VarAumVal20Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of System.Int64)(Me(dt760_103.VarAumVal20Column), value, dt760_103.VarAumVal20Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal20(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_103.VarAumVal20Column), dt760_103.VarAumVal20Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Campo VarAumCod21"
        ''' <summary>
        ''' Codice attribuito dagli emittenti al proprio Fondo comune di investimento o SICAV.
        ''' </summary>
        ''' <retCodes>
        ''' <Tabella>
        ''' <DBTable isRequired="true" isView="false">760_103</DBTable>
        ''' <Dominio>
        ''' xs:string
        ''' </Dominio>
        ''' </Tabella>
        ''' </retCodes>
        ''' </remarks>
        Public Property VarAumCod21() As String
            Get
                Return Me.GetFieldString(Me(dt760_103.VarAumCod21Column), dt760_103.VarAumCod21Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of System.String)(Me(dt760_103.VarAumCod21Column), value, dt760_103.VarAumCod21Column.ColumnName)
            End Set
        End Property
#End Region

#Region "Campo VarAumVal21"
        ''' <summary>
        ''' Valore della quota del Fondo comune di investimento o SICAV alla data di riferimento.

        ''' </summary>
        ''' <retCodes>
        ''' <Tabella>
        ''' <DBTable isRequired="true" isView="false">760_103</DBTable>
        ''' <Dominio>
        ''' Long da 9
        ''' </Dominio>
        ''' </Tabella>
        ''' </retCodes>
        ''' </remarks>
        Public Property VarAumVal21() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_103.VarAumVal21Column), dt760_103.VarAumVal21Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of System.Int64)(Me(dt760_103.VarAumVal21Column), value, dt760_103.VarAumVal21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal21(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_103.VarAumVal21Column), dt760_103.VarAumVal21Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Campo VarAumCod22"
        ''' <summary>
        ''' Codice attribuito dagli emittenti al proprio Fondo comune di investimento o SICAV.
        ''' </summary>
        ''' <retCodes>
        ''' <Tabella>
        ''' <DBTable isRequired="true" isView="false">760_103</DBTable>
        ''' <Dominio>
        ''' xs:string
        ''' </Dominio>
        ''' </Tabella>
        ''' </retCodes>
        ''' </remarks>
        Public Property VarAumCod22() As String
            Get
                Return Me.GetFieldString(Me(dt760_103.VarAumCod22Column), dt760_103.VarAumCod22Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of System.String)(Me(dt760_103.VarAumCod22Column), value, dt760_103.VarAumCod22Column.ColumnName)
            End Set
        End Property
#End Region

#Region "Campo VarAumVal22"
        ''' <summary>
        ''' Valore della quota del Fondo comune di investimento o SICAV alla data di riferimento.

        ''' </summary>
        ''' <retCodes>
        ''' <Tabella>
        ''' <DBTable isRequired="true" isView="false">760_103</DBTable>
        ''' <Dominio>
        ''' Long da 9
        ''' </Dominio>
        ''' </Tabella>
        ''' </retCodes>
        ''' </remarks>
        Public Property VarAumVal22() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_103.VarAumVal22Column), dt760_103.VarAumVal22Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of System.Int64)(Me(dt760_103.VarAumVal22Column), value, dt760_103.VarAumVal22Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal22(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_103.VarAumVal22Column), dt760_103.VarAumVal22Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Campo VarAumCod23"
        ''' <summary>
        ''' Codice attribuito dagli emittenti al proprio Fondo comune di investimento o SICAV.
        ''' </summary>
        ''' <retCodes>
        ''' <Tabella>
        ''' <DBTable isRequired="true" isView="false">760_103</DBTable>
        ''' <Dominio>
        ''' xs:string
        ''' </Dominio>
        ''' </Tabella>
        ''' </retCodes>
        ''' </remarks>
        Public Property VarAumCod23() As String
            Get
                Return Me.GetFieldString(Me(dt760_103.VarAumCod23Column), dt760_103.VarAumCod23Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of System.String)(Me(dt760_103.VarAumCod23Column), value, dt760_103.VarAumCod23Column.ColumnName)
            End Set
        End Property
#End Region

#Region "Campo VarAumVal23"
        ''' <summary>
        ''' Valore della quota del Fondo comune di investimento o SICAV alla data di riferimento.

        ''' </summary>
        ''' <retCodes>
        ''' <Tabella>
        ''' <DBTable isRequired="true" isView="false">760_103</DBTable>
        ''' <Dominio>
        ''' Long da 9
        ''' </Dominio>
        ''' </Tabella>
        ''' </retCodes>
        ''' </remarks>
        Public Property VarAumVal23() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_103.VarAumVal23Column), dt760_103.VarAumVal23Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of System.Int64)(Me(dt760_103.VarAumVal23Column), value, dt760_103.VarAumVal23Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal23(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_103.VarAumVal23Column), dt760_103.VarAumVal23Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Campo VarAumCod24"
        ''' <summary>
        ''' Codice attribuito dagli emittenti al proprio Fondo comune di investimento o SICAV.
        ''' </summary>
        ''' <retCodes>
        ''' <Tabella>
        ''' <DBTable isRequired="true" isView="false">760_103</DBTable>
        ''' <Dominio>
        ''' xs:string
        ''' </Dominio>
        ''' </Tabella>
        ''' </retCodes>
        ''' </remarks>
        Public Property VarAumCod24() As String
            Get
                Return Me.GetFieldString(Me(dt760_103.VarAumCod24Column), dt760_103.VarAumCod24Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of System.String)(Me(dt760_103.VarAumCod24Column), value, dt760_103.VarAumCod24Column.ColumnName)
            End Set
        End Property
#End Region

#Region "Campo VarAumVal24"
        ''' <summary>
        ''' Valore della quota del Fondo comune di investimento o SICAV alla data di riferimento.

        ''' </summary>
        ''' <retCodes>
        ''' <Tabella>
        ''' <DBTable isRequired="true" isView="false">760_103</DBTable>
        ''' <Dominio>
        ''' Long da 9
        ''' </Dominio>
        ''' </Tabella>
        ''' </retCodes>
        ''' </remarks>
        Public Property VarAumVal24() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_103.VarAumVal24Column), dt760_103.VarAumVal24Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of System.Int64)(Me(dt760_103.VarAumVal24Column), value, dt760_103.VarAumVal24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal24(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_103.VarAumVal24Column), dt760_103.VarAumVal24Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Campo VarAumCod25"
        ''' <summary>
        ''' Codice attribuito dagli emittenti al proprio Fondo comune di investimento o SICAV.
        ''' </summary>
        ''' <retCodes>
        ''' <Tabella>
        ''' <DBTable isRequired="true" isView="false">760_103</DBTable>
        ''' <Dominio>
        ''' xs:string
        ''' </Dominio>
        ''' </Tabella>
        ''' </retCodes>
        ''' </remarks>
        Public Property VarAumCod25() As String
            Get
                Return Me.GetFieldString(Me(dt760_103.VarAumCod25Column), dt760_103.VarAumCod25Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of System.String)(Me(dt760_103.VarAumCod25Column), value, dt760_103.VarAumCod25Column.ColumnName)
            End Set
        End Property
#End Region

#Region "Campo VarAumVal25"
        ''' <summary>
        ''' Valore della quota del Fondo comune di investimento o SICAV alla data di riferimento.

        ''' </summary>
        ''' <retCodes>
        ''' <Tabella>
        ''' <DBTable isRequired="true" isView="false">760_103</DBTable>
        ''' <Dominio>
        ''' Long da 9
        ''' </Dominio>
        ''' </Tabella>
        ''' </retCodes>
        ''' </remarks>
        Public Property VarAumVal25() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_103.VarAumVal25Column), dt760_103.VarAumVal25Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of System.Int64)(Me(dt760_103.VarAumVal25Column), value, dt760_103.VarAumVal25Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal25(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_103.VarAumVal25Column), dt760_103.VarAumVal25Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Campo VarAumCod26"
        ''' <summary>
        ''' Codice attribuito dagli emittenti al proprio Fondo comune di investimento o SICAV.
        ''' </summary>
        ''' <retCodes>
        ''' <Tabella>
        ''' <DBTable isRequired="true" isView="false">760_103</DBTable>
        ''' <Dominio>
        ''' xs:string
        ''' </Dominio>
        ''' </Tabella>
        ''' </retCodes>
        ''' </remarks>
        Public Property VarAumCod26() As String
            Get
                Return Me.GetFieldString(Me(dt760_103.VarAumCod26Column), dt760_103.VarAumCod26Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of System.String)(Me(dt760_103.VarAumCod26Column), value, dt760_103.VarAumCod26Column.ColumnName)
            End Set
        End Property
#End Region

#Region "Campo VarAumVal26"
        ''' <summary>
        ''' Valore della quota del Fondo comune di investimento o SICAV alla data di riferimento.

        ''' </summary>
        ''' <retCodes>
        ''' <Tabella>
        ''' <DBTable isRequired="true" isView="false">760_103</DBTable>
        ''' <Dominio>
        ''' Long da 9
        ''' </Dominio>
        ''' </Tabella>
        ''' </retCodes>
        ''' </remarks>
        Public Property VarAumVal26() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_103.VarAumVal26Column), dt760_103.VarAumVal26Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of System.Int64)(Me(dt760_103.VarAumVal26Column), value, dt760_103.VarAumVal26Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal26(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_103.VarAumVal26Column), dt760_103.VarAumVal26Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Campo VarAumCod27"
        ''' <summary>
        ''' Codice attribuito dagli emittenti al proprio Fondo comune di investimento o SICAV.
        ''' </summary>
        ''' <retCodes>
        ''' <Tabella>
        ''' <DBTable isRequired="true" isView="false">760_103</DBTable>
        ''' <Dominio>
        ''' xs:string
        ''' </Dominio>
        ''' </Tabella>
        ''' </retCodes>
        ''' </remarks>
        Public Property VarAumCod27() As String
            Get
                Return Me.GetFieldString(Me(dt760_103.VarAumCod27Column), dt760_103.VarAumCod27Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of System.String)(Me(dt760_103.VarAumCod27Column), value, dt760_103.VarAumCod27Column.ColumnName)
            End Set
        End Property
#End Region

#Region "Campo VarAumVal27"
        ''' <summary>
        ''' Valore della quota del Fondo comune di investimento o SICAV alla data di riferimento.

        ''' </summary>
        ''' <retCodes>
        ''' <Tabella>
        ''' <DBTable isRequired="true" isView="false">760_103</DBTable>
        ''' <Dominio>
        ''' Long da 9
        ''' </Dominio>
        ''' </Tabella>
        ''' </retCodes>
        ''' </remarks>
        Public Property VarAumVal27() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_103.VarAumVal27Column), dt760_103.VarAumVal27Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of System.Int64)(Me(dt760_103.VarAumVal27Column), value, dt760_103.VarAumVal27Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal27(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_103.VarAumVal27Column), dt760_103.VarAumVal27Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Campo FC20"
        ''' <summary>
        ''' Numero delle quote annullate nell'esercizio di riferimento, per effetto del riacquisto da parte della Società di gestione del Fondo o della SICAV.
        ''' </summary>
        ''' <retCodes>
        ''' <Tabella>
        ''' <DBTable isRequired="true" isView="false">760_103</DBTable>
        ''' <Dominio>
        ''' Long da 11
        ''' </Dominio>
        ''' </Tabella>
        ''' </retCodes>
        ''' </remarks>
        Public Property FC20() As Long
            Get
                ' The domain here is 11 digits, against 9 for the VarAumVal columns. Both fit
                ' easily in a Long: 99,999,999,999 is far below Long.MaxValue, which is
                ' 9,223,372,036,854,775,807. The negated form of an 11-digit count also stays
                ' in range.
                Return Me.GetFieldlong(Me(dt760_103.FC20Column), dt760_103.FC20Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of System.Int64)(Me(dt760_103.FC20Column), value, dt760_103.FC20Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same rule as the VarAumVal columns: False returns the stored count unchanged, and
        ''' True returns bridator negative, so 4500 cancelled units read as -4500.
        ''' </summary>
        Public ReadOnly Property FC20(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_103.FC20Column), dt760_103.FC20Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Campo FC21"
        ''' <summary>

        ''' Numero delle quote annullate nell'esercizio di riferimento, per effetto del riacquisto da parte della Società di gestione del Fondo o della SICAV.
        ''' </summary>
        ''' <retCodes>
        ''' <Tabella>
        ''' <DBTable isRequired="true" isView="false">760_103</DBTable>
        ''' <Dominio>
        ''' Long da 11
        ''' </Dominio>
        ''' </Tabella>
        ''' </retCodes>
        ''' </remarks>
        Public Property FC21() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_103.FC21Column), dt760_103.FC21Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of System.Int64)(Me(dt760_103.FC21Column), value, dt760_103.FC21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FC21(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_103.FC21Column), dt760_103.FC21Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Campo FC22"
        ''' <summary>
        ''' Numero delle quote annullate nell'esercizio di riferimento, per effetto del riacquisto da parte della Società di gestione del Fondo o della SICAV.
        ''' </summary>
        ''' <retCodes>
        ''' <Tabella>
        ''' <DBTable isRequired="true" isView="false">760_103</DBTable>
        ''' <Dominio>
        ''' Long da 11
        ''' </Dominio>
        ''' </Tabella>
        ''' </retCodes>
        ''' </remarks>
        Public Property FC22() As Long
            Get
                ' FC22 has only this unflagged read, unlike FC20 and FC21. A caller that needs
                ' the negated count must negate the result itself.
                Return Me.GetFieldlong(Me(dt760_103.FC22Column), dt760_103.FC22Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of System.Int64)(Me(dt760_103.FC22Column), value, dt760_103.FC22Column.ColumnName)
            End Set
        End Property
#End Region


    End Class
#End Region

End Class
