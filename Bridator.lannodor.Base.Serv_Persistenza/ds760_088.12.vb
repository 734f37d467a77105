' Exposes the columns of one data set row as String properties, so callers use property names
' instead of looking up cells by column. Every property has the same shape. The getter reads the
' raw cell through the row's default indexer, using a column object from dt760_088, and passes it
' with that column's name to GetFieldString. The setter passes the current cell, the new value and
' the column name to SetField. Conversion and any write logic therefore sit in the base row class,
' and the properties keep no state of their own.
Partial Public Class ds760_088
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Properties are grouped by a shared prefix, and the suffixes Yes, No and UnNec each map
        ''' to a separate String column. Nothing in this row keeps the three in step, so more than
        ''' one of them can hold a value at the same time.
        ''' </summary>
        Public Property ChkLst_FTmp_IRPUnNec() As String
            Get
                ' Me(column) uses the DataRow indexer. It throws if the column does not belong to
                ' this row's table or if the row has been deleted. A null cell comes back as
                ' DBNull.Value rather than Nothing, so turning it into a String is left to
                ' GetFieldString.
                Return GetFieldString(Me(dt760_088.ChkLst_FTmp_IRPUnNecColumn), dt760_088.ChkLst_FTmp_IRPUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The current cell is read before SetField runs, so the indexer rules also apply
                ' to a set: a deleted row or a column from another table fails here first. Whether
                ' and how the new value is stored is decided inside SetField.
                SetField(Me(dt760_088.ChkLst_FTmp_IRPUnNecColumn), value, dt760_088.ChkLst_FTmp_IRPUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The name argument is read from the same column object as the cell, so the value and the
        ''' name passed to the base class can only disagree if the property itself mixes two
        ''' columns.
        ''' </summary>
        Public Property ChkLst_FTmp_CNMYes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_FTmp_CNMYesColumn), dt760_088.ChkLst_FTmp_CNMYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_FTmp_CNMYesColumn), value, dt760_088.ChkLst_FTmp_CNMYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as the Yes column above, with its own column, so writing No leaves the Yes
        ''' value as it was.
        ''' </summary>
        Public Property ChkLst_FTmp_CNMNo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_FTmp_CNMNoColumn), dt760_088.ChkLst_FTmp_CNMNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_FTmp_CNMNoColumn), value, dt760_088.ChkLst_FTmp_CNMNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' UnNec is a third independent column rather than an empty Yes and No. Clearing the other
        ''' two does not set it, and setting it does not clear them.
        ''' </summary>
        Public Property ChkLst_FTmp_CNMUnNec() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_FTmp_CNMUnNecColumn), dt760_088.ChkLst_FTmp_CNMUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_FTmp_CNMUnNecColumn), value, dt760_088.ChkLst_FTmp_CNMUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each property must name bridator own column in all four places of bridator getter and setter. A
        ''' copy that mixes two columns would read one field and write another, and nothing in this
        ''' row would detect it.
        ''' </summary>
        Public Property ChkLst_FornYes() As String
            Get
                ' The indexer returns the Default row version. That is the Proposed value while
                ' the row is inside BeginEdit and the Current value otherwise, so a read during an
                ' edit already sees uncommitted sets.
                Return GetFieldString(Me(dt760_088.ChkLst_FornYesColumn), dt760_088.ChkLst_FornYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_FornYesColumn), value, dt760_088.ChkLst_FornYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every getter here, the result comes from GetFieldString, not from a cast. Any
        ''' mapping of DBNull or a non-string cell to a String is decided there.
        ''' </summary>
        Public Property ChkLst_FornNo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_FornNoColumn), dt760_088.ChkLst_FornNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_FornNoColumn), value, dt760_088.ChkLst_FornNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_FornUnNec() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_FornUnNecColumn), dt760_088.ChkLst_FornUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_FornUnNecColumn), value, dt760_088.ChkLst_FornUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The IRAP group follows the same three-column layout as the groups above.
        ''' </summary>
        Public Property ChkLst_FornIRAPYes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_FornIRAPYesColumn), dt760_088.ChkLst_FornIRAPYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_FornIRAPYesColumn), value, dt760_088.ChkLst_FornIRAPYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_FornIRAPNo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_FornIRAPNoColumn), dt760_088.ChkLst_FornIRAPNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_FornIRAPNoColumn), value, dt760_088.ChkLst_FornIRAPNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_FornIRAPUnNec() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_FornIRAPUnNecColumn), dt760_088.ChkLst_FornIRAPUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_FornIRAPUnNecColumn), value, dt760_088.ChkLst_FornIRAPUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The CNM group under the Forn prefix has separate columns from the FTmp CNM group.
        ''' Setting one group leaves the other untouched.
        ''' </summary>
        Public Property ChkLst_FornCNMYes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_FornCNMYesColumn), dt760_088.ChkLst_FornCNMYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_FornCNMYesColumn), value, dt760_088.ChkLst_FornCNMYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_FornCNMNo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_FornCNMNoColumn), dt760_088.ChkLst_FornCNMNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_FornCNMNoColumn), value, dt760_088.ChkLst_FornCNMNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_FornCNMUnNec() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_FornCNMUnNecColumn), dt760_088.ChkLst_FornCNMUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_FornCNMUnNecColumn), value, dt760_088.ChkLst_FornCNMUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each numbered Altro item has a Cod and a Dex column next to its answer columns. All are
        ''' plain Strings here, so this row applies no format or length check to the code.
        ''' </summary>
        Public Property ChkLst_Altro01Cod() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro01CodColumn), dt760_088.ChkLst_Altro01CodColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_Altro01CodColumn), value, dt760_088.ChkLst_Altro01CodColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Dex is read and written independently of Cod. Changing a code does not update or clear
        ''' its description.
        ''' </summary>
        Public Property ChkLst_Altro01Dex() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro01DexColumn), dt760_088.ChkLst_Altro01DexColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_Altro01DexColumn), value, dt760_088.ChkLst_Altro01DexColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The answer columns of a numbered item are not tied to whether its Cod is filled. A Yes
        ''' can be stored for an item whose code is empty.
        ''' </summary>
        Public Property ChkLst_Altro01Yes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro01YesColumn), dt760_088.ChkLst_Altro01YesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_Altro01YesColumn), value, dt760_088.ChkLst_Altro01YesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' No is a separate column from Yes for the same item, with the same independence as the
        ''' earlier groups.
        ''' </summary>
        Public Property ChkLst_Altro01No() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro01NoColumn), dt760_088.ChkLst_Altro01NoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_Altro01NoColumn), value, dt760_088.ChkLst_Altro01NoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The numbered suffix is the only link between a code, bridator description and bridator answers.
        ''' Moving an item to another number means moving all of bridator fields together.
        ''' </summary>
        Public Property ChkLst_Altro02Cod() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro02CodColumn), dt760_088.ChkLst_Altro02CodColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_Altro02CodColumn), value, dt760_088.ChkLst_Altro02CodColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with item 01, the description for item 02 is its own column and is not derived from
        ''' the code.
        ''' </summary>
        Public Property ChkLst_Altro02Dex() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro02DexColumn), dt760_088.ChkLst_Altro02DexColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_Altro02DexColumn), value, dt760_088.ChkLst_Altro02DexColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter returns whatever GetFieldString makes of the cell. A value never set on a new
        ''' row comes back through the same path as a stored DBNull.
        ''' </summary>
        Public Property ChkLst_Altro02Yes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro02YesColumn), dt760_088.ChkLst_Altro02YesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_Altro02YesColumn), value, dt760_088.ChkLst_Altro02YesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro02No() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro02NoColumn), dt760_088.ChkLst_Altro02NoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_Altro02NoColumn), value, dt760_088.ChkLst_Altro02NoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Item 03 repeats the four-column layout. Its columns are taken from dt760_088 on each
        ''' call, not cached in the row.
        ''' </summary>
        Public Property ChkLst_Altro03Cod() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro03CodColumn), dt760_088.ChkLst_Altro03CodColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_Altro03CodColumn), value, dt760_088.ChkLst_Altro03CodColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro03Dex() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro03DexColumn), dt760_088.ChkLst_Altro03DexColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_Altro03DexColumn), value, dt760_088.ChkLst_Altro03DexColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro03Yes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro03YesColumn), dt760_088.ChkLst_Altro03YesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_Altro03YesColumn), value, dt760_088.ChkLst_Altro03YesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro03No() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro03NoColumn), dt760_088.ChkLst_Altro03NoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_Altro03NoColumn), value, dt760_088.ChkLst_Altro03NoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Item 04 uses its own Cod column. Sharing a column object with another item would make
        ''' both properties read and write the same cell.
        ''' </summary>
        Public Property ChkLst_Altro04Cod() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro04CodColumn), dt760_088.ChkLst_Altro04CodColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_Altro04CodColumn), value, dt760_088.ChkLst_Altro04CodColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro04Dex() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro04DexColumn), dt760_088.ChkLst_Altro04DexColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_Altro04DexColumn), value, dt760_088.ChkLst_Altro04DexColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Yes for item 04 goes through the same indexer and base calls. A set inside BeginEdit
        ''' stays a proposed value until the edit is ended.
        ''' </summary>
        Public Property ChkLst_Altro04Yes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro04YesColumn), dt760_088.ChkLst_Altro04YesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter returns nothing of its own. Any validation failure or change
                ' notification comes only from SetField or from the DataRow it works on.
                SetField(Me(dt760_088.ChkLst_Altro04YesColumn), value, dt760_088.ChkLst_Altro04YesColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
