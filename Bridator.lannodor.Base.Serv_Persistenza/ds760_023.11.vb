Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data

Partial Public Class ds760_023
    Inherits DataSetBase

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_023Row
        Inherits DataRowBase

        Public Property Q94CosFis() As Long
            Get
                ' The plain getter always passes False as the third argument. Apart from that flag
                ' it must match the overload's call, or the two reads of one column can disagree.
                Return GetFieldlong(Me(dt760_023.Q94CosFisColumn), dt760_023.Q94CosFisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The column object and bridator ColumnName are passed together and must name the same
                ' column. If a copied pair is edited on only one side, it reads or writes one
                ' column while reporting the name of another.
                SetField(Me(dt760_023.Q94CosFisColumn), Value, dt760_023.Q94CosFisColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload has the same name as the read/write property above and differs only by the
        ''' Boolean argument, so row.Q94CosFis(False) makes the same GetFieldlong call as
        ''' row.Q94CosFis. It is read-only, so writes always go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property Q94CosFis(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag goes to GetFieldlong unchanged, so this read and the
                ' parameterless getter differ only in the third argument. Whatever GetFieldlong
                ' does with True happens only through this overload.
                Return GetFieldlong(Me(dt760_023.Q94CosFisColumn), dt760_023.Q94CosFisColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q94Differ has the same layout as Q94CosFis. Me(column) supplies the stored value, and
        ''' ColumnName supplies the label passed with it.
        ''' </summary>
        Public Property Q94Differ() As Long
            Get
                ' Me(dt760_023.Q94DifferColumn) uses the row's default indexer keyed by the column
                ' object. GetFieldlong receives that value without conversion, so any change to
                ' Long happens inside that helper.
                Return GetFieldlong(Me(dt760_023.Q94DifferColumn), dt760_023.Q94DifferColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value is already a Long when it reaches SetField, because any narrowing from the
                ' caller's type happens at the property boundary. The first argument is the same
                ' indexer expression the getter reads.
                SetField(Me(dt760_023.Q94DifferColumn), Value, dt760_023.Q94DifferColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Q94Differ(False) builds exactly the GetFieldlong call of the plain Q94Differ getter, so
        ''' it returns the same result.
        ''' </summary>
        Public ReadOnly Property Q94Differ(ByVal bolNegative As Boolean) As Long
            Get
                ' These accessors keep no copy of the value. Each call reads the indexer again, so
                ' a read after a write through the setter goes back to the column.
                Return GetFieldlong(Me(dt760_023.Q94DifferColumn), dt760_023.Q94DifferColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q95ValNor opens the Q95 group. Q95ValNorColumn appears six times across the getter, the
        ''' setter and the overload, two per accessor, and all six must name the same column.
        ''' </summary>
        Public Property Q95ValNor() As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q95ValNorColumn), dt760_023.Q95ValNorColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' A write here touches only Q95ValNorColumn, because each setter indexes just its
                ' own column.
                SetField(Me(dt760_023.Q95ValNorColumn), Value, dt760_023.Q95ValNorColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q95ValNor(ByVal bolNegative As Boolean) As Long
            Get
                ' As in the Q94 group, True reaches GetFieldlong only through this overload. The
                ' plain getter always passes False.
                Return GetFieldlong(Me(dt760_023.Q95ValNorColumn), dt760_023.Q95ValNorColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q95CosFis shares its suffix with Q94CosFis but uses its own Q95CosFisColumn. The two
        ''' properties share no storage.
        ''' </summary>
        Public Property Q95CosFis() As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q95CosFisColumn), dt760_023.Q95CosFisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Setting Q95CosFis leaves Q94CosFis unchanged, since the two setters index
                ' different column objects.
                SetField(Me(dt760_023.Q95CosFisColumn), Value, dt760_023.Q95CosFisColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q95CosFis(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q95CosFisColumn), dt760_023.Q95CosFisColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q95Differ() As Long
            Get
                ' Q95Differ reads Q95DifferColumn. Renaming only the indexer argument or only the
                ' ColumnName source would break the pairing described on the Q94CosFis setter.
                Return GetFieldlong(Me(dt760_023.Q95DifferColumn), dt760_023.Q95DifferColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q95DifferColumn), Value, dt760_023.Q95DifferColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload repeats the getter call with the flag exposed. For Q95Differ(False) and
        ''' Q95Differ, the arguments are identical.
        ''' </summary>
        Public ReadOnly Property Q95Differ(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q95DifferColumn), dt760_023.Q95DifferColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q96Impon returns to the Long pattern with the Q96 prefix. It is one of three Q96 fields,
        ''' the others being a String and another Long.
        ''' </summary>
        Public Property Q96Impon() As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q96ImponColumn), dt760_023.Q96ImponColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Like the other Long setters, this one passes the column object first, the value
                ' second and the name third. That order must match SetField's parameters.
                SetField(Me(dt760_023.Q96ImponColumn), Value, dt760_023.Q96ImponColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q96Impon(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q96ImponColumn), dt760_023.Q96ImponColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' GetFieldString takes no flag argument, so text fields have only the read/write form and
        ''' no flagged overload.
        ''' </summary>
        Public Property Q96SocNoOp() As String
            Get
                ' Text is read through GetFieldString with the same column and name pairing as the
                ' numeric getters, just without the third argument.
                Return GetFieldString(Me(dt760_023.Q96SocNoOpColumn), dt760_023.Q96SocNoOpColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The same SetField name receives a String here and a Long in the other setters,
                ' so it must accept both types for these calls to compile.
                SetField(Me(dt760_023.Q96SocNoOpColumn), Value, dt760_023.Q96SocNoOpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Q96ImpSos is a Long again and uses all three accessors, coming right after the String
        ''' field above.
        ''' </summary>
        Public Property Q96ImpSos() As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q96ImpSosColumn), dt760_023.Q96ImpSosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q96ImpSosColumn), Value, dt760_023.Q96ImpSosColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q96ImpSos(ByVal bolNegative As Boolean) As Long
            Get
                ' Both the column object and its name come from Q96ImpSosColumn. An edit must
                ' change both together, as with every field in this row.
                Return GetFieldlong(Me(dt760_023.Q96ImpSosColumn), dt760_023.Q96ImpSosColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q97Impon follows Q96Impon with its own Q97ImponColumn. Apart from the column, the two
        ''' property groups are identical.
        ''' </summary>
        Public Property Q97Impon() As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q97ImponColumn), dt760_023.Q97ImponColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q97ImponColumn), Value, dt760_023.Q97ImponColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q97Impon(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q97ImponColumn), dt760_023.Q97ImponColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q97ImpSos completes the Q97 pair. Its three accessors use Q97ImpSosColumn throughout.
        ''' </summary>
        Public Property Q97ImpSos() As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q97ImpSosColumn), dt760_023.Q97ImpSosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q97ImpSosColumn), Value, dt760_023.Q97ImpSosColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q97ImpSos(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q97ImpSosColumn), dt760_023.Q97ImpSosColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This field is a Short, not a Long, and also has no flagged overload. The setter
        ''' parameter is Short, so values must fit in -32768 to 32767.
        ''' </summary>
        Public Property NumMod_XXV() As Short
            Get
                ' GetFieldShort takes just the value and the name, like GetFieldString. Callers
                ' who need the flagged read offered for Long amounts have no such form here.
                Return GetFieldShort(Me(dt760_023.NumMod_XXVColumn), dt760_023.NumMod_XXVColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' With integer overflow checks on, code that allows implicit narrowing and assigns
                ' an Integer 40000 here fails when converting to Short, before SetField runs. An
                ' Integer 32767 passes through.
                SetField(Me(dt760_023.NumMod_XXVColumn), Value, dt760_023.NumMod_XXVColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Each Long amount repeats the same three accessors: a getter passing False, a setter, and
        ''' a read-only overload passing the caller's flag. A new amount needs all three to keep the
        ''' pattern callers rely on.
        ''' </summary>
        Public Property Q101c1() As Long
            Get
                ' Q101c1 and Q101c2 are two separate columns. Each has its own getter, setter and
                ' flagged overload, and neither reads the other.
                Return GetFieldlong(Me(dt760_023.Q101c1Column), dt760_023.Q101c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q101c1Column), Value, dt760_023.Q101c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q101c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q101c1Column), dt760_023.Q101c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q101c2() As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q101c2Column), dt760_023.Q101c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q101c2Column), Value, dt760_023.Q101c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q101c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q101c2Column), dt760_023.Q101c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q105c1 to Q105c4 are four parallel Long columns with identical accessor shapes. They
        ''' differ only in the column field each one uses.
        ''' </summary>
        Public Property Q105c1() As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q105c1Column), dt760_023.Q105c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q105c1Column), Value, dt760_023.Q105c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q105c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q105c1Column), dt760_023.Q105c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q105c2() As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q105c2Column), dt760_023.Q105c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q105c2Column), Value, dt760_023.Q105c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q105c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q105c2Column), dt760_023.Q105c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q105c3() As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q105c3Column), dt760_023.Q105c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Changing this setter's column to Q105c2Column while leaving the getter alone
                ' would make a written value reappear under Q105c2 rather than Q105c3.
                SetField(Me(dt760_023.Q105c3Column), Value, dt760_023.Q105c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q105c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q105c3Column), dt760_023.Q105c3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q105c4() As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q105c4Column), dt760_023.Q105c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q105c4Column), Value, dt760_023.Q105c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q105c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q105c4Column), dt760_023.Q105c4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q106PatrNetto and Q106ContrIRES are the last Long fields in the row. They keep the same
        ''' three-accessor pattern.
        ''' </summary>
        Public Property Q106PatrNetto() As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q106PatrNettoColumn), dt760_023.Q106PatrNettoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q106PatrNettoColumn), Value, dt760_023.Q106PatrNettoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q106PatrNetto(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing True here is the only way to read Q106PatrNetto with the flag set. The
                ' parameterless getter fixes it at False.
                Return GetFieldlong(Me(dt760_023.Q106PatrNettoColumn), dt760_023.Q106PatrNettoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q106ContrIRES() As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q106ContrIRESColumn), dt760_023.Q106ContrIRESColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q106ContrIRESColumn), Value, dt760_023.Q106ContrIRESColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q106ContrIRES(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged read for Q106ContrIRES sends its column, name and the caller's flag
                ' to GetFieldlong, exactly as the other Long fields do.
                Return GetFieldlong(Me(dt760_023.Q106ContrIRESColumn), dt760_023.Q106ContrIRESColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is a String column like Q96SocNoOp, read through GetFieldString with no flag and
        ''' written through the same SetField call.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                ' Sys_NumArc is the row's last accessor and its second String field. Like
                ' Q96SocNoOp, it has only the read/write form.
                Return GetFieldString(Me(dt760_023.Sys_NumArcColumn), dt760_023.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The String value goes to SetField with Sys_NumArcColumn as both the indexer key
                ' and the name source.
                SetField(Me(dt760_023.Sys_NumArcColumn), Value, dt760_023.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
