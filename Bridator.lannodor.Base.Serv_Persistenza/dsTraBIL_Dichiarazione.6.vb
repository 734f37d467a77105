' Exposes the cells of one BIL_001 row as typed properties, each a thin wrapper over a single
' column of the row's table dtBIL_001. Every getter reads the raw cell through the DataRow indexer
' and passes it, with the column's name, to GetFieldString or GetFieldShort. Every setter passes
' the current cell, the new value and the column name to SetField. No property keeps a copy of its
' value and no setter touches another column, so the row is the only storage and properties can be
' assigned in any order.
Option Strict Off
Option Explicit On

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_001Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Filler09 through Filler12 are text columns handled exactly like the named ones; nothing
        ''' in this row class gives them a meaning beyond their type.
        ''' </summary>
        Public Property Filler09() As String
            Get
                ' The column object, not a name string, indexes the row, so a lookup cannot miss
                ' on spelling. The name is passed separately because the helper takes it as its
                ' own argument.
                Return Me.GetFieldString(Me(Me.dtBIL_001.Filler09Column), Me.dtBIL_001.Filler09Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' SetField receives both the value currently in the cell and the new one, plus the
                ' column name, so it can compare or report against the old value without reading
                ' the row again.
                Me.SetField(Me(Me.dtBIL_001.Filler09Column), value, Me.dtBIL_001.Filler09Column.ColumnName)
            End Set
        End Property

        Public Property Filler10() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.Filler10Column), Me.dtBIL_001.Filler10Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.Filler10Column), value, Me.dtBIL_001.Filler10Column.ColumnName)
            End Set
        End Property

        Public Property Filler11() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.Filler11Column), Me.dtBIL_001.Filler11Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.Filler11Column), value, Me.dtBIL_001.Filler11Column.ColumnName)
            End Set
        End Property

        Public Property Filler12() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.Filler12Column), Me.dtBIL_001.Filler12Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.Filler12Column), value, Me.dtBIL_001.Filler12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Filler13 and Filler14 switch to Short, so reads go through GetFieldShort and assignments
        ''' pass a Short to SetField. A caller holding an Integer must narrow it first, for example
        ''' 40000 does not fit.
        ''' </summary>
        Public Property Filler13() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_001.Filler13Column), Me.dtBIL_001.Filler13Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtBIL_001.Filler13Column), value, Me.dtBIL_001.Filler13Column.ColumnName)
            End Set
        End Property

        Public Property Filler14() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_001.Filler14Column), Me.dtBIL_001.Filler14Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtBIL_001.Filler14Column), value, Me.dtBIL_001.Filler14Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The address is stored as plain text; no format check is made here, so an empty or
        ''' malformed value reaches the column unchanged.
        ''' </summary>
        Public Property EMail() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.EMailColumn), Me.dtBIL_001.EMailColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.EMailColumn), value, Me.dtBIL_001.EMailColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Typed as String rather than Boolean, so whatever marker the column uses for "do not
        ''' send" is compared as text by callers; this property neither validates nor normalises it.
        ''' </summary>
        Public Property NonInviareMail() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.NonInviareMailColumn), Me.dtBIL_001.NonInviareMailColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.NonInviareMailColumn), value, Me.dtBIL_001.NonInviareMailColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TipoAmm is a Short code, read through GetFieldShort like the numeric fillers, and has no
        ''' range check in this class.
        ''' </summary>
        Public Property TipoAmm() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_001.TipoAmmColumn), Me.dtBIL_001.TipoAmmColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtBIL_001.TipoAmmColumn), value, Me.dtBIL_001.TipoAmmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The change date is kept as a String, so no parsing or formatting happens here and the
        ''' caller must supply text already in the layout the column holds.
        ''' </summary>
        Public Property DatVarAmm() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.DatVarAmmColumn), Me.dtBIL_001.DatVarAmmColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.DatVarAmmColumn), value, Me.dtBIL_001.DatVarAmmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Pairs with DatVarAmm as a text time stamp; the two are separate columns, so writing one
        ''' leaves the other as it was.
        ''' </summary>
        Public Property OraVarAmm() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.OraVarAmmColumn), Me.dtBIL_001.OraVarAmmColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.OraVarAmmColumn), value, Me.dtBIL_001.OraVarAmmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Surname, first name and registry code are separate columns for each role. Setting one
        ''' does not fill or clear the others, so a role change must rewrite all of bridator columns.
        ''' </summary>
        Public Property CognAmm() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CognAmmColumn), Me.dtBIL_001.CognAmmColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.CognAmmColumn), value, Me.dtBIL_001.CognAmmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Together with CognAmm and CodAnaAmm this forms the first person group: surname, first
        ''' name and registry code, each stored on its own.
        ''' </summary>
        Public Property NomeAmm() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.NomeAmmColumn), Me.dtBIL_001.NomeAmmColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.NomeAmmColumn), value, Me.dtBIL_001.NomeAmmColumn.ColumnName)
            End Set
        End Property

        Public Property CodAnaAmm() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodAnaAmmColumn), Me.dtBIL_001.CodAnaAmmColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.CodAnaAmmColumn), value, Me.dtBIL_001.CodAnaAmmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Liq group repeats the same three columns as the Amm group, with no signature column
        ''' in this row class.
        ''' </summary>
        Public Property CognLiq() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CognLiqColumn), Me.dtBIL_001.CognLiqColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.CognLiqColumn), value, Me.dtBIL_001.CognLiqColumn.ColumnName)
            End Set
        End Property

        Public Property NomeLiq() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.NomeLiqColumn), Me.dtBIL_001.NomeLiqColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.NomeLiqColumn), value, Me.dtBIL_001.NomeLiqColumn.ColumnName)
            End Set
        End Property

        Public Property CodAnaLiq() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodAnaLiqColumn), Me.dtBIL_001.CodAnaLiqColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.CodAnaLiqColumn), value, Me.dtBIL_001.CodAnaLiqColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Pres group adds FirmaDocPDFPres between first name and registry code, so it has four
        ''' columns where the Amm and Liq groups have three.
        ''' </summary>
        Public Property CognPres() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CognPresColumn), Me.dtBIL_001.CognPresColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.CognPresColumn), value, Me.dtBIL_001.CognPresColumn.ColumnName)
            End Set
        End Property

        Public Property NomePres() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.NomePresColumn), Me.dtBIL_001.NomePresColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.NomePresColumn), value, Me.dtBIL_001.NomePresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The signature field is plain String like the names; any document content or reference it
        ''' holds is passed through without checks.
        ''' </summary>
        Public Property FirmaDocPDFPres() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.FirmaDocPDFPresColumn), Me.dtBIL_001.FirmaDocPDFPresColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.FirmaDocPDFPresColumn), value, Me.dtBIL_001.FirmaDocPDFPresColumn.ColumnName)
            End Set
        End Property

        Public Property CodAnaPres() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodAnaPresColumn), Me.dtBIL_001.CodAnaPresColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.CodAnaPresColumn), value, Me.dtBIL_001.CodAnaPresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' AmmiDel mirrors the Pres layout: surname, first name, FirmaDocPDFAmmiDel and
        ''' CodAnaAmmiDel.
        ''' </summary>
        Public Property CognAmmiDel() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CognAmmiDelColumn), Me.dtBIL_001.CognAmmiDelColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.CognAmmiDelColumn), value, Me.dtBIL_001.CognAmmiDelColumn.ColumnName)
            End Set
        End Property

        Public Property NomeAmmiDel() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.NomeAmmiDelColumn), Me.dtBIL_001.NomeAmmiDelColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.NomeAmmiDelColumn), value, Me.dtBIL_001.NomeAmmiDelColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Independent of FirmaDocPDFPres; assigning one signature column never copies into the
        ''' other.
        ''' </summary>
        Public Property FirmaDocPDFAmmiDel() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.FirmaDocPDFAmmiDelColumn), Me.dtBIL_001.FirmaDocPDFAmmiDelColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.FirmaDocPDFAmmiDelColumn), value, Me.dtBIL_001.FirmaDocPDFAmmiDelColumn.ColumnName)
            End Set
        End Property

        Public Property CodAnaAmmiDel() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodAnaAmmiDelColumn), Me.dtBIL_001.CodAnaAmmiDelColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.CodAnaAmmiDelColumn), value, Me.dtBIL_001.CodAnaAmmiDelColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' In this row class the AmmiDis group has only surname and first name, without a signature
        ''' or registry code column.
        ''' </summary>
        Public Property CognAmmiDis() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CognAmmiDisColumn), Me.dtBIL_001.CognAmmiDisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.CognAmmiDisColumn), value, Me.dtBIL_001.CognAmmiDisColumn.ColumnName)
            End Set
        End Property

        Public Property NomeAmmiDis() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.NomeAmmiDisColumn), Me.dtBIL_001.NomeAmmiDisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Like every setter here, this writes only NomeAmmiDis; the surname must be set
                ' separately to keep the pair consistent.
                Me.SetField(Me(Me.dtBIL_001.NomeAmmiDisColumn), value, Me.dtBIL_001.NomeAmmiDisColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
