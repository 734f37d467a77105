' Gives typed, named access to the cells of one row of the dt760_184 table, through the nested row
' class of the partial dataset class ds760_184. Every property reads through the base row's
' GetFieldString or GetFieldDec and writes through SetField, passing the cell fetched by the row's
' default indexer plus the column's name, so conversion and storage rules live in DataRowBase.
' Fields form numbered groups (Z22, Z23, Z24, Z25) reusing the same suffixes. Each Decimal field
' appears twice: a read/write property that passes False as bolNegative, and a read-only overload
' letting the caller choose it.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_184
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_184Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Text code of the Z22 group; the getter hands the raw cell and column name to
        ''' GetFieldString, so how an empty or DBNull cell becomes a String is decided there, not
        ''' here.
        ''' </summary>
        Public Property Z22_CodTrib() As String
            Get
                ' Each call names the column twice: once to fetch the cell and once for bridator name.
                ' When a line is copied to another field, both must be changed, or a value is
                ' paired with another column's name.
                Return Me.GetFieldString(Me(dt760_184.Z22_CodTribColumn), dt760_184.Z22_CodTribColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_184.Z22_CodTribColumn), Value, dt760_184.Z22_CodTribColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The payment date is kept as a String. Nothing here parses or checks bridator format, so it
        ''' holds whatever text the caller sets.
        ''' </summary>
        Public Property Z22_DataVers() As String
            Get
                Return Me.GetFieldString(Me(dt760_184.Z22_DataVersColumn), dt760_184.Z22_DataVersColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_184.Z22_DataVersColumn), Value, dt760_184.Z22_DataVersColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Starts the Z23 group of nine columns: Periodo, Ritenute, CreImp, ImpVers, Interessi,
        ''' Ravvedimento, Note, CodTrib, DataVers. The Z24 block below repeats these suffixes in the
        ''' same order.
        ''' </summary>
        Public Property Z23_Periodo() As String
            Get
                Return Me.GetFieldString(Me(dt760_184.Z23_PeriodoColumn), dt760_184.Z23_PeriodoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_184.Z23_PeriodoColumn), Value, dt760_184.Z23_PeriodoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Reading this form is the same as calling the overload below with bolNegative set to
        ''' False. For example, if the cell holds 120.50, row.Z23_Ritenute and
        ''' row.Z23_Ritenute(False) return the same value. Writing is possible only through this
        ''' form, because the flagged overload is ReadOnly.
        ''' </summary>
        Public Property Z23_Ritenute() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z23_RitenuteColumn), dt760_184.Z23_RitenuteColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_184.Z23_RitenuteColumn), Value, dt760_184.Z23_RitenuteColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic lets this parameterized property share the name with the parameterless one.
        ''' row.Z23_Ritenute(True) passes True through to GetFieldDec, and what that flag does to
        ''' the result is defined by GetFieldDec in the base class.
        ''' </summary>
        Public ReadOnly Property Z23_Ritenute(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z23_RitenuteColumn), dt760_184.Z23_RitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same read/write plus flagged-overload pattern as Ritenute, bound to the CreImp column of
        ''' the Z23 group.
        ''' </summary>
        Public Property Z23_CreImp() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z23_CreImpColumn), dt760_184.Z23_CreImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_184.Z23_CreImpColumn), Value, dt760_184.Z23_CreImpColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Only getter callers that pass bolNegative explicitly reach this overload. Plain property
        ''' access and assignment resolve to the parameterless form above.
        ''' </summary>
        Public ReadOnly Property Z23_CreImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z23_CreImpColumn), dt760_184.Z23_CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The setter takes a Decimal, so text amounts must be converted by the caller before
        ''' assignment. SetField receives the current cell, the Decimal value and the column name.
        ''' </summary>
        Public Property Z23_ImpVers() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z23_ImpVersColumn), dt760_184.Z23_ImpVersColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_184.Z23_ImpVersColumn), Value, dt760_184.Z23_ImpVersColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The flag is forwarded unchanged, so the result of ImpVers(False) matches the
        ''' parameterless ImpVers read.
        ''' </summary>
        Public ReadOnly Property Z23_ImpVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z23_ImpVersColumn), dt760_184.Z23_ImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' GetFieldDec is given the current cell object, not just the column. The Decimal it
        ''' returns therefore reflects whatever the row holds at the moment of the read.
        ''' </summary>
        Public Property Z23_Interessi() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z23_InteressiColumn), dt760_184.Z23_InteressiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_184.Z23_InteressiColumn), Value, dt760_184.Z23_InteressiColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only flagged read of Interessi. Assignments must use the parameterless property.
        ''' </summary>
        Public ReadOnly Property Z23_Interessi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z23_InteressiColumn), dt760_184.Z23_InteressiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Held as a String rather than a Boolean or number. Nothing here checks the value, so any
        ''' text assigned goes straight to SetField.
        ''' </summary>
        Public Property Z23_Ravvedimento() As String
            Get
                Return Me.GetFieldString(Me(dt760_184.Z23_RavvedimentoColumn), dt760_184.Z23_RavvedimentoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_184.Z23_RavvedimentoColumn), Value, dt760_184.Z23_RavvedimentoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Free text, read and written like every other String field of the row.
        ''' </summary>
        Public Property Z23_Note() As String
            Get
                Return Me.GetFieldString(Me(dt760_184.Z23_NoteColumn), dt760_184.Z23_NoteColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_184.Z23_NoteColumn), Value, dt760_184.Z23_NoteColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same suffix as Z22_CodTrib but bound to a separate column object. Reading or writing one
        ''' does not go through the other's column.
        ''' </summary>
        Public Property Z23_CodTrib() As String
            Get
                Return Me.GetFieldString(Me(dt760_184.Z23_CodTribColumn), dt760_184.Z23_CodTribColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_184.Z23_CodTribColumn), Value, dt760_184.Z23_CodTribColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Like Z22_DataVers, plain text. Any ordering or comparison a caller performs on it is
        ''' textual unless the caller parses the value first.
        ''' </summary>
        Public Property Z23_DataVers() As String
            Get
                Return Me.GetFieldString(Me(dt760_184.Z23_DataVersColumn), dt760_184.Z23_DataVersColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_184.Z23_DataVersColumn), Value, dt760_184.Z23_DataVersColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The Z24 fields repeat the Z23 set column for column. Each one must name bridator own Z24
        ''' column in both places, never a Z23 one.
        ''' </summary>
        Public Property Z24_Periodo() As String
            Get
                ' GetFieldString returns the Periodo cell of the Z24 group, independent of
                ' Z23_Periodo.
                Return Me.GetFieldString(Me(dt760_184.Z24_PeriodoColumn), dt760_184.Z24_PeriodoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_184.Z24_PeriodoColumn), Value, dt760_184.Z24_PeriodoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Z24 amounts follow the Z23 pattern exactly. The parameterless getter passes False, and
        ''' the overload below forwards the caller's flag.
        ''' </summary>
        Public Property Z24_Ritenute() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z24_RitenuteColumn), dt760_184.Z24_RitenuteColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_184.Z24_RitenuteColumn), Value, dt760_184.Z24_RitenuteColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged read of Z24_Ritenute; row.Z24_Ritenute(False) equals row.Z24_Ritenute.
        ''' </summary>
        Public ReadOnly Property Z24_Ritenute(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z24_RitenuteColumn), dt760_184.Z24_RitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Read/write Decimal for the Z24 CreImp column.
        ''' </summary>
        Public Property Z24_CreImp() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z24_CreImpColumn), dt760_184.Z24_CreImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_184.Z24_CreImpColumn), Value, dt760_184.Z24_CreImpColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only. To change the value, assign through the parameterless Z24_CreImp.
        ''' </summary>
        Public ReadOnly Property Z24_CreImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z24_CreImpColumn), dt760_184.Z24_CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The setter hands the Decimal to SetField with the Z24 ImpVers cell, so a Z23 value is
        ''' never touched by this assignment.
        ''' </summary>
        Public Property Z24_ImpVers() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z24_ImpVersColumn), dt760_184.Z24_ImpVersColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_184.Z24_ImpVersColumn), Value, dt760_184.Z24_ImpVersColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flag passes straight through to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property Z24_ImpVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z24_ImpVersColumn), dt760_184.Z24_ImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Z24 Interessi uses the same False default on the parameterless read as every other
        ''' Decimal property in this row.
        ''' </summary>
        Public Property Z24_Interessi() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z24_InteressiColumn), dt760_184.Z24_InteressiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_184.Z24_InteressiColumn), Value, dt760_184.Z24_InteressiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z24_Interessi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z24_InteressiColumn), dt760_184.Z24_InteressiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Unvalidated text, as in Z23_Ravvedimento.
        ''' </summary>
        Public Property Z24_Ravvedimento() As String
            Get
                Return Me.GetFieldString(Me(dt760_184.Z24_RavvedimentoColumn), dt760_184.Z24_RavvedimentoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_184.Z24_RavvedimentoColumn), Value, dt760_184.Z24_RavvedimentoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Free-text note for the Z24 group.
        ''' </summary>
        Public Property Z24_Note() As String
            Get
                Return Me.GetFieldString(Me(dt760_184.Z24_NoteColumn), dt760_184.Z24_NoteColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_184.Z24_NoteColumn), Value, dt760_184.Z24_NoteColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Third CodTrib column in the row, alongside the Z22 and Z23 ones.
        ''' </summary>
        Public Property Z24_CodTrib() As String
            Get
                Return Me.GetFieldString(Me(dt760_184.Z24_CodTribColumn), dt760_184.Z24_CodTribColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_184.Z24_CodTribColumn), Value, dt760_184.Z24_CodTribColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Text field. No date parsing or format check happens on either get or set.
        ''' </summary>
        Public Property Z24_DataVers() As String
            Get
                Return Me.GetFieldString(Me(dt760_184.Z24_DataVersColumn), dt760_184.Z24_DataVersColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_184.Z24_DataVersColumn), Value, dt760_184.Z24_DataVersColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Starts the Z25 fields in this class, with Periodo, Ritenute and CreImp, built on the
        ''' same get/set calls as the earlier groups.
        ''' </summary>
        Public Property Z25_Periodo() As String
            Get
                Return Me.GetFieldString(Me(dt760_184.Z25_PeriodoColumn), dt760_184.Z25_PeriodoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_184.Z25_PeriodoColumn), Value, dt760_184.Z25_PeriodoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Parameterless read passes False; assignment stores the Decimal through SetField.
        ''' </summary>
        Public Property Z25_Ritenute() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z25_RitenuteColumn), dt760_184.Z25_RitenuteColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_184.Z25_RitenuteColumn), Value, dt760_184.Z25_RitenuteColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged overload for Z25_Ritenute, ReadOnly like its Z23 and Z24 counterparts.
        ''' </summary>
        Public ReadOnly Property Z25_Ritenute(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z25_RitenuteColumn), dt760_184.Z25_RitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Read/write Decimal for the Z25 CreImp column.
        ''' </summary>
        Public Property Z25_CreImp() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z25_CreImpColumn), dt760_184.Z25_CreImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_184.Z25_CreImpColumn), Value, dt760_184.Z25_CreImpColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards bolNegative to GetFieldDec. With False it returns the same value as the
        ''' parameterless Z25_CreImp.
        ''' </summary>
        Public ReadOnly Property Z25_CreImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_184.Z25_CreImpColumn), dt760_184.Z25_CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
