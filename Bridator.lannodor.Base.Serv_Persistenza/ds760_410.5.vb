Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_410
    Inherits DataSetBase

    Partial Public Class _760_410Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each property maps to exactly one column. The column name given to the helpers comes
        ''' from the column object, not from the property name, so renaming a property leaves the
        ''' stored column as it is. The getter and setter must name the same column, or a value
        ''' written through the property will not be the one read back. The same rule holds for
        ''' every property in this class.
        ''' </summary>
        Public Property O17RevPt() As String
            Get
                ' The row indexer runs before the helper does. On a deleted row it throws
                ' DeletedRowInaccessibleException here, before GetFieldString is reached. When the
                ' column holds no value, the helper receives DBNull.Value rather than Nothing.
                ' What comes back for DBNull is decided by GetFieldString, not by this property.
                Return GetFieldString(Me(dt760_410.O17RevPtColumn), dt760_410.O17RevPtColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The current value is read through the indexer and handed to SetField together
                ' with the new one. Setting a property on a deleted row therefore also fails here,
                ' before SetField runs. The value is passed on unchanged, so how Nothing or an
                ' empty string ends up stored is decided by SetField.
                SetField(Me(dt760_410.O17RevPtColumn), value, dt760_410.O17RevPtColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' O17RevAt and the fifteen properties after it repeat the O17RevPt pattern, giving
        ''' seventeen properties in the O17Rev group. Visual Basic names are case-insensitive, so a
        ''' new suffix must differ by more than letter case: O17RevBg could not be added beside
        ''' O17RevBG.
        ''' </summary>
        Public Property O17RevAt() As String
            Get
                ' The column property is named twice on this line, once for the cell and once for
                ' the name handed to the helper. An edit that changes only one of the two would
                ' pass the value of one column with the name of another.
                Return GetFieldString(Me(dt760_410.O17RevAtColumn), dt760_410.O17RevAtColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The property keeps no field of its own. Two sets in a row, say "A" and then "B",
                ' each read the cell afresh, so the second call hands SetField whatever the first
                ' one left stored, not a copy held here.
                SetField(Me(dt760_410.O17RevAtColumn), value, dt760_410.O17RevAtColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Declared with empty parentheses, so the property takes no arguments and is used as
        ''' row.O17RevFi. Option Strict Off at the top of the file allows implicit narrowing
        ''' conversions inside these accessors, while callers in other files follow their own Option
        ''' Strict setting.
        ''' </summary>
        Public Property O17RevFi() As String
            Get
                ' Nothing is cached on a read either. Each Get goes through the indexer again, so
                ' a change made through the setter, or through the indexer with the same column,
                ' is seen on the next read.
                Return GetFieldString(Me(dt760_410.O17RevFiColumn), dt760_410.O17RevFiColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Nothing here compares the new value with the current one. Any check of whether
                ' the two differ is left to SetField, which receives both.
                SetField(Me(dt760_410.O17RevFiColumn), value, dt760_410.O17RevFiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The order of properties in the source has no bearing on which column each one uses,
        ''' because each accessor names its column explicitly. The table may order its columns
        ''' differently.
        ''' </summary>
        Public Property O17RevSe() As String
            Get
                Return GetFieldString(Me(dt760_410.O17RevSeColumn), dt760_410.O17RevSeColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' SetField is given only the O17RevSe column here. The order in which a caller
                ' sets several of these properties therefore does not decide which column each
                ' value is given for.
                SetField(Me(dt760_410.O17RevSeColumn), value, dt760_410.O17RevSeColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' _760_410Row is a partial class, so other files may add members to it. None of those
        ''' parts may declare O17RevCy or any other name already used here, or the class fails to
        ''' compile.
        ''' </summary>
        Public Property O17RevCy() As String
            Get
                Return GetFieldString(Me(dt760_410.O17RevCyColumn), dt760_410.O17RevCyColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_410.O17RevCyColumn), value, dt760_410.O17RevCyColumn.ColumnName)
            End Set
        End Property

        Public Property O17RevEe() As String
            Get
                Return GetFieldString(Me(dt760_410.O17RevEeColumn), dt760_410.O17RevEeColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_410.O17RevEeColumn), value, dt760_410.O17RevEeColumn.ColumnName)
            End Set
        End Property

        Public Property O17RevLv() As String
            Get
                Return GetFieldString(Me(dt760_410.O17RevLvColumn), dt760_410.O17RevLvColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_410.O17RevLvColumn), value, dt760_410.O17RevLvColumn.ColumnName)
            End Set
        End Property

        Public Property O17RevLt() As String
            Get
                Return GetFieldString(Me(dt760_410.O17RevLtColumn), dt760_410.O17RevLtColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' SetField receives the column name as text read from the column object at the
                ' moment of the call. A name changed on that column object is therefore picked up
                ' by the next call without editing this line.
                SetField(Me(dt760_410.O17RevLtColumn), value, dt760_410.O17RevLtColumn.ColumnName)
            End Set
        End Property

        Public Property O17RevMt() As String
            Get
                Return GetFieldString(Me(dt760_410.O17RevMtColumn), dt760_410.O17RevMtColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_410.O17RevMtColumn), value, dt760_410.O17RevMtColumn.ColumnName)
            End Set
        End Property

        Public Property O17RevPl() As String
            Get
                Return GetFieldString(Me(dt760_410.O17RevPlColumn), dt760_410.O17RevPlColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_410.O17RevPlColumn), value, dt760_410.O17RevPlColumn.ColumnName)
            End Set
        End Property

        Public Property O17RevCz() As String
            Get
                Return GetFieldString(Me(dt760_410.O17RevCzColumn), dt760_410.O17RevCzColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_410.O17RevCzColumn), value, dt760_410.O17RevCzColumn.ColumnName)
            End Set
        End Property

        Public Property O17RevSk() As String
            Get
                Return GetFieldString(Me(dt760_410.O17RevSkColumn), dt760_410.O17RevSkColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_410.O17RevSkColumn), value, dt760_410.O17RevSkColumn.ColumnName)
            End Set
        End Property

        Public Property O17RevSi() As String
            Get
                Return GetFieldString(Me(dt760_410.O17RevSiColumn), dt760_410.O17RevSiColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_410.O17RevSiColumn), value, dt760_410.O17RevSiColumn.ColumnName)
            End Set
        End Property

        Public Property O17RevHu() As String
            Get
                Return GetFieldString(Me(dt760_410.O17RevHuColumn), dt760_410.O17RevHuColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_410.O17RevHuColumn), value, dt760_410.O17RevHuColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The last three suffixes, BG, RO and HR, are written in capitals while the others use one
        ''' capital. The column properties follow the same spelling, though Visual Basic would
        ''' resolve them in any letter case.
        ''' </summary>
        Public Property O17RevBG() As String
            Get
                Return GetFieldString(Me(dt760_410.O17RevBGColumn), dt760_410.O17RevBGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_410.O17RevBGColumn), value, dt760_410.O17RevBGColumn.ColumnName)
            End Set
        End Property

        Public Property O17RevRO() As String
            Get
                Return GetFieldString(Me(dt760_410.O17RevROColumn), dt760_410.O17RevROColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_410.O17RevROColumn), value, dt760_410.O17RevROColumn.ColumnName)
            End Set
        End Property

        Public Property O17RevHR() As String
            Get
                Return GetFieldString(Me(dt760_410.O17RevHRColumn), dt760_410.O17RevHRColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_410.O17RevHRColumn), value, dt760_410.O17RevHRColumn.ColumnName)
            End Set
        End Property


