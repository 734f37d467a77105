' Exposes each column of one row of the 760_178 table as a typed property, so callers read and
' write cells by name instead of through the DataRow indexer. Every getter fetches the cell with
' Me(column), using a column object taken from dt760_178, and passes it with that column's name to
' a typed read helper of DataRowBase. Every setter passes the current cell, the new value and the
' column name to SetField. Long columns also get a read-only overload with a flag that is
' forwarded to GetFieldlong, while their plain getter always forwards False. dt760_178 must refer
' to the table this row belongs to, because the DataRow indexer throws when given a column from
' another table.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml
Imports smd = System.Data.SqlTypes
Imports smx = System.Xml.Schema
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_178
    Inherits DataSetBase

    Partial Public Class _760_178Row
        Inherits DataRowBase

#Region " Dichiarazioni "
#End Region
#Region "Proprietà delle colonne"
# Region "Property di [S143_c4Imp]"
        ''' <summary>
        ''' Long amount column. Reading S143_c4Imp is exactly the same as reading S143_c4Imp(False),
        ''' so a caller that needs the flag set must call the overload below.
        ''' </summary>
        Public Property S143_c4Imp() As Long
            Get
                ' Me(column) returns the raw cell, which may be DBNull. Turning it into a Long is
                ' left to GetFieldlong, which also receives the column name as its second
                ' argument.
                Return GetFieldlong(Me(Me.dt760_178.S143_c4ImpColumn), Me.dt760_178.S143_c4ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The new value is not assigned straight to the indexer. The current cell, the new
                ' value and the column name all go to SetField, so every setter in this row shares
                ' one write path in the base class.
                SetField(Me(Me.dt760_178.S143_c4ImpColumn), Value, Me.dt760_178.S143_c4ImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Lettura della proprietà "S143_c4Imp" gestendo i tipi numerici con valori negativi
        ''' </summary>
        ''' <param name="bolNegative">True per consentire valori negativi</param>
        Public ReadOnly Property S143_c4Imp(ByVal bolNegative As Boolean) As Long
            Get
                ' Same column and same helper as the plain getter; only the third argument
                ' differs. For example, S143_c4Imp(True) forwards True where S143_c4Imp forwards
                ' False. Being ReadOnly, this overload cannot be assigned, so writes always go
                ' through the parameterless setter.
                Return GetFieldlong(Me(Me.dt760_178.S143_c4ImpColumn), Me.dt760_178.S143_c4ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
# End Region
# Region "Property di [S143_c5Imp]"
        ''' <summary>
        ''' Same shape as S143_c4Imp but bound to S143_c5ImpColumn. In each block the column object
        ''' is named four times in the plain property and twice in the overload, and all of them
        ''' must change together, or the getter and setter will touch different cells.
        ''' </summary>
        Public Property S143_c5Imp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S143_c5ImpColumn), Me.dt760_178.S143_c5ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_178.S143_c5ImpColumn), Value, Me.dt760_178.S143_c5ImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Lettura della proprietà "S143_c5Imp" gestendo i tipi numerici con valori negativi
        ''' </summary>
        ''' <param name="bolNegative">True per consentire valori negativi</param>
        Public ReadOnly Property S143_c5Imp(ByVal bolNegative As Boolean) As Long
            Get
                ' Forwards the caller's flag unchanged; the plain S143_c5Imp getter above
                ' hard-codes False.
                Return GetFieldlong(Me(Me.dt760_178.S143_c5ImpColumn), Me.dt760_178.S143_c5ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
# End Region
# Region "Property di [S144VarCritVal]"
        ''' <summary>
        ''' String column. GetFieldString takes only the cell and the column name, with no flag,
        ''' which is why string properties have no bolNegative overload.
        ''' </summary>
        Public Property S144VarCritVal() As String
            Get
                Return GetFieldString(Me(Me.dt760_178.S144VarCritValColumn), Me.dt760_178.S144VarCritValColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The String value is handed to SetField as it comes, including Nothing; how an
                ' empty or missing value is stored is decided inside SetField.
                SetField(Me(Me.dt760_178.S144VarCritValColumn), Value, Me.dt760_178.S144VarCritValColumn.ColumnName)
            End Set
        End Property
# End Region
# Region "Property di [S150Anno]"
        ''' <summary>
        ''' Held as a String rather than a number, so any comparison or sort on it is textual. For
        ''' example, "9" sorts after "10".
        ''' </summary>
        Public Property S150Anno() As String
            Get
                Return GetFieldString(Me(Me.dt760_178.S150AnnoColumn), Me.dt760_178.S150AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Same write path as the other setters: the cell, the value and the column name go
                ' to SetField.
                SetField(Me(Me.dt760_178.S150AnnoColumn), Value, Me.dt760_178.S150AnnoColumn.ColumnName)
            End Set
        End Property
# End Region
# Region "Property di [S150Tipo]"
        ''' <summary>
        ''' Short column read through GetFieldShort, which, like the string reader, takes no flag,
        ''' so this property has no read-only overload.
        ''' </summary>
        Public Property S150Tipo() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_178.S150TipoColumn), Me.dt760_178.S150TipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' With Option Strict Off, passing the Short value to SetField compiles without an
                ' explicit conversion whatever SetField's parameter type is, so a type mismatch
                ' would only surface at run time.
                SetField(Me(Me.dt760_178.S150TipoColumn), Value, Me.dt760_178.S150TipoColumn.ColumnName)
            End Set
        End Property
# End Region
# Region "Property di [S150CodFis]"
        ''' <summary>
        ''' String column in the S150 group, with the same read and write pattern as S150Anno.
        ''' </summary>
        Public Property S150CodFis() As String
            Get
                Return GetFieldString(Me(Me.dt760_178.S150CodFisColumn), Me.dt760_178.S150CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_178.S150CodFisColumn), Value, Me.dt760_178.S150CodFisColumn.ColumnName)
            End Set
        End Property
# End Region
# Region "Property di [S150ImpSpesa]"
        ''' <summary>
        ''' First of the four Long amounts in the S150 group. Each of them pairs a False-forwarding
        ''' getter and setter with a flagged read-only overload.
        ''' </summary>
        Public Property S150ImpSpesa() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S150ImpSpesaColumn), Me.dt760_178.S150ImpSpesaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_178.S150ImpSpesaColumn), Value, Me.dt760_178.S150ImpSpesaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Lettura della proprietà "S150ImpSpesa" gestendo i tipi numerici con valori negativi
        ''' </summary>
        ''' <param name="bolNegative">True per consentire valori negativi</param>
        Public ReadOnly Property S150ImpSpesa(ByVal bolNegative As Boolean) As Long
            Get
                ' Flag passed straight to GetFieldlong for S150ImpSpesaColumn; the setter has no
                ' equivalent flag.
                Return GetFieldlong(Me(Me.dt760_178.S150ImpSpesaColumn), Me.dt760_178.S150ImpSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
# End Region
# Region "Property di [S150SpesaSost]"
        ''' <summary>
        ''' Long column with the same pattern; the plain getter forwards False.
        ''' </summary>
        Public Property S150SpesaSost() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S150SpesaSostColumn), Me.dt760_178.S150SpesaSostColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_178.S150SpesaSostColumn), Value, Me.dt760_178.S150SpesaSostColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Lettura della proprietà "S150SpesaSost" gestendo i tipi numerici con valori negativi
        ''' </summary>
        ''' <param name="bolNegative">True per consentire valori negativi</param>
        Public ReadOnly Property S150SpesaSost(ByVal bolNegative As Boolean) As Long
            Get
                ' Flagged read of S150SpesaSostColumn, otherwise identical to the plain getter.
                Return GetFieldlong(Me(Me.dt760_178.S150SpesaSostColumn), Me.dt760_178.S150SpesaSostColumn.ColumnName, bolNegative)
            End Get
        End Property
# End Region
# Region "Property di [S150Detrazione]"
        ''' <summary>
        ''' Long column. Reading it through the plain property and through S150Detrazione(False)
        ''' gives the same result, because both forward False.
        ''' </summary>
        Public Property S150Detrazione() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S150DetrazioneColumn), Me.dt760_178.S150DetrazioneColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_178.S150DetrazioneColumn), Value, Me.dt760_178.S150DetrazioneColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Lettura della proprietà "S150Detrazione" gestendo i tipi numerici con valori negativi
        ''' </summary>
        ''' <param name="bolNegative">True per consentire valori negativi</param>
        Public ReadOnly Property S150Detrazione(ByVal bolNegative As Boolean) As Long
            Get
                ' Flagged read of S150DetrazioneColumn.
                Return GetFieldlong(Me(Me.dt760_178.S150DetrazioneColumn), Me.dt760_178.S150DetrazioneColumn.ColumnName, bolNegative)
            End Get
        End Property
# End Region
# Region "Property di [S150Rata]"
        ''' <summary>
        ''' Short column, so it has no flagged overload, unlike the Long S150ImpRata that follows
        ''' it.
        ''' </summary>
        Public Property S150Rata() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_178.S150RataColumn), Me.dt760_178.S150RataColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_178.S150RataColumn), Value, Me.dt760_178.S150RataColumn.ColumnName)
            End Set
        End Property
# End Region
# Region "Property di [S150ImpRata]"
        ''' <summary>
        ''' Long column with the False-forwarding getter and the usual SetField write.
        ''' </summary>
        Public Property S150ImpRata() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S150ImpRataColumn), Me.dt760_178.S150ImpRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_178.S150ImpRataColumn), Value, Me.dt760_178.S150ImpRataColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Lettura della proprietà "S150ImpRata" gestendo i tipi numerici con valori negativi
        ''' </summary>
        ''' <param name="bolNegative">True per consentire valori negativi</param>
        Public ReadOnly Property S150ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                ' Flagged read of S150ImpRataColumn.
                Return GetFieldlong(Me(Me.dt760_178.S150ImpRataColumn), Me.dt760_178.S150ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
# End Region
# Region "Property di [S150OrdImm]"
        ''' <summary>
        ''' Short column that closes the S150 group; read through GetFieldShort without a flag.
        ''' </summary>
        Public Property S150OrdImm() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_178.S150OrdImmColumn), Me.dt760_178.S150OrdImmColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_178.S150OrdImmColumn), Value, Me.dt760_178.S150OrdImmColumn.ColumnName)
            End Set
        End Property
# End Region
# Region "Property di [S151Anno]"
        ''' <summary>
        ''' The S151 group repeats the S150 group column for column (Anno, Tipo, CodFis, ImpSpesa,
        ''' SpesaSost, Detrazione, Rata, ImpRata, OrdImm) with the same property types. The only
        ''' difference is that each block points at its S151 column object.
        ''' </summary>
        Public Property S151Anno() As String
            Get
                Return GetFieldString(Me(Me.dt760_178.S151AnnoColumn), Me.dt760_178.S151AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_178.S151AnnoColumn), Value, Me.dt760_178.S151AnnoColumn.ColumnName)
            End Set
        End Property
