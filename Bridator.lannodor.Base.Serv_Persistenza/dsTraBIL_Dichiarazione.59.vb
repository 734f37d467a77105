' Gives one row of the dtBIL_005 table typed access to its columns: two free-text blocks, one
' labelled Geo and one labelled Retro, plus a set of Long amounts. Each text property reads
' through GetFieldString and writes through SetField. Each amount has two forms. One is a
' read/write property whose getter always passes False as the third argument to GetFieldlong. The
' other is a read-only overload taking a Boolean, which is passed on unchanged. Every accessor
' finds its cell through the column object held by dtBIL_005, so renaming a column in the table
' needs no change here.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase
    
    Partial Public Class _BIL_005Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' The getter passes the base helper both the cell's current value and the column name, so
        ''' the helper can report which field it was reading. Any conversion or null handling
        ''' belongs to GetFieldString, not to this row class.
        ''' </summary>
        Public Property IntroCIIGeo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.IntroCIIGeoColumn), Me.dtBIL_005.IntroCIIGeoColumn.ColumnName)
            End Get
            Set
                ' SetField always receives the current cell value first, then the new value, then
                ' the column name. Every setter in this class keeps that order, so a new setter
                ' should match it.
                Me.SetField(Me(Me.dtBIL_005.IntroCIIGeoColumn), value, Me.dtBIL_005.IntroCIIGeoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Geo text paired with IntroCIIGeo. The Retro block further down has only an intro text,
        ''' so no CommentoCIIRetro exists to mirror this one.
        ''' </summary>
        Public Property CommentoCIIGeo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.CommentoCIIGeoColumn), Me.dtBIL_005.CommentoCIIGeoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.CommentoCIIGeoColumn), value, Me.dtBIL_005.CommentoCIIGeoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The parameterless form is the only writable one for this amount. Assigning row.Q_CII1 =
        ''' 150 calls SetField with the old cell value, 150 and the column's ColumnName.
        ''' </summary>
        Public Property Q_CII1() As Long
            Get
                ' False is fixed here, so plain reads such as row.Q_CII1 always use GetFieldlong's
                ' default for the flag.
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_CII1Column), Me.dtBIL_005.Q_CII1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.Q_CII1Column), value, Me.dtBIL_005.Q_CII1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic allows a property overload that differs only by its parameter list.
        ''' row.Q_CII1(True) reads the same column as row.Q_CII1 but calls GetFieldlong with True
        ''' instead of False. This overload is ReadOnly, so writes still go through the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property Q_CII1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_CII1Column), Me.dtBIL_005.Q_CII1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same getter/setter pair as Q_CII1, bound to Q_CII2Column. Each amount reads and writes
        ''' only its own column, with no cross-field arithmetic in this class.
        ''' </summary>
        Public Property Q_CII2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_CII2Column), Me.dtBIL_005.Q_CII2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.Q_CII2Column), value, Me.dtBIL_005.Q_CII2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Passes bolNegative straight through. For example, row.Q_CII2(False) gives exactly the
        ''' same result as row.Q_CII2.
        ''' </summary>
        Public ReadOnly Property Q_CII2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_CII2Column), Me.dtBIL_005.Q_CII2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Bound to Q_CII3Column. A new amount column needs both the read/write property and its
        ''' Boolean overload to keep the pattern consistent.
        ''' </summary>
        Public Property Q_CII3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_CII3Column), Me.dtBIL_005.Q_CII3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.Q_CII3Column), value, Me.dtBIL_005.Q_CII3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q_CII3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_CII3Column), Me.dtBIL_005.Q_CII3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Bound to Q_CII4Column, with the same False default in the getter.
        ''' </summary>
        Public Property Q_CII4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_CII4Column), Me.dtBIL_005.Q_CII4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.Q_CII4Column), value, Me.dtBIL_005.Q_CII4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q_CII4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_CII4Column), Me.dtBIL_005.Q_CII4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Bound to Q_CII5Column. The bis, ter and quater amounts that follow are separate columns,
        ''' so setting this value leaves them unchanged.
        ''' </summary>
        Public Property Q_CII5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_CII5Column), Me.dtBIL_005.Q_CII5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.Q_CII5Column), value, Me.dtBIL_005.Q_CII5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q_CII5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_CII5Column), Me.dtBIL_005.Q_CII5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The bis, ter and quater amounts follow the same pair pattern as Q_CII1 to Q_CII5, each
        ''' with bridator own column.
        ''' </summary>
        Public Property Q_CII5bis() As Long
            Get
                ' Reads Q_CII5bisColumn. Nothing here derives it from Q_CII5, so both must be set
                ' on their own.
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_CII5bisColumn), Me.dtBIL_005.Q_CII5bisColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.Q_CII5bisColumn), value, Me.dtBIL_005.Q_CII5bisColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q_CII5bis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_CII5bisColumn), Me.dtBIL_005.Q_CII5bisColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Bound to Q_CII5terColumn, with the same two-form pattern.
        ''' </summary>
        Public Property Q_CII5ter() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_CII5terColumn), Me.dtBIL_005.Q_CII5terColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.Q_CII5terColumn), value, Me.dtBIL_005.Q_CII5terColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q_CII5ter(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_CII5terColumn), Me.dtBIL_005.Q_CII5terColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Bound to Q_CII5quaterColumn. In the Retro block only the quater variant has a matching
        ''' column; no Retro bis or ter properties exist.
        ''' </summary>
        Public Property Q_CII5quater() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_CII5quaterColumn), Me.dtBIL_005.Q_CII5quaterColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.Q_CII5quaterColumn), value, Me.dtBIL_005.Q_CII5quaterColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q_CII5quater(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_CII5quaterColumn), Me.dtBIL_005.Q_CII5quaterColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The Retro block starts here. It has bridator own intro text but no comment text, unlike the
        ''' Geo block above.
        ''' </summary>
        Public Property IntroCIIRetro() As String
            Get
                ' Written through the same SetField call shape as the Geo intro. The two intro
                ' texts are stored in different columns, so changing one leaves the other
                ' untouched.
                Return Me.GetFieldString(Me(Me.dtBIL_005.IntroCIIRetroColumn), Me.dtBIL_005.IntroCIIRetroColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.IntroCIIRetroColumn), value, Me.dtBIL_005.IntroCIIRetroColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Retro amounts drop the Q_ prefix but follow the same accessor pattern. CII1Retro reads
        ''' its own column, not Q_CII1, so the two values are stored apart and may differ.
        ''' </summary>
        Public Property CII1Retro() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CII1RetroColumn), Me.dtBIL_005.CII1RetroColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.CII1RetroColumn), value, Me.dtBIL_005.CII1RetroColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same flag pass-through as the other overloads. row.CII1Retro(True) calls
        ''' GetFieldlong(cell, name, True).
        ''' </summary>
        Public ReadOnly Property CII1Retro(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CII1RetroColumn), Me.dtBIL_005.CII1RetroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Bound to CII2RetroColumn, writable only through this parameterless form.
        ''' </summary>
        Public Property CII2Retro() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CII2RetroColumn), Me.dtBIL_005.CII2RetroColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.CII2RetroColumn), value, Me.dtBIL_005.CII2RetroColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CII2Retro(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CII2RetroColumn), Me.dtBIL_005.CII2RetroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Bound to CII3RetroColumn.
        ''' </summary>
        Public Property CII3Retro() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CII3RetroColumn), Me.dtBIL_005.CII3RetroColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.CII3RetroColumn), value, Me.dtBIL_005.CII3RetroColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CII3Retro(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CII3RetroColumn), Me.dtBIL_005.CII3RetroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Bound to CII4RetroColumn.
        ''' </summary>
        Public Property CII4Retro() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CII4RetroColumn), Me.dtBIL_005.CII4RetroColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.CII4RetroColumn), value, Me.dtBIL_005.CII4RetroColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CII4Retro(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CII4RetroColumn), Me.dtBIL_005.CII4RetroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Bound to CII5RetroColumn. No CII5bisRetro or CII5terRetro columns appear among these
        ''' accessors.
        ''' </summary>
        Public Property CII5Retro() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CII5RetroColumn), Me.dtBIL_005.CII5RetroColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.CII5RetroColumn), value, Me.dtBIL_005.CII5RetroColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CII5Retro(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CII5RetroColumn), Me.dtBIL_005.CII5RetroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The only Retro counterpart of the bis/ter/quater group, matching Q_CII5quater by name
        ''' but stored in its own column.
        ''' </summary>
        Public Property CII5quaterRetro() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CII5quaterRetroColumn), Me.dtBIL_005.CII5quaterRetroColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.CII5quaterRetroColumn), value, Me.dtBIL_005.CII5quaterRetroColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CII5quaterRetro(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CII5quaterRetroColumn), Me.dtBIL_005.CII5quaterRetroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' CIIRetro is a stored column, not a sum. Setting CII1Retro through CII5quaterRetro does
        ''' not update it, so a caller that needs it to match must assign it as well.
        ''' </summary>
        Public Property CIIRetro() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIIRetroColumn), Me.dtBIL_005.CIIRetroColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.CIIRetroColumn), value, Me.dtBIL_005.CIIRetroColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CIIRetro(ByVal bolNegative As Boolean) As Long
            Get
                ' Last overload in the row class. It reads CIIRetroColumn with the caller's flag,
                ' just as the other Boolean overloads read their own columns.
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIIRetroColumn), Me.dtBIL_005.CIIRetroColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
