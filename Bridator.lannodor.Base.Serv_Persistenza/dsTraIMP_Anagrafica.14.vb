' Exposes the columns of one row of the IMP_088 table in the dsTraIMP_Anagrafica data set as
' String properties. Each getter reads the row's current cell through the row indexer, using a
' column object taken from dtIMP_088, the typed table that owns this row. It passes that value and
' the column's name to the inherited GetFieldString. Each setter passes the current cell value,
' the new value and the same name to the inherited SetField. Every property touches only its own
' column, and none parses, converts or cross-checks the text it moves.
Option Strict Off
Option Explicit On

Partial Public Class dsTraIMP_Anagrafica
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IMP_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Dates and times are kept as plain text, with no parsing or checking here. Their format
        ''' is whatever the caller writes, and nothing here orders a date against bridator time.
        ''' </summary>
        Public Property Var_DataPaghe() As String
            Get
                ' The cell is looked up by the column object, not by a name string, and the name
                ' passed to GetFieldString comes from that same object. A column renamed in the
                ' table therefore keeps both arguments in step without any edit here.
                Return Me.GetFieldString(Me(Me.dtIMP_088.Var_DataPagheColumn), Me.dtIMP_088.Var_DataPagheColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField gets the value now in the cell first, the new value second and the
                ' column name last. Every setter below uses the same argument order, so a change
                ' to that base signature must be repeated in each of them.
                Me.SetField(Me(Me.dtIMP_088.Var_DataPagheColumn), Value, Me.dtIMP_088.Var_DataPagheColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The time sits in its own column beside Var_DataPaghe. A caller who needs a single moment
        ''' has to read both properties and join them itself.
        ''' </summary>
        Public Property Var_OraPaghe() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.Var_OraPagheColumn), Me.dtIMP_088.Var_OraPagheColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writing the time leaves the date column as it was, so setting only one of the
                ' pair can leave the two describing different moments.
                Me.SetField(Me(Me.dtIMP_088.Var_OraPagheColumn), Value, Me.dtIMP_088.Var_OraPagheColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Yes, No and UnNec are three separate text columns, not one value. Each setter passes
        ''' only bridator own column, so keeping a single flag set among the three is left to the caller.
        ''' </summary>
        Public Property ChkLst_TraUniYes() As String
            Get
                ' Reading Yes returns only this column. To learn which answer is recorded, a
                ' caller has to read Yes, No and UnNec in turn.
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_TraUniYesColumn), Me.dtIMP_088.ChkLst_TraUniYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.ChkLst_TraUniYesColumn), Value, Me.dtIMP_088.ChkLst_TraUniYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_TraUniNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_TraUniNoColumn), Me.dtIMP_088.ChkLst_TraUniNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.ChkLst_TraUniNoColumn), Value, Me.dtIMP_088.ChkLst_TraUniNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' UnNec is held as text like Yes and No. Whatever string the caller supplies is handed to
        ''' SetField unchanged, with no mapping to a fixed set of flag values.
        ''' </summary>
        Public Property ChkLst_TraUniUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_TraUniUnNecColumn), Me.dtIMP_088.ChkLst_TraUniUnNecColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.ChkLst_TraUniUnNecColumn), Value, Me.dtIMP_088.ChkLst_TraUniUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Var_DataUnico and Var_OraUnico are the date-and-time pair for the Unico block, stored in
        ''' two columns like the Paghe pair above.
        ''' </summary>
        Public Property Var_DataUnico() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.Var_DataUnicoColumn), Me.dtIMP_088.Var_DataUnicoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.Var_DataUnicoColumn), Value, Me.dtIMP_088.Var_DataUnicoColumn.ColumnName)
            End Set
        End Property

        Public Property Var_OraUnico() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.Var_OraUnicoColumn), Me.dtIMP_088.Var_OraUnicoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.Var_OraUnicoColumn), Value, Me.dtIMP_088.Var_OraUnicoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Irap pair repeats the same two-column layout. The three pairs share nothing beyond
        ''' the inherited helpers, so a change to how one pair is stored must be made for each pair
        ''' by hand.
        ''' </summary>
        Public Property Var_DataIrap() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.Var_DataIrapColumn), Me.dtIMP_088.Var_DataIrapColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.Var_DataIrapColumn), Value, Me.dtIMP_088.Var_DataIrapColumn.ColumnName)
            End Set
        End Property

        Public Property Var_OraIrap() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.Var_OraIrapColumn), Me.dtIMP_088.Var_OraIrapColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.Var_OraIrapColumn), Value, Me.dtIMP_088.Var_OraIrapColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The other-items block repeats one pattern per item: code, description and separate Yes
        ''' and No columns. Item numbers 01 to 05 sit in the column names, so adding an item means
        ''' adding bridator columns to the table too.
        ''' </summary>
        Public Property ChkLst_Altro01Cod() As String
            Get
                ' Code and description are independent text columns. Nothing here derives the
                ' description from the code, so the two can disagree if only one of them is
                ' written.
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro01CodColumn), Me.dtIMP_088.ChkLst_Altro01CodColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.ChkLst_Altro01CodColumn), Value, Me.dtIMP_088.ChkLst_Altro01CodColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro01Dex() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro01DexColumn), Me.dtIMP_088.ChkLst_Altro01DexColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.ChkLst_Altro01DexColumn), Value, Me.dtIMP_088.ChkLst_Altro01DexColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The item's Yes column is separate from its No column below, and writing either one
        ''' leaves the other unchanged.
        ''' </summary>
        Public Property ChkLst_Altro01Yes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro01YesColumn), Me.dtIMP_088.ChkLst_Altro01YesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.ChkLst_Altro01YesColumn), Value, Me.dtIMP_088.ChkLst_Altro01YesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro01No() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro01NoColumn), Me.dtIMP_088.ChkLst_Altro01NoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.ChkLst_Altro01NoColumn), Value, Me.dtIMP_088.ChkLst_Altro01NoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Item 02 copies item 01's accessors, with only the digit in the column and property names
        ''' changed. Because every column is a String, a property pointed at another item's column
        ''' would still compile and run without complaint.
        ''' </summary>
        Public Property ChkLst_Altro02Cod() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro02CodColumn), Me.dtIMP_088.ChkLst_Altro02CodColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.ChkLst_Altro02CodColumn), Value, Me.dtIMP_088.ChkLst_Altro02CodColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro02Dex() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro02DexColumn), Me.dtIMP_088.ChkLst_Altro02DexColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.ChkLst_Altro02DexColumn), Value, Me.dtIMP_088.ChkLst_Altro02DexColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro02Yes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro02YesColumn), Me.dtIMP_088.ChkLst_Altro02YesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.ChkLst_Altro02YesColumn), Value, Me.dtIMP_088.ChkLst_Altro02YesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro02No() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro02NoColumn), Me.dtIMP_088.ChkLst_Altro02NoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.ChkLst_Altro02NoColumn), Value, Me.dtIMP_088.ChkLst_Altro02NoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Item 03 keeps the same order as the items before it: code, description, Yes, then No.
        ''' </summary>
        Public Property ChkLst_Altro03Cod() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro03CodColumn), Me.dtIMP_088.ChkLst_Altro03CodColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.ChkLst_Altro03CodColumn), Value, Me.dtIMP_088.ChkLst_Altro03CodColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro03Dex() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro03DexColumn), Me.dtIMP_088.ChkLst_Altro03DexColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.ChkLst_Altro03DexColumn), Value, Me.dtIMP_088.ChkLst_Altro03DexColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro03Yes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro03YesColumn), Me.dtIMP_088.ChkLst_Altro03YesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.ChkLst_Altro03YesColumn), Value, Me.dtIMP_088.ChkLst_Altro03YesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro03No() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro03NoColumn), Me.dtIMP_088.ChkLst_Altro03NoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.ChkLst_Altro03NoColumn), Value, Me.dtIMP_088.ChkLst_Altro03NoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The item number exists only in the property and column names. Code that walks over the
        ''' items must name each property one by one or build the column names from the number.
        ''' </summary>
        Public Property ChkLst_Altro04Cod() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro04CodColumn), Me.dtIMP_088.ChkLst_Altro04CodColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.ChkLst_Altro04CodColumn), Value, Me.dtIMP_088.ChkLst_Altro04CodColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro04Dex() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro04DexColumn), Me.dtIMP_088.ChkLst_Altro04DexColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.ChkLst_Altro04DexColumn), Value, Me.dtIMP_088.ChkLst_Altro04DexColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro04Yes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro04YesColumn), Me.dtIMP_088.ChkLst_Altro04YesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.ChkLst_Altro04YesColumn), Value, Me.dtIMP_088.ChkLst_Altro04YesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro04No() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro04NoColumn), Me.dtIMP_088.ChkLst_Altro04NoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.ChkLst_Altro04NoColumn), Value, Me.dtIMP_088.ChkLst_Altro04NoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Item 05's code is read and written through the same helpers as the others. Its value is
        ''' not compared with any other item's code, so the same code can appear on more than one
        ''' item.
        ''' </summary>
        Public Property ChkLst_Altro05Cod() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_Altro05CodColumn), Me.dtIMP_088.ChkLst_Altro05CodColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.ChkLst_Altro05CodColumn), Value, Me.dtIMP_088.ChkLst_Altro05CodColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