# End Region
# Region "Property di [S151Tipo]"
        ''' <summary>
        ''' Short column read through GetFieldShort, with no flagged overload.
        ''' </summary>
        Public Property S151Tipo() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_178.S151TipoColumn), Me.dt760_178.S151TipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_178.S151TipoColumn), Value, Me.dt760_178.S151TipoColumn.ColumnName)
            End Set
        End Property
# End Region
# Region "Property di [S151CodFis]"
        ''' <summary>
        ''' String column read through GetFieldString, with no flagged overload.
        ''' </summary>
        Public Property S151CodFis() As String
            Get
                Return GetFieldString(Me(Me.dt760_178.S151CodFisColumn), Me.dt760_178.S151CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_178.S151CodFisColumn), Value, Me.dt760_178.S151CodFisColumn.ColumnName)
            End Set
        End Property
# End Region
# Region "Property di [S151ImpSpesa]"
        ''' <summary>
        ''' First Long amount of the S151 group. The plain getter forwards False and the overload
        ''' below forwards the caller's flag.
        ''' </summary>
        Public Property S151ImpSpesa() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S151ImpSpesaColumn), Me.dt760_178.S151ImpSpesaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_178.S151ImpSpesaColumn), Value, Me.dt760_178.S151ImpSpesaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Lettura della proprietà "S151ImpSpesa" gestendo i tipi numerici con valori negativi
        ''' </summary>
        ''' <param name="bolNegative">True per consentire valori negativi</param>
        Public ReadOnly Property S151ImpSpesa(ByVal bolNegative As Boolean) As Long
            Get
                ' Flagged read of S151ImpSpesaColumn.
                Return GetFieldlong(Me(Me.dt760_178.S151ImpSpesaColumn), Me.dt760_178.S151ImpSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
# End Region
# Region "Property di [S151SpesaSost]"
        ''' <summary>
        ''' Long column with the same pair of getters as its S150 counterpart.
        ''' </summary>
        Public Property S151SpesaSost() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S151SpesaSostColumn), Me.dt760_178.S151SpesaSostColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_178.S151SpesaSostColumn), Value, Me.dt760_178.S151SpesaSostColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Lettura della proprietà "S151SpesaSost" gestendo i tipi numerici con valori negativi
        ''' </summary>
        ''' <param name="bolNegative">True per consentire valori negativi</param>
        Public ReadOnly Property S151SpesaSost(ByVal bolNegative As Boolean) As Long
            Get
                ' Flagged read of S151SpesaSostColumn.
                Return GetFieldlong(Me(Me.dt760_178.S151SpesaSostColumn), Me.dt760_178.S151SpesaSostColumn.ColumnName, bolNegative)
            End Get
        End Property
# End Region
# Region "Property di [S151Detrazione]"
        ''' <summary>
        ''' Long column. The setter writes through SetField and never consults the flag used by the
        ''' overload.
        ''' </summary>
        Public Property S151Detrazione() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S151DetrazioneColumn), Me.dt760_178.S151DetrazioneColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_178.S151DetrazioneColumn), Value, Me.dt760_178.S151DetrazioneColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Lettura della proprietà "S151Detrazione" gestendo i tipi numerici con valori negativi
        ''' </summary>
        ''' <param name="bolNegative">True per consentire valori negativi</param>
        Public ReadOnly Property S151Detrazione(ByVal bolNegative As Boolean) As Long
            Get
                ' Flagged read of S151DetrazioneColumn.
                Return GetFieldlong(Me(Me.dt760_178.S151DetrazioneColumn), Me.dt760_178.S151DetrazioneColumn.ColumnName, bolNegative)
            End Get
        End Property
# End Region
# Region "Property di [S151Rata]"
        ''' <summary>
        ''' Short column, so it has no flagged overload.
        ''' </summary>
        Public Property S151Rata() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_178.S151RataColumn), Me.dt760_178.S151RataColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_178.S151RataColumn), Value, Me.dt760_178.S151RataColumn.ColumnName)
            End Set
        End Property
