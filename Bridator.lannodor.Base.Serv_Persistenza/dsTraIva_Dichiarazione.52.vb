' Gives typed access to the cells of one row of the IVA_088 table inside the
' dsTraIva_Dichiarazione dataset, by adding a nested row class to a partial dataset class. Every
' property follows the same route. The getter resolves its column object through the row's
' dtIVA_088 member, reads the raw cell with Item, and passes it to GetFieldShort or
' GetFieldString. The setter passes the current cell, the new value and the column name to
' SetField. The properties keep no state of their own: reads and writes go only through the
' base-class helpers, so the row must be attached to a table that exposes each named column.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _IVA_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' NumVG_2 and NumVG are distinct columns. Each property reads and writes only bridator own
        ''' column, and setting one never changes the other.
        ''' </summary>
        Public Property NumVG_2() As Short
            Get
                ' The getter does no conversion itself. It gives GetFieldShort the raw cell from
                ' Item together with the column's name, and returns whatever that helper produces.
                Return Me.GetFieldShort(Me.Item(Me.dtIVA_088.NumVG_2Column), Me.dtIVA_088.NumVG_2Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The setter never assigns Item directly. The current cell content, the new value
                ' and the column name all go to SetField, so that helper is the only route by
                ' which a value reaches the row.
                Me.SetField(Me.Item(Me.dtIVA_088.NumVG_2Column), value, Me.dtIVA_088.NumVG_2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The column object is looked up through dtIVA_088 on every get and set, and is not held
        ''' in the row. If this row came from a table that has no NumVGColumn, the lookup or the
        ''' Item access fails at that point rather than when the row is created.
        ''' </summary>
        Public Property NumVG() As Short
            Get
                ' With Option Strict Off, if GetFieldShort returns a wider type, the narrowing to
                ' Short happens implicitly at run time. A stored value outside -32768..32767 would
                ' then throw OverflowException here.
                Return Me.GetFieldShort(Me.Item(Me.dtIVA_088.NumVGColumn), Me.dtIVA_088.NumVGColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me.Item(Me.dtIVA_088.NumVGColumn), value, Me.dtIVA_088.NumVGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumVP uses the same Short mapping as NumVG and NumVG_2, and each of the three reads and
        ''' writes only its own column.
        ''' </summary>
        Public Property NumVP() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dtIVA_088.NumVPColumn), Me.dtIVA_088.NumVPColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Callers passing an Integer are converted to Short before this setter runs. For
                ' example, 40000 throws OverflowException, while 300 arrives unchanged as 300.
                Me.SetField(Me.Item(Me.dtIVA_088.NumVPColumn), value, Me.dtIVA_088.NumVPColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VarRegime is stored as a Short like the counters above. Nothing in this property limits
        ''' it to particular codes, so any range checking can only happen in SetField or in callers.
        ''' </summary>
        Public Property VarRegime() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dtIVA_088.VarRegimeColumn), Me.dtIVA_088.VarRegimeColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me.Item(Me.dtIVA_088.VarRegimeColumn), value, Me.dtIVA_088.VarRegimeColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VersTrimMen is the last of the five Short properties. Everything from Ricalcolo onward
        ''' is a String.
        ''' </summary>
        Public Property VersTrimMen() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dtIVA_088.VersTrimMenColumn), Me.dtIVA_088.VersTrimMenColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me.Item(Me.dtIVA_088.VersTrimMenColumn), value, Me.dtIVA_088.VersTrimMenColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String columns switch from GetFieldShort to GetFieldString. Which helper is used depends
        ''' only on the property's declared type, so changing a column's type here means changing
        ''' both the helper and the property signature.
        ''' </summary>
        Public Property Ricalcolo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.RicalcoloColumn), Me.dtIVA_088.RicalcoloColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The String setter uses the same SetField name as the Short setters. Which
                ' overload or conversion applies is decided by the argument types under Option
                ' Strict Off.
                Me.SetField(Me.Item(Me.dtIVA_088.RicalcoloColumn), value, Me.dtIVA_088.RicalcoloColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TipoStampa is a plain String pass-through. This class imposes no length or allowed-value
        ''' rule on it.
        ''' </summary>
        Public Property TipoStampa() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.TipoStampaColumn), Me.dtIVA_088.TipoStampaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_088.TipoStampaColumn), value, Me.dtIVA_088.TipoStampaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DisplaySt follows the same String pattern, mapped one-to-one to DisplayStColumn.
        ''' </summary>
        Public Property DisplaySt() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.DisplayStColumn), Me.dtIVA_088.DisplayStColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_088.DisplayStColumn), value, Me.dtIVA_088.DisplayStColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatVarOmn is typed as String, not Date, so any date parsing or formatting is left to
        ''' callers or to GetFieldString.
        ''' </summary>
        Public Property DatVarOmn() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.DatVarOmnColumn), Me.dtIVA_088.DatVarOmnColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_088.DatVarOmnColumn), value, Me.dtIVA_088.DatVarOmnColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VistoConf is exposed as String with no Boolean mapping, so callers compare its text
        ''' themselves.
        ''' </summary>
        Public Property VistoConf() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.VistoConfColumn), Me.dtIVA_088.VistoConfColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_088.VistoConfColumn), value, Me.dtIVA_088.VistoConfColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DichPrinc stands apart from the numbered DichColl1..DichColl17 series that follows, and
        ''' has its own column.
        ''' </summary>
        Public Property DichPrinc() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.DichPrincColumn), Me.dtIVA_088.DichPrincColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_088.DichPrincColumn), value, Me.dtIVA_088.DichPrincColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The numbered DichColl properties, 1 through 17, each map to a separately named column
        ''' with no indexer or collection over them. Code that loops over them must name each
        ''' property, and adding an 18th needs a new column on dtIVA_088 plus a new property here.
        ''' </summary>
        Public Property DichColl1() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.DichColl1Column), Me.dtIVA_088.DichColl1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_088.DichColl1Column), value, Me.dtIVA_088.DichColl1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DichColl2 repeats the DichColl1 pattern. Its getter and setter must both name
        ''' DichColl2Column, or the two would read and write different cells.
        ''' </summary>
        Public Property DichColl2() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.DichColl2Column), Me.dtIVA_088.DichColl2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_088.DichColl2Column), value, Me.dtIVA_088.DichColl2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' When copying or renaming a numbered property, update all three column references in
        ''' getter and setter together. A mismatch compiles without error.
        ''' </summary>
        Public Property DichColl3() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.DichColl3Column), Me.dtIVA_088.DichColl3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_088.DichColl3Column), value, Me.dtIVA_088.DichColl3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DichColl4 is an independent column, and setting it leaves the other DichColl cells
        ''' untouched.
        ''' </summary>
        Public Property DichColl4() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.DichColl4Column), Me.dtIVA_088.DichColl4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_088.DichColl4Column), value, Me.dtIVA_088.DichColl4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DichColl5 uses the String mapping through GetFieldString and SetField.
        ''' </summary>
        Public Property DichColl5() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.DichColl5Column), Me.dtIVA_088.DichColl5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_088.DichColl5Column), value, Me.dtIVA_088.DichColl5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DichColl6 follows the same String pattern as its neighbours.
        ''' </summary>
        Public Property DichColl6() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.DichColl6Column), Me.dtIVA_088.DichColl6Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_088.DichColl6Column), value, Me.dtIVA_088.DichColl6Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DichColl7 is resolved through dtIVA_088 on each access, like every other column here.
        ''' </summary>
        Public Property DichColl7() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.DichColl7Column), Me.dtIVA_088.DichColl7Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_088.DichColl7Column), value, Me.dtIVA_088.DichColl7Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DichColl8 has no special handling; read and write go straight to the helpers.
        ''' </summary>
        Public Property DichColl8() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.DichColl8Column), Me.dtIVA_088.DichColl8Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_088.DichColl8Column), value, Me.dtIVA_088.DichColl8Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DichColl9 is the same String pass-through.
        ''' </summary>
        Public Property DichColl9() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.DichColl9Column), Me.dtIVA_088.DichColl9Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_088.DichColl9Column), value, Me.dtIVA_088.DichColl9Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DichColl10 begins the two-digit suffixes. Column names are matched exactly, so
        ''' DichColl10Column is unrelated to DichColl1Column.
        ''' </summary>
        Public Property DichColl10() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.DichColl10Column), Me.dtIVA_088.DichColl10Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_088.DichColl10Column), value, Me.dtIVA_088.DichColl10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DichColl11 is mapped one-to-one to its own column.
        ''' </summary>
        Public Property DichColl11() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.DichColl11Column), Me.dtIVA_088.DichColl11Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_088.DichColl11Column), value, Me.dtIVA_088.DichColl11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DichColl12 follows the same pattern.
        ''' </summary>
        Public Property DichColl12() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.DichColl12Column), Me.dtIVA_088.DichColl12Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_088.DichColl12Column), value, Me.dtIVA_088.DichColl12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DichColl13 follows the same pattern.
        ''' </summary>
        Public Property DichColl13() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.DichColl13Column), Me.dtIVA_088.DichColl13Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_088.DichColl13Column), value, Me.dtIVA_088.DichColl13Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DichColl14 follows the same pattern.
        ''' </summary>
        Public Property DichColl14() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.DichColl14Column), Me.dtIVA_088.DichColl14Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_088.DichColl14Column), value, Me.dtIVA_088.DichColl14Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DichColl15 follows the same pattern.
        ''' </summary>
        Public Property DichColl15() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.DichColl15Column), Me.dtIVA_088.DichColl15Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_088.DichColl15Column), value, Me.dtIVA_088.DichColl15Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DichColl16 follows the same pattern.
        ''' </summary>
        Public Property DichColl16() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.DichColl16Column), Me.dtIVA_088.DichColl16Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_088.DichColl16Column), value, Me.dtIVA_088.DichColl16Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DichColl17 is the highest numbered column exposed on this row. No property here reaches
        ''' beyond it.
        ''' </summary>
        Public Property DichColl17() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.DichColl17Column), Me.dtIVA_088.DichColl17Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_088.DichColl17Column), value, Me.dtIVA_088.DichColl17Column.ColumnName)
            End Set
        End Property

    End Class


End Class
