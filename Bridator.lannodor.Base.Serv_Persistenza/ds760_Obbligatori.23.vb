' Gives the row type of the typed dataset ds760_Obbligatori Long-valued accessors for the figures
' held in table dt760_027. Each figure has two properties with the same name. One is a read/write
' property that reads through GetFieldlong with the flag False and writes through SetField. The
' other is a read-only overload that passes a caller-supplied Boolean to GetFieldlong instead.
' Both forms index the row with a column object taken from dt760_027 and pass that column's name,
' so each figure reads and writes one column. The class declares no fields of its own, so the
' accessors share only the row's column values and can be called in any order.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_027Row
        Inherits DataRowBase

        ''' <summary>
        ''' Visual Basic lets this property and the Boolean overload below share a name because
        ''' their parameter lists differ, so the caller picks the form simply by whether an argument
        ''' is passed.
        ''' </summary>
        Public Property N1Dom_Ires() As Long
            Get
                ' Passes False as the third argument, so reading N1Dom_Ires gives the same result
                ' as reading N1Dom_Ires(False). What the flag does to the value is decided inside
                ' GetFieldlong, not here.
                Return GetFieldlong(Me(dt760_027.N1Dom_IresColumn), dt760_027.N1Dom_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The column object picks the cell and its ColumnName travels as a separate
                ' argument to SetField. Both come from the same dt760_027 member, so the stored
                ' cell and the reported name cannot disagree.
                SetField(Me(dt760_027.N1Dom_IresColumn), Value, dt760_027.N1Dom_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Has no setter, so writes to this figure must go through the parameterless form. The
        ''' Boolean affects only what GetFieldlong returns on a read.
        ''' </summary>
        Public ReadOnly Property N1Dom_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' Identical to the plain getter except that bolNegative is forwarded unchanged in
                ' place of False. With bolNegative = False this returns exactly what N1Dom_Ires
                ' returns.
                Return GetFieldlong(Me(dt760_027.N1Dom_IresColumn), dt760_027.N1Dom_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair pattern bound to N1Agr_IresColumn. When copying a block, a slip in any one of
        ''' its six column references would make the getter, setter and overload reach different
        ''' columns.
        ''' </summary>
        Public Property N1Agr_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N1Agr_IresColumn), dt760_027.N1Agr_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.N1Agr_IresColumn), Value, dt760_027.N1Agr_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads N1Agr_IresColumn, the same column the parameterless form writes. A value set there
        ''' is what this overload passes to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property N1Agr_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N1Agr_IresColumn), dt760_027.N1Agr_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to N1TrustDom_IresColumn. The code keeps it independent of N1Dom_Ires: neither
        ''' accessor reads or writes the other's column.
        ''' </summary>
        Public Property N1TrustDom_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N1TrustDom_IresColumn), dt760_027.N1TrustDom_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.N1TrustDom_IresColumn), Value, dt760_027.N1TrustDom_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1TrustDom_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' Same column as the getter above, with the caller's flag in place of False.
                Return GetFieldlong(Me(dt760_027.N1TrustDom_IresColumn), dt760_027.N1TrustDom_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last of the four N1 breakdown figures, bound to N1TrustAgr_IresColumn.
        ''' </summary>
        Public Property N1TrustAgr_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N1TrustAgr_IresColumn), dt760_027.N1TrustAgr_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.N1TrustAgr_IresColumn), Value, dt760_027.N1TrustAgr_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1TrustAgr_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' Forwards bolNegative for N1TrustAgr_IresColumn exactly as the other overloads do
                ' for their columns.
                Return GetFieldlong(Me(dt760_027.N1TrustAgr_IresColumn), dt760_027.N1TrustAgr_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N1_Ires sits next to the four N1 breakdown fields above but is stored in bridator own column.
        ''' Setting a breakdown field does not change it here, and setting it does not change them.
        ''' </summary>
        Public Property N1_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N1_IresColumn), dt760_027.N1_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.N1_IresColumn), Value, dt760_027.N1_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads the same single column as N1_Ires, so a flagged read starts from the same stored
        ''' value as a plain read.
        ''' </summary>
        Public ReadOnly Property N1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N1_IresColumn), dt760_027.N1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N2Trust_Ires and N2_Ires are separate columns as well. Neither getter derives its value
        ''' from the other.
        ''' </summary>
        Public Property N2Trust_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N2Trust_IresColumn), dt760_027.N2Trust_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.N2Trust_IresColumn), Value, dt760_027.N2Trust_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload for N2Trust_IresColumn. It has no setter, like every overload in this class.
        ''' </summary>
        Public ReadOnly Property N2Trust_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N2Trust_IresColumn), dt760_027.N2Trust_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read/write form for N2_IresColumn. Writing here leaves N2Trust_Ires unchanged.
        ''' </summary>
        Public Property N2_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N2_IresColumn), dt760_027.N2_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.N2_IresColumn), Value, dt760_027.N2_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N2_IresColumn), dt760_027.N2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' From here to N12 each figure repeats the same pair of accessors. Adding a figure needs
        ''' bridator column on the table plus both forms, each taking the column object from dt760_027
        ''' for the value and for the name, so the two cannot point at different columns.
        ''' </summary>
        Public Property N3_Ires() As Long
            Get
                ' For example, after row.N3_Ires = 150, both row.N3_Ires and row.N3_Ires(False)
                ' call GetFieldlong with N3_IresColumn and False, so they return the same result.
                Return GetFieldlong(Me(dt760_027.N3_IresColumn), dt760_027.N3_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.N3_IresColumn), Value, dt760_027.N3_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N3_IresColumn), dt760_027.N3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N4_Ires() As Long
            Get
                ' Bound to N4_IresColumn. The flag is fixed at False in this getter.
                Return GetFieldlong(Me(dt760_027.N4_IresColumn), dt760_027.N4_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.N4_IresColumn), Value, dt760_027.N4_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N4_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N4_IresColumn), dt760_027.N4_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N5_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N5_IresColumn), dt760_027.N5_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Stores the given Long in N5_IresColumn through SetField. The setter computes
                ' nothing first.
                SetField(Me(dt760_027.N5_IresColumn), Value, dt760_027.N5_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N5_IresColumn), dt760_027.N5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N6_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N6_IresColumn), dt760_027.N6_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.N6_IresColumn), Value, dt760_027.N6_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' Overload for N6_IresColumn. Only the flag differs from the plain read.
                Return GetFieldlong(Me(dt760_027.N6_IresColumn), dt760_027.N6_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N7_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N7_IresColumn), dt760_027.N7_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes N7_IresColumn. No other column in this class changes as a side effect of
                ' this setter.
                SetField(Me(dt760_027.N7_IresColumn), Value, dt760_027.N7_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N7_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N7_IresColumn), dt760_027.N7_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N8_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N8_IresColumn), dt760_027.N8_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.N8_IresColumn), Value, dt760_027.N8_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N8_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' Overload for N8_IresColumn, forwarding bolNegative unchanged.
                Return GetFieldlong(Me(dt760_027.N8_IresColumn), dt760_027.N8_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N9_Ires() As Long
            Get
                ' Reads N9_IresColumn with the flag False.
                Return GetFieldlong(Me(dt760_027.N9_IresColumn), dt760_027.N9_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.N9_IresColumn), Value, dt760_027.N9_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N9_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N9_IresColumn), dt760_027.N9_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N10_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N10_IresColumn), dt760_027.N10_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes N10_IresColumn through SetField with that column's name.
                SetField(Me(dt760_027.N10_IresColumn), Value, dt760_027.N10_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N10_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N10_IresColumn), dt760_027.N10_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N11_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N11_IresColumn), dt760_027.N11_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.N11_IresColumn), Value, dt760_027.N11_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N11_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' Overload for N11_IresColumn, forwarding the caller's flag.
                Return GetFieldlong(Me(dt760_027.N11_IresColumn), dt760_027.N11_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N12 is the last numbered figure. The repeated pair pattern that starts at N3 ends here.
        ''' </summary>
        Public Property N12_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N12_IresColumn), dt760_027.N12_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.N12_IresColumn), Value, dt760_027.N12_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N12_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N12_IresColumn), dt760_027.N12_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotRedditi_Ires is stored like the other figures, not computed. Its getter reads one
        ''' column and does not add up N1 to N12, so a caller that changes a figure and needs the
        ''' total to match must set it here as well.
        ''' </summary>
        Public Property TotRedditi_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_027.TotRedditi_IresColumn), dt760_027.TotRedditi_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Stores exactly the value given, even if it differs from the sum of the figures
                ' above. No check against them is made.
                SetField(Me(dt760_027.TotRedditi_IresColumn), Value, dt760_027.TotRedditi_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRedditi_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' Overload for the total, reading TotRedditi_IresColumn with the caller's flag
                ' just as the figure overloads do.
                Return GetFieldlong(Me(dt760_027.TotRedditi_IresColumn), dt760_027.TotRedditi_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
