' Exposes the columns of one row of the 760_358 table as typed properties on the nested row class,
' and passes every read and write to helpers of the base row type. Getters read the raw cell
' through the row's indexer with the column object. They pass it, with the column name, to
' GetFieldString for code columns or to GetFieldlong for Int64 amount columns. Setters hand the
' cell, the new value and the column name to SetField, so conversion and checks live in the base
' class and are not repeated here. Every read-write Int64 property passes False as GetFieldlong's
' third argument, while each read-only overload forwards the caller's bolNegative.
Partial Public Class ds760_358
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_358Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The bolNegative flag is forwarded untouched, and what it does to the returned Int64 is
        ''' decided inside GetFieldlong, so two calls that differ only in the flag may return
        ''' different values for the same stored cell.
        ''' </summary>
        Public ReadOnly Property G8_RimFinaliArt92(ByVal bolNegative As Boolean) As Int64
            Get
                ' Each call names the column twice: once as the column object and once through bridator
                ' ColumnName. When copying an accessor for a new field, change both so they still
                ' point to the same column.
                Return GetFieldlong(Me(Me.dt760_358.G8_RimFinaliArt92Column), dt760_358.G8_RimFinaliArt92Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' G9_RimFinaliArt93 has both forms: this read-write property and the bolNegative overload
        ''' below it. Because this getter hard-codes False, row.G9_RimFinaliArt93 and
        ''' row.G9_RimFinaliArt93(False) make the same GetFieldlong call and return the same value.
        ''' </summary>
        Public Property G9_RimFinaliArt93() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_358.G9_RimFinaliArt93Column), dt760_358.G9_RimFinaliArt93Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Writes go through SetField instead of assigning Me(column) directly, so whatever
                ' conversion or checks SetField applies also cover this column. No setter takes
                ' bolNegative, so the flag only affects reads.
                SetField(Me(Me.dt760_358.G9_RimFinaliArt93Column), value, dt760_358.G9_RimFinaliArt93Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic accepts this overload beside the parameterless property because the
        ''' parameter lists differ. The compiler picks one by whether an argument is given, so
        ''' G9_RimFinaliArt93(True) resolves here and G9_RimFinaliArt93 resolves to the read-write
        ''' property.
        ''' </summary>
        Public ReadOnly Property G9_RimFinaliArt93(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_358.G9_RimFinaliArt93Column), dt760_358.G9_RimFinaliArt93Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code columns go through GetFieldString and have no bolNegative overload, because in this
        ''' class the flag is only ever passed to GetFieldlong.
        ''' </summary>
        Public Property G10_VarAumCod01() As String
            Get
                Return GetFieldString(Me(Me.dt760_358.G10_VarAumCod01Column), dt760_358.G10_VarAumCod01Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The String setter uses the same SetField as the Int64 setters, so one base
                ' method receives both value types. Nothing here trims or validates the code
                ' before handing it over.
                SetField(Me(Me.dt760_358.G10_VarAumCod01Column), value, dt760_358.G10_VarAumCod01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' G10_VarAumVal01 follows G10_VarAumCod01 in column order, and each code is kept in its
        ''' own text column, separate from the Int64 amount that comes after it.
        ''' </summary>
        Public Property G10_VarAumVal01() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_358.G10_VarAumVal01Column), dt760_358.G10_VarAumVal01Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_358.G10_VarAumVal01Column), value, dt760_358.G10_VarAumVal01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload has the same shape as the one for G9_RimFinaliArt93. Passing False
        ''' reproduces the parameterless getter exactly, while passing True leaves the result to
        ''' GetFieldlong's handling of the flag.
        ''' </summary>
        Public ReadOnly Property G10_VarAumVal01(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_358.G10_VarAumVal01Column), dt760_358.G10_VarAumVal01Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G10_VarAumCod02() As String
            Get
                Return GetFieldString(Me(Me.dt760_358.G10_VarAumCod02Column), dt760_358.G10_VarAumCod02Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_358.G10_VarAumCod02Column), value, dt760_358.G10_VarAumCod02Column.ColumnName)
            End Set
        End Property

        Public Property G10_VarAumVal02() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_358.G10_VarAumVal02Column), dt760_358.G10_VarAumVal02Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_358.G10_VarAumVal02Column), value, dt760_358.G10_VarAumVal02Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G10_VarAumVal02(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_358.G10_VarAumVal02Column), dt760_358.G10_VarAumVal02Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' G10_VarAumCod03 is followed by G10_AlloggiSociali, a named amount rather than a numbered
        ''' VarAumVal column. The same code-then-named-amount order recurs after Cod08, Cod09, Cod10
        ''' and Cod11, while Cod12 is followed by the numbered G10_VarAumVal12.
        ''' </summary>
        Public Property G10_VarAumCod03() As String
            Get
                Return GetFieldString(Me(Me.dt760_358.G10_VarAumCod03Column), dt760_358.G10_VarAumCod03Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_358.G10_VarAumCod03Column), value, dt760_358.G10_VarAumCod03Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every read-write Int64 property here, this getter passes False. A caller who wants
        ''' the bolNegative behaviour must call the overload below with True.
        ''' </summary>
        Public Property G10_AlloggiSociali() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_358.G10_AlloggiSocialiColumn), dt760_358.G10_AlloggiSocialiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_358.G10_AlloggiSocialiColumn), value, dt760_358.G10_AlloggiSocialiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G10_AlloggiSociali(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_358.G10_AlloggiSocialiColumn), dt760_358.G10_AlloggiSocialiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G10_VarAumCod04() As String
            Get
                Return GetFieldString(Me(Me.dt760_358.G10_VarAumCod04Column), dt760_358.G10_VarAumCod04Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_358.G10_VarAumCod04Column), value, dt760_358.G10_VarAumCod04Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' When adding an amount column, copy both the read-write property and its bolNegative
        ''' overload together. Change every column reference in the getter, the setter and the
        ''' overload so that all three address the same cell.
        ''' </summary>
        Public Property G10_VarAumVal04() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_358.G10_VarAumVal04Column), dt760_358.G10_VarAumVal04Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_358.G10_VarAumVal04Column), value, dt760_358.G10_VarAumVal04Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G10_VarAumVal04(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_358.G10_VarAumVal04Column), dt760_358.G10_VarAumVal04Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G10_VarAumCod06() As String
            Get
                Return GetFieldString(Me(Me.dt760_358.G10_VarAumCod06Column), dt760_358.G10_VarAumCod06Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_358.G10_VarAumCod06Column), value, dt760_358.G10_VarAumCod06Column.ColumnName)
            End Set
        End Property

        Public Property G10_VarAumVal06() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_358.G10_VarAumVal06Column), dt760_358.G10_VarAumVal06Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_358.G10_VarAumVal06Column), value, dt760_358.G10_VarAumVal06Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G10_VarAumVal06(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_358.G10_VarAumVal06Column), dt760_358.G10_VarAumVal06Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G10_VarAumCod08() As String
            Get
                Return GetFieldString(Me(Me.dt760_358.G10_VarAumCod08Column), dt760_358.G10_VarAumCod08Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_358.G10_VarAumCod08Column), value, dt760_358.G10_VarAumCod08Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' G10_UtiliSoggEstero differs from the numbered VarAumVal accessors only in its name. Its
        ''' read path through GetFieldlong and its write path through SetField are identical to
        ''' theirs.
        ''' </summary>
        Public Property G10_UtiliSoggEstero() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_358.G10_UtiliSoggEsteroColumn), dt760_358.G10_UtiliSoggEsteroColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_358.G10_UtiliSoggEsteroColumn), value, dt760_358.G10_UtiliSoggEsteroColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G10_UtiliSoggEstero(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_358.G10_UtiliSoggEsteroColumn), dt760_358.G10_UtiliSoggEsteroColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G10_VarAumCod09() As String
            Get
                Return GetFieldString(Me(Me.dt760_358.G10_VarAumCod09Column), dt760_358.G10_VarAumCod09Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_358.G10_VarAumCod09Column), value, dt760_358.G10_VarAumCod09Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' G10_RedditoDaTrust follows code G10_VarAumCod09 and keeps the usual pair: a read-write
        ''' property fixed at False and a read-only overload that takes the flag.
        ''' </summary>
        Public Property G10_RedditoDaTrust() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_358.G10_RedditoDaTrustColumn), dt760_358.G10_RedditoDaTrustColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_358.G10_RedditoDaTrustColumn), value, dt760_358.G10_RedditoDaTrustColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G10_RedditoDaTrust(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_358.G10_RedditoDaTrustColumn), dt760_358.G10_RedditoDaTrustColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G10_VarAumCod10() As String
            Get
                Return GetFieldString(Me(Me.dt760_358.G10_VarAumCod10Column), dt760_358.G10_VarAumCod10Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_358.G10_VarAumCod10Column), value, dt760_358.G10_VarAumCod10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' G10_RecRetiImprese follows code G10_VarAumCod10. Its getter and setter both use
        ''' dt760_358.G10_RecRetiImpreseColumn, which keeps read and write on the same cell.
        ''' </summary>
        Public Property G10_RecRetiImprese() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_358.G10_RecRetiImpreseColumn), dt760_358.G10_RecRetiImpreseColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_358.G10_RecRetiImpreseColumn), value, dt760_358.G10_RecRetiImpreseColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G10_RecRetiImprese(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_358.G10_RecRetiImpreseColumn), dt760_358.G10_RecRetiImpreseColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G10_VarAumCod11() As String
            Get
                Return GetFieldString(Me(Me.dt760_358.G10_VarAumCod11Column), dt760_358.G10_VarAumCod11Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_358.G10_VarAumCod11Column), value, dt760_358.G10_VarAumCod11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' G10_PlusvResidenzaEs is the named amount after G10_VarAumCod11, and it is the last of
        ''' the named amounts before the numbered pattern resumes.
        ''' </summary>
        Public Property G10_PlusvResidenzaEs() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_358.G10_PlusvResidenzaEsColumn), dt760_358.G10_PlusvResidenzaEsColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_358.G10_PlusvResidenzaEsColumn), value, dt760_358.G10_PlusvResidenzaEsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G10_PlusvResidenzaEs(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_358.G10_PlusvResidenzaEsColumn), dt760_358.G10_PlusvResidenzaEsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property G10_VarAumCod12() As String
            Get
                Return GetFieldString(Me(Me.dt760_358.G10_VarAumCod12Column), dt760_358.G10_VarAumCod12Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_358.G10_VarAumCod12Column), value, dt760_358.G10_VarAumCod12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' G10_VarAumVal12 pairs with code G10_VarAumCod12 in the numbered style again. Its setter
        ''' stores through SetField exactly as the Val01, Val02, Val04 and Val06 setters do.
        ''' </summary>
        Public Property G10_VarAumVal12() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_358.G10_VarAumVal12Column), dt760_358.G10_VarAumVal12Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_358.G10_VarAumVal12Column), value, dt760_358.G10_VarAumVal12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' For example, G10_VarAumVal12(False) and G10_VarAumVal12 call GetFieldlong with the same
        ''' three arguments, so any difference between reads of this column can only come from
        ''' passing True here.
        ''' </summary>
        Public ReadOnly Property G10_VarAumVal12(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_358.G10_VarAumVal12Column), dt760_358.G10_VarAumVal12Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' G10_VarAumCod13 closes the row class with a string get/set pair and, like every other
        ''' code column here, has no bolNegative overload.
        ''' </summary>
        Public Property G10_VarAumCod13() As String
            Get
                Return GetFieldString(Me(Me.dt760_358.G10_VarAumCod13Column), dt760_358.G10_VarAumCod13Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_358.G10_VarAumCod13Column), value, dt760_358.G10_VarAumCod13Column.ColumnName)
            End Set
        End Property


    End Class
End Class
