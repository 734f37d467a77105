' Provides typed accessors for one row of the 760_180 table, added to the ds760_180 dataset
' through partial classes. Every property finds its column through dt760_180 and reads the current
' cell with Me.Item. It passes that cell and the column name to a DataRowBase helper:
' GetFieldString for text, GetFieldDec for amounts, GetFieldInt for the identity and SetField for
' every write. Amount columns come in pairs: a read-write property that always passes False to
' GetFieldDec, and a read-only overload that forwards the caller's bolNegative flag instead. The
' row class declares no fields of its own, so every value goes through those helpers.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_180
    Inherits DataSetBase

    Partial Public Class _760_180Row
        Inherits DataRowBase

         '*** Proprietà campi della tabella:  760_180 '''

        Public Property Z38_CodTrib() As String
            Get
                ' Each accessor passes the column's current value and bridator column name together to
                ' the base helpers. Keep the two from the same column whenever a line is copied
                ' for a new field.
                Return Me.GetFieldString(Me.Item(dt760_180.Z38_CodTribColumn), dt760_180.Z38_CodTribColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter gives SetField the cell's current value as well as the new one, so
                ' the helper receives the old value, the new value and the column name in one
                ' call.
                Me.SetField(Me.Item(dt760_180.Z38_CodTribColumn), Value, dt760_180.Z38_CodTribColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The payment date is held as a String, and nothing here parses or checks it. Bridator format
        ''' is whatever the caller writes. The Z38 and Z39 sections each have their own tax-code and
        ''' date columns, so writing one leaves the other unchanged.
        ''' </summary>
        Public Property Z38_DataVers() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_180.Z38_DataVersColumn), dt760_180.Z38_DataVersColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dt760_180.Z38_DataVersColumn), Value, dt760_180.Z38_DataVersColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Z39_Periodo is text handled like the Z38 string columns, so nothing at this layer parses
        ''' it or checks its range.
        ''' </summary>
        Public Property Z39_Periodo() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_180.Z39_PeriodoColumn), dt760_180.Z39_PeriodoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dt760_180.Z39_PeriodoColumn), Value, dt760_180.Z39_PeriodoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only the parameterless form can be assigned, and its getter always passes False as
        ''' GetFieldDec's third argument.
        ''' </summary>
        Public Property Z39_Plusval() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt760_180.Z39_PlusvalColumn), dt760_180.Z39_PlusvalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The Decimal goes to SetField exactly as the caller gave it; nothing here rounds
                ' or rescales it first.
                Me.SetField(Me.Item(dt760_180.Z39_PlusvalColumn), Value, dt760_180.Z39_PlusvalColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB overloads the property by parameter list. row.Z39_Plusval reads or writes through the
        ''' form above, while row.Z39_Plusval(True) picks this read-only form. Calling it with False
        ''' makes exactly the same GetFieldDec call as the plain getter.
        ''' </summary>
        Public ReadOnly Property Z39_Plusval(ByVal bolNegative As Boolean) As Decimal
            Get
                ' bolNegative is forwarded unchanged. Any effect it has on the returned amount is
                ' decided inside GetFieldDec, not in this class.
                Return Me.GetFieldDec(Me.Item(dt760_180.Z39_PlusvalColumn), dt760_180.Z39_PlusvalColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair pattern as Z39_Plusval: the read-write form fixes the flag to False, and the
        ''' overload below lets the caller choose it.
        ''' </summary>
        Public Property Z39_ImpSost() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt760_180.Z39_ImpSostColumn), dt760_180.Z39_ImpSostColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(dt760_180.Z39_ImpSostColumn), Value, dt760_180.Z39_ImpSostColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only because the flag applies only to reading. Values are written through the
        ''' parameterless Z39_ImpSost above.
        ''' </summary>
        Public ReadOnly Property Z39_ImpSost(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt760_180.Z39_ImpSostColumn), dt760_180.Z39_ImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Z39_CreImp, Z39_ImpVers and Z39_Interessi all follow this pairing. A new amount column
        ''' needs both forms, and the getters and the setter must all name the same column.
        ''' </summary>
        Public Property Z39_CreImp() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt760_180.Z39_CreImpColumn), dt760_180.Z39_CreImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(dt760_180.Z39_CreImpColumn), Value, dt760_180.Z39_CreImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z39_CreImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt760_180.Z39_CreImpColumn), dt760_180.Z39_CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The payment amount for the Z39 section is stored apart from the Z38 fields, so changing
        ''' it leaves Z38_CodTrib and Z38_DataVers untouched.
        ''' </summary>
        Public Property Z39_ImpVers() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt760_180.Z39_ImpVersColumn), dt760_180.Z39_ImpVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(dt760_180.Z39_ImpVersColumn), Value, dt760_180.Z39_ImpVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z39_ImpVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt760_180.Z39_ImpVersColumn), dt760_180.Z39_ImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Interest is handled like the other Z39 amounts. Reading it through this form always uses
        ''' the False flag.
        ''' </summary>
        Public Property Z39_Interessi() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt760_180.Z39_InteressiColumn), dt760_180.Z39_InteressiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(dt760_180.Z39_InteressiColumn), Value, dt760_180.Z39_InteressiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Use this overload when a read needs the flag set. Z39_Interessi(False) and Z39_Interessi
        ''' return the result of identical calls.
        ''' </summary>
        Public ReadOnly Property Z39_Interessi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt760_180.Z39_InteressiColumn), dt760_180.Z39_InteressiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The voluntary-correction marker is stored as free text, not a Boolean. Any meaning given
        ''' to bridator values comes from the callers.
        ''' </summary>
        Public Property Z39_Ravvedimento() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_180.Z39_RavvedimentoColumn), dt760_180.Z39_RavvedimentoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dt760_180.Z39_RavvedimentoColumn), Value, dt760_180.Z39_RavvedimentoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Notes are plain text read only through GetFieldString, so string columns have no
        ''' flag-taking overload.
        ''' </summary>
        Public Property Z39_Note() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_180.Z39_NoteColumn), dt760_180.Z39_NoteColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dt760_180.Z39_NoteColumn), Value, dt760_180.Z39_NoteColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This column is separate from Z38_CodTrib, and each section keeps bridator own code.
        ''' </summary>
        Public Property Z39_CodTrib() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_180.Z39_CodTribColumn), dt760_180.Z39_CodTribColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dt760_180.Z39_CodTribColumn), Value, dt760_180.Z39_CodTribColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Holds the Z39 section's own payment date, stored as text just like Z38_DataVers.
        ''' </summary>
        Public Property Z39_DataVers() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_180.Z39_DataVersColumn), dt760_180.Z39_DataVersColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dt760_180.Z39_DataVersColumn), Value, dt760_180.Z39_DataVersColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Z42 is a single amount column outside the Z38, Z39 and Z43 groups, but it uses the same
        ''' two-property decimal pattern.
        ''' </summary>
        Public Property Z42() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt760_180.Z42Column), dt760_180.Z42Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(dt760_180.Z42Column), Value, dt760_180.Z42Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' For example, Z42(False) and Z42 make identical GetFieldDec calls, so only Z42(True) can
        ''' yield a different result.
        ''' </summary>
        Public ReadOnly Property Z42(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt760_180.Z42Column), dt760_180.Z42Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Z43c1 to Z43c8 are eight separate columns built on the same pattern. Adding or removing
        ''' one means changing bridator column accessor on the table and both of bridator properties here
        ''' together.
        ''' </summary>
        Public Property Z43c1() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt760_180.Z43c1Column), dt760_180.Z43c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(dt760_180.Z43c1Column), Value, dt760_180.Z43c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each Z43cN overload pairs with the property just above it. Both getters and the setter
        ''' must carry the same digit, or a read would report a different column than the one last
        ''' written.
        ''' </summary>
        Public ReadOnly Property Z43c1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt760_180.Z43c1Column), dt760_180.Z43c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Copy of the Z43c1 pattern bound to Z43c2Column. A wrong digit here would compile without
        ''' complaint.
        ''' </summary>
        Public Property Z43c2() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt760_180.Z43c2Column), dt760_180.Z43c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(dt760_180.Z43c2Column), Value, dt760_180.Z43c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z43c2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt760_180.Z43c2Column), dt760_180.Z43c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Z43c3 uses its own column in all three places, just like its neighbours.
        ''' </summary>
        Public Property Z43c3() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt760_180.Z43c3Column), dt760_180.Z43c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(dt760_180.Z43c3Column), Value, dt760_180.Z43c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z43c3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt760_180.Z43c3Column), dt760_180.Z43c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Fourth of the eight Z43 amounts. The getter passes False, as every parameterless decimal
        ''' getter in this class does.
        ''' </summary>
        Public Property Z43c4() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt760_180.Z43c4Column), dt760_180.Z43c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(dt760_180.Z43c4Column), Value, dt760_180.Z43c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z43c4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt760_180.Z43c4Column), dt760_180.Z43c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Fifth Z43 amount, with the same pair structure and nothing specific to this column.
        ''' </summary>
        Public Property Z43c5() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt760_180.Z43c5Column), dt760_180.Z43c5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(dt760_180.Z43c5Column), Value, dt760_180.Z43c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z43c5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt760_180.Z43c5Column), dt760_180.Z43c5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Sixth Z43 amount. Writes go only through this property's setter, since the overload
        ''' below has no Set.
        ''' </summary>
        Public Property Z43c6() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt760_180.Z43c6Column), dt760_180.Z43c6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(dt760_180.Z43c6Column), Value, dt760_180.Z43c6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z43c6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt760_180.Z43c6Column), dt760_180.Z43c6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Seventh Z43 amount, bound to Z43c7Column throughout.
        ''' </summary>
        Public Property Z43c7() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt760_180.Z43c7Column), dt760_180.Z43c7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(dt760_180.Z43c7Column), Value, dt760_180.Z43c7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z43c7(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt760_180.Z43c7Column), dt760_180.Z43c7Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last of the eight Z43 columns. Its read-only overload follows below.
        ''' </summary>
        Public Property Z43c8() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt760_180.Z43c8Column), dt760_180.Z43c8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(dt760_180.Z43c8Column), Value, dt760_180.Z43c8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z43c8(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt760_180.Z43c8Column), dt760_180.Z43c8Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The row identity is read through GetFieldInt, unlike the decimal fields, and it has no
        ''' sign-flag overload. Bridator setter writes directly to the column, so assigning it changes
        ''' the value the row holds as bridator identity.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                ' GetFieldInt takes no flag, so this call carries only the cell value and the
                ' column name.
                Return Me.GetFieldInt(Me.Item(dt760_180.Sys_IdentityColumn), dt760_180.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' One SetField name handles String, Decimal and Integer values across this class,
                ' with the argument type being the only difference between the calls.
                Me.SetField(Me.Item(dt760_180.Sys_IdentityColumn), Value, dt760_180.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
