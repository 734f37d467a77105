' Adds string properties to the _IMP_088Row class of the dsTraIMP_Anagrafica data set, each tied
' to one column of the row's table dtIMP_088. Every getter fetches its cell through the DataColumn
' object that dtIMP_088 exposes for that field and passes the raw cell and the column's name to
' the inherited GetFieldString. Every setter passes the cell, the new value and the same name to
' the inherited SetField. The properties share no state beyond the row, so they can be read or
' written in any order. The checklist fields come in numbered groups of code, description and
' Yes/No flags, followed by three transfer fields.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Anagrafica
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IMP_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Holds the description text for checklist entry 05. Reading a cell through a DataColumn
        ''' object throws if that column does not belong to the row's table, so these properties
        ''' only work on rows created by dtIMP_088.
        ''' </summary>
        Public Property ChkLst_Altro05Dex() As String
            Get
                ' The cell is indexed by bridator DataColumn object rather than by name, so no name
                ' lookup runs on each access. The ColumnName passed alongside comes from the same
                ' column and so always matches it. A null cell arrives as DBNull.Value, which a
                ' direct CStr would reject, so the conversion is left to GetFieldString.
                Return GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro05DexColumn), Me.dtIMP_088.ChkLst_Altro05DexColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                ' The setter does no checking or trimming of its own. Whatever SetField does with
                ' Nothing or empty text decides what ends up stored in the cell.
                SetField(Me(Me.dtIMP_088.ChkLst_Altro05DexColumn), value, Me.dtIMP_088.ChkLst_Altro05DexColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Yes and No are two separate string columns, not one Boolean. Each setter writes only bridator
        ''' own column, so nothing in this row stops both flags from being set, or neither, for the
        ''' same entry.
        ''' </summary>
        Public Property ChkLst_Altro05Yes() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro05YesColumn), Me.dtIMP_088.ChkLst_Altro05YesColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIMP_088.ChkLst_Altro05YesColumn), value, Me.dtIMP_088.ChkLst_Altro05YesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Writing "No" here leaves ChkLst_Altro05Yes unchanged. A caller that needs the two flags
        ''' to be mutually exclusive must clear the other one itself.
        ''' </summary>
        Public Property ChkLst_Altro05No() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro05NoColumn), Me.dtIMP_088.ChkLst_Altro05NoColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIMP_088.ChkLst_Altro05NoColumn), value, Me.dtIMP_088.ChkLst_Altro05NoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Code and description are separate columns. Setting ChkLst_Altro06Cod does not look up or
        ''' refresh ChkLst_Altro06Dex, so the two can disagree until both are written.
        ''' </summary>
        Public Property ChkLst_Altro06Cod() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro06CodColumn), Me.dtIMP_088.ChkLst_Altro06CodColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                ' Only the code column changes here. A caller that edits the code should also
                ' write the matching description in the same edit.
                SetField(Me(Me.dtIMP_088.ChkLst_Altro06CodColumn), value, Me.dtIMP_088.ChkLst_Altro06CodColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro06Dex() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro06DexColumn), Me.dtIMP_088.ChkLst_Altro06DexColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIMP_088.ChkLst_Altro06DexColumn), value, Me.dtIMP_088.ChkLst_Altro06DexColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same independent-flag rule as the 05 pair: this setter touches only the Yes column of
        ''' entry 06.
        ''' </summary>
        Public Property ChkLst_Altro06Yes() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro06YesColumn), Me.dtIMP_088.ChkLst_Altro06YesColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIMP_088.ChkLst_Altro06YesColumn), value, Me.dtIMP_088.ChkLst_Altro06YesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reading this does not take ChkLst_Altro06Yes into account. Each flag is returned exactly
        ''' as stored, so a row can report both or neither.
        ''' </summary>
        Public Property ChkLst_Altro06No() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro06NoColumn), Me.dtIMP_088.ChkLst_Altro06NoColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIMP_088.ChkLst_Altro06NoColumn), value, Me.dtIMP_088.ChkLst_Altro06NoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each numbered group repeats one template, and the column object in the indexer and the
        ''' one whose ColumnName is passed must be the same. If a copied property mixed entry 07's
        ''' column with entry 08's name, the value and the name handed to GetFieldString would refer
        ''' to different fields.
        ''' </summary>
        Public Property ChkLst_Altro07Cod() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro07CodColumn), Me.dtIMP_088.ChkLst_Altro07CodColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIMP_088.ChkLst_Altro07CodColumn), value, Me.dtIMP_088.ChkLst_Altro07CodColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro07Dex() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro07DexColumn), Me.dtIMP_088.ChkLst_Altro07DexColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIMP_088.ChkLst_Altro07DexColumn), value, Me.dtIMP_088.ChkLst_Altro07DexColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Yes flag of entry 07, stored as text. Callers that test it must compare strings, because
        ''' no Boolean conversion happens in this row.
        ''' </summary>
        Public Property ChkLst_Altro07Yes() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro07YesColumn), Me.dtIMP_088.ChkLst_Altro07YesColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIMP_088.ChkLst_Altro07YesColumn), value, Me.dtIMP_088.ChkLst_Altro07YesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro07No() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro07NoColumn), Me.dtIMP_088.ChkLst_Altro07NoColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIMP_088.ChkLst_Altro07NoColumn), value, Me.dtIMP_088.ChkLst_Altro07NoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro08Cod() As String
            Get
                ' The name is read from the column object on every call, not written as a literal.
                ' If the column in dtIMP_088 is renamed, the name passed here follows it with no
                ' edit, but the property name ChkLst_Altro08Cod does not change.
                Return GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro08CodColumn), Me.dtIMP_088.ChkLst_Altro08CodColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIMP_088.ChkLst_Altro08CodColumn), value, Me.dtIMP_088.ChkLst_Altro08CodColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro08Dex() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro08DexColumn), Me.dtIMP_088.ChkLst_Altro08DexColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIMP_088.ChkLst_Altro08DexColumn), value, Me.dtIMP_088.ChkLst_Altro08DexColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Yes flag of entry 08. Like every other flag here, it is independent of the No column of
        ''' the same entry.
        ''' </summary>
        Public Property ChkLst_Altro08Yes() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro08YesColumn), Me.dtIMP_088.ChkLst_Altro08YesColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIMP_088.ChkLst_Altro08YesColumn), value, Me.dtIMP_088.ChkLst_Altro08YesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro08No() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro08NoColumn), Me.dtIMP_088.ChkLst_Altro08NoColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIMP_088.ChkLst_Altro08NoColumn), value, Me.dtIMP_088.ChkLst_Altro08NoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro09Cod() As String
            Get
                ' Same path for entry 09: read ChkLst_Altro09CodColumn from dtIMP_088, index the
                ' row with it, then pass the cell and the column's name to GetFieldString.
                Return GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro09CodColumn), Me.dtIMP_088.ChkLst_Altro09CodColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIMP_088.ChkLst_Altro09CodColumn), value, Me.dtIMP_088.ChkLst_Altro09CodColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro09Dex() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro09DexColumn), Me.dtIMP_088.ChkLst_Altro09DexColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIMP_088.ChkLst_Altro09DexColumn), value, Me.dtIMP_088.ChkLst_Altro09DexColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro09Yes() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro09YesColumn), Me.dtIMP_088.ChkLst_Altro09YesColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIMP_088.ChkLst_Altro09YesColumn), value, Me.dtIMP_088.ChkLst_Altro09YesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' No flag of entry 09. Writing it does not clear ChkLst_Altro09Yes.
        ''' </summary>
        Public Property ChkLst_Altro09No() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro09NoColumn), Me.dtIMP_088.ChkLst_Altro09NoColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIMP_088.ChkLst_Altro09NoColumn), value, Me.dtIMP_088.ChkLst_Altro09NoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro10Cod() As String
            Get
                ' Entry 10 is the highest numbered checklist group. A new group would need its own
                ' column property on dtIMP_088 before a property like this one can be written for
                ' it.
                Return GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro10CodColumn), Me.dtIMP_088.ChkLst_Altro10CodColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIMP_088.ChkLst_Altro10CodColumn), value, Me.dtIMP_088.ChkLst_Altro10CodColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro10Dex() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro10DexColumn), Me.dtIMP_088.ChkLst_Altro10DexColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIMP_088.ChkLst_Altro10DexColumn), value, Me.dtIMP_088.ChkLst_Altro10DexColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro10Yes() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro10YesColumn), Me.dtIMP_088.ChkLst_Altro10YesColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIMP_088.ChkLst_Altro10YesColumn), value, Me.dtIMP_088.ChkLst_Altro10YesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' No flag of the last checklist entry. It follows the same rules as the earlier No flags.
        ''' </summary>
        Public Property ChkLst_Altro10No() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro10NoColumn), Me.dtIMP_088.ChkLst_Altro10NoColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIMP_088.ChkLst_Altro10NoColumn), value, Me.dtIMP_088.ChkLst_Altro10NoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The transfer outcome is kept as text in its own column. Setting it does not reset
        ''' NoTrasfDaF24, and nothing in this row keeps the two consistent.
        ''' </summary>
        Public Property TrasfDaF24Avvenuto() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.TrasfDaF24AvvenutoColumn), Me.dtIMP_088.TrasfDaF24AvvenutoColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIMP_088.TrasfDaF24AvvenutoColumn), value, Me.dtIMP_088.TrasfDaF24AvvenutoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Separate column from TrasfDaF24Avvenuto, so both can be filled at once. Code that reads
        ''' the transfer state should check both values.
        ''' </summary>
        Public Property NoTrasfDaF24() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.NoTrasfDaF24Column), Me.dtIMP_088.NoTrasfDaF24Column.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIMP_088.NoTrasfDaF24Column), value, Me.dtIMP_088.NoTrasfDaF24Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TRAS_CONV takes the same read and write path as the other fields and has no conversion
        ''' or validation of bridator own in this row.
        ''' </summary>
        Public Property TRAS_CONV() As String
            Get
                ' Reads through the upper-case column property TRAS_CONVColumn. Its name must
                ' match that member of dtIMP_088 exactly, unlike the mixed-case names above.
                Return GetFieldString(Me(Me.dtIMP_088.TRAS_CONVColumn), Me.dtIMP_088.TRAS_CONVColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                ' Writes go through SetField with the same column object and name that the getter
                ' uses.
                SetField(Me(Me.dtIMP_088.TRAS_CONVColumn), value, Me.dtIMP_088.TRAS_CONVColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
