' Exposes each numeric column of a dt760_042 row as a typed property, so callers can read and
' write amounts without indexing the row by column themselves. Every Int64 amount comes as a pair.
' One is a read/write property whose getter calls GetFieldlong with False as the last argument.
' The other is a read-only overload that takes bolNegative and passes it on unchanged. Reads hand
' the helper the cell from the row indexer together with the column's name, and writes hand
' SetField the same two pieces plus the new value, so none of these properties converts or checks
' a value itself.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_042
    Inherits DataSetBase

    Partial Public Class _760_042Row
        Inherits DataRowBase

        ''' <summary>
        ''' L2KRit is the only amount in the L2 group and, like L4EccImp, has no Trust partner. Its
        ''' getter passes False as the flag, so reading row.L2KRit gives the same result as reading
        ''' row.L2KRit(False).
        ''' </summary>
        Public Property L2KRit() As Int64
            Get
                ' Me(column) reads the cell through the DataRow indexer, and the column name
                ' travels separately, so GetFieldlong gets both the value and the name it belongs
                ' to.
                Return GetFieldlong(Me(dt760_042.L2KRitColumn), dt760_042.L2KRitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' SetField receives the cell's current value, the new Int64 and the column name.
                ' No range or sign check happens here, so whatever the caller assigns is passed on
                ' as is.
                SetField(Me(dt760_042.L2KRitColumn), Value, dt760_042.L2KRitColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload differs from the property above only by forwarding bolNegative, and it has
        ''' no setter, so writes must use the parameterless form. Visual Basic picks the overload by
        ''' argument count: row.L2KRit(True) calls this one, while row.L2KRit calls the read/write
        ''' one.
        ''' </summary>
        Public ReadOnly Property L2KRit(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_042.L2KRitColumn), dt760_042.L2KRitColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' For each name, the getter, the setter and the flagged overload must all use the same
        ''' Column member, or reads and writes would land on different cells.
        ''' </summary>
        Public Property L3TotRed() As Int64
            Get
                Return GetFieldlong(Me(dt760_042.L3TotRedColumn), dt760_042.L3TotRedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_042.L3TotRedColumn), Value, dt760_042.L3TotRedColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag only changes the third argument passed to GetFieldlong; the column read stays
        ''' L3TotRedColumn.
        ''' </summary>
        Public ReadOnly Property L3TotRed(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_042.L3TotRedColumn), dt760_042.L3TotRedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L3TotRit follows the same pair pattern as L3TotRed and is read and written independently
        ''' of it.
        ''' </summary>
        Public Property L3TotRit() As Int64
            Get
                Return GetFieldlong(Me(dt760_042.L3TotRitColumn), dt760_042.L3TotRitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_042.L3TotRitColumn), Value, dt760_042.L3TotRitColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property L3TotRit(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_042.L3TotRitColumn), dt760_042.L3TotRitColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each Trust amount is bridator own column, with bridator own getter and setter. Nothing in this
        ''' row derives it from, or keeps it in step with, the matching non-Trust amount. A
        ''' caller that needs totals has to add the two itself.
        ''' </summary>
        Public Property L3TotRedTrust() As Int64
            Get
                Return GetFieldlong(Me(dt760_042.L3TotRedTrustColumn), dt760_042.L3TotRedTrustColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_042.L3TotRedTrustColumn), Value, dt760_042.L3TotRedTrustColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload reads the Trust column only, so passing True here has no effect on what
        ''' L3TotRed returns.
        ''' </summary>
        Public ReadOnly Property L3TotRedTrust(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_042.L3TotRedTrustColumn), dt760_042.L3TotRedTrustColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L3TotRitTrust has no underscore, while the L4 counterpart is spelled L4Rit_Trust, so
        ''' callers must use each spelling exactly as it stands.
        ''' </summary>
        Public Property L3TotRitTrust() As Int64
            Get
                Return GetFieldlong(Me(dt760_042.L3TotRitTrustColumn), dt760_042.L3TotRitTrustColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_042.L3TotRitTrustColumn), Value, dt760_042.L3TotRitTrustColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property L3TotRitTrust(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_042.L3TotRitTrustColumn), dt760_042.L3TotRitTrustColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike the amounts, the module count is an Int16, so it has no overload with the
        ''' negative-sign flag. Bridator values are limited to -32768 through 32767, and a caller
        ''' converting a larger number to Int16 overflows before this setter runs.
        ''' </summary>
        Public Property NumMod_IB() As Int16
            Get
                ' GetFieldShort takes no sign flag, unlike GetFieldlong, so this is the only way
                ' to read the module count.
                Return GetFieldShort(Me(dt760_042.NumMod_IBColumn), dt760_042.NumMod_IBColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The Int16 reaches SetField unchanged. Zero is passed like any other value, and
                ' nothing in the property treats it as empty.
                SetField(Me(dt760_042.NumMod_IBColumn), Value, dt760_042.NumMod_IBColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The L4 group follows the same pair pattern. The names mix two forms, some with an
        ''' underscore before Trust and some without. Each property must be matched to bridator exact
        ''' Column member, because a near-miss name would compile against a different column
        ''' only if that column exists.
        ''' </summary>
        Public Property L4Redd() As Int64
            Get
                ' L4Redd and L4Redd_Trust are separate cells, so setting one leaves the other as
                ' it was.
                Return GetFieldlong(Me(dt760_042.L4ReddColumn), dt760_042.L4ReddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_042.L4ReddColumn), Value, dt760_042.L4ReddColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property L4Redd(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_042.L4ReddColumn), dt760_042.L4ReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The underscore spelling here must match L4Redd_TrustColumn in all three accessors.
        ''' </summary>
        Public Property L4Redd_Trust() As Int64
            Get
                Return GetFieldlong(Me(dt760_042.L4Redd_TrustColumn), dt760_042.L4Redd_TrustColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_042.L4Redd_TrustColumn), Value, dt760_042.L4Redd_TrustColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property L4Redd_Trust(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_042.L4Redd_TrustColumn), dt760_042.L4Redd_TrustColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L4Fondi pairs with L4FondiTrust, which is written without an underscore, unlike
        ''' L4Redd_Trust just above.
        ''' </summary>
        Public Property L4Fondi() As Int64
            Get
                Return GetFieldlong(Me(dt760_042.L4FondiColumn), dt760_042.L4FondiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_042.L4FondiColumn), Value, dt760_042.L4FondiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property L4Fondi(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_042.L4FondiColumn), dt760_042.L4FondiColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Both accessors here must reference L4FondiTrustColumn. An accessor pointing at
        ''' L4FondiColumn instead would still compile, so each pair needs all of its references
        ''' checked.
        ''' </summary>
        Public Property L4FondiTrust() As Int64
            Get
                Return GetFieldlong(Me(dt760_042.L4FondiTrustColumn), dt760_042.L4FondiTrustColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_042.L4FondiTrustColumn), Value, dt760_042.L4FondiTrustColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property L4FondiTrust(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_042.L4FondiTrustColumn), dt760_042.L4FondiTrustColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' L4CredEstero holds a signed Int64 like the other amounts. Reading it with True or False
        ''' changes only the flag GetFieldlong receives, never which column is read.
        ''' </summary>
        Public Property L4CredEstero() As Int64
            Get
                Return GetFieldlong(Me(dt760_042.L4CredEsteroColumn), dt760_042.L4CredEsteroColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_042.L4CredEsteroColumn), Value, dt760_042.L4CredEsteroColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property L4CredEstero(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_042.L4CredEsteroColumn), dt760_042.L4CredEsteroColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The Trust partner of L4CredEstero is written without an underscore.
        ''' </summary>
        Public Property L4CredEsteroTrust() As Int64
            Get
                Return GetFieldlong(Me(dt760_042.L4CredEsteroTrustColumn), dt760_042.L4CredEsteroTrustColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_042.L4CredEsteroTrustColumn), Value, dt760_042.L4CredEsteroTrustColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property L4CredEsteroTrust(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_042.L4CredEsteroTrustColumn), dt760_042.L4CredEsteroTrustColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The order in which these properties are declared has no effect at run time. Each
        ''' property finds its cell only through its own Column member.
        ''' </summary>
        Public Property L4Rit() As Int64
            Get
                Return GetFieldlong(Me(dt760_042.L4RitColumn), dt760_042.L4RitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_042.L4RitColumn), Value, dt760_042.L4RitColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property L4Rit(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_042.L4RitColumn), dt760_042.L4RitColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' This pair uses the underscore spelling, matching L4Rit_TrustColumn.
        ''' </summary>
        Public Property L4Rit_Trust() As Int64
            Get
                Return GetFieldlong(Me(dt760_042.L4Rit_TrustColumn), dt760_042.L4Rit_TrustColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_042.L4Rit_TrustColumn), Value, dt760_042.L4Rit_TrustColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property L4Rit_Trust(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_042.L4Rit_TrustColumn), dt760_042.L4Rit_TrustColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' L4EccImp is the only L4 amount without a Trust partner, so code that walks the L4 pairs
        ''' has to handle it on its own.
        ''' </summary>
        Public Property L4EccImp() As Int64
            Get
                Return GetFieldlong(Me(dt760_042.L4EccImpColumn), dt760_042.L4EccImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_042.L4EccImpColumn), Value, dt760_042.L4EccImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property L4EccImp(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_042.L4EccImpColumn), dt760_042.L4EccImpColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' L4AltriCred and L4AltriCred_Trust use the underscore form, like the Redd and Rit pairs.
        ''' </summary>
        Public Property L4AltriCred() As Int64
            Get
                Return GetFieldlong(Me(dt760_042.L4AltriCredColumn), dt760_042.L4AltriCredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_042.L4AltriCredColumn), Value, dt760_042.L4AltriCredColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property L4AltriCred(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_042.L4AltriCredColumn), dt760_042.L4AltriCredColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property L4AltriCred_Trust() As Int64
            Get
                Return GetFieldlong(Me(dt760_042.L4AltriCred_TrustColumn), dt760_042.L4AltriCred_TrustColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_042.L4AltriCred_TrustColumn), Value, dt760_042.L4AltriCred_TrustColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property L4AltriCred_Trust(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_042.L4AltriCred_TrustColumn), dt760_042.L4AltriCred_TrustColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' L4AccVers is the last L4 amount and pairs with L4AccVersTrust, which has no underscore.
        ''' </summary>
        Public Property L4AccVers() As Int64
            Get
                Return GetFieldlong(Me(dt760_042.L4AccVersColumn), dt760_042.L4AccVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_042.L4AccVersColumn), Value, dt760_042.L4AccVersColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property L4AccVers(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_042.L4AccVersColumn), dt760_042.L4AccVersColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property L4AccVersTrust() As Int64
            Get
                Return GetFieldlong(Me(dt760_042.L4AccVersTrustColumn), dt760_042.L4AccVersTrustColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_042.L4AccVersTrustColumn), Value, dt760_042.L4AccVersTrustColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like every flagged overload, this one is read-only. A caller that has a bolNegative
        ''' value must still write through L4AccVersTrust without arguments.
        ''' </summary>
        Public ReadOnly Property L4AccVersTrust(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_042.L4AccVersTrustColumn), dt760_042.L4AccVersTrustColumn.ColumnName, bolNegative)
            End Get
        End Property


    End Class

End Class