#Region " sezione i campi classe "
        ''' <summary>
        ''' From here on the fields come in pairs, an Opz1 and a Rev2 for each number from 20 to 26.
        ''' Each one uses bridator own column, so writing one member of a pair leaves the other
        ''' untouched. When a number is added, both of bridator properties need their own column in the
        ''' table, or the new accessor cannot compile.
        ''' </summary>
        Public Property O20Opz1() As String
            Get
                ' Seven numbers from 20 to 26 give fourteen properties in this region. With the
                ' seventeen O17Rev properties above, the row exposes thirty-one properties in this
                ' file, each on its own column.
                Return GetFieldString(Me(dt760_410.O20Opz1Column), dt760_410.O20Opz1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_410.O20Opz1Column), value, dt760_410.O20Opz1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Each Rev2 sits directly after its Opz1. The grouping is only visual, since every
        ''' property reaches its column through its own name.
        ''' </summary>
        Public Property O20Rev2() As String
            Get
                Return GetFieldString(Me(dt760_410.O20Rev2Column), dt760_410.O20Rev2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_410.O20Rev2Column), value, dt760_410.O20Rev2Column.ColumnName)
            End Set
        End Property

        Public Property O21Opz1() As String
            Get
                Return GetFieldString(Me(dt760_410.O21Opz1Column), dt760_410.O21Opz1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_410.O21Opz1Column), value, dt760_410.O21Opz1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Both halves of every pair use the same two helpers as the O17Rev group. Any change to
        ''' how GetFieldString treats DBNull or how SetField stores Nothing therefore reaches all
        ''' thirty-one properties at once.
        ''' </summary>
        Public Property O21Rev2() As String
            Get
                Return GetFieldString(Me(dt760_410.O21Rev2Column), dt760_410.O21Rev2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_410.O21Rev2Column), value, dt760_410.O21Rev2Column.ColumnName)
            End Set
        End Property

        Public Property O22Opz1() As String
            Get
                Return GetFieldString(Me(dt760_410.O22Opz1Column), dt760_410.O22Opz1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_410.O22Opz1Column), value, dt760_410.O22Opz1Column.ColumnName)
            End Set
        End Property
        Public Property O22Rev2() As String
            Get
                Return GetFieldString(Me(dt760_410.O22Rev2Column), dt760_410.O22Rev2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_410.O22Rev2Column), value, dt760_410.O22Rev2Column.ColumnName)
            End Set
        End Property
        Public Property O23Opz1() As String
            Get
                Return GetFieldString(Me(dt760_410.O23Opz1Column), dt760_410.O23Opz1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_410.O23Opz1Column), value, dt760_410.O23Opz1Column.ColumnName)
            End Set
        End Property
        Public Property O23Rev2() As String
            Get
                Return GetFieldString(Me(dt760_410.O23Rev2Column), dt760_410.O23Rev2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_410.O23Rev2Column), value, dt760_410.O23Rev2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' To add a pair for 27, copy a whole pair and change every 26 to 27. Each property holds
        ''' four column references, two in the getter and two in the setter, so a pair holds eight.
        ''' Leaving one 26 behind would make the new property read or write a cell of the 26 pair.
        ''' </summary>
        Public Property O24Opz1() As String
            Get
                Return GetFieldString(Me(dt760_410.O24Opz1Column), dt760_410.O24Opz1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_410.O24Opz1Column), value, dt760_410.O24Opz1Column.ColumnName)
            End Set
        End Property
        Public Property O24Rev2() As String
            Get
                Return GetFieldString(Me(dt760_410.O24Rev2Column), dt760_410.O24Rev2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_410.O24Rev2Column), value, dt760_410.O24Rev2Column.ColumnName)
            End Set
        End Property

        Public Property O25Opz1() As String
            Get
                Return GetFieldString(Me(dt760_410.O25Opz1Column), dt760_410.O25Opz1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_410.O25Opz1Column), value, dt760_410.O25Opz1Column.ColumnName)
            End Set
        End Property
        Public Property O25Rev2() As String
            Get
                Return GetFieldString(Me(dt760_410.O25Rev2Column), dt760_410.O25Rev2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_410.O25Rev2Column), value, dt760_410.O25Rev2Column.ColumnName)
            End Set
        End Property

        Public Property O26Opz1() As String
            Get
                Return GetFieldString(Me(dt760_410.O26Opz1Column), dt760_410.O26Opz1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_410.O26Opz1Column), value, dt760_410.O26Opz1Column.ColumnName)
            End Set
        End Property
        Public Property O26Rev2() As String
            Get
                ' On a row whose O26Rev2 cell was never set, the result is whatever GetFieldString
                ' makes of the indexer's value, because this property adds no default of its own.
                Return GetFieldString(Me(dt760_410.O26Rev2Column), dt760_410.O26Rev2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_410.O26Rev2Column), value, dt760_410.O26Rev2Column.ColumnName)
            End Set
        End Property
#End Region


    End Class

End Class
