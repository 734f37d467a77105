' Exposes columns of the _760_199 table as typed Long properties on each row, by adding members to
' the nested _760_199Row class of ds760_199. Most columns get a pair: a parameterless read-write
' property and a read-only overload that takes bolNegative. Every getter reads through the
' inherited GetFieldlong and every setter writes through SetField. Each call fetches the cell with
' the row indexer keyed by the DataColumn object from dt760_199 and passes that column's
' ColumnName with it. Each parameterless getter hands GetFieldlong a fixed False, so it makes the
' same call as its overload given False.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_199
    Inherits DataSetBase

#Region "Righe tabella secondaria _760_199"
    Partial Public Class _760_199Row
        Inherits DataRowBase

        ''' <summary>
        ''' The read-only overload for c10 passes the caller's bolNegative straight to GetFieldlong,
        ''' so how the flag changes the result is decided there. Having a parameter and no setter,
        ''' this overload can only be read, never assigned.
        ''' </summary>
        Public ReadOnly Property S130CapSoc_c10(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) is the DataRow indexer that takes a DataColumn, so the cell is found
                ' by column object; the ColumnName string only travels to GetFieldlong as its
                ' second argument.
                Return GetFieldlong(Me(dt760_199.S130CapSoc_c10Column), dt760_199.S130CapSoc_c10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VB allows this parameterless property and the indexed one below to share a name because
        ''' their parameter lists differ: row.S130CapSoc_c11 binds here, while
        ''' row.S130CapSoc_c11(True) binds to the read-only overload.
        ''' </summary>
        Public Property S130CapSoc_c11() As Long
            Get
                ' The fixed False means reading S130CapSoc_c11 makes the same GetFieldlong call as
                ' S130CapSoc_c11(False).
                Return GetFieldlong(Me(dt760_199.S130CapSoc_c11Column), dt760_199.S130CapSoc_c11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter does no checks of its own; the Long, the cell and the column name all
                ' go to SetField, which performs the write.
                SetField(Me(dt760_199.S130CapSoc_c11Column), Value, dt760_199.S130CapSoc_c11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same cell as the read-write S130CapSoc_c11 above, but the sign flag comes from the
        ''' caller instead of being fixed to False.
        ''' </summary>
        Public ReadOnly Property S130CapSoc_c11(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S130CapSoc_c11Column), dt760_199.S130CapSoc_c11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S130CapSoc_c12() As Long
            Get
                ' The pattern repeats for c12: the column member used for the cell and the one
                ' used for the name must stay the same, or the value would be read from one column
                ' and reported under another's name.
                Return GetFieldlong(Me(dt760_199.S130CapSoc_c12Column), dt760_199.S130CapSoc_c12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Example: row.S130CapSoc_c12 = 250 calls SetField with the c12 cell, 250 and the
                ' c12 column name; a later read of row.S130CapSoc_c12 passes that cell to
                ' GetFieldlong with False.
                SetField(Me(dt760_199.S130CapSoc_c12Column), Value, dt760_199.S130CapSoc_c12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S130CapSoc_c12(ByVal bolNegative As Boolean) As Long
            Get
                ' Lets a caller ask for the c12 value with bolNegative set, without touching the
                ' writable property's behaviour.
                Return GetFieldlong(Me(dt760_199.S130CapSoc_c12Column), dt760_199.S130CapSoc_c12Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The four S131RisCap columns, c1 to c4, follow the same pair pattern. The column
        ''' object and bridator name must refer to the same column in both the getter and the setter.
        ''' </summary>
        Public Property S131RisCap_c1() As Long
            Get
                ' Getter for S131RisCap_c1 with the flag fixed to False, matching the indexed
                ' overload below when that is called with False.
                Return GetFieldlong(Me(dt760_199.S131RisCap_c1Column), dt760_199.S131RisCap_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes go only through this parameterless property; the indexed S131RisCap_c1
                ' overload has no setter.
                SetField(Me(dt760_199.S131RisCap_c1Column), Value, dt760_199.S131RisCap_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S131RisCap_c1(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag is passed unchanged, so S131RisCap_c1(False) and S131RisCap_c1
                ' make identical calls.
                Return GetFieldlong(Me(dt760_199.S131RisCap_c1Column), dt760_199.S131RisCap_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S131RisCap_c2() As Long
            Get
                ' Example: after row.S131RisCap_c2 = 500, this getter hands the cell holding that
                ' write to GetFieldlong along with the c2 name and False.
                Return GetFieldlong(Me(dt760_199.S131RisCap_c2Column), dt760_199.S131RisCap_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S131RisCap_c2Column), Value, dt760_199.S131RisCap_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S131RisCap_c2(ByVal bolNegative As Boolean) As Long
            Get
                ' Indexed read of c2; any sign handling depends entirely on GetFieldlong.
                Return GetFieldlong(Me(dt760_199.S131RisCap_c2Column), dt760_199.S131RisCap_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S131RisCap_c3() As Long
            Get
                ' c3 follows the same getter shape as c1 and c2; only the column member changes.
                Return GetFieldlong(Me(dt760_199.S131RisCap_c3Column), dt760_199.S131RisCap_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' As with every setter here, the column appears twice in one call, once to pick
                ' the cell and once for its name.
                SetField(Me(dt760_199.S131RisCap_c3Column), Value, dt760_199.S131RisCap_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S131RisCap_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S131RisCap_c3Column), dt760_199.S131RisCap_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S131RisCap_c4() As Long
            Get
                ' c4 is the last of the S131RisCap group; its getter fixes bolNegative to False
                ' like the others.
                Return GetFieldlong(Me(dt760_199.S131RisCap_c4Column), dt760_199.S131RisCap_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S131RisCap_c4Column), Value, dt760_199.S131RisCap_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S131RisCap_c4(ByVal bolNegative As Boolean) As Long
            Get
                ' Read-only c4 overload; it takes its flag from the caller.
                Return GetFieldlong(Me(dt760_199.S131RisCap_c4Column), dt760_199.S131RisCap_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S132RisEx170_c1() As Long
            Get
                ' The S132RisEx170 group starts here with c1 and uses the same read and write path
                ' through GetFieldlong and SetField.
                Return GetFieldlong(Me(dt760_199.S132RisEx170_c1Column), dt760_199.S132RisEx170_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S132RisEx170_c1Column), Value, dt760_199.S132RisEx170_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S132RisEx170_c1(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing True or False here selects how GetFieldlong treats this cell; the
                ' parameterless property cannot pass True.
                Return GetFieldlong(Me(dt760_199.S132RisEx170_c1Column), dt760_199.S132RisEx170_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each property reads both the column object and bridator ColumnName from the same table
        ''' member. Renaming one without the other would make GetFieldlong or SetField get a
        ''' name that does not match the cell.
        ''' </summary>
        Public Property S132RisEx170_c3() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S132RisEx170_c3Column), dt760_199.S132RisEx170_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S132RisEx170_c3Column), Value, dt760_199.S132RisEx170_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S132RisEx170_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S132RisEx170_c3Column), dt760_199.S132RisEx170_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S132RisEx170_c4() As Long
            Get
                ' The c4 getter fixes the flag to False like every other parameterless getter in
                ' the class.
                Return GetFieldlong(Me(dt760_199.S132RisEx170_c4Column), dt760_199.S132RisEx170_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The c4 setter writes through SetField with its cell and the matching column
                ' name.
                SetField(Me(dt760_199.S132RisEx170_c4Column), Value, dt760_199.S132RisEx170_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S132RisEx170_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S132RisEx170_c4Column), dt760_199.S132RisEx170_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S133RisUtiTrasp_c1() As Long
            Get
                ' S133RisUtiTrasp_c1 starts a group of four columns with the same pairing: a
                ' read-write property plus a read-only overload taking the flag.
                Return GetFieldlong(Me(dt760_199.S133RisUtiTrasp_c1Column), dt760_199.S133RisUtiTrasp_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S133RisUtiTrasp_c1Column), Value, dt760_199.S133RisUtiTrasp_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S133RisUtiTrasp_c1(ByVal bolNegative As Boolean) As Long
            Get
                ' The indexed getter differs from the one above only in forwarding bolNegative
                ' instead of False.
                Return GetFieldlong(Me(dt760_199.S133RisUtiTrasp_c1Column), dt760_199.S133RisUtiTrasp_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S133RisUtiTrasp_c2() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S133RisUtiTrasp_c2Column), dt760_199.S133RisUtiTrasp_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter writes c2 through SetField; reads in either form then go to the same
                ' cell.
                SetField(Me(dt760_199.S133RisUtiTrasp_c2Column), Value, dt760_199.S133RisUtiTrasp_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S133RisUtiTrasp_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S133RisUtiTrasp_c2Column), dt760_199.S133RisUtiTrasp_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S133RisUtiTrasp_c3() As Long
            Get
                ' The c3 getter fetches the cell by the c3 DataColumn and names it with that
                ' column's ColumnName.
                Return GetFieldlong(Me(dt760_199.S133RisUtiTrasp_c3Column), dt760_199.S133RisUtiTrasp_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S133RisUtiTrasp_c3Column), Value, dt760_199.S133RisUtiTrasp_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S133RisUtiTrasp_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S133RisUtiTrasp_c3Column), dt760_199.S133RisUtiTrasp_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S133RisUtiTrasp_c4() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S133RisUtiTrasp_c4Column), dt760_199.S133RisUtiTrasp_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The c4 write lands in the cell the two c4 getters read, since all three use
                ' S133RisUtiTrasp_c4Column.
                SetField(Me(dt760_199.S133RisUtiTrasp_c4Column), Value, dt760_199.S133RisUtiTrasp_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S133RisUtiTrasp_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S133RisUtiTrasp_c4Column), dt760_199.S133RisUtiTrasp_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S134RisUti_c1() As Long
            Get
                ' S134RisUti_c1 starts another group of four with the same pattern; adding a
                ' column means copying both members and changing the column member in each of
                ' their calls.
                Return GetFieldlong(Me(dt760_199.S134RisUti_c1Column), dt760_199.S134RisUti_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S134RisUti_c1Column), Value, dt760_199.S134RisUti_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S134RisUti_c1(ByVal bolNegative As Boolean) As Long
            Get
                ' Read-only c1 overload; it has no Set block, so row.S134RisUti_c1(True) = x does
                ' not compile.
                Return GetFieldlong(Me(dt760_199.S134RisUti_c1Column), dt760_199.S134RisUti_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S134RisUti_c2() As Long
            Get
                ' c2 getter: for a given cell it makes the same GetFieldlong call as
                ' S134RisUti_c2(False).
                Return GetFieldlong(Me(dt760_199.S134RisUti_c2Column), dt760_199.S134RisUti_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S134RisUti_c2Column), Value, dt760_199.S134RisUti_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S134RisUti_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S134RisUti_c2Column), dt760_199.S134RisUti_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S134RisUti_c3() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S134RisUti_c3Column), dt760_199.S134RisUti_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The c3 setter writes through SetField, which receives the cell, the Long and the
                ' name together.
                SetField(Me(dt760_199.S134RisUti_c3Column), Value, dt760_199.S134RisUti_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S134RisUti_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S134RisUti_c3Column), dt760_199.S134RisUti_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S134RisUti_c4() As Long
            Get
                ' The c4 getter keeps the fixed False of every parameterless getter.
                Return GetFieldlong(Me(dt760_199.S134RisUti_c4Column), dt760_199.S134RisUti_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S134RisUti_c4Column), Value, dt760_199.S134RisUti_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S134RisUti_c4(ByVal bolNegative As Boolean) As Long
            Get
                ' Indexed c4 read; this is the only way to pass True for this column.
                Return GetFieldlong(Me(dt760_199.S134RisUti_c4Column), dt760_199.S134RisUti_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S135RisUti2007_c1() As Long
            Get
                ' The single S135RisUti2007 column follows the same two-member shape as the groups
                ' above.
                Return GetFieldlong(Me(dt760_199.S135RisUti2007_c1Column), dt760_199.S135RisUti2007_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes to S135RisUti2007_c1 go through SetField like every other setter in the
                ' class.
                SetField(Me(dt760_199.S135RisUti2007_c1Column), Value, dt760_199.S135RisUti2007_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S135RisUti2007_c1(ByVal bolNegative As Boolean) As Long
            Get
                ' The last indexed getter also only forwards the flag, so its result for False
                ' matches the parameterless read.
                Return GetFieldlong(Me(dt760_199.S135RisUti2007_c1Column), dt760_199.S135RisUti2007_c1Column.ColumnName, bolNegative)
            End Get
        End Property


    End Class

#End Region

End Class
