' Exposes the cells of a typed data row as Long properties. Every read goes through GetFieldlong
' and every write through SetField, each given the cell reached by Me(column), the matching column
' object from dt760_140 and that column's ColumnName. Each column gets two members: a read-write
' property that passes False as the third GetFieldlong argument, and a read-only overload that
' forwards the caller's bolNegative. The row keeps no fields of its own, so all values live in the
' underlying DataRow cells. The table member dt760_140 must expose a ...Column property for each
' accessor named here.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_140
    Inherits DataSetBase

Partial Public Class _760_140Row
        Inherits DataRowBase

        ''' <summary>
        ''' This is the first of the PN-prefixed columns. Its pair of members, a read-write property
        ''' plus a read-only bolNegative overload, is the pattern every later column in the row
        ''' repeats.
        ''' </summary>
        Public Property PN10DaRS493() As Long
            Get
                ' Me(column) fetches the current cell through the DataRow indexer, and the
                ' column's name is handed over as a separate argument. The fixed False means the
                ' plain getter never takes the bolNegative path.
                Return GetFieldlong(Me(dt760_140.PN10DaRS493Column), dt760_140.PN10DaRS493Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The only write path is SetField, called with the current cell, the new Long and
                ' the column name. The bolNegative overload has no setter, so a value read with
                ' True cannot be assigned back through that same member.
                SetField(Me(dt760_140.PN10DaRS493Column), Value, dt760_140.PN10DaRS493Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB lets this parameterized property overload the parameterless one by signature.
        ''' row.PN10DaRS493(True) resolves here, while row.PN10DaRS493 with no argument resolves to
        ''' the read-write property above.
        ''' </summary>
        Public ReadOnly Property PN10DaRS493(ByVal bolNegative As Boolean) As Long
            Get
                ' Uses the same cell and name as the plain getter, and only the third argument
                ' differs. For one cell the two reads can differ only by how GetFieldlong treats
                ' that flag.
                Return GetFieldlong(Me(dt760_140.PN10DaRS493Column), dt760_140.PN10DaRS493Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PN10DaRS84() As Long
            Get
                ' row.PN10DaRS84(False) and row.PN10DaRS84 make the identical GetFieldlong call,
                ' so both return the same value for the same cell.
                Return GetFieldlong(Me(dt760_140.PN10DaRS84Column), dt760_140.PN10DaRS84Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Assigning row.PN10DaRS84 = 5 passes the cell currently held, then 5, then the
                ' column name to SetField.
                SetField(Me(dt760_140.PN10DaRS84Column), Value, dt760_140.PN10DaRS84Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN10DaRS84(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is forwarded unchanged, so this overload is the only way a caller can
                ' pass True for this column.
                Return GetFieldlong(Me(dt760_140.PN10DaRS84Column), dt760_140.PN10DaRS84Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The PN9_E_ prefixed columns follow the same pattern. Renaming a property here does not
        ''' rename its cell, because only the table's column property and its ColumnName address the
        ''' data.
        ''' </summary>
        Public Property PN9_E_DaRS462() As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN9_E_DaRS462Column), dt760_140.PN9_E_DaRS462Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Column object and column name must stay paired. If an accessor is copied and
                ' only one reference is changed, it touches one cell while reporting another
                ' column's name.
                SetField(Me(dt760_140.PN9_E_DaRS462Column), Value, dt760_140.PN9_E_DaRS462Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN9_E_DaRS462(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN9_E_DaRS462Column), dt760_140.PN9_E_DaRS462Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PN9_E_DaRF66c8() As Long
            Get
                ' Reads the PN9_E_DaRF66c8 cell with False, the same way the plain getters above
                ' do.
                Return GetFieldlong(Me(dt760_140.PN9_E_DaRF66c8Column), dt760_140.PN9_E_DaRF66c8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_140.PN9_E_DaRF66c8Column), Value, dt760_140.PN9_E_DaRF66c8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN9_E_DaRF66c8(ByVal bolNegative As Boolean) As Long
            Get
                ' Same cell as the getter above. The caller's flag decides the third argument.
                Return GetFieldlong(Me(dt760_140.PN9_E_DaRF66c8Column), dt760_140.PN9_E_DaRF66c8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PN9_E_DaRL4c10() As Long
            Get
                ' Reads the PN9_E_DaRL4c10 cell with the fixed False argument.
                Return GetFieldlong(Me(dt760_140.PN9_E_DaRL4c10Column), dt760_140.PN9_E_DaRL4c10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_140.PN9_E_DaRL4c10Column), Value, dt760_140.PN9_E_DaRL4c10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN9_E_DaRL4c10(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN9_E_DaRL4c10Column), dt760_140.PN9_E_DaRL4c10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PN9_E_DaRG34c8() As Long
            Get
                ' Last of the PN9_E_ group; it still uses the same three-argument GetFieldlong
                ' call.
                Return GetFieldlong(Me(dt760_140.PN9_E_DaRG34c8Column), dt760_140.PN9_E_DaRG34c8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_140.PN9_E_DaRG34c8Column), Value, dt760_140.PN9_E_DaRG34c8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN9_E_DaRG34c8(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN9_E_DaRG34c8Column), dt760_140.PN9_E_DaRG34c8Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The totals for coded entries start here. Each getter only reads bridator own column, and no
        ''' arithmetic over the other fields happens in this row.
        ''' </summary>
        Public Property Tot_S1_Cod2H() As Long
            Get
                ' The totals reuse the call shape of the PN fields exactly, with False fixed for
                ' the plain getter.
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod2HColumn), dt760_140.Tot_S1_Cod2HColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing a total replaces only this cell; none of the other totals or PN fields
                ' change as a result.
                SetField(Me(dt760_140.Tot_S1_Cod2HColumn), Value, dt760_140.Tot_S1_Cod2HColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' bolNegative is passed through unchanged, so True asks GetFieldlong to apply bridator sign
        ''' option to this total for this read only; the stored value stays as it was.
        ''' </summary>
        Public ReadOnly Property Tot_S1_Cod2H(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod2HColumn), dt760_140.Tot_S1_Cod2HColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod2L() As Long
            Get
                ' The H and L totals correspond only by name; nothing in this row reads one while
                ' getting or setting the other.
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod2LColumn), dt760_140.Tot_S1_Cod2LColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_140.Tot_S1_Cod2LColumn), Value, dt760_140.Tot_S1_Cod2LColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod2L(ByVal bolNegative As Boolean) As Long
            Get
                ' row.Tot_S1_Cod2L(True) and row.Tot_S1_Cod2L differ only in the third argument
                ' given to GetFieldlong.
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod2LColumn), dt760_140.Tot_S1_Cod2LColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod3H() As Long
            Get
                ' Reads the Tot_S1_Cod3H cell with the fixed False argument.
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod3HColumn), dt760_140.Tot_S1_Cod3HColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_140.Tot_S1_Cod3HColumn), Value, dt760_140.Tot_S1_Cod3HColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod3H(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod3HColumn), dt760_140.Tot_S1_Cod3HColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod3L() As Long
            Get
                ' Reads the Tot_S1_Cod3L cell the same way.
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod3LColumn), dt760_140.Tot_S1_Cod3LColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_140.Tot_S1_Cod3LColumn), Value, dt760_140.Tot_S1_Cod3LColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod3L(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod3LColumn), dt760_140.Tot_S1_Cod3LColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The property names must keep matching the table's column properties, since every
        ''' accessor reaches bridator column through them.
        ''' </summary>
        Public Property Tot_S1_CodG5() As Long
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodG5Column), dt760_140.Tot_S1_CodG5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The G-coded totals use the same SetField call, with the current cell first and
                ' the name last.
                SetField(Me(dt760_140.Tot_S1_CodG5Column), Value, dt760_140.Tot_S1_CodG5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodG5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodG5Column), dt760_140.Tot_S1_CodG5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodG6() As Long
            Get
                ' Reads the Tot_S1_CodG6 cell through the indexer with False.
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodG6Column), dt760_140.Tot_S1_CodG6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_140.Tot_S1_CodG6Column), Value, dt760_140.Tot_S1_CodG6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodG6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodG6Column), dt760_140.Tot_S1_CodG6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodG8() As Long
            Get
                ' Reads the Tot_S1_CodG8 cell with the same fixed False argument.
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodG8Column), dt760_140.Tot_S1_CodG8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_140.Tot_S1_CodG8Column), Value, dt760_140.Tot_S1_CodG8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodG8(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodG8Column), dt760_140.Tot_S1_CodG8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodH1() As Long
            Get
                ' The H-coded totals start here and follow the pattern of the G-coded ones with no
                ' change.
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodH1Column), dt760_140.Tot_S1_CodH1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_140.Tot_S1_CodH1Column), Value, dt760_140.Tot_S1_CodH1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodH1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodH1Column), dt760_140.Tot_S1_CodH1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodH3() As Long
            Get
                ' Reads the Tot_S1_CodH3 cell with False.
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodH3Column), dt760_140.Tot_S1_CodH3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_140.Tot_S1_CodH3Column), Value, dt760_140.Tot_S1_CodH3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodH3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodH3Column), dt760_140.Tot_S1_CodH3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodH4() As Long
            Get
                ' Reads the Tot_S1_CodH4 cell with False.
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodH4Column), dt760_140.Tot_S1_CodH4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_140.Tot_S1_CodH4Column), Value, dt760_140.Tot_S1_CodH4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodH4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodH4Column), dt760_140.Tot_S1_CodH4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodH5() As Long
            Get
                ' Reads the Tot_S1_CodH5 cell with False.
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodH5Column), dt760_140.Tot_S1_CodH5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_140.Tot_S1_CodH5Column), Value, dt760_140.Tot_S1_CodH5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodH5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodH5Column), dt760_140.Tot_S1_CodH5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodH8() As Long
            Get
                ' Last column in the row. Adding another column means writing both members, the
                ' read-write property and the read-only bolNegative overload, plus a matching
                ' ...Column property on dt760_140.
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodH8Column), dt760_140.Tot_S1_CodH8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_140.Tot_S1_CodH8Column), Value, dt760_140.Tot_S1_CodH8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodH8(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is passed straight through, as in every other overload in this row.
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodH8Column), dt760_140.Tot_S1_CodH8Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
