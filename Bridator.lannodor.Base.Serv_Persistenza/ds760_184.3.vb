' Exposes typed properties on a data row for three parallel groups of columns, prefixed Z12, Z13
' and Z14, and each property reads and writes one column of the dt760_184 table through the
' DataRowBase helpers. Every getter fetches the cell with Me(column) and hands it, together with
' the column name, to GetFieldDec for Decimal columns or to GetFieldString for String columns.
' Every setter passes the new value to SetField with that same cell and name. Each Decimal column
' has two overloads: a parameterless one that can also be written and always passes False as the
' sign flag, and a read-only one that forwards the caller's bolNegative. The row class keeps no
' state of its own, so both overloads and the setter of a column always see the same stored value.
Option Explicit On
Option Infer Off

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Class ds760_184
    Inherits DataSetBase

    Partial Public Class _760_184Row
        Inherits DataRowBase

        ''' <summary>
        ''' This parameterless overload is the one callers use for assignment, because the
        ''' bolNegative overload has no setter. Reading it gives the same result as calling
        ''' Z12_ImpVers(False).
        ''' </summary>
        Public Property Z12_ImpVers() As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z12_ImpVersColumn), dt760_184.Z12_ImpVersColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The setter stores the value exactly as passed and has no sign option. A value
                ' read with bolNegative set to True keeps bridator negative sign if written back
                ' through here.
                SetField(Me(dt760_184.Z12_ImpVersColumn), value, dt760_184.Z12_ImpVersColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This reads the same column as the property above and passes the caller's flag straight
        ''' to GetFieldDec. Z12_ImpVers(False) therefore equals Z12_ImpVers, and only a True
        ''' argument can give a different result.
        ''' </summary>
        Public ReadOnly Property Z12_ImpVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z12_ImpVersColumn), dt760_184.Z12_ImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z12_Interessi() As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z12_InteressiColumn), dt760_184.Z12_InteressiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The setter uses the same cell and column name as both getters, so a value
                ' written here is what both Z12_Interessi overloads read back.
                SetField(Me(dt760_184.Z12_InteressiColumn), value, dt760_184.Z12_InteressiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is read-only and sign-aware. Any difference between Z12_Interessi(True)
        ''' and Z12_Interessi comes from GetFieldDec, not from the stored cell.
        ''' </summary>
        Public ReadOnly Property Z12_Interessi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z12_InteressiColumn), dt760_184.Z12_InteressiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String columns have a single overload with no sign flag. GetFieldString receives only
        ''' the cell and the column name.
        ''' </summary>
        Public Property Z12_Ravvedimento() As String
            Get
                Return GetFieldString(Me(dt760_184.Z12_RavvedimentoColumn), dt760_184.Z12_RavvedimentoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_184.Z12_RavvedimentoColumn), value, dt760_184.Z12_RavvedimentoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' No length or content check happens in this class before the text reaches SetField.
        ''' </summary>
        Public Property Z12_Note() As String
            Get
                Return GetFieldString(Me(dt760_184.Z12_NoteColumn), dt760_184.Z12_NoteColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_184.Z12_NoteColumn), value, dt760_184.Z12_NoteColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This code is kept as a String and handed to SetField as written. Nothing here converts
        ''' it to a number, so leading zeros are not stripped on this path.
        ''' </summary>
        Public Property Z12_CodTrib() As String
            Get
                Return GetFieldString(Me(dt760_184.Z12_CodTribColumn), dt760_184.Z12_CodTribColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_184.Z12_CodTribColumn), value, dt760_184.Z12_CodTribColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The payment date is a String, not a Date. No parsing or format check happens here, so
        ''' bridator format is whatever the caller writes, and comparing two of these values compares
        ''' text.
        ''' </summary>
        Public Property Z12_DataVers() As String
            Get
                Return GetFieldString(Me(dt760_184.Z12_DataVersColumn), dt760_184.Z12_DataVersColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_184.Z12_DataVersColumn), value, dt760_184.Z12_DataVersColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Z13 group repeats the Z12 columns and adds Periodo, Ritenute and CreImp. When
        ''' copying a property between groups, change both the column passed to Me(...) and the
        ''' column whose ColumnName is passed. A mismatch would still compile, but it would pair one
        ''' column's cell with another column's name.
        ''' </summary>
        Public Property Z13_Periodo() As String
            Get
                Return GetFieldString(Me(dt760_184.Z13_PeriodoColumn), dt760_184.Z13_PeriodoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_184.Z13_PeriodoColumn), value, dt760_184.Z13_PeriodoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every writable Decimal overload here, this getter fixes the flag to False.
        ''' </summary>
        Public Property Z13_Ritenute() As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z13_RitenuteColumn), dt760_184.Z13_RitenuteColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_184.Z13_RitenuteColumn), value, dt760_184.Z13_RitenuteColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The bolNegative argument only selects the behaviour inside GetFieldDec.
        ''' Z13_Ritenute(True) and Z13_Ritenute read the same stored cell.
        ''' </summary>
        Public ReadOnly Property Z13_Ritenute(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z13_RitenuteColumn), dt760_184.Z13_RitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This follows the same pattern as the other Decimal columns: the writable overload reads
        ''' unsigned, and the overload below takes the flag.
        ''' </summary>
        Public Property Z13_CreImp() As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z13_CreImpColumn), dt760_184.Z13_CreImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_184.Z13_CreImpColumn), value, dt760_184.Z13_CreImpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload has no setter, so any value it returns must be written back through the
        ''' parameterless Z13_CreImp.
        ''' </summary>
        Public ReadOnly Property Z13_CreImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z13_CreImpColumn), dt760_184.Z13_CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z13_ImpVers() As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z13_ImpVersColumn), dt760_184.Z13_ImpVersColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The Z12_ImpVers setter note applies here too. A value read with True and
                ' assigned back through this setter is stored with whatever sign that read
                ' produced.
                SetField(Me(dt760_184.Z13_ImpVersColumn), value, dt760_184.Z13_ImpVersColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is read-only and forwards the flag unchanged. Passing False matches the
        ''' parameterless getter.
        ''' </summary>
        Public ReadOnly Property Z13_ImpVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z13_ImpVersColumn), dt760_184.Z13_ImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z13_Interessi() As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z13_InteressiColumn), dt760_184.Z13_InteressiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Writes land in Z13_InteressiColumn only and never touch the Z12 or Z14 interest
                ' columns.
                SetField(Me(dt760_184.Z13_InteressiColumn), value, dt760_184.Z13_InteressiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the sign-aware read of the same column that the setter above writes.
        ''' </summary>
        Public ReadOnly Property Z13_Interessi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z13_InteressiColumn), dt760_184.Z13_InteressiColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' This is a plain text column with no flag overload. The getter and setter share the cell
        ''' and column name.
        ''' </summary>
        Public Property Z13_Ravvedimento() As String
            Get
                Return GetFieldString(Me(dt760_184.Z13_RavvedimentoColumn), dt760_184.Z13_RavvedimentoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_184.Z13_RavvedimentoColumn), value, dt760_184.Z13_RavvedimentoColumn.ColumnName)
            End Set
        End Property

        Public Property Z13_Note() As String
            Get
                Return GetFieldString(Me(dt760_184.Z13_NoteColumn), dt760_184.Z13_NoteColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Text is handed to SetField as given, with no trimming or length check in this
                ' class.
                SetField(Me(dt760_184.Z13_NoteColumn), value, dt760_184.Z13_NoteColumn.ColumnName)
            End Set
        End Property

        Public Property Z13_CodTrib() As String
            Get
                Return GetFieldString(Me(dt760_184.Z13_CodTribColumn), dt760_184.Z13_CodTribColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Like Z12_CodTrib, this is kept as text so its written form reaches SetField
                ' unchanged.
                SetField(Me(dt760_184.Z13_CodTribColumn), value, dt760_184.Z13_CodTribColumn.ColumnName)
            End Set
        End Property

        Public Property Z13_DataVers() As String
            Get
                ' As with Z12_DataVers, this is a String. Sorting or comparing these values orders
                ' them as text, and nothing here turns an empty value into a date.
                Return GetFieldString(Me(dt760_184.Z13_DataVersColumn), dt760_184.Z13_DataVersColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_184.Z13_DataVersColumn), value, dt760_184.Z13_DataVersColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Z14 mirrors Z13 column for column. Properties with the same suffix in the two groups
        ''' share only their helper calls, and each reads and writes only its own column.
        ''' </summary>
        Public Property Z14_Periodo() As String
            Get
                Return GetFieldString(Me(dt760_184.Z14_PeriodoColumn), dt760_184.Z14_PeriodoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_184.Z14_PeriodoColumn), value, dt760_184.Z14_PeriodoColumn.ColumnName)
            End Set
        End Property

        Public Property Z14_Ritenute() As Decimal
            Get
                ' The parameterless read passes False, so it matches Z14_Ritenute(False).
                Return GetFieldDec(Me(dt760_184.Z14_RitenuteColumn), dt760_184.Z14_RitenuteColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_184.Z14_RitenuteColumn), value, dt760_184.Z14_RitenuteColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This forwards the caller's flag. It is read-only, so updates go through the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property Z14_Ritenute(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z14_RitenuteColumn), dt760_184.Z14_RitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z14_CreImp() As Decimal
            Get
                ' This uses the same pairing of Me(column) and ColumnName as every other getter.
                ' Both must name Z14_CreImpColumn.
                Return GetFieldDec(Me(dt760_184.Z14_CreImpColumn), dt760_184.Z14_CreImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_184.Z14_CreImpColumn), value, dt760_184.Z14_CreImpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is a sign-aware read of Z14_CreImpColumn. The result depends on GetFieldDec and the
        ''' flag, not on any state in this class.
        ''' </summary>
        Public ReadOnly Property Z14_CreImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z14_CreImpColumn), dt760_184.Z14_CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z14_ImpVers() As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z14_ImpVersColumn), dt760_184.Z14_ImpVersColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' A value read through Z14_ImpVers(True) and assigned here is stored with the sign
                ' it was returned with.
                SetField(Me(dt760_184.Z14_ImpVersColumn), value, dt760_184.Z14_ImpVersColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the read-only counterpart of the property above. Passing False gives the same
        ''' result as the parameterless getter.
        ''' </summary>
        Public ReadOnly Property Z14_ImpVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z14_ImpVersColumn), dt760_184.Z14_ImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z14_Interessi() As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z14_InteressiColumn), dt760_184.Z14_InteressiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The setter uses the same column and name as both getters, so writes here are
                ' visible through either overload.
                SetField(Me(dt760_184.Z14_InteressiColumn), value, dt760_184.Z14_InteressiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This forwards bolNegative unchanged to GetFieldDec for the Z14 interest column.
        ''' </summary>
        Public ReadOnly Property Z14_Interessi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z14_InteressiColumn), dt760_184.Z14_InteressiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z14_Ravvedimento() As String
            Get
                Return GetFieldString(Me(dt760_184.Z14_RavvedimentoColumn), dt760_184.Z14_RavvedimentoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' This is a text column with a single overload, read and written through the
                ' string helpers.
                SetField(Me(dt760_184.Z14_RavvedimentoColumn), value, dt760_184.Z14_RavvedimentoColumn.ColumnName)
            End Set
        End Property

        Public Property Z14_Note() As String
            Get
                Return GetFieldString(Me(dt760_184.Z14_NoteColumn), dt760_184.Z14_NoteColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Like the other note columns, the text passes to SetField without any check in
                ' this class.
                SetField(Me(dt760_184.Z14_NoteColumn), value, dt760_184.Z14_NoteColumn.ColumnName)
            End Set
        End Property

        Public Property Z14_CodTrib() As String
            Get
                Return GetFieldString(Me(dt760_184.Z14_CodTribColumn), dt760_184.Z14_CodTribColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' This is kept as text, so its written form reaches SetField with no numeric
                ' conversion.
                SetField(Me(dt760_184.Z14_CodTribColumn), value, dt760_184.Z14_CodTribColumn.ColumnName)
            End Set
        End Property

        Public Property Z14_DataVers() As String
            Get
                ' This is stored as a String like the other DataVers columns, so any date format
                ' is left to the caller, and comparisons are textual.
                Return GetFieldString(Me(dt760_184.Z14_DataVersColumn), dt760_184.Z14_DataVersColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_184.Z14_DataVersColumn), value, dt760_184.Z14_DataVersColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
