' Gives typed read and write access to the cells of one row of the BIL_301 table, inside a dataset
' class derived from DataSetBase. Callers use property names instead of indexing columns by hand.
' Each property takes its column object from dtBIL_301 and reads the current cell with Me(column).
' The actual conversion and storage are done by GetFieldString, GetFieldShort or SetField, all
' inherited from DataRowBase. The row's cells are the only state involved: the properties keep no
' fields of their own and do not call one another, so they can be used in any order. Option Strict
' Off lets implicit narrowing conversions compile; the Short properties below show where this
' matters.
Option Strict Off
Option Explicit On

Imports System


'''<summary>
'''Represent a strongly typed in-memory cache of data.
'''</summary>

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_301Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Filler08 through Filler12 are identical String wrappers that differ only in the column
        ''' object they use. Each block names that column three times: in Me(...), in the
        ''' column-name argument of the getter, and again in the setter. Adding or renaming a column
        ''' means changing all three. A mismatch would read one column while reporting another's
        ''' name, and the compiler would not catch it.
        ''' </summary>
        Public Property Filler08() As String
            Get
                ' Each getter passes the cell, taken by column object, and the column name to the
                ' base class, which does the typed read. The property adds no null or default
                ' handling of bridator own.
                Return GetFieldString(Me(dtBIL_301.Filler08Column), dtBIL_301.Filler08Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter hands SetField the current cell content, the new value and the column
                ' name. Any conversion or null handling therefore happens inside SetField. The
                ' property itself checks nothing and has no other way to change the row.
                SetField(Me(dtBIL_301.Filler08Column), value, dtBIL_301.Filler08Column.ColumnName)
            End Set
        End Property

        Public Property Filler09() As String
            Get
                Return GetFieldString(Me(dtBIL_301.Filler09Column), dtBIL_301.Filler09Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.Filler09Column), value, dtBIL_301.Filler09Column.ColumnName)
            End Set
        End Property

        Public Property Filler10() As String
            Get
                Return GetFieldString(Me(dtBIL_301.Filler10Column), dtBIL_301.Filler10Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.Filler10Column), value, dtBIL_301.Filler10Column.ColumnName)
            End Set
        End Property

        Public Property Filler11() As String
            Get
                Return GetFieldString(Me(dtBIL_301.Filler11Column), dtBIL_301.Filler11Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.Filler11Column), value, dtBIL_301.Filler11Column.ColumnName)
            End Set
        End Property

        Public Property Filler12() As String
            Get
                Return GetFieldString(Me(dtBIL_301.Filler12Column), dtBIL_301.Filler12Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.Filler12Column), value, dtBIL_301.Filler12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Short properties read through GetFieldShort, so their values are limited to -32768
        ''' to 32767. Because Option Strict is Off, code that assigns an Integer to this property
        ''' compiles without a cast. For example, 300 converts to Short 300 without error, but 40000
        ''' raises an OverflowException at run time during the implicit conversion, before SetField
        ''' is called.
        ''' </summary>
        Public Property Filler13() As Short
            Get
                Return GetFieldShort(Me(dtBIL_301.Filler13Column), dtBIL_301.Filler13Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_301.Filler13Column), value, dtBIL_301.Filler13Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The same Short rules as Filler13 apply here. A caller that passes a Long or Integer
        ''' expression gets the range check only at run time, not at compile time.
        ''' </summary>
        Public Property Filler14() As Short
            Get
                Return GetFieldShort(Me(dtBIL_301.Filler14Column), dtBIL_301.Filler14Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_301.Filler14Column), value, dtBIL_301.Filler14Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The email address is held as plain text. The property does no format check, so an empty
        ''' or malformed string reaches SetField unchanged.
        ''' </summary>
        Public Property EMail() As String
            Get
                Return GetFieldString(Me(dtBIL_301.EMailColumn), dtBIL_301.EMailColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.EMailColumn), value, dtBIL_301.EMailColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is a String, not a Boolean, so the property does no true or false conversion.
        ''' Callers must compare the returned text themselves, and any value the column holds is
        ''' passed through as it is.
        ''' </summary>
        Public Property NonInviareMail() As String
            Get
                Return GetFieldString(Me(dtBIL_301.NonInviareMailColumn), dtBIL_301.NonInviareMailColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.NonInviareMailColumn), value, dtBIL_301.NonInviareMailColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TipoAmm is the only Short among the non-filler columns. Reads go through GetFieldShort
        ''' and carry the same range and implicit-conversion rules described at Filler13.
        ''' </summary>
        Public Property TipoAmm() As Short
            Get
                Return GetFieldShort(Me(dtBIL_301.TipoAmmColumn), dtBIL_301.TipoAmmColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_301.TipoAmmColumn), value, dtBIL_301.TipoAmmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatVarAmm and the OraVarAmm property that follows are both Strings. No parsing or
        ''' validation happens at this level, and any comparison or sorting of their values works on
        ''' text.
        ''' </summary>
        Public Property DatVarAmm() As String
            Get
                Return GetFieldString(Me(dtBIL_301.DatVarAmmColumn), dtBIL_301.DatVarAmmColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.DatVarAmmColumn), value, dtBIL_301.DatVarAmmColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarAmm() As String
            Get
                Return GetFieldString(Me(dtBIL_301.OraVarAmmColumn), dtBIL_301.OraVarAmmColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.OraVarAmmColumn), value, dtBIL_301.OraVarAmmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CognAmm, NomeAmm and CodAnaAmm start a pattern that repeats with the suffixes Liq, Pres
        ''' and AmmiDel. Every property in these groups is a String handled the same way, so one
        ''' group can serve as a template for another.
        ''' </summary>
        Public Property CognAmm() As String
            Get
                Return GetFieldString(Me(dtBIL_301.CognAmmColumn), dtBIL_301.CognAmmColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.CognAmmColumn), value, dtBIL_301.CognAmmColumn.ColumnName)
            End Set
        End Property

        Public Property NomeAmm() As String
            Get
                Return GetFieldString(Me(dtBIL_301.NomeAmmColumn), dtBIL_301.NomeAmmColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.NomeAmmColumn), value, dtBIL_301.NomeAmmColumn.ColumnName)
            End Set
        End Property

        Public Property CodAnaAmm() As String
            Get
                Return GetFieldString(Me(dtBIL_301.CodAnaAmmColumn), dtBIL_301.CodAnaAmmColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.CodAnaAmmColumn), value, dtBIL_301.CodAnaAmmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Liq group has the same three String properties as the Amm group and no extra column.
        ''' </summary>
        Public Property CognLiq() As String
            Get
                Return GetFieldString(Me(dtBIL_301.CognLiqColumn), dtBIL_301.CognLiqColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.CognLiqColumn), value, dtBIL_301.CognLiqColumn.ColumnName)
            End Set
        End Property

        Public Property NomeLiq() As String
            Get
                Return GetFieldString(Me(dtBIL_301.NomeLiqColumn), dtBIL_301.NomeLiqColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.NomeLiqColumn), value, dtBIL_301.NomeLiqColumn.ColumnName)
            End Set
        End Property

        Public Property CodAnaLiq() As String
            Get
                Return GetFieldString(Me(dtBIL_301.CodAnaLiqColumn), dtBIL_301.CodAnaLiqColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.CodAnaLiqColumn), value, dtBIL_301.CodAnaLiqColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Pres group adds FirmaDocPDFPres between the name and the CodAna column. Only Pres
        ''' and AmmiDel carry this extra property.
        ''' </summary>
        Public Property CognPres() As String
            Get
                Return GetFieldString(Me(dtBIL_301.CognPresColumn), dtBIL_301.CognPresColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.CognPresColumn), value, dtBIL_301.CognPresColumn.ColumnName)
            End Set
        End Property

        Public Property NomePres() As String
            Get
                Return GetFieldString(Me(dtBIL_301.NomePresColumn), dtBIL_301.NomePresColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.NomePresColumn), value, dtBIL_301.NomePresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Even this property is read and written as a String through GetFieldString and SetField.
        ''' The property applies no length limit or content check, so whatever the column holds is
        ''' returned as is.
        ''' </summary>
        Public Property FirmaDocPDFPres() As String
            Get
                Return GetFieldString(Me(dtBIL_301.FirmaDocPDFPresColumn), dtBIL_301.FirmaDocPDFPresColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.FirmaDocPDFPresColumn), value, dtBIL_301.FirmaDocPDFPresColumn.ColumnName)
            End Set
        End Property

        Public Property CodAnaPres() As String
            Get
                Return GetFieldString(Me(dtBIL_301.CodAnaPresColumn), dtBIL_301.CodAnaPresColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.CodAnaPresColumn), value, dtBIL_301.CodAnaPresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The AmmiDel group mirrors the Pres group exactly: surname, name, FirmaDocPDF and CodAna,
        ''' all Strings.
        ''' </summary>
        Public Property CognAmmiDel() As String
            Get
                Return GetFieldString(Me(dtBIL_301.CognAmmiDelColumn), dtBIL_301.CognAmmiDelColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.CognAmmiDelColumn), value, dtBIL_301.CognAmmiDelColumn.ColumnName)
            End Set
        End Property

        Public Property NomeAmmiDel() As String
            Get
                Return GetFieldString(Me(dtBIL_301.NomeAmmiDelColumn), dtBIL_301.NomeAmmiDelColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.NomeAmmiDelColumn), value, dtBIL_301.NomeAmmiDelColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This column is handled like FirmaDocPDFPres, so any change to how one is read or written
        ''' should normally be made to the other as well.
        ''' </summary>
        Public Property FirmaDocPDFAmmiDel() As String
            Get
                Return GetFieldString(Me(dtBIL_301.FirmaDocPDFAmmiDelColumn), dtBIL_301.FirmaDocPDFAmmiDelColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.FirmaDocPDFAmmiDelColumn), value, dtBIL_301.FirmaDocPDFAmmiDelColumn.ColumnName)
            End Set
        End Property

        Public Property CodAnaAmmiDel() As String
            Get
                Return GetFieldString(Me(dtBIL_301.CodAnaAmmiDelColumn), dtBIL_301.CodAnaAmmiDelColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.CodAnaAmmiDelColumn), value, dtBIL_301.CodAnaAmmiDelColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CognAmmiDis is the only AmmiDis property in the class. Its getter and setter repeat the
        ''' same three column references as every other property here, and the same risk of a silent
        ''' mismatch applies.
        ''' </summary>
        Public Property CognAmmiDis() As String
            Get
                Return GetFieldString(Me(dtBIL_301.CognAmmiDisColumn), dtBIL_301.CognAmmiDisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_301.CognAmmiDisColumn), value, dtBIL_301.CognAmmiDisColumn.ColumnName)
            End Set
        End Property

    End Class


End Class
