' Extends the ds760_029 dataset with a typed row class, _760_029Row, that turns each column
' referenced through dt760_029 into a strongly typed property. Every getter reads the raw cell
' with the row's column indexer and hands it, with the column name, to a typed reader inherited
' from DataRowBase: GetFieldlong for Int64 columns, GetFieldDec for Decimal ones and
' GetFieldString for SoggOp. Every setter passes the current cell, the new value and the column
' name to SetField, so all writes go through one base method. The properties hold no values
' themselves, and each read or write goes to the underlying DataRow cell.
Imports System
Imports System.Data

Partial Public Class ds760_029
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_029Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The cell is found through the DataColumn object, and its name is passed separately.
        ''' Renaming a column in dt760_029 therefore changes only the label the base reader
        ''' receives, not which cell is read.
        ''' </summary>
        Public Property S121_c1() As Int64
            Get
                ' GetFieldlong receives both the current cell value and the column name. This
                ' property adds no handling of bridator own for an empty or null cell and returns
                ' whatever GetFieldlong gives back.
                Return Me.GetFieldlong(Me(dt760_029.S121_c1Column), dt760_029.S121_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' The first argument is the cell content as it stands before this assignment, so
                ' SetField receives the old value, the new value and the column name. Every setter
                ' in the class uses this same three-argument form.
                Me.SetField(Me(dt760_029.S121_c1Column), Value, dt760_029.S121_c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload is told apart from the property above only by bridator Boolean
        ''' parameter. The parameterless getter passes False, so S121_c1 returns the same value as
        ''' S121_c1(False). Only this form lets a caller pass True. Each numeric field below follows
        ''' the same pairing.
        ''' </summary>
        Public ReadOnly Property S121_c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_029.S121_c1Column), dt760_029.S121_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each property block addresses exactly one column in four places: getter, setter and both
        ''' getter lines of the overload. When copying a block to add a field, change every
        ''' dt760_029 reference in it together, or it will read or write the neighbouring column.
        ''' </summary>
        Public Property S121_c4() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_029.S121_c4Column), dt760_029.S121_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Setters take Int64, so Integer or Short arguments widen with no loss. Any value
                ' from about minus to plus 9.2 times ten to the eighteenth fits.
                Me.SetField(Me(dt760_029.S121_c4Column), Value, dt760_029.S121_c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S121_c4(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_029.S121_c4Column), dt760_029.S121_c4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Visual Basic picks between S122_c1 and S122_c1(flag) by argument count. row.S122_c1 = 5
        ''' binds to the writable parameterless property, while row.S122_c1(True) can only be read,
        ''' so an assignment written with an argument does not compile.
        ''' </summary>
        Public Property S122_c1() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_029.S122_c1Column), dt760_029.S122_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_029.S122_c1Column), Value, dt760_029.S122_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S122_c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_029.S122_c1Column), dt760_029.S122_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S122_c4() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_029.S122_c4Column), dt760_029.S122_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_029.S122_c4Column), Value, dt760_029.S122_c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S122_c4(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_029.S122_c4Column), dt760_029.S122_c4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S123_c2() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_029.S123_c2Column), dt760_029.S123_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_029.S123_c2Column), Value, dt760_029.S123_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S123_c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_029.S123_c2Column), dt760_029.S123_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S123_c3() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_029.S123_c3Column), dt760_029.S123_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_029.S123_c3Column), Value, dt760_029.S123_c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S123_c3(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_029.S123_c3Column), dt760_029.S123_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S123_c5() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_029.S123_c5Column), dt760_029.S123_c5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_029.S123_c5Column), Value, dt760_029.S123_c5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S123_c5(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_029.S123_c5Column), dt760_029.S123_c5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' No property here computes one S124 field from another. S124Agev, S124VarAum and S124 are
        ''' each read and written only as their own column.
        ''' </summary>
        Public Property S124Agev() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_029.S124AgevColumn), dt760_029.S124AgevColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_029.S124AgevColumn), Value, dt760_029.S124AgevColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S124Agev(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_029.S124AgevColumn), dt760_029.S124AgevColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S124VarAum() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_029.S124VarAumColumn), dt760_029.S124VarAumColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_029.S124VarAumColumn), Value, dt760_029.S124VarAumColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S124VarAum(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_029.S124VarAumColumn), dt760_029.S124VarAumColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S124() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_029.S124Column), dt760_029.S124Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_029.S124Column), Value, dt760_029.S124Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S124(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_029.S124Column), dt760_029.S124Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S125 follows the same getter, setter and flag pattern as the S124 group. Writing it
        ''' affects no other property in this class.
        ''' </summary>
        Public Property S125() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_029.S125Column), dt760_029.S125Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_029.S125Column), Value, dt760_029.S125Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S125(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_029.S125Column), dt760_029.S125Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' SoggOp is the only text field, and its reader takes no flag, so it has no read-only
        ''' overload. The setter forwards the String as given, including Nothing, to SetField
        ''' without trimming or checking it.
        ''' </summary>
        Public Property SoggOp() As String
            Get
                Return Me.GetFieldString(Me(dt760_029.SoggOpColumn), dt760_029.SoggOpColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_029.SoggOpColumn), Value, dt760_029.SoggOpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' TR_ImpRat and TR_Rata are Int64 while the TR_II and TR_III fields are Decimal. Moving a
        ''' value between the two groups changes bridator type, and going from Decimal to Int64 loses any
        ''' fraction.
        ''' </summary>
        Public Property TR_ImpRat() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_029.TR_ImpRatColumn), dt760_029.TR_ImpRatColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_029.TR_ImpRatColumn), Value, dt760_029.TR_ImpRatColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR_ImpRat(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_029.TR_ImpRatColumn), dt760_029.TR_ImpRatColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TR_Rata is stored as a whole Int64. Whatever fraction a caller computes must be settled
        ''' before assignment, because the property type accepts none.
        ''' </summary>
        Public Property TR_Rata() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_029.TR_RataColumn), dt760_029.TR_RataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_029.TR_RataColumn), Value, dt760_029.TR_RataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR_Rata(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_029.TR_RataColumn), dt760_029.TR_RataColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' When a TR_II or TR_III Decimal is given to TR_Rata or TR_ImpRat through CLng or an
        ''' implicit conversion, Visual Basic rounds half to even instead of truncating. For
        ''' example, 12.5 becomes 12, 13.5 becomes 14 and 12.7 becomes 13.
        ''' </summary>
        Public Property TR_IIRata() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_IIRataColumn), dt760_029.TR_IIRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_029.TR_IIRataColumn), Value, dt760_029.TR_IIRataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR_IIRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_IIRataColumn), dt760_029.TR_IIRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TR_IIRataInt is typed Decimal like its neighbours, so it can hold fractional values.
        ''' Nothing here rounds what is written to it.
        ''' </summary>
        Public Property TR_IIRataInt() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_IIRataIntColumn), dt760_029.TR_IIRataIntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_029.TR_IIRataIntColumn), Value, dt760_029.TR_IIRataIntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR_IIRataInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_IIRataIntColumn), dt760_029.TR_IIRataIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TR_IIRataTot is a column of its own, not a sum computed from TR_IIRata and TR_IIRataInt.
        ''' Writing either of those leaves it unchanged as far as this class is concerned.
        ''' </summary>
        Public Property TR_IIRataTot() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_IIRataTotColumn), dt760_029.TR_IIRataTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_029.TR_IIRataTotColumn), Value, dt760_029.TR_IIRataTotColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR_IIRataTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_IIRataTotColumn), dt760_029.TR_IIRataTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The TR_III fields mirror the TR_II fields one for one: Rata, RataInt and RataTot, each
        ''' Decimal. Each of them is read through GetFieldDec with its own column.
        ''' </summary>
        Public Property TR_IIIRata() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_IIIRataColumn), dt760_029.TR_IIIRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_029.TR_IIIRataColumn), Value, dt760_029.TR_IIIRataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR_IIIRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_IIIRataColumn), dt760_029.TR_IIIRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TR_IIIRataInt() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_IIIRataIntColumn), dt760_029.TR_IIIRataIntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_029.TR_IIIRataIntColumn), Value, dt760_029.TR_IIIRataIntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR_IIIRataInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_IIIRataIntColumn), dt760_029.TR_IIIRataIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Unlike the other numeric fields, TR_IIIRataTot has only this parameterless form. Its
        ''' getter therefore always passes False to GetFieldDec.
        ''' </summary>
        Public Overloads Property TR_IIIRataTot() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_029.TR_IIIRataTotColumn), dt760_029.TR_IIIRataTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The Decimal is forwarded with the scale the caller gave it. For example, 1.50
                ' and 1.5 reach SetField as distinct representations of an equal value.
                Me.SetField(Me(dt760_029.TR_IIIRataTotColumn), Value, dt760_029.TR_IIIRataTotColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
