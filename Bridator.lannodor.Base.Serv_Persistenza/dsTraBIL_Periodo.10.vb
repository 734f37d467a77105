' Exposes the _BIL_001Row row class as a set of String properties, each bound to one column of the
' row's dtBIL_001 table. Every getter reads the raw cell through Me(column) and passes that value,
' together with the same column's name, to GetFieldString inherited from DataRowBase. Every setter
' passes the current cell, the new value and the column name to SetField. No property keeps state
' of its own: the DataRow is the only storage, so each read or write goes straight to its column,
' and callers need no particular order of calls.
Partial Public Class dsTraBIL_Periodo
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _BIL_001Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property Escludi_AI() As String
            Get
                ' The row is indexed by the DataColumn object, not by a name string, so the lookup
                ' stays bound to that column. The name argument is read from the same column
                ' object, so the two arguments cannot drift apart if the column is renamed.
                Return MyBase.GetFieldString(Me(Me.dtBIL_001.Escludi_AIColumn), Me.dtBIL_001.Escludi_AIColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter passes the cell's current content first, the new value second and the
                ' column name last. Any comparison, conversion or change tracking is up to
                ' SetField, because this accessor adds no check of its own before the call.
                MyBase.SetField(Me(Me.dtBIL_001.Escludi_AIColumn), value, Me.dtBIL_001.Escludi_AIColumn.ColumnName)
            End Set
        End Property
        Public Property DataApproBil() As String
            Get
                ' No date conversion happens on the way out. Callers get whatever GetFieldString
                ' makes of the raw cell, as a String, and must parse it themselves if they need a
                ' date.
                Return MyBase.GetFieldString(Me(Me.dtBIL_001.DataApproBilColumn), Me.dtBIL_001.DataApproBilColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The approval date is typed as String on both sides, so this accessor neither
                ' parses nor checks it. Bridator format is whatever the caller stores, and comparing
                ' two values compares text, not dates.
                MyBase.SetField(Me(Me.dtBIL_001.DataApproBilColumn), value, Me.dtBIL_001.DataApproBilColumn.ColumnName)
            End Set
        End Property
        Public Property Qualifica() As String
            Get
                ' Qualifica follows the same read pattern. The value is text, and this class
                ' places no limit on its length or on which codes it may hold.
                Return MyBase.GetFieldString(Me(Me.dtBIL_001.QualificaColumn), Me.dtBIL_001.QualificaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Whatever String the caller gives is forwarded unchanged to SetField. Trimming,
                ' upper-casing or validation, if wanted, must happen before the assignment.
                MyBase.SetField(Me(Me.dtBIL_001.QualificaColumn), value, Me.dtBIL_001.QualificaColumn.ColumnName)
            End Set
        End Property
        Public Property Filler22() As String
            Get
                ' Filler22 is read exactly like the other columns. Nothing here skips or blanks
                ' it, so it round-trips like any real field.
                Return MyBase.GetFieldString(Me(Me.dtBIL_001.Filler22Column), Me.dtBIL_001.Filler22Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Writes to Filler22 reach the row the same way as every other setter, so a value
                ' stored here is kept with the rest of the row.
                MyBase.SetField(Me(Me.dtBIL_001.Filler22Column), value, Me.dtBIL_001.Filler22Column.ColumnName)
            End Set
        End Property
        Public Property CodiceValuta() As String
            Get
                ' CodiceValuta is a plain String. No lookup against a list of valid codes happens
                ' in this property, so an unknown code is read back as stored.
                Return MyBase.GetFieldString(Me(Me.dtBIL_001.CodiceValutaColumn), Me.dtBIL_001.CodiceValutaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Because the setter forwards the value untouched, two spellings of the same code,
                ' such as different case or padding, end up as different cell contents.
                MyBase.SetField(Me(Me.dtBIL_001.CodiceValutaColumn), value, Me.dtBIL_001.CodiceValutaColumn.ColumnName)
            End Set
        End Property
        Public Property CognColleLiqui1() As String
            Get
                ' The properties from here through CodAnaColleLiqui5 repeat one group of three,
                ' Cogn, Nome and CodAna, for the suffixes 1 to 5. Each suffix has its own three
                ' columns, so writing one group never alters another. A sixth group would need
                ' both new columns on dtBIL_001 and matching properties here.
                Return MyBase.GetFieldString(Me(Me.dtBIL_001.CognColleLiqui1Column), Me.dtBIL_001.CognColleLiqui1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Group 1 surname column. Setting it does not touch the name or code columns of
                ' the same group, so a caller updating a whole group must set all three.
                MyBase.SetField(Me(Me.dtBIL_001.CognColleLiqui1Column), value, Me.dtBIL_001.CognColleLiqui1Column.ColumnName)
            End Set
        End Property
        Public Property NomeColleLiqui1() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_001.NomeColleLiqui1Column), Me.dtBIL_001.NomeColleLiqui1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_001.NomeColleLiqui1Column), value, Me.dtBIL_001.NomeColleLiqui1Column.ColumnName)
            End Set
        End Property
        Public Property CodAnaColleLiqui1() As String
            Get
                ' The code column of each group is a String like the others. No link is enforced
                ' between it and the surname and name columns beside it.
                Return MyBase.GetFieldString(Me(Me.dtBIL_001.CodAnaColleLiqui1Column), Me.dtBIL_001.CodAnaColleLiqui1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_001.CodAnaColleLiqui1Column), value, Me.dtBIL_001.CodAnaColleLiqui1Column.ColumnName)
            End Set
        End Property
        Public Property CognColleLiqui2() As String
            Get
                ' Group 2 repeats the group 1 shape against its own columns.
                Return MyBase.GetFieldString(Me(Me.dtBIL_001.CognColleLiqui2Column), Me.dtBIL_001.CognColleLiqui2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_001.CognColleLiqui2Column), value, Me.dtBIL_001.CognColleLiqui2Column.ColumnName)
            End Set
        End Property
        Public Property NomeColleLiqui2() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_001.NomeColleLiqui2Column), Me.dtBIL_001.NomeColleLiqui2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_001.NomeColleLiqui2Column), value, Me.dtBIL_001.NomeColleLiqui2Column.ColumnName)
            End Set
        End Property
        Public Property CodAnaColleLiqui2() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_001.CodAnaColleLiqui2Column), Me.dtBIL_001.CodAnaColleLiqui2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_001.CodAnaColleLiqui2Column), value, Me.dtBIL_001.CodAnaColleLiqui2Column.ColumnName)
            End Set
        End Property
        Public Property CognColleLiqui3() As String
            Get
                ' Group 3, same three-column shape, indexed by its own column objects.
                Return MyBase.GetFieldString(Me(Me.dtBIL_001.CognColleLiqui3Column), Me.dtBIL_001.CognColleLiqui3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_001.CognColleLiqui3Column), value, Me.dtBIL_001.CognColleLiqui3Column.ColumnName)
            End Set
        End Property
        Public Property NomeColleLiqui3() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_001.NomeColleLiqui3Column), Me.dtBIL_001.NomeColleLiqui3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_001.NomeColleLiqui3Column), value, Me.dtBIL_001.NomeColleLiqui3Column.ColumnName)
            End Set
        End Property
        Public Property CodAnaColleLiqui3() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_001.CodAnaColleLiqui3Column), Me.dtBIL_001.CodAnaColleLiqui3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_001.CodAnaColleLiqui3Column), value, Me.dtBIL_001.CodAnaColleLiqui3Column.ColumnName)
            End Set
        End Property
        Public Property CognColleLiqui4() As String
            Get
                ' Group 4. Reads and writes here are independent of the groups with other
                ' suffixes.
                Return MyBase.GetFieldString(Me(Me.dtBIL_001.CognColleLiqui4Column), Me.dtBIL_001.CognColleLiqui4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_001.CognColleLiqui4Column), value, Me.dtBIL_001.CognColleLiqui4Column.ColumnName)
            End Set
        End Property
        Public Property NomeColleLiqui4() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_001.NomeColleLiqui4Column), Me.dtBIL_001.NomeColleLiqui4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_001.NomeColleLiqui4Column), value, Me.dtBIL_001.NomeColleLiqui4Column.ColumnName)
            End Set
        End Property
        Public Property CodAnaColleLiqui4() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_001.CodAnaColleLiqui4Column), Me.dtBIL_001.CodAnaColleLiqui4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_001.CodAnaColleLiqui4Column), value, Me.dtBIL_001.CodAnaColleLiqui4Column.ColumnName)
            End Set
        End Property
        Public Property CognColleLiqui5() As String
            Get
                ' Group 5 is the last numbered group of this series, so code that loops over
                ' groups by suffix stops at 5.
                Return MyBase.GetFieldString(Me(Me.dtBIL_001.CognColleLiqui5Column), Me.dtBIL_001.CognColleLiqui5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_001.CognColleLiqui5Column), value, Me.dtBIL_001.CognColleLiqui5Column.ColumnName)
            End Set
        End Property
        Public Property NomeColleLiqui5() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_001.NomeColleLiqui5Column), Me.dtBIL_001.NomeColleLiqui5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_001.NomeColleLiqui5Column), value, Me.dtBIL_001.NomeColleLiqui5Column.ColumnName)
            End Set
        End Property
        Public Property CodAnaColleLiqui5() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_001.CodAnaColleLiqui5Column), Me.dtBIL_001.CodAnaColleLiqui5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Last setter of the numbered groups. Like the rest, it stores the value as given,
                ' and an empty String is forwarded unchanged to SetField.
                MyBase.SetField(Me(Me.dtBIL_001.CodAnaColleLiqui5Column), value, Me.dtBIL_001.CodAnaColleLiqui5Column.ColumnName)
            End Set
        End Property
        Public Property AziendaDiProva() As String
            Get
                ' AziendaDiProva is typed String, not Boolean. Whatever encoding callers store
                ' comes back unchanged, and this getter does not turn it into a true or false
                ' value.
                Return MyBase.GetFieldString(Me(Me.dtBIL_001.AziendaDiProvaColumn), Me.dtBIL_001.AziendaDiProvaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_001.AziendaDiProvaColumn), value, Me.dtBIL_001.AziendaDiProvaColumn.ColumnName)
            End Set
        End Property
        Public Property FirmaPDFLiqui01() As String
            Get
                ' FirmaPDFLiqui01 through FirmaPDFLiqui05 form a second numbered series, each
                ' bound to its own column. Its suffix has two digits, unlike the single digit of
                ' the earlier groups, so code that pairs the two series by number must match 1
                ' with 01.
                Return MyBase.GetFieldString(Me(Me.dtBIL_001.FirmaPDFLiqui01Column), Me.dtBIL_001.FirmaPDFLiqui01Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Stored as text, so any content the caller supplies goes into the column as a
                ' String with no check of its format or size here.
                MyBase.SetField(Me(Me.dtBIL_001.FirmaPDFLiqui01Column), value, Me.dtBIL_001.FirmaPDFLiqui01Column.ColumnName)
            End Set
        End Property
        Public Property FirmaPDFLiqui02() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_001.FirmaPDFLiqui02Column), Me.dtBIL_001.FirmaPDFLiqui02Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_001.FirmaPDFLiqui02Column), value, Me.dtBIL_001.FirmaPDFLiqui02Column.ColumnName)
            End Set
        End Property
        Public Property FirmaPDFLiqui03() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_001.FirmaPDFLiqui03Column), Me.dtBIL_001.FirmaPDFLiqui03Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_001.FirmaPDFLiqui03Column), value, Me.dtBIL_001.FirmaPDFLiqui03Column.ColumnName)
            End Set
        End Property
        Public Property FirmaPDFLiqui04() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_001.FirmaPDFLiqui04Column), Me.dtBIL_001.FirmaPDFLiqui04Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_001.FirmaPDFLiqui04Column), value, Me.dtBIL_001.FirmaPDFLiqui04Column.ColumnName)
            End Set
        End Property
        Public Property FirmaPDFLiqui05() As String
            Get
                ' The fifth entry ends this series, and its setter follows the same pass-through
                ' pattern.
                Return MyBase.GetFieldString(Me(Me.dtBIL_001.FirmaPDFLiqui05Column), Me.dtBIL_001.FirmaPDFLiqui05Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_001.FirmaPDFLiqui05Column), value, Me.dtBIL_001.FirmaPDFLiqui05Column.ColumnName)
            End Set
        End Property
        Public Property DichConfVANPag() As String
            Get
                ' DichConfVANPag is read like the others. The cell goes through GetFieldString,
                ' with no conversion in this property.
                Return MyBase.GetFieldString(Me(Me.dtBIL_001.DichConfVANPagColumn), Me.dtBIL_001.DichConfVANPagColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Final setter of the class. It passes the current cell, the new value and the
                ' column name to SetField, in the same order as every other setter.
                MyBase.SetField(Me(Me.dtBIL_001.DichConfVANPagColumn), value, Me.dtBIL_001.DichConfVANPagColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