# End Region
# Region "Property di [S151ImpRata]"
        ''' <summary>
        ''' Long column with the False-forwarding getter.
        ''' </summary>
        Public Property S151ImpRata() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S151ImpRataColumn), Me.dt760_178.S151ImpRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_178.S151ImpRataColumn), Value, Me.dt760_178.S151ImpRataColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Lettura della proprietà "S151ImpRata" gestendo i tipi numerici con valori negativi
        ''' </summary>
        ''' <param name="bolNegative">True per consentire valori negativi</param>
        Public ReadOnly Property S151ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                ' Flagged read of S151ImpRataColumn.
                Return GetFieldlong(Me(Me.dt760_178.S151ImpRataColumn), Me.dt760_178.S151ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
# End Region
# Region "Property di [S151OrdImm]"
        ''' <summary>
        ''' Short column that closes the S151 group.
        ''' </summary>
        Public Property S151OrdImm() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_178.S151OrdImmColumn), Me.dt760_178.S151OrdImmColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_178.S151OrdImmColumn), Value, Me.dt760_178.S151OrdImmColumn.ColumnName)
            End Set
        End Property
# End Region
# Region "Property di [S152TotDet65]"
        ''' <summary>
        ''' The only column of the S152 group, a Long with both the plain getter and the flagged
        ''' overload.
        ''' </summary>
        Public Property S152TotDet65() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S152TotDet65Column), Me.dt760_178.S152TotDet65Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_178.S152TotDet65Column), Value, Me.dt760_178.S152TotDet65Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Lettura della proprietà "S152TotDet65" gestendo i tipi numerici con valori negativi
        ''' </summary>
        ''' <param name="bolNegative">True per consentire valori negativi</param>
        Public ReadOnly Property S152TotDet65(ByVal bolNegative As Boolean) As Long
            Get
                ' Flagged read of S152TotDet65Column. As with every Long overload here, it is
                ' read-only.
                Return GetFieldlong(Me(Me.dt760_178.S152TotDet65Column), Me.dt760_178.S152TotDet65Column.ColumnName, bolNegative)
            End Get
        End Property
# End Region
# Region "Property di [S153OrdImm]"
        ''' <summary>
        ''' Short column opening the S153 group, read through GetFieldShort with no flag.
        ''' </summary>
        Public Property S153OrdImm() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_178.S153OrdImmColumn), Me.dt760_178.S153OrdImmColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_178.S153OrdImmColumn), Value, Me.dt760_178.S153OrdImmColumn.ColumnName)
            End Set
        End Property
# End Region
# Region "Property di [S153Condominio]"
        ''' <summary>
        ''' String column, the last property of the row. It uses the same GetFieldString and
        ''' SetField pair as the other string columns.
        ''' </summary>
        Public Property S153Condominio() As String
            Get
                Return GetFieldString(Me(Me.dt760_178.S153CondominioColumn), Me.dt760_178.S153CondominioColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writes through SetField like every other setter, so any behaviour added to that
                ' base method also applies here.
                SetField(Me(Me.dt760_178.S153CondominioColumn), Value, Me.dt760_178.S153CondominioColumn.ColumnName)
            End Set
        End Property
# End Region

#End Region
    End Class

End Class
