Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_044
    Inherits DataSetBase

    Partial Public Class _760_044Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each Long field comes as a read/write property plus a ReadOnly overload taking
        ''' bolNegative. VB picks between them by argument list: row.RicArt145 and row.RicArt145 = x
        ''' use this one, while row.RicArt145(flag) uses the overload, which cannot be assigned.
        ''' </summary>
        Public Property RicArt145() As Long
            Get
                ' The row indexer returns DBNull.Value rather than Nothing for an empty cell, so
                ' handling of empty values is left to GetFieldlong. With the fixed False, this
                ' getter returns the same as RicArt145(False).
                Return GetFieldlong(Me(dt760_044.RicArt145Column), dt760_044.RicArt145Column.ColumnName, False)
            End Get

            Set(Value As Long)
                ' The cell goes in as the indexer expression Me(column) rather than a local copy.
                ' If SetField takes this argument ByRef, VB writes the result back through the row
                ' indexer after the call. The column name travels with it because the value alone
                ' does not identify the column.
                SetField(Me(dt760_044.RicArt145Column), Value, dt760_044.RicArt145Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The only difference from the parameterless getter is that the caller's flag is passed
        ''' through unchanged. The same pair of getters repeats for every Long field below.
        ''' </summary>
        Public ReadOnly Property RicArt145(bolNegative As Boolean) As Long
            Get
                ' GetFieldlong takes the column name second and the flag third, while SetField
                ' takes the value second and the name third. When adding a field, copy a neighbour
                ' of the same kind so the two helpers get their arguments in the right order.
                Return GetFieldlong(Me(dt760_044.RicArt145Column), dt760_044.RicArt145Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each Long field names its column object in three places: this getter, the setter and the
        ''' flagged overload. All three must refer to the same column. Otherwise a value written
        ''' through the setter would be read back from a different cell.
        ''' </summary>
        Public Property RicAltro() As Long
            Get
                ' The name argument comes from the same column object as the cell. Renaming the
                ' column in the table definition therefore changes both together, and no string
                ' literal here needs editing.
                Return GetFieldlong(Me(dt760_044.RicAltroColumn), dt760_044.RicAltroColumn.ColumnName, False)
            End Get

            Set(Value As Long)
                ' VB Long is 64-bit. With Option Strict Off, assigning a fractional number
                ' converts it before this setter runs, using banker's rounding: 2.5 becomes 2 and
                ' 3.5 becomes 4. With Option Strict On that assignment does not compile. Integer
                ' values widen without loss.
                SetField(Me(dt760_044.RicAltroColumn), Value, dt760_044.RicAltroColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This form has only a Get, so writing row.RicAltro(True) = 5 is a compile error. Reading
        ''' row.RicAltro(True) selects it, while row.RicAltro() with empty parentheses still selects
        ''' the parameterless property.
        ''' </summary>
        Public ReadOnly Property RicAltro(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.RicAltroColumn), dt760_044.RicAltroColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Nothing is cached in the row object. Every get goes back to the cell, so a change made
        ''' through the row indexer or another property on the same column shows up on the next read
        ''' here.
        ''' </summary>
        Public Property AdegParStudi() As Long
            Get
                Return GetFieldlong(Me(dt760_044.AdegParStudiColumn), dt760_044.AdegParStudiColumn.ColumnName, False)
            End Get

            Set(Value As Long)
                SetField(Me(dt760_044.AdegParStudiColumn), Value, dt760_044.AdegParStudiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AdegParStudi(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.AdegParStudiColumn), dt760_044.AdegParStudiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Setters never take the flag: bolNegative exists only on reads. The same stored cell can
        ''' be read with False or True by different callers without rewriting it.
        ''' </summary>
        Public Property RicNoAnnotati() As Long
            Get
                Return GetFieldlong(Me(dt760_044.RicNoAnnotatiColumn), dt760_044.RicNoAnnotatiColumn.ColumnName, False)
            End Get

            Set(Value As Long)
                SetField(Me(dt760_044.RicNoAnnotatiColumn), Value, dt760_044.RicNoAnnotatiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RicNoAnnotati(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.RicNoAnnotatiColumn), dt760_044.RicNoAnnotatiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _c1 and _c2 fields are separate columns with their own properties. Nothing in these
        ''' properties links a c1 value to its c2 partner, so assigning one leaves the other as it
        ''' was.
        ''' </summary>
        Public Property PlusvAut_daAltA_c1() As Long
            Get
                Return GetFieldlong(Me(dt760_044.PlusvAut_daAltA_c1Column), dt760_044.PlusvAut_daAltA_c1Column.ColumnName, False)
            End Get

            Set(Value As Long)
                SetField(Me(dt760_044.PlusvAut_daAltA_c1Column), Value, dt760_044.PlusvAut_daAltA_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PlusvAut_daAltA_c1(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.PlusvAut_daAltA_c1Column), dt760_044.PlusvAut_daAltA_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The same three-member shape as PlusvAut_daAltA_c1, bound to its own column object. A
        ''' copy that kept the c1 column in any of the three members would silently share that cell.
        ''' </summary>
        Public Property PlusvAut_daAltA_c2() As Long
            Get
                Return GetFieldlong(Me(dt760_044.PlusvAut_daAltA_c2Column), dt760_044.PlusvAut_daAltA_c2Column.ColumnName, False)
            End Get

            Set(Value As Long)
                SetField(Me(dt760_044.PlusvAut_daAltA_c2Column), Value, dt760_044.PlusvAut_daAltA_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PlusvAut_daAltA_c2(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.PlusvAut_daAltA_c2Column), dt760_044.PlusvAut_daAltA_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PlusvNoRateizz_c1() As Long
            Get
                Return GetFieldlong(Me(dt760_044.PlusvNoRateizz_c1Column), dt760_044.PlusvNoRateizz_c1Column.ColumnName, False)
            End Get

            Set(Value As Long)
                SetField(Me(dt760_044.PlusvNoRateizz_c1Column), Value, dt760_044.PlusvNoRateizz_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PlusvNoRateizz_c1(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.PlusvNoRateizz_c1Column), dt760_044.PlusvNoRateizz_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Declaration order has no effect on which column is used. Each property is bound only by
        ''' its column object, so PlusvRamoAz_c1 sitting between the two PlusvNoRateizz fields
        ''' changes nothing.
        ''' </summary>
        Public Property PlusvRamoAz_c1() As Long
            Get
                Return GetFieldlong(Me(dt760_044.PlusvRamoAz_c1Column), dt760_044.PlusvRamoAz_c1Column.ColumnName, False)
            End Get

            Set(Value As Long)
                SetField(Me(dt760_044.PlusvRamoAz_c1Column), Value, dt760_044.PlusvRamoAz_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PlusvRamoAz_c1(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.PlusvRamoAz_c1Column), dt760_044.PlusvRamoAz_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PlusvNoRateizz_c2() As Long
            Get
                Return GetFieldlong(Me(dt760_044.PlusvNoRateizz_c2Column), dt760_044.PlusvNoRateizz_c2Column.ColumnName, False)
            End Get

            Set(Value As Long)
                SetField(Me(dt760_044.PlusvNoRateizz_c2Column), Value, dt760_044.PlusvNoRateizz_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PlusvNoRateizz_c2(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.PlusvNoRateizz_c2Column), dt760_044.PlusvNoRateizz_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PlusvAut_c1 and PlusvAut_c2 are distinct columns from PlusvAut_daAltA_c1 and _c2 above.
        ''' The shared prefix does not make them share a cell.
        ''' </summary>
        Public Property PlusvAut_c1() As Long
            Get
                Return GetFieldlong(Me(dt760_044.PlusvAut_c1Column), dt760_044.PlusvAut_c1Column.ColumnName, False)
            End Get

            Set(Value As Long)
                SetField(Me(dt760_044.PlusvAut_c1Column), Value, dt760_044.PlusvAut_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PlusvAut_c1(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.PlusvAut_c1Column), dt760_044.PlusvAut_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PlusvAut_c2() As Long
            Get
                Return GetFieldlong(Me(dt760_044.PlusvAut_c2Column), dt760_044.PlusvAut_c2Column.ColumnName, False)
            End Get

            Set(Value As Long)
                SetField(Me(dt760_044.PlusvAut_c2Column), Value, dt760_044.PlusvAut_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PlusvAut_c2(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.PlusvAut_c2Column), dt760_044.PlusvAut_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ContrAut_daAltA, ContrNoRateizz and ContrAut carry no _c suffix: each is a single
        ''' column. They keep the same getter, setter and overload shape as the suffixed fields.
        ''' </summary>
        Public Property ContrAut_daAltA() As Long
            Get
                Return GetFieldlong(Me(dt760_044.ContrAut_daAltAColumn), dt760_044.ContrAut_daAltAColumn.ColumnName, False)
            End Get

            Set(Value As Long)
                SetField(Me(dt760_044.ContrAut_daAltAColumn), Value, dt760_044.ContrAut_daAltAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ContrAut_daAltA(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.ContrAut_daAltAColumn), dt760_044.ContrAut_daAltAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ContrNoRateizz() As Long
            Get
                Return GetFieldlong(Me(dt760_044.ContrNoRateizzColumn), dt760_044.ContrNoRateizzColumn.ColumnName, False)
            End Get

            Set(Value As Long)
                SetField(Me(dt760_044.ContrNoRateizzColumn), Value, dt760_044.ContrNoRateizzColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ContrNoRateizz(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.ContrNoRateizzColumn), dt760_044.ContrNoRateizzColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ContrAut() As Long
            Get
                Return GetFieldlong(Me(dt760_044.ContrAutColumn), dt760_044.ContrAutColumn.ColumnName, False)
            End Get

            Set(Value As Long)
                SetField(Me(dt760_044.ContrAutColumn), Value, dt760_044.ContrAutColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ContrAut(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.ContrAutColumn), dt760_044.ContrAutColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A new DataRow's cells start at each column's DefaultValue, which is DBNull.Value unless
        ''' the column sets another. A read before any write hands that to GetFieldlong.
        ''' </summary>
        Public Property Terreni() As Long
            Get
                Return GetFieldlong(Me(dt760_044.TerreniColumn), dt760_044.TerreniColumn.ColumnName, False)
            End Get

            Set(Value As Long)
                SetField(Me(dt760_044.TerreniColumn), Value, dt760_044.TerreniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Terreni(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.TerreniColumn), dt760_044.TerreniColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Fabbricati repeats the pattern exactly. Adding a further Long field means adding all
        ''' three members with one column object, plus the column itself in the table, since each
        ''' property refers to a member of dt760_044.
        ''' </summary>
        Public Property Fabbricati() As Long
            Get
                Return GetFieldlong(Me(dt760_044.FabbricatiColumn), dt760_044.FabbricatiColumn.ColumnName, False)
            End Get

            Set(Value As Long)
                SetField(Me(dt760_044.FabbricatiColumn), Value, dt760_044.FabbricatiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Fabbricati(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.FabbricatiColumn), dt760_044.FabbricatiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code fields are strings read through GetFieldString, which takes no sign flag, so they
        ''' have no bolNegative overload. An empty cell also reaches GetFieldString as DBNull.Value.
        ''' </summary>
        Public Property VarAumCod01() As String
            Get
                ' The getter returns whatever GetFieldString makes of the cell, including for an
                ' empty one. Callers comparing codes therefore depend on that result, not on the
                ' raw cell.
                Return GetFieldString(Me(dt760_044.VarAumCod01Column), dt760_044.VarAumCod01Column.ColumnName)
            End Get

            Set(Value As String)
                ' A String setter still goes through the same SetField call with the column name.
                ' Assigning Nothing here passes Nothing on unchanged, and how that is stored is up
                ' to SetField.
                SetField(Me(dt760_044.VarAumCod01Column), Value, dt760_044.VarAumCod01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The value columns follow their code columns by matching number suffix, VarAumCod01 with
        ''' VarAumVal01. Like the other amounts, the value is read as Long through GetFieldlong.
        ''' </summary>
        Public Property VarAumVal01() As Long
            Get
                Return GetFieldlong(Me(dt760_044.VarAumVal01Column), dt760_044.VarAumVal01Column.ColumnName, False)
            End Get

            Set(Value As Long)
                ' Writing a code and writing its value are separate calls. Assigning VarAumCod01
                ' does not touch VarAumVal01, so a code can be stored without a value or a value
                ' without a code.
                SetField(Me(dt760_044.VarAumVal01Column), Value, dt760_044.VarAumVal01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged read for VarAumVal01 works like the amounts above. It passes the caller's
        ''' flag with the same cell and name as the parameterless getter.
        ''' </summary>
        Public ReadOnly Property VarAumVal01(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.VarAumVal01Column), dt760_044.VarAumVal01Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The second code and value pair uses the 02 columns. The number is part of each column
        ''' object's name, so a further pair would need its own columns in the table as well as new
        ''' properties here.
        ''' </summary>
        Public Property VarAumCod02() As String
            Get
                Return GetFieldString(Me(dt760_044.VarAumCod02Column), dt760_044.VarAumCod02Column.ColumnName)
            End Get

            Set(Value As String)
                ' This property does no length check. If the column has a MaxLength, the standard
                ' DataColumn limit applies when the value reaches the cell, which happens inside
                ' SetField.
                SetField(Me(dt760_044.VarAumCod02Column), Value, dt760_044.VarAumCod02Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal02() As Long
            Get
                ' Reads VarAumVal02 with the fixed False, the same way as the parameterless getter
                ' of every other amount.
                Return GetFieldlong(Me(dt760_044.VarAumVal02Column), dt760_044.VarAumVal02Column.ColumnName, False)
            End Get

            Set(Value As Long)
                ' Same setter path as the other amounts. The value is stored through SetField with
                ' its column name, and no flag takes part in the write.
                SetField(Me(dt760_044.VarAumVal02Column), Value, dt760_044.VarAumVal02Column.ColumnName)
            End Set
        End Property
    End Class
End Class
