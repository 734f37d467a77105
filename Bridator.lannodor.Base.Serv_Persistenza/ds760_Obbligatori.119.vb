' Typed dataset code that adds column-bound properties to a row type and constructors to a table
' type. Each row property reads through GetFieldDec, GetFieldString or GetFieldInt and writes
' through SetField. Both calls get the row's cell and the column name, looked up on dt760_034.
' Decimal fields come in pairs: a read-write property that passes False to GetFieldDec, and a
' read-only overload that passes the caller's bolNegative instead. Both table constructors set the
' same database name, year, empty schema, update order and program namespace, and only the
' parameterless one calls InitClass.
Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_034Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property I_ImpSosQ61IIRata() As Decimal

            Get
                Return GetFieldDec(Me(dt760_034.I_ImpSosQ61IIRataColumn), dt760_034.I_ImpSosQ61IIRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_034.I_ImpSosQ61IIRataColumn), Value, dt760_034.I_ImpSosQ61IIRataColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The caller's bolNegative goes straight to GetFieldDec, so passing False returns the same
        ''' value as the plain property above.
        ''' </summary>
        <My.CustomProperty("SizeForType", "18.2")> Public ReadOnly Property I_ImpSosQ61IIRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_ImpSosQ61IIRataColumn), dt760_034.I_ImpSosQ61IIRataColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property I_ImpSosQ61IRata_2() As Decimal

            Get
                Return GetFieldDec(Me(dt760_034.I_ImpSosQ61IRata_2Column), dt760_034.I_ImpSosQ61IRata_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_034.I_ImpSosQ61IRata_2Column), Value, dt760_034.I_ImpSosQ61IRata_2Column.ColumnName)
            End Set
        End Property


        <My.CustomProperty("SizeForType", "18.2")> Public ReadOnly Property I_ImpSosQ61IRata_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_ImpSosQ61IRata_2Column), dt760_034.I_ImpSosQ61IRata_2Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property I_ImpSosQ100() As Decimal

            Get
                Return GetFieldDec(Me(dt760_034.I_ImpSosQ100Column), dt760_034.I_ImpSosQ100Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_034.I_ImpSosQ100Column), Value, dt760_034.I_ImpSosQ100Column.ColumnName)
            End Set
        End Property


        <My.CustomProperty("SizeForType", "18.2")> Public ReadOnly Property I_ImpSosQ100(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_ImpSosQ100Column), dt760_034.I_ImpSosQ100Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Unlike the decimal fields, this string column is read with GetFieldString, which takes
        ''' no third argument, so it has no flagged overload.
        ''' </summary>
        Public Property Sys_NumArc() As String

            Get
                Return GetFieldString(Me(dt760_034.Sys_NumArcColumn), dt760_034.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_034.Sys_NumArcColumn), Value, dt760_034.Sys_NumArcColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Integer columns use GetFieldInt for reads and the same SetField call for writes.
        ''' </summary>
        Public Property Sys_Identity() As Integer

            Get
                Return GetFieldInt(Me(dt760_034.Sys_IdentityColumn), dt760_034.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_034.Sys_IdentityColumn), Value, dt760_034.Sys_IdentityColumn.ColumnName)
            End Set
        End Property


        Public Property Sys_NumDic() As Integer

            Get
                Return GetFieldInt(Me(dt760_034.Sys_NumDicColumn), dt760_034.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_034.Sys_NumDicColumn), Value, dt760_034.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

    <System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class _760_155DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Friend Sub New()
            MyBase.New("760_155")
            ' InitClass runs right after the base constructor and before the settings below are
            ' assigned.
            Me.InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            ' These five assignments repeat in the table-based constructor, so a change here must
            ' be made there too.
            Me.OrdineAggiornamento = 5
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' This overload takes bridator name from the given table instead of 760_155 and does not call
        ''' InitClass.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' table.TableName is read here, so a Nothing table raises NullReferenceException
            ' before any setting is assigned.
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 5
            Me.ProgramNs = "lannodor"
        End Sub

    End Class


End Class
