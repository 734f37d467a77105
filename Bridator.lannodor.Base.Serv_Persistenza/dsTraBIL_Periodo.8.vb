Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Periodo
    Inherits DataSetBase

#Region "       BIL_001"
    Partial Public Class _BIL_001Row
        Inherits DataRowBase

        ''' <summary>
        ''' Board members sit in fixed slots 1 to 5. Each slot has four properties in the order
        ''' surname, first name, signature flag, code. There is no indexed access. A sixth slot
        ''' would need bridator own columns in the data table plus four matching properties written out
        ''' like these.
        ''' </summary>
        Public Property CognAmmiCon1 As String
            Get
                ' Me(column) returns DBNull.Value for an empty cell instead of throwing, so any
                ' handling of empty values rests with GetFieldString. The column name is passed
                ' alongside the value. Every other accessor in this row follows the same pattern.
                Return GetFieldString(Me(dtBIL_001.CognAmmiCon1Column), dtBIL_001.CognAmmiCon1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The current cell value Me(column) is passed here, not the column itself. If
                ' SetField takes that argument ByRef, Visual Basic copies the result back into the
                ' row cell after the call.
                SetField(Me(dtBIL_001.CognAmmiCon1Column), value, dtBIL_001.CognAmmiCon1Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' First name for slot 1, kept in its own column apart from the surname, so a caller that
        ''' wants the full name has to read CognAmmiCon1 and this property and join them itself.
        ''' </summary>
        Public Property NomeAmmiCon1 As String
            Get
                ' The cell and the name given to GetFieldString both come from NomeAmmiCon1Column;
                ' if either half of that pair pointed at another column, the value read and the
                ' name reported with it would no longer match.
                Return GetFieldString(Me(dtBIL_001.NomeAmmiCon1Column), dtBIL_001.NomeAmmiCon1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Assigning the first name leaves the surname, flag and code of slot 1 as they
                ' were, so between separate assignments a slot can be partly filled.
                SetField(Me(dtBIL_001.NomeAmmiCon1Column), value, dtBIL_001.NomeAmmiCon1Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Signature flag for slot 1. Bridator two-digit suffix 01 pairs with the one-digit suffix 1 on
        ''' CognAmmiCon1, NomeAmmiCon1 and CodAnaAmmiCon1. The same pairing runs up to FirmaDocPDF05
        ''' and slot 5. The flag is held as a String, like every field in this row.
        ''' </summary>
        Public Property FirmaDocPDF01 As String
            Get
                ' The string from GetFieldString is handed back as it comes; turning the flag into
                ' a yes or no decision is left to whoever reads it.
                Return GetFieldString(Me(dtBIL_001.FirmaDocPDF01Column), dtBIL_001.FirmaDocPDF01Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Any string goes on to SetField; nothing in this setter limits the flag to a
                ' fixed set of values.
                SetField(Me(dtBIL_001.FirmaDocPDF01Column), value, dtBIL_001.FirmaDocPDF01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Code for the slot-1 holder. No check here ties it to CognAmmiCon1 or NomeAmmiCon1, so
        ''' changing the names does not change the code, or the other way round.
        ''' </summary>
        Public Property CodAnaAmmiCon1 As String
            Get
                Return GetFieldString(Me(dtBIL_001.CodAnaAmmiCon1Column), dtBIL_001.CodAnaAmmiCon1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.CodAnaAmmiCon1Column), value, dtBIL_001.CodAnaAmmiCon1Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Slot 2 repeats the slot-1 layout column for column; only the digit in each property and
        ''' column name changes.
        ''' </summary>
        Public Property CognAmmiCon2 As String
            Get
                Return GetFieldString(Me(dtBIL_001.CognAmmiCon2Column), dtBIL_001.CognAmmiCon2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.CognAmmiCon2Column), value, dtBIL_001.CognAmmiCon2Column.ColumnName)
            End Set
        End Property


        Public Property NomeAmmiCon2 As String
            Get
                Return GetFieldString(Me(dtBIL_001.NomeAmmiCon2Column), dtBIL_001.NomeAmmiCon2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.NomeAmmiCon2Column), value, dtBIL_001.NomeAmmiCon2Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Flag for slot 2, read from FirmaDocPDF02Column. As in slot 1, it uses the two-digit
        ''' form, while CognAmmiCon2 next to it uses the bare digit.
        ''' </summary>
        Public Property FirmaDocPDF02 As String
            Get
                Return GetFieldString(Me(dtBIL_001.FirmaDocPDF02Column), dtBIL_001.FirmaDocPDF02Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.FirmaDocPDF02Column), value, dtBIL_001.FirmaDocPDF02Column.ColumnName)
            End Set
        End Property

        Public Property CodAnaAmmiCon2 As String
            Get
                Return GetFieldString(Me(dtBIL_001.CodAnaAmmiCon2Column), dtBIL_001.CodAnaAmmiCon2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.CodAnaAmmiCon2Column), value, dtBIL_001.CodAnaAmmiCon2Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' If a caller builds column names from a slot number n, the flag breaks the pattern. For n
        ''' = 3 the names are CognAmmiCon3, NomeAmmiCon3 and CodAnaAmmiCon3, but the flag is
        ''' FirmaDocPDF03, not FirmaDocPDF3. So n must be padded to two digits for that one name
        ''' only.
        ''' </summary>
        Public Property CognAmmiCon3 As String
            Get
                Return GetFieldString(Me(dtBIL_001.CognAmmiCon3Column), dtBIL_001.CognAmmiCon3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.CognAmmiCon3Column), value, dtBIL_001.CognAmmiCon3Column.ColumnName)
            End Set
        End Property


        Public Property NomeAmmiCon3 As String
            Get
                Return GetFieldString(Me(dtBIL_001.NomeAmmiCon3Column), dtBIL_001.NomeAmmiCon3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.NomeAmmiCon3Column), value, dtBIL_001.NomeAmmiCon3Column.ColumnName)
            End Set
        End Property


        Public Property FirmaDocPDF03 As String
            Get
                Return GetFieldString(Me(dtBIL_001.FirmaDocPDF03Column), dtBIL_001.FirmaDocPDF03Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.FirmaDocPDF03Column), value, dtBIL_001.FirmaDocPDF03Column.ColumnName)
            End Set
        End Property

        Public Property CodAnaAmmiCon3 As String
            Get
                Return GetFieldString(Me(dtBIL_001.CodAnaAmmiCon3Column), dtBIL_001.CodAnaAmmiCon3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.CodAnaAmmiCon3Column), value, dtBIL_001.CodAnaAmmiCon3Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Slot 4 keeps the same order: CognAmmiCon4, NomeAmmiCon4, FirmaDocPDF04, CodAnaAmmiCon4,
        ''' each backed by its own column of dtBIL_001.
        ''' </summary>
        Public Property CognAmmiCon4 As String
            Get
                Return GetFieldString(Me(dtBIL_001.CognAmmiCon4Column), dtBIL_001.CognAmmiCon4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.CognAmmiCon4Column), value, dtBIL_001.CognAmmiCon4Column.ColumnName)
            End Set
        End Property


        Public Property NomeAmmiCon4 As String
            Get
                Return GetFieldString(Me(dtBIL_001.NomeAmmiCon4Column), dtBIL_001.NomeAmmiCon4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.NomeAmmiCon4Column), value, dtBIL_001.NomeAmmiCon4Column.ColumnName)
            End Set
        End Property


        Public Property FirmaDocPDF04 As String
            Get
                Return GetFieldString(Me(dtBIL_001.FirmaDocPDF04Column), dtBIL_001.FirmaDocPDF04Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.FirmaDocPDF04Column), value, dtBIL_001.FirmaDocPDF04Column.ColumnName)
            End Set
        End Property

        Public Property CodAnaAmmiCon4 As String
            Get
                Return GetFieldString(Me(dtBIL_001.CodAnaAmmiCon4Column), dtBIL_001.CodAnaAmmiCon4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Writing the slot-4 code does not touch CodAnaAmmiCon5 or any other slot; each
                ' setter in this row writes to exactly one column.
                SetField(Me(dtBIL_001.CodAnaAmmiCon4Column), value, dtBIL_001.CodAnaAmmiCon4Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Slot 5 is the last numbered slot. The highest suffixes in this row are 5 for the names
        ''' and code and 05 for the flag.
        ''' </summary>
        Public Property CognAmmiCon5 As String
            Get
                Return GetFieldString(Me(dtBIL_001.CognAmmiCon5Column), dtBIL_001.CognAmmiCon5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.CognAmmiCon5Column), value, dtBIL_001.CognAmmiCon5Column.ColumnName)
            End Set
        End Property


        Public Property NomeAmmiCon5 As String
            Get
                Return GetFieldString(Me(dtBIL_001.NomeAmmiCon5Column), dtBIL_001.NomeAmmiCon5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.NomeAmmiCon5Column), value, dtBIL_001.NomeAmmiCon5Column.ColumnName)
            End Set
        End Property


        Public Property FirmaDocPDF05 As String
            Get
                Return GetFieldString(Me(dtBIL_001.FirmaDocPDF05Column), dtBIL_001.FirmaDocPDF05Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.FirmaDocPDF05Column), value, dtBIL_001.FirmaDocPDF05Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodAnaAmmiCon5 is the last slot property. Code that walks slots 1 to 5 ends here, and
        ''' the properties below are not part of that sequence.
        ''' </summary>
        Public Property CodAnaAmmiCon5 As String
            Get
                Return GetFieldString(Me(dtBIL_001.CodAnaAmmiCon5Column), dtBIL_001.CodAnaAmmiCon5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.CodAnaAmmiCon5Column), value, dtBIL_001.CodAnaAmmiCon5Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' From here on, the fields belong to single office holders outside the numbered board
        ''' slots. None of them has a FirmaDocPDF flag.
        ''' </summary>
        Public Property CognPresDual As String
            Get
                ' Surname in the first of the unnumbered groups. Its properties run surname, first
                ' name, code, which is the slot order with the flag step left out.
                Return GetFieldString(Me(dtBIL_001.CognPresDualColumn), dtBIL_001.CognPresDualColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.CognPresDualColumn), value, dtBIL_001.CognPresDualColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Like every field here, this first name is set independently of CognPresDual; nothing in
        ''' the row keeps the two in step.
        ''' </summary>
        Public Property NomePresDual As String
            Get
                Return GetFieldString(Me(dtBIL_001.NomePresDualColumn), dtBIL_001.NomePresDualColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.NomePresDualColumn), value, dtBIL_001.NomePresDualColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Code for the same holder as CognPresDual and NomePresDual. The three are linked only by
        ''' the PresDual part of their names, not by any check in this code.
        ''' </summary>
        Public Property CodAnaPresDual As String
            Get
                Return GetFieldString(Me(dtBIL_001.CodAnaPresDualColumn), dtBIL_001.CodAnaPresDualColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.CodAnaPresDualColumn), value, dtBIL_001.CodAnaPresDualColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' A second unnumbered group starts here and follows the same three-step order: CognColl,
        ''' NomeColl, CodAnaColl.
        ''' </summary>
        Public Property CognColl As String
            Get
                Return GetFieldString(Me(dtBIL_001.CognCollColumn), dtBIL_001.CognCollColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.CognCollColumn), value, dtBIL_001.CognCollColumn.ColumnName)
            End Set
        End Property


        Public Property NomeColl As String
            Get
                ' This getter reads only NomeCollColumn. When that cell is empty, whatever
                ' GetFieldString gives back for it is returned, and CognColl is not consulted.
                Return GetFieldString(Me(dtBIL_001.NomeCollColumn), dtBIL_001.NomeCollColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.NomeCollColumn), value, dtBIL_001.NomeCollColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' CodAnaColl closes the Coll group. A complete record for this holder takes three
        ''' properties, against four for each numbered slot.
        ''' </summary>
        Public Property CodAnaColl As String
            Get
                Return GetFieldString(Me(dtBIL_001.CodAnaCollColumn), dtBIL_001.CodAnaCollColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.CodAnaCollColumn), value, dtBIL_001.CodAnaCollColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Only the surname is exposed for this office holder. No first-name or code property for
        ''' it follows in this row.
        ''' </summary>
        Public Property CognPresComi As String
            Get
                ' Both arguments come from CognPresComiColumn. This is the last read in the row
                ' and it touches only that one column.
                Return GetFieldString(Me(dtBIL_001.CognPresComiColumn), dtBIL_001.CognPresComiColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Setting CognPresComi goes through the same SetField call as every other
                ' property; it is the final setter of the row and changes only this column.
                SetField(Me(dtBIL_001.CognPresComiColumn), value, dtBIL_001.CognPresComiColumn.ColumnName)
            End Set
        End Property


    End Class
#End Region


End Class
