' Gives each row of the ds760_166 dataset typed Decimal access to nineteen columns: four
' standalone ones and three groups, N1, N2 and N3, that share the same five suffixes. Each column
' gets a read/write property and a read-only overload. The read/write getter calls GetFieldDec
' with the flag False and its setter calls SetField(Of Decimal). The read-only overload takes
' bolNegative and forwards it to GetFieldDec. Every accessor takes the cell through the row's
' default indexer with a column object from dt760_166, and the name from that same object's
' ColumnName, so conversion and any use of the flag happen in the inherited helpers. No accessor
' touches more than one column, keeps state of its own, or needs another to be called first.
Option Strict Off
Option Explicit On

Partial Public Class ds760_166
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_166Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Plain reads and assignments such as row.Filler02 = 12.5D bind to this parameterless
        ''' form. VB tells it apart from the Filler02(bolNegative) form below only by the argument
        ''' list, so the two must keep different parameter lists.
        ''' </summary>
        Public Overloads Property Filler02 As Decimal
            Get
                ' The name argument is read from the same column object that selects the cell, so
                ' the two cannot disagree. Because False is hard-coded here, row.Filler02 makes
                ' the same GetFieldDec call as row.Filler02(False).
                Return GetFieldDec(Me(dt760_166.Filler02Column), dt760_166.Filler02Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                ' The setter builds bridator cell and name arguments exactly as the getter does, so a
                ' value written here is the one the getter reads back. If the column reference
                ' changes, change both accessors together.
                SetField(Of Decimal)(Me(dt760_166.Filler02Column), value, dt760_166.Filler02Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload has no Set, so row.Filler02(True) = x does not compile and every write to
        ''' the column goes through the parameterless property.
        ''' </summary>
        Public Overloads ReadOnly Property Filler02(bolNegative As Boolean) As Decimal
            Get
                ' bolNegative is passed on unchanged, and whatever it does to the result is
                ' decided inside GetFieldDec, not here.
                Return GetFieldDec(Me(dt760_166.Filler02Column), dt760_166.Filler02Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Filler03 copies the Filler02 pattern and references its column six times across the
        ''' pair. A copy that renames only some of those references still compiles but reads or
        ''' writes the old column.
        ''' </summary>
        Public Overloads Property Filler03 As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.Filler03Column), dt760_166.Filler03Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                ' These accessors cache nothing: the setter hands the value straight to SetField,
                ' and the next get calls GetFieldDec on the cell again.
                SetField(Of Decimal)(Me(dt760_166.Filler03Column), value, dt760_166.Filler03Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Filler03(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.Filler03Column), dt760_166.Filler03Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpInvioDichRedd and the next property follow the same pair layout, each bound only to
        ''' its own column object.
        ''' </summary>
        Public Overloads Property ImpInvioDichRedd As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.ImpInvioDichReddColumn), dt760_166.ImpInvioDichReddColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(dt760_166.ImpInvioDichReddColumn), value, dt760_166.ImpInvioDichReddColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ImpInvioDichRedd(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.ImpInvioDichReddColumn), dt760_166.ImpInvioDichReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This value is stored in a column separate from ImpInvioDichRedd, so setting one leaves
        ''' the other unchanged.
        ''' </summary>
        Public Overloads Property ImpInvioDichIrap As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.ImpInvioDichIrapColumn), dt760_166.ImpInvioDichIrapColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(dt760_166.ImpInvioDichIrapColumn), value, dt760_166.ImpInvioDichIrapColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ImpInvioDichIrap(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.ImpInvioDichIrapColumn), dt760_166.ImpInvioDichIrapColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N1_Da opens the first of three groups whose members Da, A, Minimo, Massimo and Perc are
        ''' declared in the same order for N1, N2 and N3. Keeping that order makes a missing or
        ''' misnamed accessor easy to spot when comparing groups.
        ''' </summary>
        Public Overloads Property N1_Da As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N1_DaColumn), dt760_166.N1_DaColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(dt760_166.N1_DaColumn), value, dt760_166.N1_DaColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N1_Da(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N1_DaColumn), dt760_166.N1_DaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Da and A are independent here. With N1_Da = 200, assigning N1_A = 100 is stored as
        ''' given, because neither accessor reads the other column.
        ''' </summary>
        Public Overloads Property N1_A As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N1_AColumn), dt760_166.N1_AColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(dt760_166.N1_AColumn), value, dt760_166.N1_AColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N1_A(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N1_AColumn), dt760_166.N1_AColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Minimo and Massimo are likewise written straight to their own columns. Nothing in these
        ''' accessors compares N1_Minimo with N1_Massimo, or with Da and A.
        ''' </summary>
        Public Overloads Property N1_Minimo As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N1_MinimoColumn), dt760_166.N1_MinimoColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(dt760_166.N1_MinimoColumn), value, dt760_166.N1_MinimoColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N1_Minimo(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N1_MinimoColumn), dt760_166.N1_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property N1_Massimo As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N1_MassimoColumn), dt760_166.N1_MassimoColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(dt760_166.N1_MassimoColumn), value, dt760_166.N1_MassimoColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N1_Massimo(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N1_MassimoColumn), dt760_166.N1_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The accessor applies no scaling or rounding of its own, so any conversion of a value
        ''' such as 15 or 0.15 happens only in SetField and GetFieldDec.
        ''' </summary>
        Public Overloads Property N1_Perc As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N1_PercColumn), dt760_166.N1_PercColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(dt760_166.N1_PercColumn), value, dt760_166.N1_PercColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N1_Perc(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N1_PercColumn), dt760_166.N1_PercColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The N2 group mirrors N1 column for column. A leftover N1_ column reference in one of
        ''' these accessors would compile and silently read or write the N1 value instead.
        ''' </summary>
        Public Overloads Property N2_Da As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N2_DaColumn), dt760_166.N2_DaColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(dt760_166.N2_DaColumn), value, dt760_166.N2_DaColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N2_Da(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N2_DaColumn), dt760_166.N2_DaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property N2_A As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N2_AColumn), dt760_166.N2_AColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(dt760_166.N2_AColumn), value, dt760_166.N2_AColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N2_A(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N2_AColumn), dt760_166.N2_AColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property N2_Minimo As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N2_MinimoColumn), dt760_166.N2_MinimoColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(dt760_166.N2_MinimoColumn), value, dt760_166.N2_MinimoColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N2_Minimo(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N2_MinimoColumn), dt760_166.N2_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property N2_Massimo As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N2_MassimoColumn), dt760_166.N2_MassimoColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(dt760_166.N2_MassimoColumn), value, dt760_166.N2_MassimoColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N2_Massimo(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N2_MassimoColumn), dt760_166.N2_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' As with N1_Perc, a read of row.N2_Perc makes the same GetFieldDec call as
        ''' row.N2_Perc(False), with the same cell, name and flag.
        ''' </summary>
        Public Overloads Property N2_Perc As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N2_PercColumn), dt760_166.N2_PercColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(dt760_166.N2_PercColumn), value, dt760_166.N2_PercColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N2_Perc(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N2_PercColumn), dt760_166.N2_PercColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the third and last bracket, also laid out like the N1 group. A fourth bracket
        ''' would need bridator own columns in the data table as well as accessors here.
        ''' </summary>
        Public Overloads Property N3_Da As Decimal
            Get
                ' The get and set here pass the N3_DaColumn object for both cell and name, which
                ' keeps the N3 values apart from the N1 and N2 ones even though the code is
                ' otherwise identical.
                Return GetFieldDec(Me(dt760_166.N3_DaColumn), dt760_166.N3_DaColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(dt760_166.N3_DaColumn), value, dt760_166.N3_DaColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N3_Da(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N3_DaColumn), dt760_166.N3_DaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property N3_A As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N3_AColumn), dt760_166.N3_AColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(dt760_166.N3_AColumn), value, dt760_166.N3_AColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N3_A(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N3_AColumn), dt760_166.N3_AColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property N3_Minimo As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N3_MinimoColumn), dt760_166.N3_MinimoColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(dt760_166.N3_MinimoColumn), value, dt760_166.N3_MinimoColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N3_Minimo(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N3_MinimoColumn), dt760_166.N3_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N3_Minimo and N3_Massimo are equally independent: each is set and read on its own, in
        ''' any order.
        ''' </summary>
        Public Overloads Property N3_Massimo As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N3_MassimoColumn), dt760_166.N3_MassimoColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(dt760_166.N3_MassimoColumn), value, dt760_166.N3_MassimoColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N3_Massimo(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N3_MassimoColumn), dt760_166.N3_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property N3_Perc As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N3_PercColumn), dt760_166.N3_PercColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Of Decimal)(Me(dt760_166.N3_PercColumn), value, dt760_166.N3_PercColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The read-only overloads return the same Decimal type as the read/write properties.
        ''' Callers can therefore switch between row.N3_Perc and row.N3_Perc(flag) without changing
        ''' how they store the result.
        ''' </summary>
        Public Overloads ReadOnly Property N3_Perc(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N3_PercColumn), dt760_166.N3_PercColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class
End Class
