' Typed accessors for a row of the ds760_180 dataset, with each property reading or writing one
' column of dt760_180 through the GetFieldDec, GetFieldString and SetField helpers that the row
' inherits. Values are grouped by prefix into Z34, Z35 and Z36, and each group uses its own
' columns. Each decimal field has a read/write property that passes False as the helper's sign
' flag, plus a read-only overload that forwards a caller-chosen flag. Text fields get a single
' read/write property, because GetFieldString takes no flag. With Option Strict Off, implicit
' narrowing and late binding are allowed, so a mismatch with a helper's signature may show up only
' at run time.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_180
    Inherits DataSetBase

    Partial Public Class _760_180Row
        Inherits DataRowBase

        ''' <summary>
        ''' Reading Z34_CreImp without arguments gives the same result as Z34_CreImp(False), because
        ''' both go to the same column and the parameterless getter hard-codes False.
        ''' </summary>
        Public Property Z34_CreImp() As Decimal
            Get
                ' Me(column) is the DataRow indexer, so it fetches this row's raw cell for the
                ' column object that dt760_180 exposes. The column's name travels alongside it, so
                ' the helper receives both the value and the name.
                Return GetFieldDec(Me(dt760_180.Z34_CreImpColumn), dt760_180.Z34_CreImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' SetField receives the current cell content, the new Decimal and the column name.
                ' The actual write and any conversion happen inside that helper, not here.
                SetField(Me(dt760_180.Z34_CreImpColumn), Value, dt760_180.Z34_CreImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload is read-only and lets the caller choose the sign flag. Writes must go
        ''' through the parameterless property, because VB picks the overload by bridator argument list.
        ''' </summary>
        Public ReadOnly Property Z34_CreImp(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flag is forwarded unchanged. For example, Z34_CreImp(True) and
                ' Z34_CreImp(False) read the same cell and differ only in the third argument given
                ' to GetFieldDec.
                Return GetFieldDec(Me(dt760_180.Z34_CreImpColumn), dt760_180.Z34_CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The same pair pattern applies to the Z34 ImpVers column. A value stored through this
        ''' setter is what the flag overload below reads back, filtered only by the helper's
        ''' treatment of the flag.
        ''' </summary>
        Public Property Z34_ImpVers() As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z34_ImpVersColumn), dt760_180.Z34_ImpVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z34_ImpVersColumn), Value, dt760_180.Z34_ImpVersColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the read-only counterpart for Z34 ImpVers. Assigning to it does not compile, so
        ''' writes must use the parameterless form.
        ''' </summary>
        Public ReadOnly Property Z34_ImpVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z34_ImpVersColumn), dt760_180.Z34_ImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Interessi in the Z34 group has its own column, so changing it does not affect ImpVers or
        ''' CreImp on the same row.
        ''' </summary>
        Public Property Z34_Interessi() As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z34_InteressiColumn), dt760_180.Z34_InteressiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z34_InteressiColumn), Value, dt760_180.Z34_InteressiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload forwards the caller's flag for the Z34 Interessi column, exactly as the
        ''' other decimal overloads do.
        ''' </summary>
        Public ReadOnly Property Z34_Interessi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z34_InteressiColumn), dt760_180.Z34_InteressiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is a string field, so it has no sign-flag overload. GetFieldString takes only the
        ''' cell and the column name.
        ''' </summary>
        Public Property Z34_Ravvedimento() As String
            Get
                Return GetFieldString(Me(dt760_180.Z34_RavvedimentoColumn), dt760_180.Z34_RavvedimentoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_180.Z34_RavvedimentoColumn), Value, dt760_180.Z34_RavvedimentoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Z34 note text is passed through as stored. This class applies no length or content
        ''' check, so any limits come from the helpers or the table.
        ''' </summary>
        Public Property Z34_Note() As String
            Get
                Return GetFieldString(Me(dt760_180.Z34_NoteColumn), dt760_180.Z34_NoteColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_180.Z34_NoteColumn), Value, dt760_180.Z34_NoteColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The tax code is kept as plain text, with no lookup or validation at this level.
        ''' </summary>
        Public Property Z34_CodTrib() As String
            Get
                Return GetFieldString(Me(dt760_180.Z34_CodTribColumn), dt760_180.Z34_CodTribColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_180.Z34_CodTribColumn), Value, dt760_180.Z34_CodTribColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The payment date is stored and returned as a String, not a Date. Nothing here parses or
        ''' formats it, so writers and readers must agree on the format themselves.
        ''' </summary>
        Public Property Z34_DataVers() As String
            Get
                Return GetFieldString(Me(dt760_180.Z34_DataVersColumn), dt760_180.Z34_DataVersColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_180.Z34_DataVersColumn), Value, dt760_180.Z34_DataVersColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Z35 group starts here. Bridator period is a plain string with the same pass-through rule
        ''' as the other text fields.
        ''' </summary>
        Public Property Z35_Periodo() As String
            Get
                ' The Z35 period is read through the same string helper as the other text fields,
                ' with no conversion in this class.
                Return GetFieldString(Me(dt760_180.Z35_PeriodoColumn), dt760_180.Z35_PeriodoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_180.Z35_PeriodoColumn), Value, dt760_180.Z35_PeriodoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The first decimal field of the Z35 group starts another getter/setter pair, with the
        ''' flag fixed to False.
        ''' </summary>
        Public Property Z35_Plusval() As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z35_PlusvalColumn), dt760_180.Z35_PlusvalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z35_PlusvalColumn), Value, dt760_180.Z35_PlusvalColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag overload for Z35 Plusval reads the same column as the property above.
        ''' </summary>
        Public ReadOnly Property Z35_Plusval(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z35_PlusvalColumn), dt760_180.Z35_PlusvalColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpSost appears in the Z35 and Z36 groups but not in Z34. Each group's copy maps to its
        ''' own column.
        ''' </summary>
        Public Property Z35_ImpSost() As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z35_ImpSostColumn), dt760_180.Z35_ImpSostColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z35_ImpSostColumn), Value, dt760_180.Z35_ImpSostColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload forwards the flag for the Z35 ImpSost column.
        ''' </summary>
        Public ReadOnly Property Z35_ImpSost(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z35_ImpSostColumn), dt760_180.Z35_ImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Z35_CreImp uses Z35_CreImpColumn, not the Z34 column. Setting one leaves the other
        ''' unchanged.
        ''' </summary>
        Public Property Z35_CreImp() As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z35_CreImpColumn), dt760_180.Z35_CreImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z35_CreImpColumn), Value, dt760_180.Z35_CreImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' With True, the Z35 CreImp value is read with the flag set. Otherwise it matches the
        ''' parameterless getter.
        ''' </summary>
        Public ReadOnly Property Z35_CreImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z35_CreImpColumn), dt760_180.Z35_CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpVers for the Z35 group is backed by its own column, following the same pair layout as
        ''' Z34 ImpVers.
        ''' </summary>
        Public Property Z35_ImpVers() As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z35_ImpVersColumn), dt760_180.Z35_ImpVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z35_ImpVersColumn), Value, dt760_180.Z35_ImpVersColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload forwards the flag for the Z35 ImpVers column.
        ''' </summary>
        Public ReadOnly Property Z35_ImpVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z35_ImpVersColumn), dt760_180.Z35_ImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Interessi for the Z35 group is independent of Z34_Interessi, even though the two
        ''' accessors have the same shape.
        ''' </summary>
        Public Property Z35_Interessi() As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z35_InteressiColumn), dt760_180.Z35_InteressiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z35_InteressiColumn), Value, dt760_180.Z35_InteressiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload forwards the flag for the Z35 Interessi column.
        ''' </summary>
        Public ReadOnly Property Z35_Interessi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z35_InteressiColumn), dt760_180.Z35_InteressiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Ravvedimento for the Z35 group is a pass-through string with no overload, like its Z34
        ''' counterpart.
        ''' </summary>
        Public Property Z35_Ravvedimento() As String
            Get
                Return GetFieldString(Me(dt760_180.Z35_RavvedimentoColumn), dt760_180.Z35_RavvedimentoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_180.Z35_RavvedimentoColumn), Value, dt760_180.Z35_RavvedimentoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Z35 note text is passed through as stored, with no check in this class.
        ''' </summary>
        Public Property Z35_Note() As String
            Get
                Return GetFieldString(Me(dt760_180.Z35_NoteColumn), dt760_180.Z35_NoteColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_180.Z35_NoteColumn), Value, dt760_180.Z35_NoteColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Z35 tax code is plain text, read and written through the same helpers as the Z34 tax
        ''' code.
        ''' </summary>
        Public Property Z35_CodTrib() As String
            Get
                Return GetFieldString(Me(dt760_180.Z35_CodTribColumn), dt760_180.Z35_CodTribColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_180.Z35_CodTribColumn), Value, dt760_180.Z35_CodTribColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Z35 payment date is text, like the Z34 date, so the same rule applies: nothing here
        ''' converts or checks the format.
        ''' </summary>
        Public Property Z35_DataVers() As String
            Get
                Return GetFieldString(Me(dt760_180.Z35_DataVersColumn), dt760_180.Z35_DataVersColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_180.Z35_DataVersColumn), Value, dt760_180.Z35_DataVersColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Z36 group starts here. It uses bridator own columns, which are independent of the
        ''' same-named Z34 and Z35 fields.
        ''' </summary>
        Public Property Z36_Periodo() As String
            Get
                ' The Z36 period has its own column, so writing it leaves the Z34 and Z35 periods
                ' untouched.
                Return GetFieldString(Me(dt760_180.Z36_PeriodoColumn), dt760_180.Z36_PeriodoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_180.Z36_PeriodoColumn), Value, dt760_180.Z36_PeriodoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Plusval for the Z36 group uses the same read/write pattern, with the flag fixed to
        ''' False.
        ''' </summary>
        Public Property Z36_Plusval() As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z36_PlusvalColumn), dt760_180.Z36_PlusvalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z36_PlusvalColumn), Value, dt760_180.Z36_PlusvalColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload forwards the flag for the Z36 Plusval column.
        ''' </summary>
        Public ReadOnly Property Z36_Plusval(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z36_PlusvalColumn), dt760_180.Z36_PlusvalColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpSost for the Z36 group maps to Z36_ImpSostColumn.
        ''' </summary>
        Public Property Z36_ImpSost() As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z36_ImpSostColumn), dt760_180.Z36_ImpSostColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z36_ImpSostColumn), Value, dt760_180.Z36_ImpSostColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload forwards the flag for the Z36 ImpSost column.
        ''' </summary>
        Public ReadOnly Property Z36_ImpSost(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z36_ImpSostColumn), dt760_180.Z36_ImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CreImp for the Z36 group is the third CreImp column on this row. Each of the three is
        ''' read and written independently.
        ''' </summary>
        Public Property Z36_CreImp() As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z36_CreImpColumn), dt760_180.Z36_CreImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z36_CreImpColumn), Value, dt760_180.Z36_CreImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload forwards the flag for the Z36 CreImp column.
        ''' </summary>
        Public ReadOnly Property Z36_CreImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z36_CreImpColumn), dt760_180.Z36_CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpVers for the Z36 group is backed by Z36_ImpVersColumn and follows the same pair
        ''' layout.
        ''' </summary>
        Public Property Z36_ImpVers() As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z36_ImpVersColumn), dt760_180.Z36_ImpVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z36_ImpVersColumn), Value, dt760_180.Z36_ImpVersColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The last flag overload forwards the caller's choice for the Z36 ImpVers column, so True
        ''' and False differ only in the argument passed to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property Z36_ImpVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z36_ImpVersColumn), dt760_180.Z36_ImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
