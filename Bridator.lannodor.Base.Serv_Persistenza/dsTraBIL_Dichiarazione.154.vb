' Adds Short-typed properties to the row class of the table reached through dtBIL_088. Each one is
' tied to the like-named column of that table. Every getter reads the row's cell through the
' DataRow indexer keyed by the column object, then passes that raw value and the column's name to
' GetFieldShort. Every setter passes the cell's current value, the new value and the column name
' to SetField. No state is shared beyond the row itself, and the properties can be read or written
' in any order, provided dtBIL_088 refers to the owning table first.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_088Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each property binds to bridator own column object on the table, not to a position, so
        ''' their declaration order has no effect on which field is read or written. A new error
        ''' code needs a matching Erro_N column on the table, or this class will not compile.
        ''' </summary>
        Public Property Erro_N40() As Short
            Get
                ' Me(column) is the standard DataRow indexer. It returns an Object, which is
                ' DBNull.Value when the cell holds no data. Turning that into a Short is left to
                ' GetFieldShort, so any null handling lives there and not in this property.
                Return GetFieldShort(Me(Me.dtBIL_088.Erro_N40Column), Me.dtBIL_088.Erro_N40Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The first argument is the cell's value as it stands now, read before anything
                ' changes. SetField therefore receives both the old and the new value, plus the
                ' column name.
                Me.SetField(Me(Me.dtBIL_088.Erro_N40Column), Value, Me.dtBIL_088.Erro_N40Column.ColumnName)
            End Set
        End Property

        Public Property Erro_N41() As Short
            Get
                ' The column object and its ColumnName come from the same Erro_N41Column member.
                ' Renaming the column on the table changes both arguments together, and this line
                ' needs no edit.
                Return GetFieldShort(Me(Me.dtBIL_088.Erro_N41Column), Me.dtBIL_088.Erro_N41Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Value is typed Short, so a caller assigning a wider integer must keep it within
                ' -32768 to 32767. The narrowing happens at the call site, before SetField is
                ' reached.
                Me.SetField(Me(Me.dtBIL_088.Erro_N41Column), Value, Me.dtBIL_088.Erro_N41Column.ColumnName)
            End Set
        End Property

        Public Property Erro_N42() As Short
            Get
                Return GetFieldShort(Me(Me.dtBIL_088.Erro_N42Column), Me.dtBIL_088.Erro_N42Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.Erro_N42Column), Value, Me.dtBIL_088.Erro_N42Column.ColumnName)
            End Set
        End Property

        Public Property Erro_N43() As Short
            Get
                ' The same pattern is used in every property, with only the column member
                ' changing. When copying a property for a new code, all four references to the
                ' column must be switched, or the getter and setter will touch different cells.
                Return GetFieldShort(Me(Me.dtBIL_088.Erro_N43Column), Me.dtBIL_088.Erro_N43Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' If this setter names Erro_N43Column but a copied getter still names another
                ' column, reads and writes silently diverge. The compiler cannot catch that
                ' mismatch.
                Me.SetField(Me(Me.dtBIL_088.Erro_N43Column), Value, Me.dtBIL_088.Erro_N43Column.ColumnName)
            End Set
        End Property

        Public Property Erro_N44() As Short
            Get
                Return GetFieldShort(Me(Me.dtBIL_088.Erro_N44Column), Me.dtBIL_088.Erro_N44Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.Erro_N44Column), Value, Me.dtBIL_088.Erro_N44Column.ColumnName)
            End Set
        End Property

        Public Property Erro_N45() As Short
            Get
                ' Example: reading row.Erro_N45 indexes the row with dtBIL_088.Erro_N45Column and
                ' passes that cell's object together with the column's name to GetFieldShort.
                ' Whatever Short it returns is the property's value.
                Return GetFieldShort(Me(Me.dtBIL_088.Erro_N45Column), Me.dtBIL_088.Erro_N45Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Example: row.Erro_N45 = 3 calls SetField with the cell's current content, the
                ' Short 3 and the name of Erro_N45Column. Every write goes through that single
                ' base method.
                Me.SetField(Me(Me.dtBIL_088.Erro_N45Column), Value, Me.dtBIL_088.Erro_N45Column.ColumnName)
            End Set
        End Property

        Public Property Erro_N46() As Short
            Get
                Return GetFieldShort(Me(Me.dtBIL_088.Erro_N46Column), Me.dtBIL_088.Erro_N46Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.Erro_N46Column), Value, Me.dtBIL_088.Erro_N46Column.ColumnName)
            End Set
        End Property

        Public Property Erro_N47() As Short
            Get
                Return GetFieldShort(Me(Me.dtBIL_088.Erro_N47Column), Me.dtBIL_088.Erro_N47Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.Erro_N47Column), Value, Me.dtBIL_088.Erro_N47Column.ColumnName)
            End Set
        End Property

        Public Property Erro_N50() As Short
            Get
                ' Property names and column names follow the same numbering, so Erro_N50 reads and
                ' writes Erro_N50Column. The numbers skip values, and only the codes declared here
                ' are reachable as properties.
                Return GetFieldShort(Me(Me.dtBIL_088.Erro_N50Column), Me.dtBIL_088.Erro_N50Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.Erro_N50Column), Value, Me.dtBIL_088.Erro_N50Column.ColumnName)
            End Set
        End Property

        Public Property Erro_N51() As Short
            Get
                Return GetFieldShort(Me(Me.dtBIL_088.Erro_N51Column), Me.dtBIL_088.Erro_N51Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.Erro_N51Column), Value, Me.dtBIL_088.Erro_N51Column.ColumnName)
            End Set
        End Property

        Public Property Erro_N52() As Short
            Get
                Return GetFieldShort(Me(Me.dtBIL_088.Erro_N52Column), Me.dtBIL_088.Erro_N52Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.Erro_N52Column), Value, Me.dtBIL_088.Erro_N52Column.ColumnName)
            End Set
        End Property

        Public Property Erro_N53() As Short
            Get
                Return GetFieldShort(Me(Me.dtBIL_088.Erro_N53Column), Me.dtBIL_088.Erro_N53Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.Erro_N53Column), Value, Me.dtBIL_088.Erro_N53Column.ColumnName)
            End Set
        End Property

        Public Property Erro_N54() As Short
            Get
                Return GetFieldShort(Me(Me.dtBIL_088.Erro_N54Column), Me.dtBIL_088.Erro_N54Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.Erro_N54Column), Value, Me.dtBIL_088.Erro_N54Column.ColumnName)
            End Set
        End Property

        Public Property Erro_N55() As Short
            Get
                Return GetFieldShort(Me(Me.dtBIL_088.Erro_N55Column), Me.dtBIL_088.Erro_N55Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Both the getter and the setter repeat the dtBIL_088 lookup on every call instead
                ' of caching the column. This keeps the property correct if the typed table's
                ' column members are re-initialised.
                Me.SetField(Me(Me.dtBIL_088.Erro_N55Column), Value, Me.dtBIL_088.Erro_N55Column.ColumnName)
            End Set
        End Property

        Public Property Erro_N57() As Short
            Get
                Return GetFieldShort(Me(Me.dtBIL_088.Erro_N57Column), Me.dtBIL_088.Erro_N57Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.Erro_N57Column), Value, Me.dtBIL_088.Erro_N57Column.ColumnName)
            End Set
        End Property

        Public Property Erro_N58() As Short
            Get
                Return GetFieldShort(Me(Me.dtBIL_088.Erro_N58Column), Me.dtBIL_088.Erro_N58Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.Erro_N58Column), Value, Me.dtBIL_088.Erro_N58Column.ColumnName)
            End Set
        End Property

        Public Property Erro_N61() As Short
            Get
                Return GetFieldShort(Me(Me.dtBIL_088.Erro_N61Column), Me.dtBIL_088.Erro_N61Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.Erro_N61Column), Value, Me.dtBIL_088.Erro_N61Column.ColumnName)
            End Set
        End Property

        Public Property Erro_N64() As Short
            Get
                Return GetFieldShort(Me(Me.dtBIL_088.Erro_N64Column), Me.dtBIL_088.Erro_N64Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.Erro_N64Column), Value, Me.dtBIL_088.Erro_N64Column.ColumnName)
            End Set
        End Property

        Public Property Erro_N66() As Short
            Get
                ' Erro_N66 is declared ahead of Erro_N62 and Erro_N63. Because binding is by
                ' column object, lookups still land on the right fields.
                Return GetFieldShort(Me(Me.dtBIL_088.Erro_N66Column), Me.dtBIL_088.Erro_N66Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.Erro_N66Column), Value, Me.dtBIL_088.Erro_N66Column.ColumnName)
            End Set
        End Property

        Public Property Erro_N62() As Short
            Get
                Return GetFieldShort(Me(Me.dtBIL_088.Erro_N62Column), Me.dtBIL_088.Erro_N62Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.Erro_N62Column), Value, Me.dtBIL_088.Erro_N62Column.ColumnName)
            End Set
        End Property

        Public Property Erro_N63() As Short
            Get
                Return GetFieldShort(Me(Me.dtBIL_088.Erro_N63Column), Me.dtBIL_088.Erro_N63Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.Erro_N63Column), Value, Me.dtBIL_088.Erro_N63Column.ColumnName)
            End Set
        End Property

        Public Property Erro_N67() As Short
            Get
                ' The getter performs no write and raises no change of its own. Reading any Erro_N
                ' property leaves the row's state unchanged, apart from whatever GetFieldShort
                ' itself does.
                Return GetFieldShort(Me(Me.dtBIL_088.Erro_N67Column), Me.dtBIL_088.Erro_N67Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.Erro_N67Column), Value, Me.dtBIL_088.Erro_N67Column.ColumnName)
            End Set
        End Property

        Public Property Erro_N70() As Short
            Get
                Return GetFieldShort(Me(Me.dtBIL_088.Erro_N70Column), Me.dtBIL_088.Erro_N70Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.Erro_N70Column), Value, Me.dtBIL_088.Erro_N70Column.ColumnName)
            End Set
        End Property

        Public Property Erro_N72() As Short
            Get
                Return GetFieldShort(Me(Me.dtBIL_088.Erro_N72Column), Me.dtBIL_088.Erro_N72Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Assigning the same value the cell already holds still calls SetField. Any
                ' decision to skip an unchanged value rests with SetField, not with this property.
                Me.SetField(Me(Me.dtBIL_088.Erro_N72Column), Value, Me.dtBIL_088.Erro_N72Column.ColumnName)
            End Set
        End Property

        Public Property Erro_N73() As Short
            Get
                Return GetFieldShort(Me(Me.dtBIL_088.Erro_N73Column), Me.dtBIL_088.Erro_N73Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.Erro_N73Column), Value, Me.dtBIL_088.Erro_N73Column.ColumnName)
            End Set
        End Property

        Public Property Erro_N84() As Short
            Get
                ' Erro_N84 sits between Erro_N73 and Erro_N74 in the declaration list. This has no
                ' effect on behaviour, since the property body names its own column.
                Return GetFieldShort(Me(Me.dtBIL_088.Erro_N84Column), Me.dtBIL_088.Erro_N84Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.Erro_N84Column), Value, Me.dtBIL_088.Erro_N84Column.ColumnName)
            End Set
        End Property

        Public Property Erro_N74() As Short
            Get
                Return GetFieldShort(Me(Me.dtBIL_088.Erro_N74Column), Me.dtBIL_088.Erro_N74Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' As the last property of this partial row class, Erro_N74 follows the same
                ' contract as the rest: the current cell value, the new Short and the column name
                ' go to SetField.
                Me.SetField(Me(Me.dtBIL_088.Erro_N74Column), Value, Me.dtBIL_088.Erro_N74Column.ColumnName)
            End Set
        End Property

    End Class

End Class
