' Typed accessors on the row class of the ds760_184 data set read and write the Z25, Z26 and Z27
' column groups through helpers inherited from DataRowBase. Each getter fetches the cell with the
' row's default indexer, keyed by a column object from dt760_184. It then passes that raw value
' and the column's name to GetFieldDec or GetFieldString. Each setter passes the current cell
' value, the new value and the column name to SetField. Decimal columns also get a read-only
' overload that forwards a bolNegative flag, while their plain getter passes False. No accessor
' holds state of its own, so every read and write goes straight to the row's cells.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_184
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_184Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The Z25, Z26 and Z27 groups repeat one accessor layout, and each group binds only to
        ''' columns with bridator own prefix. An accessor copied between groups needs every column
        ''' reference renamed, in both the indexer and the ColumnName argument.
        ''' </summary>
        Public Property Z25_ImpVers() As Decimal
            Get
                ' The cell is read with the row's default indexer, keyed by the column object
                ' rather than by its name, and the name is passed alongside so GetFieldDec
                ' receives both. Passing False here makes this form the same as calling the
                ' read-only overload with bolNegative set to False.
                Return GetFieldDec(Me(dt760_184.Z25_ImpVersColumn), dt760_184.Z25_ImpVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Me(...) passes the cell's current content as the first argument, ahead of the
                ' new value. SetField receives the old value, the new value and the column name in
                ' that order, so keep this argument order when editing any setter.
                SetField(Me(dt760_184.Z25_ImpVersColumn), Value, dt760_184.Z25_ImpVersColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB picks the overload by argument count. row.Z25_ImpVers reads with False,
        ''' row.Z25_ImpVers(True) reaches this read-only form, and only the parameterless form can
        ''' be assigned to. The flag reaches GetFieldDec unchanged.
        ''' </summary>
        Public ReadOnly Property Z25_ImpVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z25_ImpVersColumn), dt760_184.Z25_ImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Z25_Interessi pairs the same two forms as Z25_ImpVers against its own column. Both forms
        ''' index that one column and differ only in the flag handed to GetFieldDec.
        ''' </summary>
        Public Property Z25_Interessi() As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z25_InteressiColumn), dt760_184.Z25_InteressiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_184.Z25_InteressiColumn), Value, dt760_184.Z25_InteressiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z25_Interessi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z25_InteressiColumn), dt760_184.Z25_InteressiColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' String columns such as Ravvedimento have a single form, since GetFieldString takes no
        ''' sign flag. The getter and setter share one column object.
        ''' </summary>
        Public Property Z25_Ravvedimento() As String
            Get
                Return GetFieldString(Me(dt760_184.Z25_RavvedimentoColumn), dt760_184.Z25_RavvedimentoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_184.Z25_RavvedimentoColumn), Value, dt760_184.Z25_RavvedimentoColumn.ColumnName)
            End Set
        End Property

        Public Property Z25_Note() As String
            Get
                Return GetFieldString(Me(dt760_184.Z25_NoteColumn), dt760_184.Z25_NoteColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_184.Z25_NoteColumn), Value, dt760_184.Z25_NoteColumn.ColumnName)
            End Set
        End Property

        Public Property Z25_CodTrib() As String
            Get
                Return GetFieldString(Me(dt760_184.Z25_CodTribColumn), dt760_184.Z25_CodTribColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_184.Z25_CodTribColumn), Value, dt760_184.Z25_CodTribColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DataVers is typed as String, so no date parsing or formatting happens in this accessor.
        ''' Whatever text a caller assigns is handed to SetField as is, and readers get it back
        ''' through GetFieldString.
        ''' </summary>
        Public Property Z25_DataVers() As String
            Get
                Return GetFieldString(Me(dt760_184.Z25_DataVersColumn), dt760_184.Z25_DataVersColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_184.Z25_DataVersColumn), Value, dt760_184.Z25_DataVersColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Z26 opens with Periodo, Ritenute and CreImp before the columns whose names also occur in
        ''' Z25. In this class that gives Z26 and Z27 nine columns each, against six for Z25.
        ''' </summary>
        Public Property Z26_Periodo() As String
            Get
                Return GetFieldString(Me(dt760_184.Z26_PeriodoColumn), dt760_184.Z26_PeriodoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_184.Z26_PeriodoColumn), Value, dt760_184.Z26_PeriodoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reading row.Z26_Ritenute and reading row.Z26_Ritenute(False) call GetFieldDec with
        ''' identical arguments, so both yield the same Decimal for the same cell.
        ''' </summary>
        Public Property Z26_Ritenute() As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z26_RitenuteColumn), dt760_184.Z26_RitenuteColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_184.Z26_RitenuteColumn), Value, dt760_184.Z26_RitenuteColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only companion forwards bolNegative unchanged, so any difference between True
        ''' and False comes from GetFieldDec alone.
        ''' </summary>
        Public ReadOnly Property Z26_Ritenute(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z26_RitenuteColumn), dt760_184.Z26_RitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z26_CreImp() As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z26_CreImpColumn), dt760_184.Z26_CreImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_184.Z26_CreImpColumn), Value, dt760_184.Z26_CreImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z26_CreImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z26_CreImpColumn), dt760_184.Z26_CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Z26_ImpVers has the same layout as Z25_ImpVers but indexes a different column. A row can
        ''' hold a distinct amount in each, and reading or writing one does not go through the
        ''' other's column.
        ''' </summary>
        Public Property Z26_ImpVers() As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z26_ImpVersColumn), dt760_184.Z26_ImpVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_184.Z26_ImpVersColumn), Value, dt760_184.Z26_ImpVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z26_ImpVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z26_ImpVersColumn), dt760_184.Z26_ImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z26_Interessi() As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z26_InteressiColumn), dt760_184.Z26_InteressiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_184.Z26_InteressiColumn), Value, dt760_184.Z26_InteressiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z26_Interessi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z26_InteressiColumn), dt760_184.Z26_InteressiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z26_Ravvedimento() As String
            Get
                Return GetFieldString(Me(dt760_184.Z26_RavvedimentoColumn), dt760_184.Z26_RavvedimentoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_184.Z26_RavvedimentoColumn), Value, dt760_184.Z26_RavvedimentoColumn.ColumnName)
            End Set
        End Property

        Public Property Z26_Note() As String
            Get
                Return GetFieldString(Me(dt760_184.Z26_NoteColumn), dt760_184.Z26_NoteColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_184.Z26_NoteColumn), Value, dt760_184.Z26_NoteColumn.ColumnName)
            End Set
        End Property

        Public Property Z26_CodTrib() As String
            Get
                Return GetFieldString(Me(dt760_184.Z26_CodTribColumn), dt760_184.Z26_CodTribColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_184.Z26_CodTribColumn), Value, dt760_184.Z26_CodTribColumn.ColumnName)
            End Set
        End Property

        Public Property Z26_DataVers() As String
            Get
                Return GetFieldString(Me(dt760_184.Z26_DataVersColumn), dt760_184.Z26_DataVersColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_184.Z26_DataVersColumn), Value, dt760_184.Z26_DataVersColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Z27 mirrors Z26 column for column and in the same order: Periodo, Ritenute, CreImp,
        ''' ImpVers, Interessi, Ravvedimento, Note, CodTrib and DataVers.
        ''' </summary>
        Public Property Z27_Periodo() As String
            Get
                Return GetFieldString(Me(dt760_184.Z27_PeriodoColumn), dt760_184.Z27_PeriodoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_184.Z27_PeriodoColumn), Value, dt760_184.Z27_PeriodoColumn.ColumnName)
            End Set
        End Property

        Public Property Z27_Ritenute() As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z27_RitenuteColumn), dt760_184.Z27_RitenuteColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_184.Z27_RitenuteColumn), Value, dt760_184.Z27_RitenuteColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with the other flagged forms, the column object used here must be the same one used
        ''' by the parameterless Z27_Ritenute. Otherwise the two overloads would read different
        ''' cells.
        ''' </summary>
        Public ReadOnly Property Z27_Ritenute(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z27_RitenuteColumn), dt760_184.Z27_RitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z27_CreImp() As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z27_CreImpColumn), dt760_184.Z27_CreImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_184.Z27_CreImpColumn), Value, dt760_184.Z27_CreImpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' None of the flagged Decimal forms has a setter, so writes to Z27_CreImp go through the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property Z27_CreImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z27_CreImpColumn), dt760_184.Z27_CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z27_ImpVers() As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z27_ImpVersColumn), dt760_184.Z27_ImpVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_184.Z27_ImpVersColumn), Value, dt760_184.Z27_ImpVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z27_ImpVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z27_ImpVersColumn), dt760_184.Z27_ImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z27_Interessi() As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z27_InteressiColumn), dt760_184.Z27_InteressiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_184.Z27_InteressiColumn), Value, dt760_184.Z27_InteressiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z27_Interessi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z27_InteressiColumn), dt760_184.Z27_InteressiColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Ravvedimento is handled as text in all three groups, and the accessor performs no
        ''' Boolean or code conversion on it.
        ''' </summary>
        Public Property Z27_Ravvedimento() As String
            Get
                Return GetFieldString(Me(dt760_184.Z27_RavvedimentoColumn), dt760_184.Z27_RavvedimentoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_184.Z27_RavvedimentoColumn), Value, dt760_184.Z27_RavvedimentoColumn.ColumnName)
            End Set
        End Property

        Public Property Z27_Note() As String
            Get
                Return GetFieldString(Me(dt760_184.Z27_NoteColumn), dt760_184.Z27_NoteColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_184.Z27_NoteColumn), Value, dt760_184.Z27_NoteColumn.ColumnName)
            End Set
        End Property

        Public Property Z27_CodTrib() As String
            Get
                Return GetFieldString(Me(dt760_184.Z27_CodTribColumn), dt760_184.Z27_CodTribColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_184.Z27_CodTribColumn), Value, dt760_184.Z27_CodTribColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the last accessor of the Z27 group. A column added to the group needs its own
        ''' getter and setter bound to a matching dt760_184 column object, with the same column in
        ''' both the indexer and the ColumnName argument.
        ''' </summary>
        Public Property Z27_DataVers() As String
            Get
                Return GetFieldString(Me(dt760_184.Z27_DataVersColumn), dt760_184.Z27_DataVersColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The String value goes straight to SetField, with no trimming or length check in
                ' the accessor itself.
                SetField(Me(dt760_184.Z27_DataVersColumn), Value, dt760_184.Z27_DataVersColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
