' Exposes the columns of one data row as typed properties, each forwarding to the base row's field
' helpers with the matching DataColumn from dt760_040 and that column's name. Most columns are
' Long and come in pairs: a read/write property that always reads with a False flag, and a
' read-only overload taking a Boolean that passes the caller's flag through. ISIICasPar is the
' single String column and is read through GetFieldString with no flag. Every setter writes
' through SetField with the cell's current value, the new value and the column name. No property
' keeps state outside the row's cells or reads another column, so properties can be read or set in
' any order.
Option Strict Off
Option Explicit On

Partial Public Class ds760_040
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_040Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The parameterless form hard-codes False as the flag, so reading IS4c3 gives the same
        ''' result as reading IS4c3(False).
        ''' </summary>
        Public Overloads Property IS4c3() As Long
            Get
                ' Me(column) indexes the row by the DataColumn object rather than by bridator name
                ' string. ADO.NET throws when the current version of a deleted row is read, so
                ' this getter fails once the row is deleted.
                Return MyBase.GetFieldlong(Me(dt760_040.IS4c3Column), dt760_040.IS4c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Me(column) is evaluated before the call, so SetField receives the value stored
                ' now as well as the incoming Value for the same column.
                MyBase.SetField(Me(dt760_040.IS4c3Column), Value, dt760_040.IS4c3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overloading by parameter list lets callers write both row.IS4c3 and row.IS4c3(True).
        ''' This form has no setter, so every write goes through the parameterless property.
        ''' </summary>
        Public Overloads ReadOnly Property IS4c3(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag is passed to GetFieldlong unchanged. This row applies no sign
                ' logic of bridator own.
                Return MyBase.GetFieldlong(Me(dt760_040.IS4c3Column), dt760_040.IS4c3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The cell is chosen by the IS5PositColumn object and not by its name, so a change to
        ''' ColumnName alters only the name handed to the base helpers, not which cell is read or
        ''' written.
        ''' </summary>
        Public Overloads Property IS5Posit() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS5PositColumn), dt760_040.IS5PositColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_040.IS5PositColumn), Value, dt760_040.IS5PositColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property IS5Posit(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS5PositColumn), dt760_040.IS5PositColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The getter and the setter must use the same column object; if they used different ones,
        ''' a value written through IS5c2 would land in a different cell from the one this property
        ''' reads.
        ''' </summary>
        Public Overloads Property IS5c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS5c2Column), dt760_040.IS5c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_040.IS5c2Column), Value, dt760_040.IS5c2Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property IS5c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS5c2Column), dt760_040.IS5c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' With Option Strict Off, callers may assign an Integer or a numeric String to this Long
        ''' setter, and VB converts it before SetField runs; a String such as "abc" raises
        ''' InvalidCastException at the caller, so SetField is never reached.
        ''' </summary>
        Public Overloads Property LavStag() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.LavStagColumn), dt760_040.LavStagColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_040.LavStagColumn), Value, dt760_040.LavStagColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property LavStag(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.LavStagColumn), dt760_040.LavStagColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Assigning a Double is converted to Long at the call site with round-half-to-even, so 2.5
        ''' is stored as 2 and 3.5 as 4. A value outside the Long range, such as 1E20, throws
        ''' OverflowException before SetField is called.
        ''' </summary>
        Public Overloads Property DedCosRes() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.DedCosResColumn), dt760_040.DedCosResColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_040.DedCosResColumn), Value, dt760_040.DedCosResColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property DedCosRes(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.DedCosResColumn), dt760_040.DedCosResColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' IS8 follows the same pair pattern. Its value and its flag overload read the same cell,
        ''' IS8Column, and differ only in the flag given to GetFieldlong.
        ''' </summary>
        Public Overloads Property IS8() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS8Column), dt760_040.IS8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_040.IS8Column), Value, dt760_040.IS8Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property IS8(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS8Column), dt760_040.IS8Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property IS9() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS9Column), dt760_040.IS9Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_040.IS9Column), Value, dt760_040.IS9Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Called with bolNegative False, this overload makes exactly the same GetFieldlong call as
        ''' the parameterless IS9, so the two return the same value.
        ''' </summary>
        Public Overloads ReadOnly Property IS9(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS9Column), dt760_040.IS9Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This total is stored in bridator own column like any other field. Nothing in this row
        ''' recomputes it from the other columns, so it changes only when it is assigned.
        ''' </summary>
        Public Overloads Property TotDedCI() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.TotDedCIColumn), dt760_040.TotDedCIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_040.TotDedCIColumn), Value, dt760_040.TotDedCIColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like the other flag overloads, this one is read-only, so TotDedCI can be assigned only
        ''' through the parameterless form above.
        ''' </summary>
        Public Overloads ReadOnly Property TotDedCI(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.TotDedCIColumn), dt760_040.TotDedCIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Every pair in this class repeats the same two-call shape, so a maintainer changing how a
        ''' column is read must change both the getter here and the matching flag overload below.
        ''' </summary>
        Public Overloads Property IS10() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS10Column), dt760_040.IS10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_040.IS10Column), Value, dt760_040.IS10Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property IS10(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS10Column), dt760_040.IS10Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The c1 and c2 properties are bound to separate column objects, so setting IS11c1 leaves
        ''' IS11c2 unchanged, and the same holds for each later c1/c2 pair.
        ''' </summary>
        Public Overloads Property IS11c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS11c1Column), dt760_040.IS11c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_040.IS11c1Column), Value, dt760_040.IS11c1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property IS11c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS11c1Column), dt760_040.IS11c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property IS11c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS11c2Column), dt760_040.IS11c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_040.IS11c2Column), Value, dt760_040.IS11c2Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property IS11c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS11c2Column), dt760_040.IS11c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Nothing here checks values against each other or against a range; any Long the caller
        ''' supplies, negative or zero included, is handed to SetField as it is.
        ''' </summary>
        Public Overloads Property IS13c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS13c1Column), dt760_040.IS13c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_040.IS13c1Column), Value, dt760_040.IS13c1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property IS13c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS13c1Column), dt760_040.IS13c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property IS13c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS13c2Column), dt760_040.IS13c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_040.IS13c2Column), Value, dt760_040.IS13c2Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property IS13c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS13c2Column), dt760_040.IS13c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property IS14c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS14c1Column), dt760_040.IS14c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_040.IS14c1Column), Value, dt760_040.IS14c1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property IS14c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS14c1Column), dt760_040.IS14c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property IS14c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS14c2Column), dt760_040.IS14c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_040.IS14c2Column), Value, dt760_040.IS14c2Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property IS14c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS14c2Column), dt760_040.IS14c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This property is declared without Overloads because it has only one form. Its getter
        ''' passes only the stored value and the column name, with no sign flag, since the column is
        ''' a String.
        ''' </summary>
        Public Property ISIICasPar() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_040.ISIICasParColumn), dt760_040.ISIICasParColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Under Option Strict Off, a number assigned here is converted to its string form
                ' first, so 12 arrives at SetField as "12". Nothing passed in is handed on
                ' unchanged.
                MyBase.SetField(Me(dt760_040.ISIICasParColumn), Value, dt760_040.ISIICasParColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Long pattern resumes after the String column. The order of properties in the class
        ''' has no effect on the order of columns in the row, which comes from the column objects
        ''' alone.
        ''' </summary>
        Public Overloads Property IS15c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS15c1Column), dt760_040.IS15c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_040.IS15c1Column), Value, dt760_040.IS15c1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property IS15c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS15c1Column), dt760_040.IS15c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property IS15c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS15c2Column), dt760_040.IS15c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_040.IS15c2Column), Value, dt760_040.IS15c2Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property IS15c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS15c2Column), dt760_040.IS15c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' IS16 reads and writes only its own cell. Reading it triggers no reads of any other
        ''' column, so its cost and its failures stay limited to IS16Column.
        ''' </summary>
        Public Overloads Property IS16() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS16Column), dt760_040.IS16Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_040.IS16Column), Value, dt760_040.IS16Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property IS16(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS16Column), dt760_040.IS16Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' A new Long column needs the same pair: a read/write property and a read-only flag
        ''' overload, each using the new column object from dt760_040 in every call.
        ''' </summary>
        Public Overloads Property IS17DaContab() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS17DaContabColumn), dt760_040.IS17DaContabColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_040.IS17DaContabColumn), Value, dt760_040.IS17DaContabColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The caller's flag reaches GetFieldlong unchanged here as elsewhere, so
        ''' IS17DaContab(False) and IS17DaContab give the same value.
        ''' </summary>
        Public Overloads ReadOnly Property IS17DaContab(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS17DaContabColumn), dt760_040.IS17DaContabColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
