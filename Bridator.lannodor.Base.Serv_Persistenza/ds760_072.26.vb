' Gives typed, column-by-column access to one row of the 760_072 table, mapping each property to a
' single column taken from dt760_072. Values are read through the base row helpers GetFieldlong
' and GetFieldString and written through SetField. Nearly every Long field comes as a pair: a
' read/write property with no argument, and a read-only overload that takes a Boolean and passes
' it to GetFieldLong. No property derives its value from another, so every field holds only what
' was last written to it. Both the outer data set and the nested row type are partial, so other
' files can add to them.
Option Strict Off
Option Explicit On

Imports System

Partial Public Class ds760_072
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    '''Represents strongly named DataRow class.
    ''' </summary>
    Partial Public Class _760_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        
        ''' <summary>
        ''' The getter passes the column object itself, not a name or position, so this row never
        ''' hard-codes where the column sits in the table. VB is case-insensitive, so GetFieldlong
        ''' here and GetFieldLong in the overloads are the same member.
        ''' </summary>
        Public Property F102ImpC() As Long
            Get
                Return Me.GetFieldlong(Me.dt760_072.F102ImpCColumn)
            End Get
            Set
                ' value is the setter's implicit parameter, already typed Long. Because Option
                ' Strict is Off, SetField would also accept it through an implicit narrowing
                ' conversion if its parameter were narrower, and that conversion would fail only
                ' at run time.
                Me.SetField(Me.dt760_072.F102ImpCColumn, value)
            End Set
        End Property
        
        ''' <summary>
        ''' The flag is passed unchanged to the base class, which decides how a negative stored
        ''' amount is returned. This row adds no sign handling of bridator own.
        ''' </summary>
        Public ReadOnly Property F102ImpC(ByVal bolNegative as boolean) As Long
            get
				' VB overload resolution selects this read-only form only when an argument is
				' supplied, as in row.F102ImpC(True); row.F102ImpC with no argument resolves to
				' the read/write property above.
				return Me.GetFieldLong(Me.dt760_072.F102ImpCColumn,bolnegative)
			End Get
		End Property
        
        ''' <summary>
        ''' Code fields such as F102CodD are read through GetFieldString. Like every String property
        ''' in this class, they have no Boolean overload.
        ''' </summary>
        Public Property F102CodD() As String
            Get
                Return Me.GetFieldString(Me.dt760_072.F102CodDColumn)
            End Get
            Set
                Me.SetField(Me.dt760_072.F102CodDColumn, value)
            End Set
        End Property
        
        
        ''' <summary>
        ''' F102ImpD follows the same pairing as F102ImpC, but against F102ImpDColumn, so the two
        ''' amounts are stored and changed independently.
        ''' </summary>
        Public Property F102ImpD() As Long
            Get
                Return Me.GetFieldlong(Me.dt760_072.F102ImpDColumn)
            End Get
            Set
                Me.SetField(Me.dt760_072.F102ImpDColumn, value)
            End Set
        End Property
        
        Public ReadOnly Property F102ImpD(ByVal bolNegative as boolean) As Long
            get
				' The flag is forwarded unchanged, so the result for a negative stored amount
				' depends only on the base GetFieldLong, exactly as for F102ImpC.
				return Me.GetFieldLong(Me.dt760_072.F102ImpDColumn,bolnegative)
			End Get
		End Property
        
        ''' <summary>
        ''' F102 is stored in bridator own column. Writing F102ImpC or F102ImpD never changes it, and
        ''' writing F102 never changes them.
        ''' </summary>
        Public Property F102() As Long
            Get
                Return Me.GetFieldlong(Me.dt760_072.F102Column)
            End Get
            Set
                Me.SetField(Me.dt760_072.F102Column, value)
            End Set
        End Property
        
        Public ReadOnly Property F102(ByVal bolNegative as boolean) As Long
            get
				' This overload has no setter, so whatever was last written through F102 is read
				' back from the same column by either form.
				return Me.GetFieldLong(Me.dt760_072.F102Column,bolnegative)
			End Get
		End Property
        
        ''' <summary>
        ''' The F103 group repeats the code and amount pattern for letters A to D. Each value is
        ''' kept in bridator own column, and F103 is again written separately from bridator lettered fields.
        ''' </summary>
        Public Property F103CodA() As String
            Get
                Return Me.GetFieldString(Me.dt760_072.F103CodAColumn)
            End Get
            Set
                Me.SetField(Me.dt760_072.F103CodAColumn, value)
            End Set
        End Property
        
        
        ''' <summary>
        ''' Each letter pairs a String code with a Long amount in separate columns. Setting F103CodA
        ''' does not clear, move or validate F103ImpA, and the reverse holds as well.
        ''' </summary>
        Public Property F103ImpA() As Long
            Get
                Return Me.GetFieldlong(Me.dt760_072.F103ImpAColumn)
            End Get
            Set
                Me.SetField(Me.dt760_072.F103ImpAColumn, value)
            End Set
        End Property
        
        Public ReadOnly Property F103ImpA(ByVal bolNegative as boolean) As Long
            get
				' The Boolean overloads of F103ImpA through F103ImpD all forward the flag straight
				' to GetFieldLong without checking the matching code.
				return Me.GetFieldLong(Me.dt760_072.F103ImpAColumn,bolnegative)
			End Get
		End Property
        
        Public Property F103CodB() As String
            Get
                Return Me.GetFieldString(Me.dt760_072.F103CodBColumn)
            End Get
            Set
                Me.SetField(Me.dt760_072.F103CodBColumn, value)
            End Set
        End Property
        
        
        Public Property F103ImpB() As Long
            Get
                Return Me.GetFieldlong(Me.dt760_072.F103ImpBColumn)
            End Get
            Set
                Me.SetField(Me.dt760_072.F103ImpBColumn, value)
            End Set
        End Property
        
        Public ReadOnly Property F103ImpB(ByVal bolNegative as boolean) As Long
            get
				return Me.GetFieldLong(Me.dt760_072.F103ImpBColumn,bolnegative)
			End Get
		End Property
        
        Public Property F103CodC() As String
            Get
                Return Me.GetFieldString(Me.dt760_072.F103CodCColumn)
            End Get
            Set
                Me.SetField(Me.dt760_072.F103CodCColumn, value)
            End Set
        End Property
        
        
        Public Property F103ImpC() As Long
            Get
                Return Me.GetFieldlong(Me.dt760_072.F103ImpCColumn)
            End Get
            Set
                Me.SetField(Me.dt760_072.F103ImpCColumn, value)
            End Set
        End Property
        
        Public ReadOnly Property F103ImpC(ByVal bolNegative as boolean) As Long
            get
				return Me.GetFieldLong(Me.dt760_072.F103ImpCColumn,bolnegative)
			End Get
		End Property
        
        Public Property F103CodD() As String
            Get
                Return Me.GetFieldString(Me.dt760_072.F103CodDColumn)
            End Get
            Set
                Me.SetField(Me.dt760_072.F103CodDColumn, value)
            End Set
        End Property
        
        
        Public Property F103ImpD() As Long
            Get
                Return Me.GetFieldlong(Me.dt760_072.F103ImpDColumn)
            End Get
            Set
                Me.SetField(Me.dt760_072.F103ImpDColumn, value)
            End Set
        End Property
        
        Public ReadOnly Property F103ImpD(ByVal bolNegative as boolean) As Long
            get
				return Me.GetFieldLong(Me.dt760_072.F103ImpDColumn,bolnegative)
			End Get
		End Property
        
        Public Property F103() As Long
            Get
                ' The getter returns only the stored F103 value. For example, after setting
                ' F103ImpA to 10 and F103ImpB to 5, F103 still returns whatever was stored before,
                ' not 15.
                Return Me.GetFieldlong(Me.dt760_072.F103Column)
            End Get
            Set
                Me.SetField(Me.dt760_072.F103Column, value)
            End Set
        End Property
        
        Public ReadOnly Property F103(ByVal bolNegative as boolean) As Long
            get
				return Me.GetFieldLong(Me.dt760_072.F103Column,bolnegative)
			End Get
		End Property
        
        Public Property F104() As Long
            Get
                ' F104 and F105 are standalone Long fields with the same read/write property and
                ' read-only Boolean overload as F102, each backed by its own column.
                Return Me.GetFieldlong(Me.dt760_072.F104Column)
            End Get
            Set
                Me.SetField(Me.dt760_072.F104Column, value)
            End Set
        End Property
        
        Public ReadOnly Property F104(ByVal bolNegative as boolean) As Long
            get
				return Me.GetFieldLong(Me.dt760_072.F104Column,bolnegative)
			End Get
		End Property
        
        Public Property F105() As Long
            Get
                Return Me.GetFieldlong(Me.dt760_072.F105Column)
            End Get
            Set
                Me.SetField(Me.dt760_072.F105Column, value)
            End Set
        End Property
        
        Public ReadOnly Property F105(ByVal bolNegative as boolean) As Long
            get
				return Me.GetFieldLong(Me.dt760_072.F105Column,bolnegative)
			End Get
		End Property
        
        
        Public Property F118_c1_Tot() As Long
            Get
                ' The _Tot suffix belongs only to the column name. The getter reads the stored
                ' value and computes nothing from F118_c3 through F118_c6, so it matches their sum
                ' only if callers keep it that way.
                Return Me.GetFieldlong(Me.dt760_072.F118_c1_TotColumn)
            End Get
            Set
                Me.SetField(Me.dt760_072.F118_c1_TotColumn, value)
            End Set
        End Property
        
        Public ReadOnly Property F118_c1_Tot(ByVal bolNegative as boolean) As Long
            get
				return Me.GetFieldLong(Me.dt760_072.F118_c1_TotColumn,bolnegative)
			End Get
		End Property
        
        Public Property F118_c2_Tot() As Long
            Get
                ' F118_c2_Tot is independent of F118_c1_Tot, and writing one never changes the
                ' other.
                Return Me.GetFieldlong(Me.dt760_072.F118_c2_TotColumn)
            End Get
            Set
                Me.SetField(Me.dt760_072.F118_c2_TotColumn, value)
            End Set
        End Property
        
        Public ReadOnly Property F118_c2_Tot(ByVal bolNegative as boolean) As Long
            get
				return Me.GetFieldLong(Me.dt760_072.F118_c2_TotColumn,bolnegative)
			End Get
		End Property
        
        Public Property F118_c3() As Long
            Get
                ' F118_c3 through F118_c6 repeat the Long pattern, one column each, with no
                ' ordering or range check between them.
                Return Me.GetFieldlong(Me.dt760_072.F118_c3Column)
            End Get
            Set
                Me.SetField(Me.dt760_072.F118_c3Column, value)
            End Set
        End Property
        
        Public ReadOnly Property F118_c3(ByVal bolNegative as boolean) As Long
            get
				return Me.GetFieldLong(Me.dt760_072.F118_c3Column,bolnegative)
			End Get
		End Property
        
        
        Public Property F118_c4() As Long
            Get
                Return Me.GetFieldlong(Me.dt760_072.F118_c4Column)
            End Get
            Set
                Me.SetField(Me.dt760_072.F118_c4Column, value)
            End Set
        End Property
        
        Public ReadOnly Property F118_c4(ByVal bolNegative as boolean) As Long
            get
				return Me.GetFieldLong(Me.dt760_072.F118_c4Column,bolnegative)
			End Get
		End Property
        
        Public Property F118_c5() As Long
            Get
                Return Me.GetFieldlong(Me.dt760_072.F118_c5Column)
            End Get
            Set
                Me.SetField(Me.dt760_072.F118_c5Column, value)
            End Set
        End Property
        
        Public ReadOnly Property F118_c5(ByVal bolNegative as boolean) As Long
            get
				' As with the other overloads, passing False or True changes only the argument
				' given to GetFieldLong. The stored value is never modified.
				return Me.GetFieldLong(Me.dt760_072.F118_c5Column,bolnegative)
			End Get
		End Property
        
        Public Property F118_c6() As Long
            Get
                Return Me.GetFieldlong(Me.dt760_072.F118_c6Column)
            End Get
            Set
                Me.SetField(Me.dt760_072.F118_c6Column, value)
            End Set
        End Property
        
        Public ReadOnly Property F118_c6(ByVal bolNegative as boolean) As Long
            get
				return Me.GetFieldLong(Me.dt760_072.F118_c6Column,bolnegative)
			End Get
		End Property
        
        
        Public Property F119_c1() As Long
            Get
                ' Unlike every other Long property in this class, F119_c1 has no read-only Boolean
                ' overload, so this row offers no property for reading it with the flag.
                Return Me.GetFieldlong(Me.dt760_072.F119_c1Column)
            End Get
            Set
                Me.SetField(Me.dt760_072.F119_c1Column, value)
            End Set
        End Property
        
    End Class
    
End Class
