Option Strict Off
Option Explicit On

Imports System

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_088Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each property uses one column in four places: the cell and the name in the getter, and
        ''' again in the setter. If a copied property leaves one of these on a neighbouring box, it
        ''' reads one field and writes another, and nothing fails at compile time. The declarations
        ''' do not follow the box numbers, so look properties up by name, not by position.
        ''' </summary>
        Public Property [Comp_N61]() As String
            Get
                ' Me(column) passes the raw cell, which holds DBNull.Value rather than Nothing
                ' when the field is empty. Any conversion of that value happens in GetFieldString,
                ' not here. The name comes from the column object rather than a literal, so
                ' renaming the column in the table keeps the two in step.
                Return GetFieldString(Me(dtBIL_088.Comp_N61Column), dtBIL_088.Comp_N61Column.ColumnName)
            End Get
            Set(Value As String)
                ' Me(column) is an indexed property, so if SetField's first parameter is ByRef, VB
                ' writes the updated value back into the cell after the call returns. Passing a
                ' local copy instead would drop that write-back.
                SetField(Me(dtBIL_088.Comp_N61Column), Value, dtBIL_088.Comp_N61Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The square brackets only escape the identifier. Callers write Comp_N64 without them and
        ''' reach the same member, exactly as with every bracketed property in this class.
        ''' </summary>
        Public Property [Comp_N64]() As String
            Get
                ' Both arguments come from Comp_N64Column, so whatever GetFieldString does with
                ' the name refers to the same column whose cell it was handed.
                Return GetFieldString(Me(dtBIL_088.Comp_N64Column), dtBIL_088.Comp_N64Column.ColumnName)
            End Get
            Set(Value As String)
                ' Value goes to SetField as it arrives, Nothing included. This setter does no
                ' trimming, length check or conversion of its own, so any such rule for this field
                ' has to live in SetField.
                SetField(Me(dtBIL_088.Comp_N64Column), Value, dtBIL_088.Comp_N64Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Comp_N66 is declared before Comp_N62 and Comp_N63. When editing boxes 62 to 66, the
        ''' properties above and below this one are not its numeric neighbours.
        ''' </summary>
        Public Property [Comp_N66]() As String
            Get
                ' Reading row.Comp_N66 indexes the row by Comp_N66Column, then passes that cell
                ' and the string from Comp_N66Column.ColumnName. No other column is touched on the
                ' way.
                Return GetFieldString(Me(dtBIL_088.Comp_N66Column), dtBIL_088.Comp_N66Column.ColumnName)
            End Get
            Set(Value As String)
                ' Writing row.Comp_N66 = "x" hands "x" to SetField with this same column's cell
                ' and name. If this line named another column than the getter above, reads and
                ' writes would disagree without any error.
                SetField(Me(dtBIL_088.Comp_N66Column), Value, dtBIL_088.Comp_N66Column.ColumnName)
            End Set
        End Property

        Public Property [Comp_N62]() As String
            Get
                ' Comp_N62 sits between Comp_N66 and Comp_N63 in the file. Its getter and setter
                ' must both still name Comp_N62Column.
                Return GetFieldString(Me(dtBIL_088.Comp_N62Column), dtBIL_088.Comp_N62Column.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dtBIL_088.Comp_N62Column), Value, dtBIL_088.Comp_N62Column.ColumnName)
            End Set
        End Property

        Public Property [Comp_N63]() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N63Column), dtBIL_088.Comp_N63Column.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dtBIL_088.Comp_N63Column), Value, dtBIL_088.Comp_N63Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Comp_N67 follows Comp_N63 directly. Comp_N68, the next number, is declared much later,
        ''' after Comp_N78.
        ''' </summary>
        Public Property [Comp_N67]() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N67Column), dtBIL_088.Comp_N67Column.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dtBIL_088.Comp_N67Column), Value, dtBIL_088.Comp_N67Column.ColumnName)
            End Set
        End Property

        Public Property [Comp_N70]() As String
            Get
                ' The value read back after a write is whatever GetFieldString makes of the cell
                ' SetField stored. A round trip returns the written string unchanged only as far
                ' as those two helpers agree.
                Return GetFieldString(Me(dtBIL_088.Comp_N70Column), dtBIL_088.Comp_N70Column.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dtBIL_088.Comp_N70Column), Value, dtBIL_088.Comp_N70Column.ColumnName)
            End Set
        End Property

        Public Property [Comp_N72]() As String
            Get
                ' Comp_N72 and Comp_N73 follow Comp_N70 in a run that is interrupted next by
                ' Comp_N84.
                Return GetFieldString(Me(dtBIL_088.Comp_N72Column), dtBIL_088.Comp_N72Column.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dtBIL_088.Comp_N72Column), Value, dtBIL_088.Comp_N72Column.ColumnName)
            End Set
        End Property

        Public Property [Comp_N73]() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N73Column), dtBIL_088.Comp_N73Column.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dtBIL_088.Comp_N73Column), Value, dtBIL_088.Comp_N73Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Comp_N84 is placed between Comp_N73 and Comp_N74, far from Comp_N83 at the end of the
        ''' Comp_ run. That makes it an easy place to copy the wrong neighbour's column into.
        ''' </summary>
        Public Property [Comp_N84]() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N84Column), dtBIL_088.Comp_N84Column.ColumnName)
            End Get
            Set(Value As String)
                ' When editing this setter, check that it still names Comp_N84Column, and not the
                ' Comp_N73 or Comp_N74 column declared beside it.
                SetField(Me(dtBIL_088.Comp_N84Column), Value, dtBIL_088.Comp_N84Column.ColumnName)
            End Set
        End Property

        Public Property [Comp_N74]() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N74Column), dtBIL_088.Comp_N74Column.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dtBIL_088.Comp_N74Column), Value, dtBIL_088.Comp_N74Column.ColumnName)
            End Set
        End Property

        Public Property [Comp_N75]() As String
            Get
                ' Comp_N74 through Comp_N78 are declared in numeric order, so within this stretch
                ' position and box number do match.
                Return GetFieldString(Me(dtBIL_088.Comp_N75Column), dtBIL_088.Comp_N75Column.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dtBIL_088.Comp_N75Column), Value, dtBIL_088.Comp_N75Column.ColumnName)
            End Set
        End Property

        Public Property [Comp_N76]() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N76Column), dtBIL_088.Comp_N76Column.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dtBIL_088.Comp_N76Column), Value, dtBIL_088.Comp_N76Column.ColumnName)
            End Set
        End Property

        Public Property [Comp_N77]() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N77Column), dtBIL_088.Comp_N77Column.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dtBIL_088.Comp_N77Column), Value, dtBIL_088.Comp_N77Column.ColumnName)
            End Set
        End Property

        Public Property [Comp_N78]() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N78Column), dtBIL_088.Comp_N78Column.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dtBIL_088.Comp_N78Column), Value, dtBIL_088.Comp_N78Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Comp_N68 is declared out of order after Comp_N78. Search for it by name rather than
        ''' expecting it beside Comp_N67.
        ''' </summary>
        Public Property [Comp_N68]() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N68Column), dtBIL_088.Comp_N68Column.ColumnName)
            End Get
            Set(Value As String)
                ' The setter keeps the same pairing as the getter: the cell and the name both come
                ' from Comp_N68Column.
                SetField(Me(dtBIL_088.Comp_N68Column), Value, dtBIL_088.Comp_N68Column.ColumnName)
            End Set
        End Property

        Public Property [Comp_N79]() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N79Column), dtBIL_088.Comp_N79Column.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dtBIL_088.Comp_N79Column), Value, dtBIL_088.Comp_N79Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Comp_N97 sits between Comp_N79 and Comp_N80, so the run from Comp_N79 to Comp_N83 is
        ''' broken by a box with a much higher number.
        ''' </summary>
        Public Property [Comp_N97]() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N97Column), dtBIL_088.Comp_N97Column.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dtBIL_088.Comp_N97Column), Value, dtBIL_088.Comp_N97Column.ColumnName)
            End Set
        End Property

        Public Property [Comp_N80]() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N80Column), dtBIL_088.Comp_N80Column.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dtBIL_088.Comp_N80Column), Value, dtBIL_088.Comp_N80Column.ColumnName)
            End Set
        End Property

        Public Property [Comp_N81]() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N81Column), dtBIL_088.Comp_N81Column.ColumnName)
            End Get
            Set(Value As String)
                ' Each getter and setter looks the column object up twice per call, once for the
                ' cell and once for its name. Both lookups go through dtBIL_088.
                SetField(Me(dtBIL_088.Comp_N81Column), Value, dtBIL_088.Comp_N81Column.ColumnName)
            End Set
        End Property

        Public Property [Comp_N82]() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N82Column), dtBIL_088.Comp_N82Column.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dtBIL_088.Comp_N82Column), Value, dtBIL_088.Comp_N82Column.ColumnName)
            End Set
        End Property

        Public Property [Comp_N83]() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N83Column), dtBIL_088.Comp_N83Column.ColumnName)
            End Get
            Set(Value As String)
                ' Comp_N83 is the last Comp_ property in this part of the class. The Rich_
                ' properties follow.
                SetField(Me(dtBIL_088.Comp_N83Column), Value, dtBIL_088.Comp_N83Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Rich_B01 opens a second run of properties with the Rich_B prefix. They are read and
        ''' written through the same two helpers and the same kind of dtBIL_088 column objects as
        ''' the Comp_ ones.
        ''' </summary>
        Public Property [Rich_B01]() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Rich_B01Column), dtBIL_088.Rich_B01Column.ColumnName)
            End Get
            Set(Value As String)
                ' As with the Comp_ setters, nothing here checks Value before it reaches SetField,
                ' so an empty or Nothing string is passed on as given.
                SetField(Me(dtBIL_088.Rich_B01Column), Value, dtBIL_088.Rich_B01Column.ColumnName)
            End Set
        End Property

        Public Property [Rich_B02]() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Rich_B02Column), dtBIL_088.Rich_B02Column.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dtBIL_088.Rich_B02Column), Value, dtBIL_088.Rich_B02Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Rich_B16 and Rich_B17 are declared between Rich_B02 and Rich_B03, so the Rich_ boxes do
        ''' not follow their numbers either.
        ''' </summary>
        Public Property [Rich_B16]() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Rich_B16Column), dtBIL_088.Rich_B16Column.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dtBIL_088.Rich_B16Column), Value, dtBIL_088.Rich_B16Column.ColumnName)
            End Set
        End Property

        Public Property [Rich_B17]() As String
            Get
                ' Rich_B17's getter must name Rich_B17Column in both places. A copy of the
                ' Rich_B16 block that left one Rich_B16Column reference behind would still
                ' compile.
                Return GetFieldString(Me(dtBIL_088.Rich_B17Column), dtBIL_088.Rich_B17Column.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dtBIL_088.Rich_B17Column), Value, dtBIL_088.Rich_B17Column.ColumnName)
            End Set
        End Property

        Public Property [Rich_B03]() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Rich_B03Column), dtBIL_088.Rich_B03Column.ColumnName)
            End Get
            Set(Value As String)
                ' The last setter in the class follows the same rule as every other: both
                ' references must stay Rich_B03Column, or reads and writes of this box would touch
                ' different cells.
                SetField(Me(dtBIL_088.Rich_B03Column), Value, dtBIL_088.Rich_B03Column.ColumnName)
            End Set
        End Property


    End Class

End Class
