' Typed accessors on the _IMP_001Row partial class that turn the untyped cells of a data row into
' String, Int16 and Decimal values and back. Every getter takes a column object from dtIMP_001,
' reads the current cell through the DataRow indexer, and passes that cell and the column name to
' a helper picked by type: GetFieldString, GetFieldShort or GetFieldDec. Every setter passes the
' current cell, the new value and the column name to SetField, so no conversion happens in these
' accessors. Only the row itself is touched, and dtIMP_001 must already reference the table
' because each accessor dereferences it first.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Anagrafica
    Inherits DataSetBase

    Partial Public Class _IMP_001Row
        Inherits DataRowBase

        ''' <summary>
        ''' These five string properties share one pattern. The current cell and bridator column name go
        ''' to GetFieldString on read and to SetField on write, so null and empty cells are handled
        ''' there rather than here.
        ''' </summary>
        Public Property CodComFis() As String
            Get
                ' Me(column) is the DataRow indexer taking a DataColumn, so the helper gets the
                ' cell's current value as Object. The name is read from ColumnName rather than
                ' typed as a literal, so renaming the column in the table carries through here
                ' with no edit.
                Return Me.GetFieldString(Me(Me.dtIMP_001.CodComFisColumn), _
                    Me.dtIMP_001.CodComFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The current cell is read before the write and passed first, so SetField sees
                ' both the stored value and the incoming one. On a deleted row that read throws
                ' DeletedRowInaccessibleException before SetField is ever reached.
                Me.SetField(Me(Me.dtIMP_001.CodComFisColumn), Value, _
                    Me.dtIMP_001.CodComFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same read and write path as CodComFis, only the column differs. Columns are picked
        ''' through typed members of dtIMP_001, so a misspelt column member fails at compile time
        ''' rather than at run time.
        ''' </summary>
        Public Property ComFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.ComFisColumn), _
                    Me.dtIMP_001.ComFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_001.ComFisColumn), Value, _
                    Me.dtIMP_001.ComFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Follows the same pattern with ProFisColumn in all four places, two in the getter and two
        ''' in the setter.
        ''' </summary>
        Public Property ProFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.ProFisColumn), _
                    Me.dtIMP_001.ProFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_001.ProFisColumn), Value, _
                    Me.dtIMP_001.ProFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads and writes IndFisColumn. Value reaches SetField unchanged, so any trimming or
        ''' length limit must come from SetField or the column.
        ''' </summary>
        Public Property IndFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.IndFisColumn), _
                    Me.dtIMP_001.IndFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_001.IndFisColumn), Value, _
                    Me.dtIMP_001.IndFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Stays a String like the rest of the group, so the text stored in the cell is what
        ''' GetFieldString receives, with no numeric parsing here.
        ''' </summary>
        Public Property CapFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.CapFisColumn), _
                    Me.dtIMP_001.CapFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_001.CapFisColumn), Value, _
                    Me.dtIMP_001.CapFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The For group repeats the Fis group column for column. A change to one accessor usually
        ''' has to be mirrored in bridator counterpart.
        ''' </summary>
        Public Property CodComFor() As String
            Get
                ' Uses CodComForColumn, not CodComFisColumn. When a Fis accessor is copied to make
                ' a For one, all four column references have to be switched together, or reads and
                ' writes end up on different cells.
                Return Me.GetFieldString(Me(Me.dtIMP_001.CodComForColumn), _
                    Me.dtIMP_001.CodComForColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_001.CodComForColumn), Value, _
                    Me.dtIMP_001.CodComForColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same shape as ComFis, bound to ComForColumn.
        ''' </summary>
        Public Property ComFor() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.ComForColumn), _
                    Me.dtIMP_001.ComForColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_001.ComForColumn), Value, _
                    Me.dtIMP_001.ComForColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same shape as ProFis, bound to ProForColumn.
        ''' </summary>
        Public Property ProFor() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.ProForColumn), _
                    Me.dtIMP_001.ProForColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_001.ProForColumn), Value, _
                    Me.dtIMP_001.ProForColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same shape as IndFis, bound to IndForColumn.
        ''' </summary>
        Public Property IndFor() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.IndForColumn), _
                    Me.dtIMP_001.IndForColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_001.IndForColumn), Value, _
                    Me.dtIMP_001.IndForColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last of the For group, bound to CapForColumn.
        ''' </summary>
        Public Property CapFor() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.CapForColumn), _
                    Me.dtIMP_001.CapForColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_001.CapForColumn), Value, _
                    Me.dtIMP_001.CapForColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int16 limits the value to -32768 through 32767. A caller holding an Integer must narrow
        ''' it first, and CShort(40000) throws OverflowException before this setter runs.
        ''' </summary>
        Public Property RifConv() As Int16
            Get
                ' GetFieldShort takes no sign flag, unlike GetFieldDec, so the Int16 properties
                ' come in a single settable form.
                Return Me.GetFieldShort(Me(Me.dtIMP_001.RifConvColumn), _
                    Me.dtIMP_001.RifConvColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(Me.dtIMP_001.RifConvColumn), Value, _
                    Me.dtIMP_001.RifConvColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same Int16 path as RifConv, bound to CalcAliIresColumn.
        ''' </summary>
        Public Property CalcAliIres() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_001.CalcAliIresColumn), _
                    Me.dtIMP_001.CalcAliIresColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(Me.dtIMP_001.CalcAliIresColumn), Value, _
                    Me.dtIMP_001.CalcAliIresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' First of the Decimal properties. Each one reads through GetFieldDec, whose third
        ''' argument is the sign flag.
        ''' </summary>
        Public Property IRES_2_1() As decimal
            Get
                ' Passing the literal False means row.IRES_2_1 and row.IRES_2_1(False) hand
                ' identical arguments to GetFieldDec and so return the same value.
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_2_1Column), _
                    Me.dtIMP_001.IRES_2_1Column.ColumnName, False)
            End Get
            Set(ByVal Value As decimal)
                ' Only the parameterless form has a setter. For example, after row.IRES_2_1 =
                ' 1250.75D, reading row.IRES_2_1(True) takes that same stored cell with the flag
                ' set.
                Me.SetField(Me(Me.dtIMP_001.IRES_2_1Column), Value, _
                    Me.dtIMP_001.IRES_2_1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload is told apart from the settable IRES_2_1 only by bridator parameter.
        ''' So row.IRES_2_1 resolves to the property above, and row.IRES_2_1(True) resolves here.
        ''' How the flag is handled lives in GetFieldDec, which keeps both forms in step.
        ''' </summary>
        Public ReadOnly Property IRES_2_1(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Same cell and column name as the getter above. bolNegative is passed through
                ' unchanged and is the only argument that differs.
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_2_1Column), _
                    Me.dtIMP_001.IRES_2_1Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same Decimal pattern as IRES_2_1, with the flag fixed at False, bound to IRES_2_2Column.
        ''' </summary>
        Public Property IRES_2_2() As decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_2_2Column), _
                    Me.dtIMP_001.IRES_2_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As decimal)
                Me.SetField(Me(Me.dtIMP_001.IRES_2_2Column), Value, _
                    Me.dtIMP_001.IRES_2_2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag-taking overload for IRES_2_2. It shares the cell with the settable form, so no
        ''' separate write path is needed.
        ''' </summary>
        Public ReadOnly Property IRES_2_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_2_2Column), _
                    Me.dtIMP_001.IRES_2_2Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Bound to IRES_2_3Column. Getter, setter and overload must all name the same column.
        ''' </summary>
        Public Property IRES_2_3() As decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_2_3Column), _
                    Me.dtIMP_001.IRES_2_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As decimal)
                Me.SetField(Me(Me.dtIMP_001.IRES_2_3Column), Value, _
                    Me.dtIMP_001.IRES_2_3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passes bolNegative straight through for IRES_2_3Column.
        ''' </summary>
        Public ReadOnly Property IRES_2_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_2_3Column), _
                    Me.dtIMP_001.IRES_2_3Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same settable Decimal shape, bound to IRES_2_4Column.
        ''' </summary>
        Public Property IRES_2_4() As decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_2_4Column), _
                    Me.dtIMP_001.IRES_2_4Column.ColumnName, False)
            End Get
            Set(ByVal Value As decimal)
                Me.SetField(Me(Me.dtIMP_001.IRES_2_4Column), Value, _
                    Me.dtIMP_001.IRES_2_4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload for IRES_2_4. It has no setter because VB cannot assign through a property
        ''' whose only distinguishing element is this parameter.
        ''' </summary>
        Public ReadOnly Property IRES_2_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_2_4Column), _
                    Me.dtIMP_001.IRES_2_4Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Bound to IRES_2_5Column, with the flag fixed at False.
        ''' </summary>
        Public Property IRES_2_5() As decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_2_5Column), _
                    Me.dtIMP_001.IRES_2_5Column.ColumnName, False)
            End Get
            Set(ByVal Value As decimal)
                Me.SetField(Me(Me.dtIMP_001.IRES_2_5Column), Value, _
                    Me.dtIMP_001.IRES_2_5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag form for IRES_2_5.
        ''' </summary>
        Public ReadOnly Property IRES_2_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_2_5Column), _
                    Me.dtIMP_001.IRES_2_5Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Bound to IRES_2_6Column, the last of the 2_x group.
        ''' </summary>
        Public Property IRES_2_6() As decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_2_6Column), _
                    Me.dtIMP_001.IRES_2_6Column.ColumnName, False)
            End Get
            Set(ByVal Value As decimal)
                Me.SetField(Me(Me.dtIMP_001.IRES_2_6Column), Value, _
                    Me.dtIMP_001.IRES_2_6Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag form for IRES_2_6.
        ''' </summary>
        Public ReadOnly Property IRES_2_6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_2_6Column), _
                    Me.dtIMP_001.IRES_2_6Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The 1_x group repeats the 2_x shape: a settable property reading with False, followed by
        ''' a read-only overload that takes the flag.
        ''' </summary>
        Public Property IRES_1_1() As decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_1_1Column), _
                    Me.dtIMP_001.IRES_1_1Column.ColumnName, False)
            End Get
            Set(ByVal Value As decimal)
                Me.SetField(Me(Me.dtIMP_001.IRES_1_1Column), Value, _
                    Me.dtIMP_001.IRES_1_1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag form for IRES_1_1. Renaming either form alone would break the pairing that call
        ''' sites rely on.
        ''' </summary>
        Public ReadOnly Property IRES_1_1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_1_1Column), _
                    Me.dtIMP_001.IRES_1_1Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Bound to IRES_1_2Column, with the flag fixed at False.
        ''' </summary>
        Public Property IRES_1_2() As decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_1_2Column), _
                    Me.dtIMP_001.IRES_1_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As decimal)
                Me.SetField(Me(Me.dtIMP_001.IRES_1_2Column), Value, _
                    Me.dtIMP_001.IRES_1_2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag form for IRES_1_2.
        ''' </summary>
        Public ReadOnly Property IRES_1_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_1_2Column), _
                    Me.dtIMP_001.IRES_1_2Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Bound to IRES_1_3Column.
        ''' </summary>
        Public Property IRES_1_3() As decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_1_3Column), _
                    Me.dtIMP_001.IRES_1_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As decimal)
                Me.SetField(Me(Me.dtIMP_001.IRES_1_3Column), Value, _
                    Me.dtIMP_001.IRES_1_3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag form for IRES_1_3.
        ''' </summary>
        Public ReadOnly Property IRES_1_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_1_3Column), _
                    Me.dtIMP_001.IRES_1_3Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Reads IRES_1_4Column with the flag fixed at False, like the other settable Decimal
        ''' properties.
        ''' </summary>
        Public Property IRES_1_4() As decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIMP_001.IRES_1_4Column), _
                    Me.dtIMP_001.IRES_1_4Column.ColumnName, False)
            End Get
            Set(ByVal Value As decimal)
                ' The Decimal is passed on without rounding or any change of scale, so precision
                ' rules belong to SetField or the column definition.
                Me.SetField(Me(Me.dtIMP_001.IRES_1_4Column), Value, _
                    Me.dtIMP_001.IRES_1_4Column.ColumnName)
            End Set
        End Property


    End Class

End Class
