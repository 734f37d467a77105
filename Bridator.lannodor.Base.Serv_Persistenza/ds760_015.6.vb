' Adds typed accessors to the dataset's row class, each tied to one column of dt760_015. Every
' getter fetches the row's cell with Me.Item and the column object. It passes that cell and the
' column's name to the inherited GetFieldlong, GetFieldShort or GetFieldDec helper. Every setter
' hands the new value and the same name to SetField. Long and Decimal columns also get a read-only
' overload taking bolNegative, which passes the flag on as a third argument. The accessors hold no
' fields of their own, so no call depends on another having run first.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_015
    Inherits DataSetBase

    Partial Public Class _760_015Row
        Inherits DataRowBase

        ''' <summary>
        ''' The flag is passed on unchanged as the third argument, so whatever True or False changes
        ''' in the returned Long is decided inside GetFieldlong, not here.
        ''' </summary>
        Public ReadOnly Property E19(ByVal bolNegative As Boolean) As Long
            Get
                ' Me.Item is given the column object, so the cell lookup follows the column
                ' itself, while the ColumnName string is only an argument for the helper.
                Return GetFieldlong(Me.Item(dt760_015.E19Column), dt760_015.E19Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Getter and setter both resolve the cell through E20Column, so a value set here is what
        ''' the next get reads back, after whatever conversion the helpers apply.
        ''' </summary>
        Public Property E20() As Long
            Get
                ' Each call passes both the column and bridator ColumnName. When copying an accessor
                ' for a new box, change both together, or the accessor will read one column while
                ' naming another.
                Return GetFieldlong(Me.Item(dt760_015.E20Column), dt760_015.E20Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' The value is typed Long, so fractional amounts must be converted before
                ' assignment; where implicit narrowing is allowed, VB rounds halves to even, so
                ' 2.5 stores 2 and 3.5 stores 4.
                SetField(Me.Item(dt760_015.E20Column), value, dt760_015.E20Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload resolution picks this form only when a Boolean argument is given: E20 uses the
        ''' two-argument getter, E20(True) the three-argument one, and this form cannot be assigned
        ''' to.
        ''' </summary>
        Public ReadOnly Property E20(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_015.E20Column), dt760_015.E20Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' E21 through E24 repeat the same pair as E20, a read/write Long and a read-only flag
        ''' overload, differing only in the column they use.
        ''' </summary>
        Public Property E21() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_015.E21Column), dt760_015.E21Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' SetField is given the column name as well as the cell, keeping it in step with
                ' the getter above.
                SetField(Me.Item(dt760_015.E21Column), value, dt760_015.E21Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E21(ByVal bolNegative As Boolean) As Long
            Get
                ' With bolNegative set to False, the read still goes through the three-argument
                ' GetFieldlong call rather than the plain E21 getter.
                Return GetFieldlong(Me.Item(dt760_015.E21Column), dt760_015.E21Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Renaming or replacing E22Column means updating every reference below, in the getter, the
        ''' setter and the overload, or they will point at different columns.
        ''' </summary>
        Public Property E22() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_015.E22Column), dt760_015.E22Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_015.E22Column), value, dt760_015.E22Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like every overload with bolNegative, this has a Get block only, so writes to E22 go
        ''' through the parameterless property above.
        ''' </summary>
        Public ReadOnly Property E22(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_015.E22Column), dt760_015.E22Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E23 reads and writes only E23Column; the E23Trust accessors below are separate and are
        ''' not updated when E23 changes.
        ''' </summary>
        Public Property E23() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_015.E23Column), dt760_015.E23Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_015.E23Column), value, dt760_015.E23Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Calling E23(True) and E23(False) on the same row gives two separate helper calls, each
        ''' re-reading the cell from Me.Item.
        ''' </summary>
        Public ReadOnly Property E23(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_015.E23Column), dt760_015.E23Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E23Trust is its own column beside E23, not derived from it: setting either one leaves
        ''' the other as it was.
        ''' </summary>
        Public Property E23Trust() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_015.E23TrustColumn), dt760_015.E23TrustColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_015.E23TrustColumn), value, dt760_015.E23TrustColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E23Trust(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_015.E23TrustColumn), dt760_015.E23TrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' E24 follows the same layout as E23, with its own separate Trust column below.
        ''' </summary>
        Public Property E24() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_015.E24Column), dt760_015.E24Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_015.E24Column), value, dt760_015.E24Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E24(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_015.E24Column), dt760_015.E24Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' As with E23Trust, nothing here copies or compares E24 and E24Trust; any link between
        ''' them is up to the calling code.
        ''' </summary>
        Public Property E24Trust() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_015.E24TrustColumn), dt760_015.E24TrustColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_015.E24TrustColumn), value, dt760_015.E24TrustColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E24Trust(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_015.E24TrustColumn), dt760_015.E24TrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' These _17 to _22 columns are Short, so they hold only -32768 to 32767 and, unlike the
        ''' Long and Decimal accessors, get no bolNegative overload.
        ''' </summary>
        Public Property C_GGPeriodo_17() As Short
            Get
                Return GetFieldShort(Me.Item(dt760_015.C_GGPeriodo_17Column), dt760_015.C_GGPeriodo_17Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' A wider value must be narrowed by the caller first: CShort(40000) throws
                ' OverflowException before SetField runs, since 40000 is beyond the Short range.
                SetField(Me.Item(dt760_015.C_GGPeriodo_17Column), value, dt760_015.C_GGPeriodo_17Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Periodo and AnnoSol columns come in pairs for each suffix from _17 to _22. Each column
        ''' is read and set on bridator own, so nothing here keeps a pair consistent.
        ''' </summary>
        Public Property C_GGAnnoSol_17() As Short
            Get
                Return GetFieldShort(Me.Item(dt760_015.C_GGAnnoSol_17Column), dt760_015.C_GGAnnoSol_17Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me.Item(dt760_015.C_GGAnnoSol_17Column), value, dt760_015.C_GGAnnoSol_17Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Suffix _18 repeats the _17 pair with its own two columns; changing one leaves the other
        ''' as it was.
        ''' </summary>
        Public Property C_GGPeriodo_18() As Short
            Get
                Return GetFieldShort(Me.Item(dt760_015.C_GGPeriodo_18Column), dt760_015.C_GGPeriodo_18Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me.Item(dt760_015.C_GGPeriodo_18Column), value, dt760_015.C_GGPeriodo_18Column.ColumnName)
            End Set
        End Property
        Public Property C_GGAnnoSol_18() As Short
            Get
                Return GetFieldShort(Me.Item(dt760_015.C_GGAnnoSol_18Column), dt760_015.C_GGAnnoSol_18Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me.Item(dt760_015.C_GGAnnoSol_18Column), value, dt760_015.C_GGAnnoSol_18Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Each suffix uses its own column, so writing C_GGPeriodo_19 does not affect the _18 or
        ''' _20 values.
        ''' </summary>
        Public Property C_GGPeriodo_19() As Short
            Get
                Return GetFieldShort(Me.Item(dt760_015.C_GGPeriodo_19Column), dt760_015.C_GGPeriodo_19Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me.Item(dt760_015.C_GGPeriodo_19Column), value, dt760_015.C_GGPeriodo_19Column.ColumnName)
            End Set
        End Property
        Public Property C_GGAnnoSol_19() As Short
            Get
                Return GetFieldShort(Me.Item(dt760_015.C_GGAnnoSol_19Column), dt760_015.C_GGAnnoSol_19Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me.Item(dt760_015.C_GGAnnoSol_19Column), value, dt760_015.C_GGAnnoSol_19Column.ColumnName)
            End Set
        End Property
        Public Property C_GGPeriodo_20() As Short
            Get
                Return GetFieldShort(Me.Item(dt760_015.C_GGPeriodo_20Column), dt760_015.C_GGPeriodo_20Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me.Item(dt760_015.C_GGPeriodo_20Column), value, dt760_015.C_GGPeriodo_20Column.ColumnName)
            End Set
        End Property
        Public Property C_GGAnnoSol_20() As Short
            Get
                Return GetFieldShort(Me.Item(dt760_015.C_GGAnnoSol_20Column), dt760_015.C_GGAnnoSol_20Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me.Item(dt760_015.C_GGAnnoSol_20Column), value, dt760_015.C_GGAnnoSol_20Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Short reads go through GetFieldShort, which gets the same two arguments as the Long
        ''' helper: the cell and the column name.
        ''' </summary>
        Public Property C_GGPeriodo_21() As Short
            Get
                Return GetFieldShort(Me.Item(dt760_015.C_GGPeriodo_21Column), dt760_015.C_GGPeriodo_21Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me.Item(dt760_015.C_GGPeriodo_21Column), value, dt760_015.C_GGPeriodo_21Column.ColumnName)
            End Set
        End Property
        Public Property C_GGAnnoSol_21() As Short
            Get
                Return GetFieldShort(Me.Item(dt760_015.C_GGAnnoSol_21Column), dt760_015.C_GGAnnoSol_21Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me.Item(dt760_015.C_GGAnnoSol_21Column), value, dt760_015.C_GGAnnoSol_21Column.ColumnName)
            End Set
        End Property
        Public Property C_GGPeriodo_22() As Short
            Get
                Return GetFieldShort(Me.Item(dt760_015.C_GGPeriodo_22Column), dt760_015.C_GGPeriodo_22Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me.Item(dt760_015.C_GGPeriodo_22Column), value, dt760_015.C_GGPeriodo_22Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The _22 pair is the last of the Short columns here; the accessors after it switch to
        ''' Decimal.
        ''' </summary>
        Public Property C_GGAnnoSol_22() As Short
            Get
                Return GetFieldShort(Me.Item(dt760_015.C_GGAnnoSol_22Column), dt760_015.C_GGAnnoSol_22Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me.Item(dt760_015.C_GGAnnoSol_22Column), value, dt760_015.C_GGAnnoSol_22Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Decimal keeps fractional amounts such as 10.25 exactly, which the Long accessors above
        ''' cannot hold; conversion from the stored cell is left to GetFieldDec.
        ''' </summary>
        Public Property C_Cos5_17() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_015.C_Cos5_17Column), dt760_015.C_Cos5_17Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(dt760_015.C_Cos5_17Column), value, dt760_015.C_Cos5_17Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Decimal counterpart of the flag overloads: bolNegative reaches GetFieldDec as its third
        ''' argument, and there is no setter in this form.
        ''' </summary>
        Public ReadOnly Property C_Cos5_17(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_015.C_Cos5_17Column), dt760_015.C_Cos5_17Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C_Spe5_17() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_015.C_Spe5_17Column), dt760_015.C_Spe5_17Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(dt760_015.C_Spe5_17Column), value, dt760_015.C_Spe5_17Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_Spe5_17(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_015.C_Spe5_17Column), dt760_015.C_Spe5_17Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' C_Ded5_17 is stored in its own column; nothing here derives it from C_Cos5_17 or
        ''' C_Spe5_17.
        ''' </summary>
        Public Property C_Ded5_17() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_015.C_Ded5_17Column), dt760_015.C_Ded5_17Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(dt760_015.C_Ded5_17Column), value, dt760_015.C_Ded5_17Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_Ded5_17(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_015.C_Ded5_17Column), dt760_015.C_Ded5_17Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' C_Res5_17 is set directly like the other three _17 Decimals, so any arithmetic link
        ''' among them must be kept by the code that assigns them.
        ''' </summary>
        Public Property C_Res5_17() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_015.C_Res5_17Column), dt760_015.C_Res5_17Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(dt760_015.C_Res5_17Column), value, dt760_015.C_Res5_17Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_Res5_17(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flag read of C_Res5_17 uses the same cell as the plain getter above,
                ' differing only in the extra argument passed to GetFieldDec.
                Return GetFieldDec(Me.Item(dt760_015.C_Res5_17Column), dt760_015.C_Res5_17Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
