' Adds typed accessors to the nested row class of ds760_184, so callers read and write the Z20,
' Z21 and Z22 column groups by property name instead of looking up columns. Every getter takes the
' current cell through the row's indexer using a column object from dt760_184 and passes it, with
' that column's name, to GetFieldDec or GetFieldString inherited from DataRowBase. Every setter
' passes the current cell, the new value and the column name to SetField. Each Decimal column also
' has a read-only overload that forwards a caller-chosen bolNegative flag, while the parameterless
' form passes False. The class keeps no state of its own beyond the underlying row.
Partial Public Class ds760_184
    Inherits Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_184Row
        Inherits Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The getter passes False for bolNegative, so reading Z20_CreImp gives the same result as
        ''' Z20_CreImp(False). Values can only be assigned through this parameterless form, because
        ''' the flag overload is ReadOnly.
        ''' </summary>
        Public Overloads Property Z20_CreImp() As Decimal
            Get
                ' Me(column) reads the current cell by DataColumn rather than by name, and the
                ' column's name travels alongside it into GetFieldDec.
                Return Me.GetFieldDec(Me(dt760_184.Z20_CreImpColumn), dt760_184.Z20_CreImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' SetField receives the existing cell value first, then the new value and the
                ' column name; the actual write and any conversion happen in the base class, not
                ' here.
                Me.SetField(Me(dt760_184.Z20_CreImpColumn), Value, dt760_184.Z20_CreImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Chosen by passing a Boolean, as in row.Z20_CreImp(True). The flag reaches GetFieldDec
        ''' unchanged, and how it affects the returned amount is decided there.
        ''' </summary>
        Public Overloads ReadOnly Property Z20_CreImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z20_CreImpColumn), dt760_184.Z20_CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Follows the same get/set pattern, bound to Z20_ImpVersColumn. The getter and setter of
        ''' each pair must name the same column, or a value written here would be read back from a
        ''' different cell.
        ''' </summary>
        Public Overloads Property Z20_ImpVers() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z20_ImpVersColumn), dt760_184.Z20_ImpVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_184.Z20_ImpVersColumn), Value, dt760_184.Z20_ImpVersColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Has no setter, so code that writes this column must use the parameterless Z20_ImpVers.
        ''' </summary>
        Public Overloads ReadOnly Property Z20_ImpVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z20_ImpVersColumn), dt760_184.Z20_ImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The getter and the setter both use Z20_InteressiColumn; only the bolNegative overload
        ''' below changes how the value is read.
        ''' </summary>
        Public Overloads Property Z20_Interessi() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z20_InteressiColumn), dt760_184.Z20_InteressiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_184.Z20_InteressiColumn), Value, dt760_184.Z20_InteressiColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Z20_Interessi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z20_InteressiColumn), dt760_184.Z20_InteressiColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The correction flag is kept as text, not Boolean. The row passes through whatever string
        ''' is stored and does not check bridator values.
        ''' </summary>
        Public Property Z20_Ravvedimento() As String
            Get
                ' GetFieldString takes only the cell and the column name, with no sign flag, so
                ' each string column has a single read/write accessor and no overload.
                Return Me.GetFieldString(Me(dt760_184.Z20_RavvedimentoColumn), dt760_184.Z20_RavvedimentoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_184.Z20_RavvedimentoColumn), Value, dt760_184.Z20_RavvedimentoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Free-text column. The setter forwards the string as given, and no length or content
        ''' check happens in this accessor.
        ''' </summary>
        Public Property Z20_Note() As String
            Get
                Return Me.GetFieldString(Me(dt760_184.Z20_NoteColumn), dt760_184.Z20_NoteColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_184.Z20_NoteColumn), Value, dt760_184.Z20_NoteColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Kept as a String, so any comparison callers make against this code is a text comparison.
        ''' </summary>
        Public Property Z20_CodTrib() As String
            Get
                Return Me.GetFieldString(Me(dt760_184.Z20_CodTribColumn), dt760_184.Z20_CodTribColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_184.Z20_CodTribColumn), Value, dt760_184.Z20_CodTribColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Typed as String rather than Date. No date parsing or formatting happens here, so writers
        ''' and readers must agree on the text format themselves.
        ''' </summary>
        Public Property Z20_DataVers() As String
            Get
                Return Me.GetFieldString(Me(dt760_184.Z20_DataVersColumn), dt760_184.Z20_DataVersColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_184.Z20_DataVersColumn), Value, dt760_184.Z20_DataVersColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Opens the Z21 group. Every property from here to Z21_DataVers is bound to a Z21 column,
        ''' so one row carries the Z20 and Z21 values side by side.
        ''' </summary>
        Public Property Z21_Periodo() As String
            Get
                Return Me.GetFieldString(Me(dt760_184.Z21_PeriodoColumn), dt760_184.Z21_PeriodoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_184.Z21_PeriodoColumn), Value, dt760_184.Z21_PeriodoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Parameterless Decimal accessor for Z21_RitenuteColumn. Reading passes False for
        ''' bolNegative, and this is the only form that can assign the column.
        ''' </summary>
        Public Overloads Property Z21_Ritenute() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z21_RitenuteColumn), dt760_184.Z21_RitenuteColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_184.Z21_RitenuteColumn), Value, dt760_184.Z21_RitenuteColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Forwards the caller's bolNegative to GetFieldDec for the same Z21_Ritenute cell that the
        ''' setter above writes.
        ''' </summary>
        Public Overloads ReadOnly Property Z21_Ritenute(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z21_RitenuteColumn), dt760_184.Z21_RitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Bound to Z21_CreImpColumn rather than Z20_CreImpColumn, so the two groups' amounts stay
        ''' independent even though the property shapes match.
        ''' </summary>
        Public Overloads Property Z21_CreImp() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z21_CreImpColumn), dt760_184.Z21_CreImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_184.Z21_CreImpColumn), Value, dt760_184.Z21_CreImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only flag variant of Z21_CreImp.
        ''' </summary>
        Public Overloads ReadOnly Property Z21_CreImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z21_CreImpColumn), dt760_184.Z21_CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Reads and writes Z21_ImpVersColumn through the same base helpers as the other Decimal
        ''' columns.
        ''' </summary>
        Public Overloads Property Z21_ImpVers() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z21_ImpVersColumn), dt760_184.Z21_ImpVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_184.Z21_ImpVersColumn), Value, dt760_184.Z21_ImpVersColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only flag variant of Z21_ImpVers; writes still go through the parameterless
        ''' property.
        ''' </summary>
        Public Overloads ReadOnly Property Z21_ImpVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z21_ImpVersColumn), dt760_184.Z21_ImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Both the getter and the setter reference Z21_InteressiColumn.
        ''' </summary>
        Public Overloads Property Z21_Interessi() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z21_InteressiColumn), dt760_184.Z21_InteressiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_184.Z21_InteressiColumn), Value, dt760_184.Z21_InteressiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Forwards bolNegative unchanged to GetFieldDec; it has no setter.
        ''' </summary>
        Public Overloads ReadOnly Property Z21_Interessi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z21_InteressiColumn), dt760_184.Z21_InteressiColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Z21's copy of the text-valued correction flag. Whatever string is stored here is passed
        ''' through with no check in this row.
        ''' </summary>
        Public Property Z21_Ravvedimento() As String
            Get
                Return Me.GetFieldString(Me(dt760_184.Z21_RavvedimentoColumn), dt760_184.Z21_RavvedimentoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_184.Z21_RavvedimentoColumn), Value, dt760_184.Z21_RavvedimentoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Z21 free-text note. It is stored and returned as given, with no check here.
        ''' </summary>
        Public Property Z21_Note() As String
            Get
                Return Me.GetFieldString(Me(dt760_184.Z21_NoteColumn), dt760_184.Z21_NoteColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_184.Z21_NoteColumn), Value, dt760_184.Z21_NoteColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Z21 code column, held as text like Z20_CodTrib.
        ''' </summary>
        Public Property Z21_CodTrib() As String
            Get
                Return Me.GetFieldString(Me(dt760_184.Z21_CodTribColumn), dt760_184.Z21_CodTribColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_184.Z21_CodTribColumn), Value, dt760_184.Z21_CodTribColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Z21 date column, held as text. No date conversion happens in this accessor.
        ''' </summary>
        Public Property Z21_DataVers() As String
            Get
                Return Me.GetFieldString(Me(dt760_184.Z21_DataVersColumn), dt760_184.Z21_DataVersColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_184.Z21_DataVersColumn), Value, dt760_184.Z21_DataVersColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Z22 group repeats the per-period layout. Each property names bridator own Z22 column, so
        ''' copying a block from another group needs every column reference updated, not just the
        ''' property name.
        ''' </summary>
        Public Property Z22_Periodo() As String
            Get
                ' Getter and setter both read and write Z22_PeriodoColumn; a period mismatch
                ' between groups is not detected here.
                Return Me.GetFieldString(Me(dt760_184.Z22_PeriodoColumn), dt760_184.Z22_PeriodoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_184.Z22_PeriodoColumn), Value, dt760_184.Z22_PeriodoColumn.ColumnName)
            End Set
        End Property
        Public Overloads Property Z22_Ritenute() As Decimal
            Get
                ' Parameterless read passes False for bolNegative, the same default the other
                ' groups use.
                Return Me.GetFieldDec(Me(dt760_184.Z22_RitenuteColumn), dt760_184.Z22_RitenuteColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_184.Z22_RitenuteColumn), Value, dt760_184.Z22_RitenuteColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only flag variant of Z22_Ritenute.
        ''' </summary>
        Public Overloads ReadOnly Property Z22_Ritenute(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z22_RitenuteColumn), dt760_184.Z22_RitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Bound to Z22_CreImpColumn. Assigning here leaves the Z20 and Z21 CreImp cells untouched.
        ''' </summary>
        Public Overloads Property Z22_CreImp() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z22_CreImpColumn), dt760_184.Z22_CreImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_184.Z22_CreImpColumn), Value, dt760_184.Z22_CreImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Forwards the flag to GetFieldDec for the Z22_CreImp cell.
        ''' </summary>
        Public Overloads ReadOnly Property Z22_CreImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z22_CreImpColumn), dt760_184.Z22_CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Reads and writes Z22_ImpVersColumn through GetFieldDec and SetField.
        ''' </summary>
        Public Overloads Property Z22_ImpVers() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z22_ImpVersColumn), dt760_184.Z22_ImpVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_184.Z22_ImpVersColumn), Value, dt760_184.Z22_ImpVersColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only flag variant of Z22_ImpVers.
        ''' </summary>
        Public Overloads ReadOnly Property Z22_ImpVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z22_ImpVersColumn), dt760_184.Z22_ImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Both accessors reference Z22_InteressiColumn.
        ''' </summary>
        Public Overloads Property Z22_Interessi() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z22_InteressiColumn), dt760_184.Z22_InteressiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_184.Z22_InteressiColumn), Value, dt760_184.Z22_InteressiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only flag variant of Z22_Interessi; it has no setter.
        ''' </summary>
        Public Overloads ReadOnly Property Z22_Interessi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z22_InteressiColumn), dt760_184.Z22_InteressiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z22_Ravvedimento() As String
            Get
                ' Z22's correction flag, read as a string with no sign flag.
                Return Me.GetFieldString(Me(dt760_184.Z22_RavvedimentoColumn), dt760_184.Z22_RavvedimentoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_184.Z22_RavvedimentoColumn), Value, dt760_184.Z22_RavvedimentoColumn.ColumnName)
            End Set
        End Property
        Public Property Z22_Note() As String
            Get
                ' Z22 note, returned as stored.
                Return Me.GetFieldString(Me(dt760_184.Z22_NoteColumn), dt760_184.Z22_NoteColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The new note text is handed to SetField with the current cell, and no length
                ' check happens here.
                Me.SetField(Me(dt760_184.Z22_NoteColumn), Value, dt760_184.Z22_NoteColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
