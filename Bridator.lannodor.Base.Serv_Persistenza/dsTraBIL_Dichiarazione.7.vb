' Exposes the text fields of one _BIL_001 row as String properties, extending the nested row class
' of the dsTraBIL_Dichiarazione data set. Each getter reads the raw cell through the row indexer,
' using a column object held by dtBIL_001, and passes it with that column's name to GetFieldString
' from DataRowBase. Each setter passes the current cell, the new value and the same name to
' SetField. The fields are one CodAnaAmmiDis code, five numbered groups (surname, name, signature
' flag, registry code), a PresDual trio and a Coll surname and name pair. No property keeps state
' of its own, so the row is the only place values live.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_001Row
        Inherits DataRowBase

        ''' <summary>
        ''' Stands apart from the numbered groups: a registry code with no surname, name or
        ''' signature property beside it.
        ''' </summary>
        Public Property CodAnaAmmiDis() As String
            Get
                ' Indexing the row with a DataColumn object avoids a lookup by name, and the name
                ' is still passed so GetFieldString gets it alongside the raw value. A null cell
                ' comes back from the indexer as DBNull.Value rather than throwing, so any null
                ' handling belongs to GetFieldString.
                Return GetFieldString(Me(Me.dtBIL_001.CodAnaAmmiDisColumn), Me.dtBIL_001.CodAnaAmmiDisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' SetField gets the cell's present value first, before any write, then the
                ' incoming value and the column name. This setter does nothing else, so any change
                ' to the row has to come from inside SetField.
                SetField(Me(Me.dtBIL_001.CodAnaAmmiDisColumn), value, Me.dtBIL_001.CodAnaAmmiDisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Starts group 1. Each of the five groups repeats the order surname, name, signature flag,
        ''' registry code. Each property names its column through a matching property on dtBIL_001,
        ''' so renaming or removing a column there stops this code from compiling.
        ''' </summary>
        Public Property CognAmmiCon1() As String
            Get
                ' With Option Strict Off at the top, the Object returned by the row indexer goes
                ' to GetFieldString with no explicit cast, whatever type its first parameter
                ' declares.
                Return GetFieldString(Me(Me.dtBIL_001.CognAmmiCon1Column), Me.dtBIL_001.CognAmmiCon1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The cell and the name string given to SetField come from the same column object,
                ' so they cannot drift apart if the column is renamed.
                SetField(Me(Me.dtBIL_001.CognAmmiCon1Column), value, Me.dtBIL_001.CognAmmiCon1Column.ColumnName)
            End Set
        End Property

        Public Property NomeAmmiCon1() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.NomeAmmiCon1Column), Me.dtBIL_001.NomeAmmiCon1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtBIL_001.NomeAmmiCon1Column), value, Me.dtBIL_001.NomeAmmiCon1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The signature flag is a String, like every other field here, so callers compare text
        ''' rather than a Boolean. Bridator suffix has two digits (01 to 05), while the matching name and
        ''' code properties use one digit (1 to 5). FirmaDocPDF01 belongs with CognAmmiCon1,
        ''' NomeAmmiCon1 and CodAnaAmmiCon1.
        ''' </summary>
        Public Property FirmaDocPDF01() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.FirmaDocPDF01Column), Me.dtBIL_001.FirmaDocPDF01Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtBIL_001.FirmaDocPDF01Column), value, Me.dtBIL_001.FirmaDocPDF01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The registry code is plain text here and is not parsed or checked by this property. Any
        ''' format rule has to live in SetField or in the caller.
        ''' </summary>
        Public Property CodAnaAmmiCon1() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CodAnaAmmiCon1Column), Me.dtBIL_001.CodAnaAmmiCon1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtBIL_001.CodAnaAmmiCon1Column), value, Me.dtBIL_001.CodAnaAmmiCon1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Group 2 mirrors group 1 apart from the digit in each column name, so a change to one
        ''' group's accessors normally needs the same change in the other four.
        ''' </summary>
        Public Property CognAmmiCon2() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CognAmmiCon2Column), Me.dtBIL_001.CognAmmiCon2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtBIL_001.CognAmmiCon2Column), value, Me.dtBIL_001.CognAmmiCon2Column.ColumnName)
            End Set
        End Property

        Public Property NomeAmmiCon2() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.NomeAmmiCon2Column), Me.dtBIL_001.NomeAmmiCon2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtBIL_001.NomeAmmiCon2Column), value, Me.dtBIL_001.NomeAmmiCon2Column.ColumnName)
            End Set
        End Property

        Public Property FirmaDocPDF02() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.FirmaDocPDF02Column), Me.dtBIL_001.FirmaDocPDF02Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Setting the group 2 flag leaves CognAmmiCon2, NomeAmmiCon2 and CodAnaAmmiCon2
                ' untouched. Nothing in these accessors ties the four fields of a group together,
                ' so a flag can be stored for a group whose names are empty.
                SetField(Me(Me.dtBIL_001.FirmaDocPDF02Column), value, Me.dtBIL_001.FirmaDocPDF02Column.ColumnName)
            End Set
        End Property

        Public Property CodAnaAmmiCon2() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CodAnaAmmiCon2Column), Me.dtBIL_001.CodAnaAmmiCon2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtBIL_001.CodAnaAmmiCon2Column), value, Me.dtBIL_001.CodAnaAmmiCon2Column.ColumnName)
            End Set
        End Property

        Public Property CognAmmiCon3() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CognAmmiCon3Column), Me.dtBIL_001.CognAmmiCon3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtBIL_001.CognAmmiCon3Column), value, Me.dtBIL_001.CognAmmiCon3Column.ColumnName)
            End Set
        End Property

        Public Property NomeAmmiCon3() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.NomeAmmiCon3Column), Me.dtBIL_001.NomeAmmiCon3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtBIL_001.NomeAmmiCon3Column), value, Me.dtBIL_001.NomeAmmiCon3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Worked pairing for group 3: FirmaDocPDF03 sits with CognAmmiCon3, NomeAmmiCon3 and
        ''' CodAnaAmmiCon3. The "0" belongs only to the flag column names, so code that builds
        ''' column names from a group number must pad the flag but not the others.
        ''' </summary>
        Public Property FirmaDocPDF03() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.FirmaDocPDF03Column), Me.dtBIL_001.FirmaDocPDF03Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtBIL_001.FirmaDocPDF03Column), value, Me.dtBIL_001.FirmaDocPDF03Column.ColumnName)
            End Set
        End Property

        Public Property CodAnaAmmiCon3() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CodAnaAmmiCon3Column), Me.dtBIL_001.CodAnaAmmiCon3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtBIL_001.CodAnaAmmiCon3Column), value, Me.dtBIL_001.CodAnaAmmiCon3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Group 4 follows the same four-field pattern, each field bound to its own dtBIL_001
        ''' column property.
        ''' </summary>
        Public Property CognAmmiCon4() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CognAmmiCon4Column), Me.dtBIL_001.CognAmmiCon4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtBIL_001.CognAmmiCon4Column), value, Me.dtBIL_001.CognAmmiCon4Column.ColumnName)
            End Set
        End Property

        Public Property NomeAmmiCon4() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.NomeAmmiCon4Column), Me.dtBIL_001.NomeAmmiCon4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtBIL_001.NomeAmmiCon4Column), value, Me.dtBIL_001.NomeAmmiCon4Column.ColumnName)
            End Set
        End Property

        Public Property FirmaDocPDF04() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.FirmaDocPDF04Column), Me.dtBIL_001.FirmaDocPDF04Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtBIL_001.FirmaDocPDF04Column), value, Me.dtBIL_001.FirmaDocPDF04Column.ColumnName)
            End Set
        End Property

        Public Property CodAnaAmmiCon4() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CodAnaAmmiCon4Column), Me.dtBIL_001.CodAnaAmmiCon4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtBIL_001.CodAnaAmmiCon4Column), value, Me.dtBIL_001.CodAnaAmmiCon4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Group 5 is the last numbered group. A sixth would need four new dtBIL_001 column
        ''' properties and four accessors here, with the flag named FirmaDocPDF06 to keep the
        ''' two-digit form.
        ''' </summary>
        Public Property CognAmmiCon5() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CognAmmiCon5Column), Me.dtBIL_001.CognAmmiCon5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtBIL_001.CognAmmiCon5Column), value, Me.dtBIL_001.CognAmmiCon5Column.ColumnName)
            End Set
        End Property

        Public Property NomeAmmiCon5() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.NomeAmmiCon5Column), Me.dtBIL_001.NomeAmmiCon5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtBIL_001.NomeAmmiCon5Column), value, Me.dtBIL_001.NomeAmmiCon5Column.ColumnName)
            End Set
        End Property

        Public Property FirmaDocPDF05() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.FirmaDocPDF05Column), Me.dtBIL_001.FirmaDocPDF05Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtBIL_001.FirmaDocPDF05Column), value, Me.dtBIL_001.FirmaDocPDF05Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Closes the numbered groups; the properties below belong to groups without a number.
        ''' </summary>
        Public Property CodAnaAmmiCon5() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CodAnaAmmiCon5Column), Me.dtBIL_001.CodAnaAmmiCon5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtBIL_001.CodAnaAmmiCon5Column), value, Me.dtBIL_001.CodAnaAmmiCon5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The PresDual group has surname, given name and registry code, but no signature flag of
        ''' bridator own.
        ''' </summary>
        Public Property CognPresDual() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CognPresDualColumn), Me.dtBIL_001.CognPresDualColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtBIL_001.CognPresDualColumn), value, Me.dtBIL_001.CognPresDualColumn.ColumnName)
            End Set
        End Property

        Public Property NomePresDual() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.NomePresDualColumn), Me.dtBIL_001.NomePresDualColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtBIL_001.NomePresDualColumn), value, Me.dtBIL_001.NomePresDualColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The PresDual registry code goes through the same GetFieldString and SetField pair as the
        ''' numbered codes, so it gets the same conversion and write behaviour.
        ''' </summary>
        Public Property CodAnaPresDual() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CodAnaPresDualColumn), Me.dtBIL_001.CodAnaPresDualColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtBIL_001.CodAnaPresDualColumn), value, Me.dtBIL_001.CodAnaPresDualColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Coll group stops at surname and name, with neither a registry code nor a signature
        ''' flag property, unlike the numbered and PresDual groups.
        ''' </summary>
        Public Property CognColl() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CognCollColumn), Me.dtBIL_001.CognCollColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtBIL_001.CognCollColumn), value, Me.dtBIL_001.CognCollColumn.ColumnName)
            End Set
        End Property

        Public Property NomeColl() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.NomeCollColumn), Me.dtBIL_001.NomeCollColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Last setter of the row. Like the others it hands over the old cell value with
                ' the new one, so SetField has both at the moment of the write.
                SetField(Me(Me.dtBIL_001.NomeCollColumn), value, Me.dtBIL_001.NomeCollColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
