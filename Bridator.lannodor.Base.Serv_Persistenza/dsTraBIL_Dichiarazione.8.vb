' Gives typed access to the columns of one dtBIL_001 row inside dsTraBIL_Dichiarazione. The nested
' _BIL_001Row class turns each column into a property. Each getter passes the row's current cell
' and that column's name to a base-class helper picked by type: GetFieldString, GetFieldShort or
' GetFieldlong. Each setter passes the current cell, the new value and the column name to
' SetField. None of these accessors copies one column into another, so the properties can be read
' or written in any order.
Option Strict Off
Option Explicit On

Imports System

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_001Row
        Inherits DataRowBase
        ''' <summary>
        ''' Each property reads and writes one column of dtBIL_001, and bridator getter and setter must
        ''' name the same column. If they drift apart, a value written through the property cannot
        ''' be read back through it. Both the value and the column's name are handed to the base
        ''' helpers on every call.
        ''' </summary>
        Public Property CodAnaColl() As String
            Get
                ' The cell is looked up with the row's default indexer, keyed by the typed column
                ' object. The name string comes from that same object's ColumnName, so the two
                ' arguments cannot point at different columns. Me.dtBIL_001 and the unqualified
                ' dtBIL_001 both refer to the same member.
                Return GetFieldString(Me(Me.dtBIL_001.CodAnaCollColumn), dtBIL_001.CodAnaCollColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The arguments go in a fixed order: the current cell, then the new Value, then
                ' the column name. Every setter in this class uses that order, including the Short
                ' and Long ones, so a change to SetField's parameters touches all of them alike.
                SetField(Me(Me.dtBIL_001.CodAnaCollColumn), Value, dtBIL_001.CodAnaCollColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CognPresComi, NomePresComi and CodAnaPresComi are three independent columns. Writing one
        ''' of them through its property leaves the other two unchanged.
        ''' </summary>
        Public Property CognPresComi() As String
            Get
                ' A string read goes through GetFieldString. Whatever that helper returns for an
                ' empty or null cell is what callers of this getter receive.
                Return GetFieldString(Me(Me.dtBIL_001.CognPresComiColumn), dtBIL_001.CognPresComiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.CognPresComiColumn), Value, dtBIL_001.CognPresComiColumn.ColumnName)
            End Set
        End Property

        Public Property NomePresComi() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.NomePresComiColumn), dtBIL_001.NomePresComiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.NomePresComiColumn), Value, dtBIL_001.NomePresComiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodAnaPresComi is a String like the name fields next to it. This accessor adds no length
        ''' or format check.
        ''' </summary>
        Public Property CodAnaPresComi() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CodAnaPresComiColumn), dtBIL_001.CodAnaPresComiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.CodAnaPresComiColumn), Value, dtBIL_001.CodAnaPresComiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CognPresCons, NomePresCons and CodAnaPresCons follow the same three-column layout as the
        ''' Comi group above. They are read and written independently.
        ''' </summary>
        Public Property CognPresCons() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CognPresConsColumn), dtBIL_001.CognPresConsColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.CognPresConsColumn), Value, dtBIL_001.CognPresConsColumn.ColumnName)
            End Set
        End Property

        Public Property NomePresCons() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.NomePresConsColumn), dtBIL_001.NomePresConsColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.NomePresConsColumn), Value, dtBIL_001.NomePresConsColumn.ColumnName)
            End Set
        End Property

        Public Property CodAnaPresCons() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CodAnaPresConsColumn), dtBIL_001.CodAnaPresConsColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.CodAnaPresConsColumn), Value, dtBIL_001.CodAnaPresConsColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RevisoCognome, RevisoNome and CodAnaRev are three separate String columns. No accessor
        ''' here fills one from another.
        ''' </summary>
        Public Property RevisoCognome() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.RevisoCognomeColumn), dtBIL_001.RevisoCognomeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.RevisoCognomeColumn), Value, dtBIL_001.RevisoCognomeColumn.ColumnName)
            End Set
        End Property

        Public Property RevisoNome() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.RevisoNomeColumn), dtBIL_001.RevisoNomeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.RevisoNomeColumn), Value, dtBIL_001.RevisoNomeColumn.ColumnName)
            End Set
        End Property

        Public Property CodAnaRev() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CodAnaRevColumn), dtBIL_001.CodAnaRevColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.CodAnaRevColumn), Value, dtBIL_001.CodAnaRevColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' SegreCognome and SegreNome form a pair with no code-column counterpart in this class,
        ''' unlike the groups above.
        ''' </summary>
        Public Property SegreCognome() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.SegreCognomeColumn), dtBIL_001.SegreCognomeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.SegreCognomeColumn), Value, dtBIL_001.SegreCognomeColumn.ColumnName)
            End Set
        End Property

        Public Property SegreNome() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.SegreNomeColumn), dtBIL_001.SegreNomeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.SegreNomeColumn), Value, dtBIL_001.SegreNomeColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Modalita is the only Short property in this class. Its getter uses GetFieldShort instead
        ''' of GetFieldString, so the value a caller sees for an empty cell depends on that helper.
        ''' </summary>
        Public Property Modalita() As Short
            Get
                Return GetFieldShort(Me(Me.dtBIL_001.ModalitaColumn), dtBIL_001.ModalitaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' SetField receives a Short here but a String in most other setters. Option Strict
                ' is Off, so any conversion needed to match SetField's parameter is applied
                ' implicitly, and a value that does not fit would fail only at run time.
                SetField(Me(Me.dtBIL_001.ModalitaColumn), Value, dtBIL_001.ModalitaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodUfficio, SubCodUfficio and DesUfficio are three separate columns. Setting the code
        ''' does not update the description, and the caller must keep them consistent.
        ''' </summary>
        Public Property CodUfficio() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CodUfficioColumn), dtBIL_001.CodUfficioColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.CodUfficioColumn), Value, dtBIL_001.CodUfficioColumn.ColumnName)
            End Set
        End Property

        Public Property SubCodUfficio() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.SubCodUfficioColumn), dtBIL_001.SubCodUfficioColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.SubCodUfficioColumn), Value, dtBIL_001.SubCodUfficioColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' DesUfficio follows the same read and write pattern as CodUfficio. It is declared
        ''' directly after SubCodUfficio with no blank line between them.
        ''' </summary>
        Public Property DesUfficio() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.DesUfficioColumn), dtBIL_001.DesUfficioColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.DesUfficioColumn), Value, dtBIL_001.DesUfficioColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodPro2, DesPro2 and NumRea2 are independent String columns. As with the office fields,
        ''' changing CodPro2 leaves DesPro2 as it was.
        ''' </summary>
        Public Property CodPro2() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CodPro2Column), dtBIL_001.CodPro2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.CodPro2Column), Value, dtBIL_001.CodPro2Column.ColumnName)
            End Set
        End Property

        Public Property DesPro2() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.DesPro2Column), dtBIL_001.DesPro2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.DesPro2Column), Value, dtBIL_001.DesPro2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumRea2 is typed as String, so its content is stored and returned exactly as supplied,
        ''' with no numeric conversion in this accessor.
        ''' </summary>
        Public Property NumRea2() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.NumRea2Column), dtBIL_001.NumRea2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.NumRea2Column), Value, dtBIL_001.NumRea2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Autorizzazione is a String column accessed like the others, with no check on what it
        ''' contains.
        ''' </summary>
        Public Property Autorizzazione() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.AutorizzazioneColumn), dtBIL_001.AutorizzazioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.AutorizzazioneColumn), Value, dtBIL_001.AutorizzazioneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DataSottAll is held as a String, and this accessor applies no date parsing or validation
        ''' of bridator own. Callers supply, and read back, whatever format the column holds.
        ''' </summary>
        Public Property DataSottAll() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.DataSottAllColumn), dtBIL_001.DataSottAllColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.DataSottAllColumn), Value, dtBIL_001.DataSottAllColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodComSottAll and ComSottAll are separate columns. Changing one through bridator property
        ''' leaves the other as it was.
        ''' </summary>
        Public Property CodComSottAll() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CodComSottAllColumn), dtBIL_001.CodComSottAllColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.CodComSottAllColumn), Value, dtBIL_001.CodComSottAllColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ComSottAll reads and writes its own column only. Pairing it with CodComSottAll is up to
        ''' the caller.
        ''' </summary>
        Public Property ComSottAll() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.ComSottAllColumn), dtBIL_001.ComSottAllColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.ComSottAllColumn), Value, dtBIL_001.ComSottAllColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DataRegVerb is a String, just like DataSottAll. Whatever text is set is what the getter
        ''' returns.
        ''' </summary>
        Public Property DataRegVerb() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.DataRegVerbColumn), dtBIL_001.DataRegVerbColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.DataRegVerbColumn), Value, dtBIL_001.DataRegVerbColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumRegVerb is a String as well. A value such as a number with leading zeros stays as
        ''' written, because nothing here converts it.
        ''' </summary>
        Public Property NumRegVerb() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.NumRegVerbColumn), dtBIL_001.NumRegVerbColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.NumRegVerbColumn), Value, dtBIL_001.NumRegVerbColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodicePratica uses the same string helpers as every other text column. It gets no
        ''' special treatment as an identifier in this accessor.
        ''' </summary>
        Public Property CodicePratica() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CodicePraticaColumn), dtBIL_001.CodicePraticaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_001.CodicePraticaColumn), Value, dtBIL_001.CodicePraticaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' PagineNI is the only Long field. Bridator getter is also the only one that passes a third
        ''' argument, False, to bridator helper, so a change to that helper's signature affects just this
        ''' call.
        ''' </summary>
        Public Property PagineNI() As Long
            Get
                ' Of all the getters, this is the only call to GetFieldlong. The result is
                ' returned as the property's Long value.
                Return GetFieldlong(Me(Me.dtBIL_001.PagineNIColumn), dtBIL_001.PagineNIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter passes no extra flag, unlike the getter, so the False argument
                ' affects only reading. Writes take the same SetField path as every other column.
                SetField(Me(Me.dtBIL_001.PagineNIColumn), Value, dtBIL_001.PagineNIColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
