' Adds typed accessors to the nested row class of the partial ds760_003 data set, for dimensions
' numbered 14 to 22 and 24 to 26. Each dimension pairs a String code property with a Long value
' property, and most of them also have a read-only Long overload that takes a Boolean flag. Every
' accessor indexes the row with a column object taken from dt760_003, then hands the cell to
' GetFieldString, GetFieldlong or SetField from DataRowBase. No accessor keeps state of its own,
' so calls can come in any order and each accessor names only its own column.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_003
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _760_003Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' Each dimension keeps bridator code and bridator value in two separate columns of the same row,
        ''' paired only by the number in the name. Nothing here keeps a code and bridator value
        ''' consistent, so writing one leaves the other as it was.
        ''' </summary>
        Public Property VarDimCod14() As String
            Get
                ' GetFieldString is handed the raw cell object read through the row's default
                ' indexer, so how an empty or null cell turns into a String is decided inside that
                ' helper, not in this getter.
                Return GetFieldString(Me(dt760_003.VarDimCod14Column), dt760_003.VarDimCod14Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The typed column object picks the cell, so renaming the column does not
                ' break this line. The name is passed as bridator own argument.
                SetField(Me(dt760_003.VarDimCod14Column), value, dt760_003.VarDimCod14Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the parameterless form of the value accessor. It reads with the flag fixed at
        ''' False, so row.VarDimVal14 and row.VarDimVal14(False) make the same GetFieldlong call on
        ''' the same cell.
        ''' </summary>
        Public Property VarDimVal14() As Long
            Get
                ' The hard-coded False is what keeps the parameterless getter equal to the
                ' overload called with False. Changing this literal would make the two forms
                ' disagree for the same cell.
                Return GetFieldlong(Me(dt760_003.VarDimVal14Column), dt760_003.VarDimVal14Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter has no flag. There is one writable path per value column, and the
                ' Long is passed to SetField as given, with no sign change made here.
                SetField(Me(dt760_003.VarDimVal14Column), value, dt760_003.VarDimVal14Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB picks between this overload and the parameterless VarDimVal14 by argument count, so
        ''' row.VarDimVal14(True) resolves here. Because this form is ReadOnly, an assignment such
        ''' as row.VarDimVal14(True) = 5 does not compile, and writes must go through the
        ''' parameterless form.
        ''' </summary>
        Public ReadOnly Property VarDimVal14(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's Boolean passes straight through to GetFieldlong. With True or False
                ' the same column and cell are read, so only what the helper does with the flag
                ' can make the results differ.
                Return GetFieldlong(Me(dt760_003.VarDimVal14Column), dt760_003.VarDimVal14Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Dimension 15 repeats the dimension 14 pattern exactly, and only the column objects
        ''' change. When copying or renumbering a block, rename every column reference in each
        ''' accessor, both the indexer key and the ColumnName argument.
        ''' </summary>
        Public Property VarDimCod15() As String
            Get
                Return GetFieldString(Me(dt760_003.VarDimCod15Column), dt760_003.VarDimCod15Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Both arguments in this call must come from VarDimCod15Column. Mixing the column
                ' object of one dimension with the name of another would give SetField a
                ' mismatched cell and name.
                SetField(Me(dt760_003.VarDimCod15Column), value, dt760_003.VarDimCod15Column.ColumnName)
            End Set
        End Property
        Public Property VarDimVal15() As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarDimVal15Column), dt760_003.VarDimVal15Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.VarDimVal15Column), value, dt760_003.VarDimVal15Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDimVal15(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarDimVal15Column), dt760_003.VarDimVal15Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property VarDimCod16() As String
            Get
                ' Code getters pass no flag, unlike the value getters; GetFieldString takes only
                ' the cell and its column name.
                Return GetFieldString(Me(dt760_003.VarDimCod16Column), dt760_003.VarDimCod16Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_003.VarDimCod16Column), value, dt760_003.VarDimCod16Column.ColumnName)
            End Set
        End Property
        Public Property VarDimVal16() As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarDimVal16Column), dt760_003.VarDimVal16Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.VarDimVal16Column), value, dt760_003.VarDimVal16Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDimVal16(ByVal bolNegative As Boolean) As Long
            Get
                ' Each of these flagged overloads calls GetFieldlong directly instead of going
                ' through a shared helper in this class. A change to GetFieldlong's parameters
                ' therefore has to be repeated at every call site in this file.
                Return GetFieldlong(Me(dt760_003.VarDimVal16Column), dt760_003.VarDimVal16Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod17() As String
            Get
                Return GetFieldString(Me(dt760_003.VarDimCod17Column), dt760_003.VarDimCod17Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_003.VarDimCod17Column), value, dt760_003.VarDimCod17Column.ColumnName)
            End Set
        End Property
        Public Property VarDimVal17() As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarDimVal17Column), dt760_003.VarDimVal17Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.VarDimVal17Column), value, dt760_003.VarDimVal17Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDimVal17(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarDimVal17Column), dt760_003.VarDimVal17Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property VarDimCod18() As String
            Get
                Return GetFieldString(Me(dt760_003.VarDimCod18Column), dt760_003.VarDimCod18Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_003.VarDimCod18Column), value, dt760_003.VarDimCod18Column.ColumnName)
            End Set
        End Property
        Public Property VarDimVal18() As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarDimVal18Column), dt760_003.VarDimVal18Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.VarDimVal18Column), value, dt760_003.VarDimVal18Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDimVal18(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarDimVal18Column), dt760_003.VarDimVal18Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property VarDimCod19() As String
            Get
                Return GetFieldString(Me(dt760_003.VarDimCod19Column), dt760_003.VarDimCod19Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The code string is not checked before SetField. A Nothing, empty or overlong
                ' string reaches the helper unchanged, and any check on it happens there.
                SetField(Me(dt760_003.VarDimCod19Column), value, dt760_003.VarDimCod19Column.ColumnName)
            End Set
        End Property
        Public Property VarDimVal19() As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarDimVal19Column), dt760_003.VarDimVal19Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.VarDimVal19Column), value, dt760_003.VarDimVal19Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDimVal19(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarDimVal19Column), dt760_003.VarDimVal19Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property VarDimCod20() As String
            Get
                Return GetFieldString(Me(dt760_003.VarDimCod20Column), dt760_003.VarDimCod20Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_003.VarDimCod20Column), value, dt760_003.VarDimCod20Column.ColumnName)
            End Set
        End Property
        Public Property VarDimVal20() As Long
            Get
                ' The getter and setter of VarDimVal20 use the same column object, so a write here
                ' lands in the cell that this getter reads. Any conversion applied by SetField or
                ' GetFieldlong decides what comes back.
                Return GetFieldlong(Me(dt760_003.VarDimVal20Column), dt760_003.VarDimVal20Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.VarDimVal20Column), value, dt760_003.VarDimVal20Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDimVal20(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarDimVal20Column), dt760_003.VarDimVal20Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property VarDimCod21() As String
            Get
                Return GetFieldString(Me(dt760_003.VarDimCod21Column), dt760_003.VarDimCod21Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_003.VarDimCod21Column), value, dt760_003.VarDimCod21Column.ColumnName)
            End Set
        End Property
        Public Property VarDimVal21() As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarDimVal21Column), dt760_003.VarDimVal21Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.VarDimVal21Column), value, dt760_003.VarDimVal21Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDimVal21(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarDimVal21Column), dt760_003.VarDimVal21Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property VarDimCod22() As String
            Get
                Return GetFieldString(Me(dt760_003.VarDimCod22Column), dt760_003.VarDimCod22Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_003.VarDimCod22Column), value, dt760_003.VarDimCod22Column.ColumnName)
            End Set
        End Property
        Public Property VarDimVal22() As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarDimVal22Column), dt760_003.VarDimVal22Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.VarDimVal22Column), value, dt760_003.VarDimVal22Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDimVal22(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is not kept anywhere in this class, and each call supplies it afresh. A
                ' caller's earlier use of row.VarDimVal22(True) has no effect on a later
                ' parameterless read.
                Return GetFieldlong(Me(dt760_003.VarDimVal22Column), dt760_003.VarDimVal22Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The same three accessors repeat for this dimension, each bound to bridator own column of
        ''' the same table reference.
        ''' </summary>
        Public Property VarDimCod24() As String
            Get
                Return GetFieldString(Me(dt760_003.VarDimCod24Column), dt760_003.VarDimCod24Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_003.VarDimCod24Column), value, dt760_003.VarDimCod24Column.ColumnName)
            End Set
        End Property
        Public Property VarDimVal24() As Long
            Get
                ' The property type is Long, so any value assigned here is converted to Long by
                ' the language before SetField is called.
                Return GetFieldlong(Me(dt760_003.VarDimVal24Column), dt760_003.VarDimVal24Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.VarDimVal24Column), value, dt760_003.VarDimVal24Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDimVal24(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarDimVal24Column), dt760_003.VarDimVal24Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property VarDimCod25() As String
            Get
                Return GetFieldString(Me(dt760_003.VarDimCod25Column), dt760_003.VarDimCod25Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_003.VarDimCod25Column), value, dt760_003.VarDimCod25Column.ColumnName)
            End Set
        End Property
        Public Property VarDimVal25() As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarDimVal25Column), dt760_003.VarDimVal25Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.VarDimVal25Column), value, dt760_003.VarDimVal25Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDimVal25(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarDimVal25Column), dt760_003.VarDimVal25Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Dimension 26 has the same code accessor as the others. After it comes only the
        ''' read-write value property, so VarDimVal26 has no flagged overload to call with a
        ''' Boolean.
        ''' </summary>
        Public Property VarDimCod26() As String
            Get
                Return GetFieldString(Me(dt760_003.VarDimCod26Column), dt760_003.VarDimCod26Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_003.VarDimCod26Column), value, dt760_003.VarDimCod26Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This value column, like the others, is read with False as the flag and written
        ''' through SetField with bridator typed column.
        ''' </summary>
        Public Property VarDimVal26() As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarDimVal26Column), dt760_003.VarDimVal26Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField is called with a Long here and with a String in the code setters. Which
                ' overload or conversion handles each type is settled in the base class, not in
                ' this file.
                SetField(Me(dt760_003.VarDimVal26Column), value, dt760_003.VarDimVal26Column.ColumnName)
            End Set
        End Property

    End Class

End Class
