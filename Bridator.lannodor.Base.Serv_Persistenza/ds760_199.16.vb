' Exposes the columns of one row of dt760_199 as typed .NET properties, so callers read and write
' the S45 through S68 fields by name instead of through the untyped DataRow indexer. Each getter
' takes the cell from the row's default indexer, keyed by a column object reached through
' dt760_199, and passes it with that column's name to GetFieldlong or GetFieldString. Each setter
' passes the current cell, the new value and the column name to SetField. Every Long field also
' has a read-only overload taking bolNegative, and the plain getter is that same call with False.
' Option Strict Off lets implicit narrowing and late binding pass anywhere in the file, so a type
' mismatch against the helper signatures shows up at run time, not at compile time.
Option Strict Off
Option Explicit On

Imports System                              'TimeSpan
Imports System.Data                         'DataSet, DataTable, DataRow

Imports Bridator.Framework.Base.Serv_DefBase     'DataSetBase, DataTableBase, DataRowBase

Partial Public Class ds760_199
    Inherits DataSetBase

#Region " Typed DataRow "

    ' --- Object that represents a record as NET object
    Partial Public Class _760_199Row
        Inherits DataRowBase

        ''' <summary>
        ''' Long fields come in pairs: this read/write property and a read-only overload with the
        ''' same name that takes bolNegative. VB chooses between them by argument count, so
        ''' row.S45PerdPienaB_AddIre and row.S45PerdPienaB_AddIre(False) run the identical
        ''' GetFieldlong call.
        ''' </summary>
        Public Property S45PerdPienaB_AddIre() As Long
            Get
                ' Me(column) uses the DataRow indexer keyed by a DataColumn object, so the lookup
                ' does not depend on the column's position in the table. The name is passed
                ' separately, giving GetFieldlong both the raw cell and a label for it.
                Return Me.GetFieldlong(Me(dt760_199.S45PerdPienaB_AddIreColumn), dt760_199.S45PerdPienaB_AddIreColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                ' Value arrives as a Long and goes to SetField with the cell's current content and
                ' the column name. What is stored, and any change tracking, is decided inside
                ' SetField rather than here.
                Me.SetField(Me(dt760_199.S45PerdPienaB_AddIreColumn), Value, dt760_199.S45PerdPienaB_AddIreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Because this overload is ReadOnly, there is no way to write with a sign flag. Every
        ''' write goes through the parameterless setter above.
        ''' </summary>
        Public ReadOnly Property S45PerdPienaB_AddIre(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded unchanged, so its whole meaning lives in GetFieldlong.
                ' Passing False reproduces the plain getter's result exactly.
                Return Me.GetFieldlong(Me(dt760_199.S45PerdPienaB_AddIreColumn), dt760_199.S45PerdPienaB_AddIreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String fields have a single read/write property and no bolNegative overload, unlike
        ''' every Long field in this row.
        ''' </summary>
        Public Property S45Cessione() As String
            Get
                ' The value comes back exactly as GetFieldString returns it. This property does no
                ' validation or reformatting of its own.
                Return Me.GetFieldString(Me(dt760_199.S45CessioneColumn), dt760_199.S45CessioneColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                ' The String setter calls the same SetField name as the Long setters. Only the
                ' type of Value differs, which matters for overload resolution under Option Strict
                ' Off.
                Me.SetField(Me(dt760_199.S45CessioneColumn), Value, dt760_199.S45CessioneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The five transferee codes are five separate columns, not a collection. A further code
        ''' would need bridator own column in the DataTable as well as a property here in the same
        ''' pattern.
        ''' </summary>
        Public Property S45CodFis1() As String
            Get
                ' GetFieldString gets only the cell and the column name, with no third flag. Any
                ' trimming or null handling for the codes is therefore whatever that helper does.
                Return Me.GetFieldString(Me(dt760_199.S45CodFis1Column), dt760_199.S45CodFis1Column.ColumnName)
            End Get

            Set(ByVal Value As String)
                Me.SetField(Me(dt760_199.S45CodFis1Column), Value, dt760_199.S45CodFis1Column.ColumnName)
            End Set
        End Property

        Public Property S45CodFis2() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S45CodFis2Column), dt760_199.S45CodFis2Column.ColumnName)
            End Get

            Set(ByVal Value As String)
                Me.SetField(Me(dt760_199.S45CodFis2Column), Value, dt760_199.S45CodFis2Column.ColumnName)
            End Set
        End Property

        Public Property S45CodFis3() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S45CodFis3Column), dt760_199.S45CodFis3Column.ColumnName)
            End Get

            Set(ByVal Value As String)
                Me.SetField(Me(dt760_199.S45CodFis3Column), Value, dt760_199.S45CodFis3Column.ColumnName)
            End Set
        End Property

        Public Property S45CodFis4() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S45CodFis4Column), dt760_199.S45CodFis4Column.ColumnName)
            End Get

            Set(ByVal Value As String)
                Me.SetField(Me(dt760_199.S45CodFis4Column), Value, dt760_199.S45CodFis4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each of the five codes reads and writes its own column. Clearing S45CodFis3, for
        ''' example, leaves codes 1, 2, 4 and 5 untouched and does not shift them.
        ''' </summary>
        Public Property S45CodFis5() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S45CodFis5Column), dt760_199.S45CodFis5Column.ColumnName)
            End Get

            Set(ByVal Value As String)
                Me.SetField(Me(dt760_199.S45CodFis5Column), Value, dt760_199.S45CodFis5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S51 exposes both c1 and c2, each with its own signed-read overload. Code that pairs the
        ''' two columns can rely on both existing here.
        ''' </summary>
        Public Property S51_c1() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S51_c1Column), dt760_199.S51_c1Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_199.S51_c1Column), Value, dt760_199.S51_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S51_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S51_c1Column), dt760_199.S51_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S51_c2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S51_c2Column), dt760_199.S51_c2Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_199.S51_c2Column), Value, dt760_199.S51_c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The c1 and c2 overloads hit different columns, so a flag passed when reading S51_c2 has
        ''' no effect on any read of S51_c1.
        ''' </summary>
        Public ReadOnly Property S51_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S51_c2Column), dt760_199.S51_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' In this class S52 has only bridator c2 accessors, and the same holds for S54 and
        ''' S66CR_Differ. Code that walks c1 and c2 side by side cannot assume both exist for every
        ''' line.
        ''' </summary>
        Public Property S52_c2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S52_c2Column), dt760_199.S52_c2Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_199.S52_c2Column), Value, dt760_199.S52_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S52_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S52_c2Column), dt760_199.S52_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S53, like S51, has the full set: c1 and c2 read/write properties plus a bolNegative
        ''' overload for each.
        ''' </summary>
        Public Property S53_c1() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S53_c1Column), dt760_199.S53_c1Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_199.S53_c1Column), Value, dt760_199.S53_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S53_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S53_c1Column), dt760_199.S53_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S53_c2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S53_c2Column), dt760_199.S53_c2Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_199.S53_c2Column), Value, dt760_199.S53_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S53_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S53_c2Column), dt760_199.S53_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S54_c2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S54_c2Column), dt760_199.S54_c2Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_199.S54_c2Column), Value, dt760_199.S54_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S54_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S54_c2Column), dt760_199.S54_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The property name and the DataTable column accessor are separate identifiers. Renaming a
        ''' property here leaves the column and bridator ColumnName unchanged, so bindings that go by
        ''' column name keep working, but callers of the property must be updated.
        ''' </summary>
        Public Property S64CR_AmmCompC1() As Long
            Get
                ' From S64 onward the column accessors use C1/C2 with no underscore, where S51 to
                ' S54 use _c1/_c2. Code that builds accessor or column names by pattern has to
                ' handle both spellings.
                Return Me.GetFieldlong(Me(dt760_199.S64CR_AmmCompC1Column), dt760_199.S64CR_AmmCompC1Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_199.S64CR_AmmCompC1Column), Value, dt760_199.S64CR_AmmCompC1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S64CR_AmmCompC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S64CR_AmmCompC1Column), dt760_199.S64CR_AmmCompC1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S64CR_AmmCompC2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S64CR_AmmCompC2Column), dt760_199.S64CR_AmmCompC2Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_199.S64CR_AmmCompC2Column), Value, dt760_199.S64CR_AmmCompC2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S64CR_AmmCompC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S64CR_AmmCompC2Column), dt760_199.S64CR_AmmCompC2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S65CR_Perdite follows the same full C1/C2 pattern as S64CR_AmmComp, each half backed by
        ''' its own column.
        ''' </summary>
        Public Property S65CR_PerditeC1() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S65CR_PerditeC1Column), dt760_199.S65CR_PerditeC1Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_199.S65CR_PerditeC1Column), Value, dt760_199.S65CR_PerditeC1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S65CR_PerditeC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S65CR_PerditeC1Column), dt760_199.S65CR_PerditeC1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S65CR_PerditeC2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S65CR_PerditeC2Column), dt760_199.S65CR_PerditeC2Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_199.S65CR_PerditeC2Column), Value, dt760_199.S65CR_PerditeC2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S65CR_PerditeC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S65CR_PerditeC2Column), dt760_199.S65CR_PerditeC2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S66CR_DifferC2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S66CR_DifferC2Column), dt760_199.S66CR_DifferC2Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_199.S66CR_DifferC2Column), Value, dt760_199.S66CR_DifferC2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S66CR_DifferC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S66CR_DifferC2Column), dt760_199.S66CR_DifferC2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S67CR_Sval exposes both C1 and C2, unlike the S66CR_Differ field just above it.
        ''' </summary>
        Public Property S67CR_SvalC1() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S67CR_SvalC1Column), dt760_199.S67CR_SvalC1Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_199.S67CR_SvalC1Column), Value, dt760_199.S67CR_SvalC1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S67CR_SvalC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S67CR_SvalC1Column), dt760_199.S67CR_SvalC1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S67CR_SvalC2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S67CR_SvalC2Column), dt760_199.S67CR_SvalC2Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_199.S67CR_SvalC2Column), Value, dt760_199.S67CR_SvalC2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S67CR_SvalC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S67CR_SvalC2Column), dt760_199.S67CR_SvalC2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S68CR_RisFin, the last field, has only a C1 accessor here. This mirrors the c2-only
        ''' lines, so a loop that expects a C2 partner must skip this field or stop before it.
        ''' </summary>
        Public Property S68CR_RisFinC1() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S68CR_RisFinC1Column), dt760_199.S68CR_RisFinC1Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_199.S68CR_RisFinC1Column), Value, dt760_199.S68CR_RisFinC1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with every Long field, this flag overload is read-only and passes bolNegative
        ''' straight through to GetFieldlong for the S68CR_RisFinC1 column.
        ''' </summary>
        Public ReadOnly Property S68CR_RisFinC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S68CR_RisFinC1Column), dt760_199.S68CR_RisFinC1Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

#End Region

End Class
