' Wraps one row of the 760_027 table in typed Int64 accessors, one pair per column. Each column
' gets a read/write property that sends reads to GetFieldlong and writes to SetField of
' DataRowBase. It also gets a read-only overload that takes bolNegative and hands it to a
' three-argument GetFieldlong. Every accessor reaches its column through dt760_027, the table that
' owns the row, and passes both the current cell value and that column's name, so conversion and
' sign handling happen in the base class, not here. No accessor calls another, so they can be used
' in any order. With Option Strict Off, any narrowing from the Object returned by the row indexer
' to the parameter types of those base methods happens at run time, and a value that cannot
' convert fails then rather than at compile time.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Math
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

#Region "760_027Row"

    Partial Public Class _760_027Row
        Inherits DataRowBase

        ''' <summary>
        ''' N25DiCuiAbruzzo is declared here only in its flagged read-only form. The flag goes to
        ''' GetFieldlong unchanged, so each caller picks the sign behaviour per read, and nothing in
        ''' this property alters it.
        ''' </summary>
        Public ReadOnly Property N25DiCuiAbruzzo(ByVal bolNegative As Boolean) As Int64
            Get
                ' Me(column) is the DataRow indexer keyed by the DataColumn object, so the cell is
                ' found by column identity in dt760_027. The name taken from ColumnName follows
                ' the table's own definition, not a literal, so it stays in step with the column.
                Return Me.GetFieldlong(Me(Me.dt760_027.N25DiCuiAbruzzoColumn), Me.dt760_027.N25DiCuiAbruzzoColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' VB lets this read/write property share bridator name with the read-only flagged overload
        ''' below because their parameter lists differ. A call such as N25ArtBonus(True) always
        ''' binds to the flagged read, never to a setter.
        ''' </summary>
        Public Property N25ArtBonus() As Int64
            Get
                ' This is the two-argument GetFieldlong, so no flag is passed and the read uses
                ' whatever default the base class applies. The flagged overload two members down
                ' reads the same cell with the flag.
                Return Me.GetFieldlong(Me(Me.dt760_027.N25ArtBonusColumn), Me.dt760_027.N25ArtBonusColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                ' SetField receives the current cell, the new Int64 and the column name. If its
                ' first parameter is ByRef, VB copies the final value back through the row indexer
                ' after the call, which is how N25ArtBonus = 100 would reach the N25ArtBonusColumn
                ' cell. If that parameter is ByVal, the write must happen inside SetField.
                Me.SetField(Me(Me.dt760_027.N25ArtBonusColumn), Value, Me.dt760_027.N25ArtBonusColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload differs from the property above only by its Boolean parameter. Because it
        ''' has no setter, an assignment to N25ArtBonus(flag) does not compile.
        ''' </summary>
        Public ReadOnly Property N25ArtBonus(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25ArtBonusColumn), Me.dt760_027.N25ArtBonusColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N25AltriCrediti() As Int64
            Get
                ' The plain read and the flagged read of N25AltriCrediti both start from the same
                ' N25AltriCreditiColumn cell. A value stored through the setter is therefore the
                ' input to both reads.
                Return Me.GetFieldlong(Me(Me.dt760_027.N25AltriCreditiColumn), Me.dt760_027.N25AltriCreditiColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_027.N25AltriCreditiColumn), Value, Me.dt760_027.N25AltriCreditiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N25AltriCrediti(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25AltriCreditiColumn), Me.dt760_027.N25AltriCreditiColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' For example, after N25DaRS = 500, both N25DaRS() and N25DaRS(True) start from the one
        ''' cell holding 500. Any difference between the two results comes only from how
        ''' GetFieldlong treats the flag.
        ''' </summary>
        Public Property N25DaRS() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25DaRSColumn), Me.dt760_027.N25DaRSColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_027.N25DaRSColumn), Value, Me.dt760_027.N25DaRSColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N25DaRS(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25DaRSColumn), Me.dt760_027.N25DaRSColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The six N25_S25x properties, N25_S251c2 through N25_S256, each map to their own column.
        ''' No one of them reads or writes a neighbour's column.
        ''' </summary>
        Public Property N25_S251c2() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25_S251c2Column), Me.dt760_027.N25_S251c2Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_027.N25_S251c2Column), Value, Me.dt760_027.N25_S251c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N25_S251c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25_S251c2Column), Me.dt760_027.N25_S251c2Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N25_S252() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25_S252Column), Me.dt760_027.N25_S252Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_027.N25_S252Column), Value, Me.dt760_027.N25_S252Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Each read goes back to the row cell on every call, and the class holds no fields of its
        ''' own. A value changed elsewhere in the row is seen by the next read at once.
        ''' </summary>
        Public ReadOnly Property N25_S252(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25_S252Column), Me.dt760_027.N25_S252Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N25_S253() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25_S253Column), Me.dt760_027.N25_S253Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_027.N25_S253Column), Value, Me.dt760_027.N25_S253Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N25_S253(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25_S253Column), Me.dt760_027.N25_S253Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N25_S254() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25_S254Column), Me.dt760_027.N25_S254Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_027.N25_S254Column), Value, Me.dt760_027.N25_S254Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N25_S254(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25_S254Column), Me.dt760_027.N25_S254Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N25_S255() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25_S255Column), Me.dt760_027.N25_S255Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_027.N25_S255Column), Value, Me.dt760_027.N25_S255Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N25_S255(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25_S255Column), Me.dt760_027.N25_S255Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N25_S256() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25_S256Column), Me.dt760_027.N25_S256Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_027.N25_S256Column), Value, Me.dt760_027.N25_S256Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N25_S256(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25_S256Column), Me.dt760_027.N25_S256Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' None of the bonus accessors from N25Bonus to N25SocialBonus is derived from another.
        ''' Each setter writes only its own column, so keeping any totals across them consistent is
        ''' not done here.
        ''' </summary>
        Public Property N25Bonus() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25BonusColumn), Me.dt760_027.N25BonusColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_027.N25BonusColumn), Value, Me.dt760_027.N25BonusColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N25Bonus(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25BonusColumn), Me.dt760_027.N25BonusColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N25SchoolBonus() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25SchoolBonusColumn), Me.dt760_027.N25SchoolBonusColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_027.N25SchoolBonusColumn), Value, Me.dt760_027.N25SchoolBonusColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N25SchoolBonus(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25SchoolBonusColumn), Me.dt760_027.N25SchoolBonusColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N25SportBonus() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25SportBonusColumn), Me.dt760_027.N25SportBonusColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_027.N25SportBonusColumn), Value, Me.dt760_027.N25SportBonusColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N25SportBonus(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25SportBonusColumn), Me.dt760_027.N25SportBonusColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N25BonusBonifica() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25BonusBonificaColumn), Me.dt760_027.N25BonusBonificaColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_027.N25BonusBonificaColumn), Value, Me.dt760_027.N25BonusBonificaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N25BonusBonifica(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25BonusBonificaColumn), Me.dt760_027.N25BonusBonificaColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' SetField is handed this row's cell only. A setter changes this row and no other row of
        ''' dt760_027.
        ''' </summary>
        Public Property N25AlloggiSoc() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25AlloggiSocColumn), Me.dt760_027.N25AlloggiSocColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_027.N25AlloggiSocColumn), Value, Me.dt760_027.N25AlloggiSocColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N25AlloggiSoc(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25AlloggiSocColumn), Me.dt760_027.N25AlloggiSocColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The property name and the column name match one to one, as in N25FondazionBRIDATOR and
        ''' N25FondazionBRIDATORColumn. Renaming the property alone does not change which column it
        ''' binds to.
        ''' </summary>
        Public Property N25FondazionBRIDATOR() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25FondazionBRIDATORColumn), Me.dt760_027.N25FondazionBRIDATORColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_027.N25FondazionBRIDATORColumn), Value, Me.dt760_027.N25FondazionBRIDATORColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N25FondazionBRIDATOR(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25FondazionBRIDATORColumn), Me.dt760_027.N25FondazionBRIDATORColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N25SocialBonus() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25SocialBonusColumn), Me.dt760_027.N25SocialBonusColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_027.N25SocialBonusColumn), Value, Me.dt760_027.N25SocialBonusColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged read of N25SocialBonus has no setter counterpart with a parameter. Writes go
        ''' only through the parameterless N25SocialBonus.
        ''' </summary>
        Public ReadOnly Property N25SocialBonus(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25SocialBonusColumn), Me.dt760_027.N25SocialBonusColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' N25 is read and written as bridator own column like the others. None of the accessors
        ''' shown here recompute it from the other N25 fields.
        ''' </summary>
        Public Property N25() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25Column), Me.dt760_027.N25Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_027.N25Column), Value, Me.dt760_027.N25Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload reads the same N25Column cell as the property above but forwards
        ''' bolNegative. Only the base class decides how the flag changes the returned Int64.
        ''' </summary>
        Public ReadOnly Property N25(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25Column), Me.dt760_027.N25Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' N26L_SezI is the one accessor pair here outside the N25 group. It uses the same
        ''' GetFieldlong and SetField route, bound to N26L_SezIColumn.
        ''' </summary>
        Public Property N26L_SezI() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26L_SezIColumn), Me.dt760_027.N26L_SezIColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_027.N26L_SezIColumn), Value, Me.dt760_027.N26L_SezIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N26L_SezI(ByVal bolNegative As Boolean) As Int64
            Get
                ' As with every flagged read in this class, a False and a True call on an
                ' unchanged row start from the same stored value.
                Return Me.GetFieldlong(Me(Me.dt760_027.N26L_SezIColumn), Me.dt760_027.N26L_SezIColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

#End Region

End Class
