' Gives each column of a _BIL_301 data row a named, typed property, so callers read and write the
' row through properties instead of indexing it by column. Every getter reads the current cell
' through the row's own indexer. It hands that object, with the column's name, to GetFieldString
' or GetFieldShort from DataRowBase, which produce the returned value. Every setter reads the
' current cell the same way and passes it, the new value and the column's name to SetField, so
' conversion and change handling sit in the base class rather than here. The properties share no
' state beyond the row itself and need no call order. Option Strict Off lets returned and assigned
' values convert implicitly wherever the base methods' types differ from a property's declared
' type.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_301Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Each property uses the same column object in bridator getter and bridator setter, and passes
        ''' that column's ColumnName along with the value. When adding a property, keep the two
        ''' halves on one column, or reads and writes will quietly go to different fields.
        ''' </summary>
        Public Property NomeColl() As String
            Get
                ' Me(column) is the DataRow indexer that takes a DataColumn, so it yields the
                ' stored object for the row's current version. The column's name goes alongside
                ' it, so the base method gets both the raw cell object and the field it came from.
                ' On a deleted row this read throws DeletedRowInaccessibleException before
                ' GetFieldString runs.
                Return Me.GetFieldString(Me(Me.dtBIL_301.NomeCollColumn), Me.dtBIL_301.NomeCollColumn.ColumnName)
            End Get
            Set
                ' The first argument is the cell's present content, read before anything is
                ' written, not the column object. SetField therefore receives the old value, the
                ' new value and the field name, in that order, and every setter in this class
                ' keeps that order.
                Me.SetField(Me(Me.dtBIL_301.NomeCollColumn), value, Me.dtBIL_301.NomeCollColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' CodAnaColl is a column of its own next to NomeColl. Nothing here keeps the two
        ''' consistent, so a caller that changes one must set the other itself.
        ''' </summary>
        Public Property CodAnaColl() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.CodAnaCollColumn), Me.dtBIL_301.CodAnaCollColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CodAnaCollColumn), value, Me.dtBIL_301.CodAnaCollColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' CognPresComi, NomePresComi and CodAnaPresComi are three separate columns. Setting one
        ''' leaves the other two untouched.
        ''' </summary>
        Public Property CognPresComi() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.CognPresComiColumn), Me.dtBIL_301.CognPresComiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CognPresComiColumn), value, Me.dtBIL_301.CognPresComiColumn.ColumnName)
            End Set
        End Property
        
        Public Property NomePresComi() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.NomePresComiColumn), Me.dtBIL_301.NomePresComiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.NomePresComiColumn), value, Me.dtBIL_301.NomePresComiColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodAnaPresComi() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.CodAnaPresComiColumn), Me.dtBIL_301.CodAnaPresComiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CodAnaPresComiColumn), value, Me.dtBIL_301.CodAnaPresComiColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The PresCons properties repeat that layout on three further columns. They share nothing
        ''' with the PresComi columns, so the two groups can hold unrelated values.
        ''' </summary>
        Public Property CognPresCons() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.CognPresConsColumn), Me.dtBIL_301.CognPresConsColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CognPresConsColumn), value, Me.dtBIL_301.CognPresConsColumn.ColumnName)
            End Set
        End Property
        
        Public Property NomePresCons() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.NomePresConsColumn), Me.dtBIL_301.NomePresConsColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.NomePresConsColumn), value, Me.dtBIL_301.NomePresConsColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodAnaPresCons() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.CodAnaPresConsColumn), Me.dtBIL_301.CodAnaPresConsColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CodAnaPresConsColumn), value, Me.dtBIL_301.CodAnaPresConsColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' RevisoCognome, RevisoNome and CodAnaRev are named differently from the triples above,
        ''' but each still maps to exactly one column of the table object, through the property of
        ''' the same stem.
        ''' </summary>
        Public Property RevisoCognome() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.RevisoCognomeColumn), Me.dtBIL_301.RevisoCognomeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.RevisoCognomeColumn), value, Me.dtBIL_301.RevisoCognomeColumn.ColumnName)
            End Set
        End Property
        
        Public Property RevisoNome() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.RevisoNomeColumn), Me.dtBIL_301.RevisoNomeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.RevisoNomeColumn), value, Me.dtBIL_301.RevisoNomeColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodAnaRev() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.CodAnaRevColumn), Me.dtBIL_301.CodAnaRevColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CodAnaRevColumn), value, Me.dtBIL_301.CodAnaRevColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' SegreCognome and SegreNome have no code column next to them in this class, unlike the
        ''' groups above.
        ''' </summary>
        Public Property SegreCognome() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.SegreCognomeColumn), Me.dtBIL_301.SegreCognomeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.SegreCognomeColumn), value, Me.dtBIL_301.SegreCognomeColumn.ColumnName)
            End Set
        End Property
        
        Public Property SegreNome() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.SegreNomeColumn), Me.dtBIL_301.SegreNomeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.SegreNomeColumn), value, Me.dtBIL_301.SegreNomeColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Modalita is the only non-String property here. Its getter goes through GetFieldShort, so
        ''' converting the stored object to Short happens in the base class, not in this property.
        ''' </summary>
        Public Property Modalita() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_301.ModalitaColumn), Me.dtBIL_301.ModalitaColumn.ColumnName)
            End Get
            Set
                ' For example, row.Modalita = 2 calls SetField with the current cell, 2 as a Short
                ' and the ModalitaColumn's name. That is the same call shape the String setters
                ' use.
                Me.SetField(Me(Me.dtBIL_301.ModalitaColumn), value, Me.dtBIL_301.ModalitaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' CodUfficio, SubCodUfficio and DesUfficio are three independent columns. Changing the
        ''' code does not refresh the description, so callers must keep them in step.
        ''' </summary>
        Public Property CodUfficio() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.CodUfficioColumn), Me.dtBIL_301.CodUfficioColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CodUfficioColumn), value, Me.dtBIL_301.CodUfficioColumn.ColumnName)
            End Set
        End Property
        
        Public Property SubCodUfficio() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.SubCodUfficioColumn), Me.dtBIL_301.SubCodUfficioColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.SubCodUfficioColumn), value, Me.dtBIL_301.SubCodUfficioColumn.ColumnName)
            End Set
        End Property
        
        Public Property DesUfficio() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.DesUfficioColumn), Me.dtBIL_301.DesUfficioColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.DesUfficioColumn), value, Me.dtBIL_301.DesUfficioColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The same applies to this code and description pair. CodPro2 and DesPro2 are written
        ''' independently, and NumRea2 is a third column of bridator own.
        ''' </summary>
        Public Property CodPro2() As String
            Get
                ' Like every getter here, this returns whatever GetFieldString makes of the cell.
                ' The property itself applies no trimming, padding or format check.
                Return Me.GetFieldString(Me(Me.dtBIL_301.CodPro2Column), Me.dtBIL_301.CodPro2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CodPro2Column), value, Me.dtBIL_301.CodPro2Column.ColumnName)
            End Set
        End Property
        
        Public Property DesPro2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.DesPro2Column), Me.dtBIL_301.DesPro2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.DesPro2Column), value, Me.dtBIL_301.DesPro2Column.ColumnName)
            End Set
        End Property
        
        Public Property NumRea2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.NumRea2Column), Me.dtBIL_301.NumRea2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.NumRea2Column), value, Me.dtBIL_301.NumRea2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Autorizzazione is stored as text, and this property enforces no length or format rule on
        ''' it. Any such limit comes from outside this property.
        ''' </summary>
        Public Property Autorizzazione() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.AutorizzazioneColumn), Me.dtBIL_301.AutorizzazioneColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.AutorizzazioneColumn), value, Me.dtBIL_301.AutorizzazioneColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' DataSottAll is a String column, so no date parsing or validation happens here. The text
        ''' is stored in whatever format the caller writes.
        ''' </summary>
        Public Property DataSottAll() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.DataSottAllColumn), Me.dtBIL_301.DataSottAllColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.DataSottAllColumn), value, Me.dtBIL_301.DataSottAllColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' CodComSottAll and ComSottAll are written separately, like the office code and
        ''' description. Writing one never updates the other.
        ''' </summary>
        Public Property CodComSottAll() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.CodComSottAllColumn), Me.dtBIL_301.CodComSottAllColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CodComSottAllColumn), value, Me.dtBIL_301.CodComSottAllColumn.ColumnName)
            End Set
        End Property
        
        Public Property ComSottAll() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.ComSottAllColumn), Me.dtBIL_301.ComSottAllColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.ComSottAllColumn), value, Me.dtBIL_301.ComSottAllColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' DataRegVerb is a String like DataSottAll, and bridator pairing with NumRegVerb exists
        ''' only in how callers use them. Neither setter touches the other column.
        ''' </summary>
        Public Property DataRegVerb() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.DataRegVerbColumn), Me.dtBIL_301.DataRegVerbColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.DataRegVerbColumn), value, Me.dtBIL_301.DataRegVerbColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' NumRegVerb is text, and this property does no numeric conversion. Leading zeros or
        ''' separators pass to SetField exactly as the caller supplies them.
        ''' </summary>
        Public Property NumRegVerb() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.NumRegVerbColumn), Me.dtBIL_301.NumRegVerbColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.NumRegVerbColumn), value, Me.dtBIL_301.NumRegVerbColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' CodicePratica is the last column mapped in this class and follows the same getter and
        ''' setter shape as the rest.
        ''' </summary>
        Public Property CodicePratica() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.CodicePraticaColumn), Me.dtBIL_301.CodicePraticaColumn.ColumnName)
            End Get
            Set
                ' Like the other setters, this reads the cell before writing. On a deleted row the
                ' assignment therefore fails at that read, before SetField is reached.
                Me.SetField(Me(Me.dtBIL_301.CodicePraticaColumn), value, Me.dtBIL_301.CodicePraticaColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
