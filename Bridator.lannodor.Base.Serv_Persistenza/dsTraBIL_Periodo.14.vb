Option Strict Off
Option Explicit On
Partial Public Class dsTraBIL_Periodo
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_001Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Residence province of the liquidator. This and the four liquidator properties after it
        ''' are plain strings, and no format, length or emptiness check happens in this row.
        ''' </summary>
        Public Property PrResLiq() As String
            Get
                ' Reads go through the base class with both the cell and the column name, not
                ' through the DataRow indexer alone. Any handling of a null or DBNull cell
                ' therefore belongs to GetFieldString, not to this property.
                Return MyBase.GetFieldString(Me(dtBIL_001.PrResLiqColumn), dtBIL_001.PrResLiqColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writes go through SetField rather than assigning Me(column) directly. This keeps
                ' every field update of this row on the base class's path.
                MyBase.SetField(Me(dtBIL_001.PrResLiqColumn), Value, dtBIL_001.PrResLiqColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Postal code of the liquidator's residence, held as a string, so any leading zeros in the
        ''' text stay as given. It uses the same GetFieldString and SetField pair as PrResLiq.
        ''' </summary>
        Public Property CapResLiq() As String
            Get
                ' The cell and the ColumnName both come from CapResLiqColumn. If the two arguments
                ' named different columns, GetFieldString would get a value under the wrong label.
                Return MyBase.GetFieldString(Me(dtBIL_001.CapResLiqColumn), dtBIL_001.CapResLiqColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Me(column) is evaluated before SetField is called, so the base receives the
                ' cell's current content along with the new Value and the column name.
                MyBase.SetField(Me(dtBIL_001.CapResLiqColumn), Value, dtBIL_001.CapResLiqColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Street address of the liquidator's residence, kept as one free-text string. This row
        ''' does not split it into parts.
        ''' </summary>
        Public Property IndResLiq() As String
            Get
                ' Returns whatever GetFieldString gives back for IndResLiqColumn, with no trimming
                ' or other change here.
                Return MyBase.GetFieldString(Me(dtBIL_001.IndResLiqColumn), dtBIL_001.IndResLiqColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The value reaches SetField exactly as the caller passed it.
                MyBase.SetField(Me(dtBIL_001.IndResLiqColumn), Value, dtBIL_001.IndResLiqColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Phone number of the liquidator, held as text rather than as a number. Spaces, plus signs
        ''' or separators in the value are passed on unchanged.
        ''' </summary>
        Public Property TelefonoLiq() As String
            Get
                ' Reads TelefonoLiqColumn, pairing the cell with that same column's name.
                Return MyBase.GetFieldString(Me(dtBIL_001.TelefonoLiqColumn), dtBIL_001.TelefonoLiqColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Only TelefonoLiqColumn is written. EMailLiq and the other liquidator columns
                ' stay as they were.
                MyBase.SetField(Me(dtBIL_001.TelefonoLiqColumn), Value, dtBIL_001.TelefonoLiqColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' E-mail of the liquidator, the last of the liquidator's own fields. No syntax check
        ''' happens in this property.
        ''' </summary>
        Public Property EMailLiq() As String
            Get
                ' An unset e-mail comes back as GetFieldString renders it, not as a special value
                ' from this getter.
                Return MyBase.GetFieldString(Me(dtBIL_001.EMailLiqColumn), dtBIL_001.EMailLiqColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' A malformed address is handed to SetField unchanged, because this setter makes
                ' no check of its own.
                MyBase.SetField(Me(dtBIL_001.EMailLiqColumn), Value, dtBIL_001.EMailLiqColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' First member of the board of liquidators. Each member's fields follow the same order:
        ''' tax code, municipality code, municipality name, province, postal code, address, then
        ''' phone and e-mail.
        ''' </summary>
        Public Property CodFisColleLiqui1() As String
            Get
                ' Reading member 1's tax code returns GetFieldString's result directly. This
                ' getter does not report a blank or unset member in any separate way.
                Return MyBase.GetFieldString(Me(dtBIL_001.CodFisColleLiqui1Column), dtBIL_001.CodFisColleLiqui1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Setting the tax code touches only this column. Clearing a member therefore means
                ' setting each of its eight properties.
                MyBase.SetField(Me(dtBIL_001.CodFisColleLiqui1Column), Value, dtBIL_001.CodFisColleLiqui1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The municipality code and the municipality name are separate columns, and each is set on
        ''' bridator own. Nothing in this row keeps the two consistent, so a caller that changes one must
        ''' change the other.
        ''' </summary>
        Public Property CodComResColleLiqui1() As String
            Get
                ' Reads the code column, CodComResColleLiqui1Column, which is separate from the
                ' ComResColleLiqui1Column behind the name property.
                Return MyBase.GetFieldString(Me(dtBIL_001.CodComResColleLiqui1Column), dtBIL_001.CodComResColleLiqui1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writes only the code. The municipality name keeps its old value until
                ' ComResColleLiqui1 is set as well.
                MyBase.SetField(Me(dtBIL_001.CodComResColleLiqui1Column), Value, dtBIL_001.CodComResColleLiqui1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Municipality name of member 1, the partner of CodComResColleLiqui1. The two are read and
        ''' written independently.
        ''' </summary>
        Public Property ComResColleLiqui1() As String
            Get
                ' Reads only the name column and never consults the code.
                Return MyBase.GetFieldString(Me(dtBIL_001.ComResColleLiqui1Column), dtBIL_001.ComResColleLiqui1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Neither setter reads the other column, so changing a member's municipality takes
                ' both setters, called in either order.
                MyBase.SetField(Me(dtBIL_001.ComResColleLiqui1Column), Value, dtBIL_001.ComResColleLiqui1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Province of member 1's residence, playing the same role as PrResLiq does for the
        ''' liquidator.
        ''' </summary>
        Public Property PrResColleLiqui1() As String
            Get
                Return MyBase.GetFieldString(Me(dtBIL_001.PrResColleLiqui1Column), dtBIL_001.PrResColleLiqui1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writes PrResColleLiqui1Column only.
                MyBase.SetField(Me(dtBIL_001.PrResColleLiqui1Column), Value, dtBIL_001.PrResColleLiqui1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Postal code of member 1's residence, held as text.
        ''' </summary>
        Public Property CapResColleLiqui1() As String
            Get
                Return MyBase.GetFieldString(Me(dtBIL_001.CapResColleLiqui1Column), dtBIL_001.CapResColleLiqui1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The value goes to SetField without any length or digit check.
                MyBase.SetField(Me(dtBIL_001.CapResColleLiqui1Column), Value, dtBIL_001.CapResColleLiqui1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Street address of member 1, as one free-text string.
        ''' </summary>
        Public Property IndResColleLiqui1() As String
            Get
                Return MyBase.GetFieldString(Me(dtBIL_001.IndResColleLiqui1Column), dtBIL_001.IndResColleLiqui1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writes IndResColleLiqui1Column only. The municipality and postal code columns
                ' are unaffected.
                MyBase.SetField(Me(dtBIL_001.IndResColleLiqui1Column), Value, dtBIL_001.IndResColleLiqui1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Phone of member 1, with the text passed on as given.
        ''' </summary>
        Public Property TelefonoColleLiqui1() As String
            Get
                Return MyBase.GetFieldString(Me(dtBIL_001.TelefonoColleLiqui1Column), dtBIL_001.TelefonoColleLiqui1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtBIL_001.TelefonoColleLiqui1Column), Value, dtBIL_001.TelefonoColleLiqui1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' E-mail of member 1, the eighth and last field of that member.
        ''' </summary>
        Public Property EMailColleLiqui1() As String
            Get
                Return MyBase.GetFieldString(Me(dtBIL_001.EMailColleLiqui1Column), dtBIL_001.EMailColleLiqui1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' After this setter, member 2's block starts with the same eight fields in the
                ' same order.
                MyBase.SetField(Me(dtBIL_001.EMailColleLiqui1Column), Value, dtBIL_001.EMailColleLiqui1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Second member of the board, with the same layout as the first and column names ending in
        ''' 2. Only that suffix tells the members apart. A block copied from another member with one
        ''' suffix left unchanged would compile and would quietly read or write the wrong member's
        ''' column.
        ''' </summary>
        Public Property CodFisColleLiqui2() As String
            Get
                ' Every column reference on this line carries the suffix 2, for example
                ' CodFisColleLiqui2Column in both places. A 1 in either place would pair one
                ' member's cell with another member's column name.
                Return MyBase.GetFieldString(Me(dtBIL_001.CodFisColleLiqui2Column), dtBIL_001.CodFisColleLiqui2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writes member 2's tax code only. Member 1's column is untouched.
                MyBase.SetField(Me(dtBIL_001.CodFisColleLiqui2Column), Value, dtBIL_001.CodFisColleLiqui2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Municipality code of member 2. As with member 1, it is kept apart from the municipality
        ''' name.
        ''' </summary>
        Public Property CodComResColleLiqui2() As String
            Get
                Return MyBase.GetFieldString(Me(dtBIL_001.CodComResColleLiqui2Column), dtBIL_001.CodComResColleLiqui2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Changing this code leaves ComResColleLiqui2 unchanged.
                MyBase.SetField(Me(dtBIL_001.CodComResColleLiqui2Column), Value, dtBIL_001.CodComResColleLiqui2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Municipality name of member 2, set independently of CodComResColleLiqui2.
        ''' </summary>
        Public Property ComResColleLiqui2() As String
            Get
                Return MyBase.GetFieldString(Me(dtBIL_001.ComResColleLiqui2Column), dtBIL_001.ComResColleLiqui2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtBIL_001.ComResColleLiqui2Column), Value, dtBIL_001.ComResColleLiqui2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Province of member 2's residence.
        ''' </summary>
        Public Property PrResColleLiqui2() As String
            Get
                Return MyBase.GetFieldString(Me(dtBIL_001.PrResColleLiqui2Column), dtBIL_001.PrResColleLiqui2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtBIL_001.PrResColleLiqui2Column), Value, dtBIL_001.PrResColleLiqui2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Postal code of member 2's residence, held as text.
        ''' </summary>
        Public Property CapResColleLiqui2() As String
            Get
                Return MyBase.GetFieldString(Me(dtBIL_001.CapResColleLiqui2Column), dtBIL_001.CapResColleLiqui2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtBIL_001.CapResColleLiqui2Column), Value, dtBIL_001.CapResColleLiqui2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Street address of member 2.
        ''' </summary>
        Public Property IndResColleLiqui2() As String
            Get
                Return MyBase.GetFieldString(Me(dtBIL_001.IndResColleLiqui2Column), dtBIL_001.IndResColleLiqui2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtBIL_001.IndResColleLiqui2Column), Value, dtBIL_001.IndResColleLiqui2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Phone of member 2, passed on as given.
        ''' </summary>
        Public Property TelefonoColleLiqui2() As String
            Get
                Return MyBase.GetFieldString(Me(dtBIL_001.TelefonoColleLiqui2Column), dtBIL_001.TelefonoColleLiqui2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtBIL_001.TelefonoColleLiqui2Column), Value, dtBIL_001.TelefonoColleLiqui2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' E-mail of member 2, the last field of that member.
        ''' </summary>
        Public Property EMailColleLiqui2() As String
            Get
                Return MyBase.GetFieldString(Me(dtBIL_001.EMailColleLiqui2Column), dtBIL_001.EMailColleLiqui2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writes EMailColleLiqui2Column only. Member 3's properties follow this one.
                MyBase.SetField(Me(dtBIL_001.EMailColleLiqui2Column), Value, dtBIL_001.EMailColleLiqui2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Third member of the board. Bridator columns are selected by the suffix 3, and bridator fields
        ''' follow the same order as the other members.
        ''' </summary>
        Public Property CodFisColleLiqui3() As String
            Get
                ' Tax code of member 3. Both the cell and the name come from
                ' CodFisColleLiqui3Column.
                Return MyBase.GetFieldString(Me(dtBIL_001.CodFisColleLiqui3Column), dtBIL_001.CodFisColleLiqui3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Setting it leaves members 1 and 2 untouched, because each member has its own
                ' columns.
                MyBase.SetField(Me(dtBIL_001.CodFisColleLiqui3Column), Value, dtBIL_001.CodFisColleLiqui3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Municipality code of member 3, separate from the name in ComResColleLiqui3.
        ''' </summary>
        Public Property CodComResColleLiqui3() As String
            Get
                Return MyBase.GetFieldString(Me(dtBIL_001.CodComResColleLiqui3Column), dtBIL_001.CodComResColleLiqui3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtBIL_001.CodComResColleLiqui3Column), Value, dtBIL_001.CodComResColleLiqui3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Municipality name of member 3. Keeping it in step with the code is up to the caller.
        ''' </summary>
        Public Property ComResColleLiqui3() As String
            Get
                Return MyBase.GetFieldString(Me(dtBIL_001.ComResColleLiqui3Column), dtBIL_001.ComResColleLiqui3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtBIL_001.ComResColleLiqui3Column), Value, dtBIL_001.ComResColleLiqui3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Province of member 3's residence.
        ''' </summary>
        Public Property PrResColleLiqui3() As String
            Get
                Return MyBase.GetFieldString(Me(dtBIL_001.PrResColleLiqui3Column), dtBIL_001.PrResColleLiqui3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtBIL_001.PrResColleLiqui3Column), Value, dtBIL_001.PrResColleLiqui3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Postal code of member 3's residence, held as text.
        ''' </summary>
        Public Property CapResColleLiqui3() As String
            Get
                Return MyBase.GetFieldString(Me(dtBIL_001.CapResColleLiqui3Column), dtBIL_001.CapResColleLiqui3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtBIL_001.CapResColleLiqui3Column), Value, dtBIL_001.CapResColleLiqui3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Street address of member 3. Its getter and setter follow the same pattern as members 1
        ''' and 2.
        ''' </summary>
        Public Property IndResColleLiqui3() As String
            Get
                Return MyBase.GetFieldString(Me(dtBIL_001.IndResColleLiqui3Column), dtBIL_001.IndResColleLiqui3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writes IndResColleLiqui3Column through SetField, like every setter in this row.
                MyBase.SetField(Me(dtBIL_001.IndResColleLiqui3Column), Value, dtBIL_001.IndResColleLiqui3Column.ColumnName)
            End Set
        End Property
    End Class

End Class
