' Gives the nested row class of the ds760_178 dataset typed accessors, so callers read and write
' this table's cells as String, Short or Long rather than raw Object values. Each property fetches
' its cell through the row's DataColumn indexer on dt760_178. It passes that cell and the column's
' name to a helper inherited from DataRowBase, which converts on read and stores on write. Each
' Long field comes as a pair: a read-write property that always passes False as the last argument
' of GetFieldlong, and a read-only overload that forwards a Boolean chosen by the caller. String
' and Short fields have no such overload.
Imports System.Data.OleDb
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_178
    Inherits DataSetBase


    Partial Public Class _760_178Row
        Inherits DataRowBase



        ''' <summary>
        ''' The date is kept as text. Nothing here parses or checks bridator format, so callers must
        ''' agree on the layout they store.
        ''' </summary>
        Public Property S60_Data() As String
            Get
                ' Reading through GetFieldString rather than casting the cell means that whatever
                ' the helper does with an unset cell applies alike to every String property here.
                Return GetFieldString(Me(dt760_178.S60_DataColumn), dt760_178.S60_DataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter must target the same column as the getter. Every property here names
                ' bridator column three times (cell, getter argument, ColumnName), and a mismatch would
                ' read one field and write another.
                SetField(Me(dt760_178.S60_DataColumn), Value, dt760_178.S60_DataColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Long column whose default getter fixes the final GetFieldlong argument at False; callers
        ''' who need the other setting use the overload just below.
        ''' </summary>
        Public Property S60_Imp() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S60_ImpColumn), dt760_178.S60_ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S60_ImpColumn), Value, dt760_178.S60_ImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Indexed read-only overload: S60_Imp(True) and S60_Imp(False) differ only in the Boolean
        ''' forwarded to GetFieldlong, so S60_Imp(False) returns the same value as the plain getter.
        ''' It has no setter, so writes must use the parameterless form.
        ''' </summary>
        Public ReadOnly Property S60_Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S60_ImpColumn), dt760_178.S60_ImpColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' S67_Imp is a String although S60_Imp is a Long, so moving a value between them needs an
        ''' explicit conversion, and the Boolean option of GetFieldlong does not apply to it.
        ''' </summary>
        Public Property S67_Imp() As String
            Get
                Return GetFieldString(Me(dt760_178.S67_ImpColumn), dt760_178.S67_ImpColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_178.S67_ImpColumn), Value, dt760_178.S67_ImpColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Stored and returned as text with no format check here; S70_CodFis and S73_CodFis follow
        ''' the same pattern, each on its own column.
        ''' </summary>
        Public Property S67_CodFis() As String
            Get
                Return GetFieldString(Me(dt760_178.S67_CodFisColumn), dt760_178.S67_CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_178.S67_CodFisColumn), Value, dt760_178.S67_CodFisColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Short-typed, so values must fit in -32768 to 32767; assigning an Integer needs a
        ''' narrowing conversion at the call site when Option Strict is On.
        ''' </summary>
        Public Property S67_NumRata() As Short
            Get
                Return GetFieldShort(Me(dt760_178.S67_NumRataColumn), dt760_178.S67_NumRataColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_178.S67_NumRataColumn), Value, dt760_178.S67_NumRataColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' S67_Rata is a different column from S67_NumRata, though both are Short; swapping them in
        ''' a caller raises no error because the types match.
        ''' </summary>
        Public Property S67_Rata() As Short
            Get
                Return GetFieldShort(Me(dt760_178.S67_RataColumn), dt760_178.S67_RataColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_178.S67_RataColumn), Value, dt760_178.S67_RataColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Its setter stores the Long as given, with no sign handling of its own; any
        ''' Boolean-dependent treatment happens only on reads through GetFieldlong.
        ''' </summary>
        Public Property S67_Cre() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S67_CreColumn), dt760_178.S67_CreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S67_CreColumn), Value, dt760_178.S67_CreColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same read-only pattern as S60_Imp(bolNegative); S67_Cre(False) equals the plain S67_Cre
        ''' getter.
        ''' </summary>
        Public ReadOnly Property S67_Cre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S67_CreColumn), dt760_178.S67_CreColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' S67_Quota repeats the pair: a read-write property with False fixed, and a read-only
        ''' overload below that forwards the caller's Boolean.
        ''' </summary>
        Public Property S67_Quota() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S67_QuotaColumn), dt760_178.S67_QuotaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S67_QuotaColumn), Value, dt760_178.S67_QuotaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S67_Quota(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S67_QuotaColumn), dt760_178.S67_QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' S70_CodFis, S70_Perd_01 and S70_Perd_Per form a group mirrored later by S73_CodFis,
        ''' S73_Perd_01 and S73_Perd_Per. Each maps to a distinct column, so an edit copied from one
        ''' group must update every column reference in it.
        ''' </summary>
        Public Property S70_CodFis() As String
            Get
                Return GetFieldString(Me(dt760_178.S70_CodFisColumn), dt760_178.S70_CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_178.S70_CodFisColumn), Value, dt760_178.S70_CodFisColumn.ColumnName)
            End Set
        End Property


        Public Property S70_Perd_01() As Long
            Get
                ' The column name comes from ColumnName of the DataColumn at call time, so
                ' renaming the column in the table definition carries through to this helper call
                ' without editing this line.
                Return GetFieldlong(Me(dt760_178.S70_Perd_01Column), dt760_178.S70_Perd_01Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S70_Perd_01Column), Value, dt760_178.S70_Perd_01Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S70_Perd_01(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S70_Perd_01Column), dt760_178.S70_Perd_01Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property S70_Perd_Per() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S70_Perd_PerColumn), dt760_178.S70_Perd_PerColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S70_Perd_PerColumn), Value, dt760_178.S70_Perd_PerColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S70_Perd_Per(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S70_Perd_PerColumn), dt760_178.S70_Perd_PerColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' S71_ReddMin and the unsuffixed S71 below are two different columns; S74_ReddMin and S74
        ''' repeat the same arrangement.
        ''' </summary>
        Public Property S71_ReddMin() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S71_ReddMinColumn), dt760_178.S71_ReddMinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S71_ReddMinColumn), Value, dt760_178.S71_ReddMinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S71_ReddMin(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S71_ReddMinColumn), dt760_178.S71_ReddMinColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' S71, S72, S74 and S75 carry no suffix, but each is bound to bridator own column member
        ''' (S71Column and so on), separate from the suffixed fields beside it.
        ''' </summary>
        Public Property S71() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S71Column), dt760_178.S71Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S71Column), Value, dt760_178.S71Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S71(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S71Column), dt760_178.S71Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Each property name plus "Column" gives its column member, here S72PerdPreColumn with no
        ''' underscore, unlike the S70 and S73 Perd fields; follow that rule to find the binding
        ''' when adding or renaming a field.
        ''' </summary>
        Public Property S72PerdPre() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S72PerdPreColumn), dt760_178.S72PerdPreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S72PerdPreColumn), Value, dt760_178.S72PerdPreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S72PerdPre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S72PerdPreColumn), dt760_178.S72PerdPreColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Reads S72Column, not S72PerdPreColumn; S72(True) forwards True to GetFieldlong in the
        ''' same way as every other Long overload here.
        ''' </summary>
        Public Property S72() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S72Column), dt760_178.S72Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S72Column), Value, dt760_178.S72Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S72(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S72Column), dt760_178.S72Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Text field on its own column S73_CodFisColumn; nothing in this class links it to
        ''' S70_CodFis, so the two may hold different values.
        ''' </summary>
        Public Property S73_CodFis() As String
            Get
                Return GetFieldString(Me(dt760_178.S73_CodFisColumn), dt760_178.S73_CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_178.S73_CodFisColumn), Value, dt760_178.S73_CodFisColumn.ColumnName)
            End Set
        End Property


        Public Property S73_Perd_01() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S73_Perd_01Column), dt760_178.S73_Perd_01Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S73_Perd_01Column), Value, dt760_178.S73_Perd_01Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S73_Perd_01(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S73_Perd_01Column), dt760_178.S73_Perd_01Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' S73_Perd_Per pairs with S73_Perd_01 as S70_Perd_Per does with S70_Perd_01; no sum or
        ''' relation between them is computed here, and each is a plain stored Long.
        ''' </summary>
        Public Property S73_Perd_Per() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S73_Perd_PerColumn), dt760_178.S73_Perd_PerColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S73_Perd_PerColumn), Value, dt760_178.S73_Perd_PerColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S73_Perd_Per(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S73_Perd_PerColumn), dt760_178.S73_Perd_PerColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Mirrors S71_ReddMin on its own column; setting one never changes the other.
        ''' </summary>
        Public Property S74_ReddMin() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S74_ReddMinColumn), dt760_178.S74_ReddMinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S74_ReddMinColumn), Value, dt760_178.S74_ReddMinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S74_ReddMin(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S74_ReddMinColumn), dt760_178.S74_ReddMinColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property S74() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S74Column), dt760_178.S74Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S74Column), Value, dt760_178.S74Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' As with S71, the indexed form only reads; assigning S74(True) = x does not compile
        ''' because this overload has no setter.
        ''' </summary>
        Public ReadOnly Property S74(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S74Column), dt760_178.S74Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' S75PerdPre and S75 close the S74 and S75 block just as S72PerdPre and S72 close the S71
        ''' and S72 block; both are Long with the same overload pair.
        ''' </summary>
        Public Property S75PerdPre() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S75PerdPreColumn), dt760_178.S75PerdPreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S75PerdPreColumn), Value, dt760_178.S75PerdPreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S75PerdPre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S75PerdPreColumn), dt760_178.S75PerdPreColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property S75() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S75Column), dt760_178.S75Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S75Column), Value, dt760_178.S75Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like every other overload here, it is read-only and forwards bolNegative unchanged, so
        ''' S75(False) equals the plain S75 getter.
        ''' </summary>
        Public ReadOnly Property S75(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S75Column), dt760_178.S75Column.ColumnName, bolNegative)
            End Get
        End Property


    End Class


End Class
