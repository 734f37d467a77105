' Provides typed Decimal access to the cells of one ds760_032 row. Each accessor reaches its cell
' through a column object held by dt760_032. Every getter passes the stored cell value and that
' column's name to GetFieldDec. Every setter passes the current cell value, the new Decimal and
' the column name to SetField, so conversion and change handling stay in the base row class. No
' accessor reads or writes a column other than its own. Apart from the last one, each column has a
' read-write property plus a read-only overload that takes a sign flag.
Option Strict Off
Option Explicit On

Imports System

Partial Public Class ds760_032
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_032Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' The getter always passes False as the sign flag, so reading this property gives the same
        ''' value as TR3IVRataTot_SoF_21(False). Only the overload lets a caller pass True.
        ''' </summary>
        Public Property TR3IVRataTot_SoF_21() As Decimal
            Get
                ' Me(column) reads the stored cell through the row's column indexer and returns it
                ' as Object. The column name goes in as a separate argument, taken from the same
                ' column object, so value and name cannot refer to different columns.
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_SoF_21Column), Me.dt760_032.TR3IVRataTot_SoF_21Column.ColumnName, false)
            End Get
            Set
                ' The cell and the column name both come from the same column object the getter
                ' uses. When renaming or copying a property, keep bridator getter, setter and signed
                ' overload on one column, or reads and writes will diverge.
                Me.SetField(Me(Me.dt760_032.TR3IVRataTot_SoF_21Column), value, Me.dt760_032.TR3IVRataTot_SoF_21Column.ColumnName)
            End Set
        End Property

		''' <summary>
		''' VB lets this parameterised property share its name with the plain one because their
		''' parameter lists differ, so a caller writes row.TR3IVRataTot_SoF_21(True). It is
		''' ReadOnly, so assignments can only go through the parameterless form.
		''' </summary>
		Public ReadOnly Property TR3IVRataTot_SoF_21(bolNegative As Boolean) As Decimal
			Get
				' bolNegative is passed on unchanged, so whatever True does to the result is
				' decided by GetFieldDec alone and is the same for every column in this class.
				Return Me.GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_SoF_21Column), Me.dt760_032.TR3IVRataTot_SoF_21Column.ColumnName, bolNegative)
			End Get
		End Property

        ''' <summary>
        ''' This property uses a column of its own, separate from TR3IVRataTot_SoF_21 despite the
        ''' similar name. Writing one of them does not change the other at this level.
        ''' </summary>
        Public Property TR3VRataTot_SoF_21() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_SoF_21Column), Me.dt760_032.TR3VRataTot_SoF_21Column.ColumnName, false)
            End Get
            Set
                ' The first argument is the current cell value read through the indexer, not the
                ' column object itself. SetField therefore receives the old value, the new Decimal
                ' and the column name together. If that parameter is declared ByRef, VB copies the
                ' result back into the cell through the indexer after the call.
                Me.SetField(Me(Me.dt760_032.TR3VRataTot_SoF_21Column), value, Me.dt760_032.TR3VRataTot_SoF_21Column.ColumnName)
            End Set
        End Property

		Public ReadOnly Property TR3VRataTot_SoF_21(bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_SoF_21Column), Me.dt760_032.TR3VRataTot_SoF_21Column.ColumnName, bolNegative)
			End Get
		End Property

        ''' <summary>
        ''' The _Add_21 pair repeats the _SoF_21 pattern one for one, and each of its properties has
        ''' its own column.
        ''' </summary>
        Public Property TR3IVRataTot_Add_21() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_Add_21Column), Me.dt760_032.TR3IVRataTot_Add_21Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TR3IVRataTot_Add_21Column), value, Me.dt760_032.TR3IVRataTot_Add_21Column.ColumnName)
            End Set
        End Property

		''' <summary>
		''' As with every overload here, calling it with False gives exactly what the parameterless
		''' getter above returns.
		''' </summary>
		Public ReadOnly Property TR3IVRataTot_Add_21(bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_Add_21Column), Me.dt760_032.TR3IVRataTot_Add_21Column.ColumnName, bolNegative)
			End Get
		End Property

        ''' <summary>
        ''' This is the last of the four TR3 totals. Its reads and writes touch only
        ''' TR3VRataTot_Add_21Column.
        ''' </summary>
        Public Property TR3VRataTot_Add_21() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_Add_21Column), Me.dt760_032.TR3VRataTot_Add_21Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TR3VRataTot_Add_21Column), value, Me.dt760_032.TR3VRataTot_Add_21Column.ColumnName)
            End Set
        End Property

		Public ReadOnly Property TR3VRataTot_Add_21(bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_Add_21Column), Me.dt760_032.TR3VRataTot_Add_21Column.ColumnName, bolNegative)
			End Get
		End Property

        ''' <summary>
        ''' From here on, the ImpSos22 accessors differ only in the column they target. The trailing
        ''' digits are part of that identity, so Q09_3, Q09_4 and Q09_5 are three separate cells.
        ''' </summary>
        Public Property ImpSos22_Q09_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q09_3Column), Me.dt760_032.ImpSos22_Q09_3Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos22_Q09_3Column), value, Me.dt760_032.ImpSos22_Q09_3Column.ColumnName)
            End Set
        End Property

		''' <summary>
		''' Negated or plain reads of Q09_3 do not affect the stored cell, because this overload
		''' only calls GetFieldDec and never SetField.
		''' </summary>
		Public ReadOnly Property ImpSos22_Q09_3(bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q09_3Column), Me.dt760_032.ImpSos22_Q09_3Column.ColumnName, bolNegative)
			End Get
		End Property

        ''' <summary>
        ''' This is the second of the three Q09 cells. Assigning it leaves the _3 and _5 cells
        ''' untouched.
        ''' </summary>
        Public Property ImpSos22_Q09_4() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q09_4Column), Me.dt760_032.ImpSos22_Q09_4Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos22_Q09_4Column), value, Me.dt760_032.ImpSos22_Q09_4Column.ColumnName)
            End Set
        End Property

		Public ReadOnly Property ImpSos22_Q09_4(bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q09_4Column), Me.dt760_032.ImpSos22_Q09_4Column.ColumnName, bolNegative)
			End Get
		End Property

        ''' <summary>
        ''' This is the third Q09 cell. Setting Q09_3, Q09_4 and Q09_5 to the same value takes three
        ''' separate assignments.
        ''' </summary>
        Public Property ImpSos22_Q09_5() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q09_5Column), Me.dt760_032.ImpSos22_Q09_5Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos22_Q09_5Column), value, Me.dt760_032.ImpSos22_Q09_5Column.ColumnName)
            End Set
        End Property

		Public ReadOnly Property ImpSos22_Q09_5(bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q09_5Column), Me.dt760_032.ImpSos22_Q09_5Column.ColumnName, bolNegative)
			End Get
		End Property

        ''' <summary>
        ''' The Q14 group has the same three-cell layout as Q09, with suffixes 3, 4 and 5, each on
        ''' its own column.
        ''' </summary>
        Public Property ImpSos22_Q14_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q14_3Column), Me.dt760_032.ImpSos22_Q14_3Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos22_Q14_3Column), value, Me.dt760_032.ImpSos22_Q14_3Column.ColumnName)
            End Set
        End Property

		Public ReadOnly Property ImpSos22_Q14_3(bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q14_3Column), Me.dt760_032.ImpSos22_Q14_3Column.ColumnName, bolNegative)
			End Get
		End Property

        ''' <summary>
        ''' The getter and setter both use ImpSos22_Q14_4Column. Keeping the two on the same column
        ''' is what lets a value written here be read back here.
        ''' </summary>
        Public Property ImpSos22_Q14_4() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q14_4Column), Me.dt760_032.ImpSos22_Q14_4Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos22_Q14_4Column), value, Me.dt760_032.ImpSos22_Q14_4Column.ColumnName)
            End Set
        End Property

		Public ReadOnly Property ImpSos22_Q14_4(bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q14_4Column), Me.dt760_032.ImpSos22_Q14_4Column.ColumnName, bolNegative)
			End Get
		End Property

        ''' <summary>
        ''' This is the last cell of the Q14 group. No later accessor reads or writes it.
        ''' </summary>
        Public Property ImpSos22_Q14_5() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q14_5Column), Me.dt760_032.ImpSos22_Q14_5Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos22_Q14_5Column), value, Me.dt760_032.ImpSos22_Q14_5Column.ColumnName)
            End Set
        End Property

		Public ReadOnly Property ImpSos22_Q14_5(bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q14_5Column), Me.dt760_032.ImpSos22_Q14_5Column.ColumnName, bolNegative)
			End Get
		End Property

        ''' <summary>
        ''' Unlike Q09 and Q14, the Q19 group has only the _3 cell, plus the separate Ires column
        ''' that follows.
        ''' </summary>
        Public Property ImpSos22_Q19_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q19_3Column), Me.dt760_032.ImpSos22_Q19_3Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos22_Q19_3Column), value, Me.dt760_032.ImpSos22_Q19_3Column.ColumnName)
            End Set
        End Property

		Public ReadOnly Property ImpSos22_Q19_3(bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q19_3Column), Me.dt760_032.ImpSos22_Q19_3Column.ColumnName, bolNegative)
			End Get
		End Property

        ''' <summary>
        ''' This is written through bridator own column object, not ImpSos22_Q19_3's. Setting one of the
        ''' two properties leaves the other unchanged.
        ''' </summary>
        Public Property ImpSos22_Q19_3Ires() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q19_3IresColumn), Me.dt760_032.ImpSos22_Q19_3IresColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos22_Q19_3IresColumn), value, Me.dt760_032.ImpSos22_Q19_3IresColumn.ColumnName)
            End Set
        End Property

		''' <summary>
		''' Passing the flag here reads only the Ires column. To get the same treatment for the
		''' plain Q19_3 cell, ImpSos22_Q19_3(bolNegative) has to be called separately.
		''' </summary>
		Public ReadOnly Property ImpSos22_Q19_3Ires(bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q19_3IresColumn), Me.dt760_032.ImpSos22_Q19_3IresColumn.ColumnName, bolNegative)
			End Get
		End Property

        ''' <summary>
        ''' Q24_3 has a single cell and no companion columns, so this pair is the only way into it
        ''' from this class.
        ''' </summary>
        Public Property ImpSos22_Q24_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q24_3Column), Me.dt760_032.ImpSos22_Q24_3Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos22_Q24_3Column), value, Me.dt760_032.ImpSos22_Q24_3Column.ColumnName)
            End Set
        End Property

		Public ReadOnly Property ImpSos22_Q24_3(bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q24_3Column), Me.dt760_032.ImpSos22_Q24_3Column.ColumnName, bolNegative)
			End Get
		End Property

        ''' <summary>
        ''' Q52_3 follows the same getter, setter and overload shape. Its overload forwards the flag
        ''' exactly as the others do.
        ''' </summary>
        Public Property ImpSos22_Q52_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q52_3Column), Me.dt760_032.ImpSos22_Q52_3Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos22_Q52_3Column), value, Me.dt760_032.ImpSos22_Q52_3Column.ColumnName)
            End Set
        End Property

		Public ReadOnly Property ImpSos22_Q52_3(bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q52_3Column), Me.dt760_032.ImpSos22_Q52_3Column.ColumnName, bolNegative)
			End Get
		End Property

        ''' <summary>
        ''' The properties from here to Q61 use suffix _2 rather than _3. The digits are copied
        ''' exactly into the column names, so Q58_2 and a hypothetical Q58_3 would be unrelated
        ''' cells.
        ''' </summary>
        Public Property ImpSos22_Q58_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q58_2Column), Me.dt760_032.ImpSos22_Q58_2Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos22_Q58_2Column), value, Me.dt760_032.ImpSos22_Q58_2Column.ColumnName)
            End Set
        End Property

		Public ReadOnly Property ImpSos22_Q58_2(bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q58_2Column), Me.dt760_032.ImpSos22_Q58_2Column.ColumnName, bolNegative)
			End Get
		End Property

        ''' <summary>
        ''' Q60_2 uses only its own column in all three accessors.
        ''' </summary>
        Public Property ImpSos22_Q60_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q60_2Column), Me.dt760_032.ImpSos22_Q60_2Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos22_Q60_2Column), value, Me.dt760_032.ImpSos22_Q60_2Column.ColumnName)
            End Set
        End Property

		Public ReadOnly Property ImpSos22_Q60_2(bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q60_2Column), Me.dt760_032.ImpSos22_Q60_2Column.ColumnName, bolNegative)
			End Get
		End Property

        ''' <summary>
        ''' Q61_2 is the last column in this class that has a sign-flag overload.
        ''' </summary>
        Public Property ImpSos22_Q61_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q61_2Column), Me.dt760_032.ImpSos22_Q61_2Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos22_Q61_2Column), value, Me.dt760_032.ImpSos22_Q61_2Column.ColumnName)
            End Set
        End Property

		Public ReadOnly Property ImpSos22_Q61_2(bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q61_2Column), Me.dt760_032.ImpSos22_Q61_2Column.ColumnName, bolNegative)
			End Get
		End Property

        ''' <summary>
        ''' Unlike every other column in this class, ImpSos22_Q92Sup_3 has no bolNegative overload.
        ''' Reads of it therefore always pass False to GetFieldDec.
        ''' </summary>
        Public Property ImpSos22_Q92Sup_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q92Sup_3Column), Me.dt760_032.ImpSos22_Q92Sup_3Column.ColumnName, false)
            End Get
            Set
                ' Writes still go through SetField with the current cell value and this column's
                ' name, the same way as every other setter above.
                Me.SetField(Me(Me.dt760_032.ImpSos22_Q92Sup_3Column), value, Me.dt760_032.ImpSos22_Q92Sup_3Column.ColumnName)
            End Set
        End Property

    End Class
    
End Class
