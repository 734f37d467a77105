Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_054
    Inherits DataSetBase

#Region "		Code Region: Tables"
#Region "    TableAdapters"
#Region "	   Table: _760_054"
    Partial Public Class _760_054Row
        Inherits DataRowBase

#Region "        Implementazione della proprietà: TotRit_II"
        ''' <summary>
        ''' Gives each row of the _760_054 table one Long property per amount column, from TotRit_II
        ''' through H16Trust. Each getter reads the raw field through the DataRow indexer and passes
        ''' it, with the column's name and a Boolean flag, to GetFieldlong from DataRowBase. Each
        ''' setter passes the current field, the new value and the name to SetField. All conversion
        ''' and bookkeeping therefore happen in the base class. Every column object is taken from
        ''' dt760_054, so that table reference must not be Nothing when a property is used. Every
        ''' column except H16Trust also has a read-only overload that lets the caller choose the
        ''' flag.
        ''' </summary>
        Public Property TotRit_II() As Long
            Get
                ' The plain getter always passes False. Reading TotRit_II therefore returns the
                ' same value as TotRit_II(False). The same holds for every pair below.
                Return Me.GetFieldlong(Me(dt760_054.TotRit_IIColumn), dt760_054.TotRit_IIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The column name comes from the column object rather than a literal. Renaming the
                ' column in the table keeps the getters and this setter in step without editing
                ' any string here.
                Me.SetField(Me(dt760_054.TotRit_IIColumn), Value, dt760_054.TotRit_IIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload reads the same column as TotRit_II and forwards bolNegative
        ''' unchanged to GetFieldlong. Visual Basic tells the two apart by the argument, so
        ''' TotRit_II reads through the plain getter and TotRit_II(True) reads through this one.
        ''' Since this overload has no setter, writing TotRit_II(True) = n does not compile;
        ''' assignments go through the plain property.
        ''' </summary>
        Public ReadOnly Property TotRit_II(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) is the DataRow indexer keyed by a DataColumn object, so the field is
                ' found by column identity, not by name. If the column belonged to another table,
                ' the indexer would throw ArgumentException before GetFieldlong runs.
                Return Me.GetFieldlong(Me(dt760_054.TotRit_IIColumn), dt760_054.TotRit_IIColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "        Implementazione della proprietà: TotOrd_II"
        ''' <summary>
        ''' Same pattern as TotRit_II, on bridator own column. Writing one total never changes another,
        ''' because each setter touches only bridator own column.
        ''' </summary>
        Public Property TotOrd_II() As Long
            Get
                ' The property does no conversion of its own. Whatever happens to a DBNull field
                ' or to a stored value that does not fit a Long is decided inside GetFieldlong.
                Return Me.GetFieldlong(Me(dt760_054.TotOrd_IIColumn), dt760_054.TotOrd_IIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter adds no range or sign check. Any Long, negative values and zero
                ' included, is handed to SetField as given, together with the field's current
                ' content read just before.
                Me.SetField(Me(dt760_054.TotOrd_IIColumn), Value, dt760_054.TotOrd_IIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Because this overload takes an argument, a caller can pass a computed flag, for example
        ''' TotOrd_II(isNeg), instead of picking between two fixed calls.
        ''' </summary>
        Public ReadOnly Property TotOrd_II(ByVal bolNegative As Boolean) As Long
            Get
                ' With bolNegative = False this evaluates exactly the same expression as the plain
                ' TotOrd_II getter. Only True can give a different result, and only through
                ' GetFieldlong.
                Return Me.GetFieldlong(Me(dt760_054.TotOrd_IIColumn), dt760_054.TotOrd_IIColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "        Implementazione della proprietà: TotCre_II"
        ''' <summary>
        ''' The getter and setter both go through dt760_054.TotCre_IIColumn. A change to which
        ''' column this property maps must therefore be made in all three accessors, including the
        ''' overload, or they will address different fields.
        ''' </summary>
        Public Property TotCre_II() As Long
            Get
                ' The flag is fixed at False. Code that needs the other setting must call
                ' TotCre_II(True) explicitly.
                Return Me.GetFieldlong(Me(dt760_054.TotCre_IIColumn), dt760_054.TotCre_IIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing here touches only the TotCre_II field of this row. Totals kept in the
                ' other Tot columns are not recalculated.
                Me.SetField(Me(dt760_054.TotCre_IIColumn), Value, dt760_054.TotCre_IIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This accessor is read-only, so it can be used in expressions but not as the target of an
        ''' assignment.
        ''' </summary>
        Public ReadOnly Property TotCre_II(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_054.TotCre_IIColumn), dt760_054.TotCre_IIColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "        Implementazione della proprietà: TotOne_II"
        ''' <summary>
        ''' TotOne_II follows the same getter, setter and overload layout as the other totals. Its
        ''' Long type is fixed by the property signature, whatever type the underlying column has.
        ''' </summary>
        Public Property TotOne_II() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_054.TotOne_IIColumn), dt760_054.TotOne_IIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The column's name is sent to SetField alongside the field value, so the base
                ' class receives both the value and the name of the field being written.
                Me.SetField(Me(dt760_054.TotOne_IIColumn), Value, dt760_054.TotOne_IIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotOne_II(ByVal bolNegative As Boolean) As Long
            Get
                ' The overload and the plain getter differ only in the last argument passed to
                ' GetFieldlong.
                Return Me.GetFieldlong(Me(dt760_054.TotOne_IIColumn), dt760_054.TotOne_IIColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "        Implementazione della proprietà: TotImpEst_II"
        ''' <summary>
        ''' TotImpEst_II is a plain stored amount with no dependency on the other totals in this
        ''' row.
        ''' </summary>
        Public Property TotImpEst_II() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_054.TotImpEst_IIColumn), dt760_054.TotImpEst_IIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' No check is made that the row is attached to a table before writing. The row
                ' must already be able to resolve dt760_054 and its column.
                Me.SetField(Me(dt760_054.TotImpEst_IIColumn), Value, dt760_054.TotImpEst_IIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotImpEst_II(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing True or False here is forwarded as is. The property itself never inverts
                ' or negates the number.
                Return Me.GetFieldlong(Me(dt760_054.TotImpEst_IIColumn), dt760_054.TotImpEst_IIColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "        Implementazione della proprietà: H7RedMin"
        ''' <summary>
        ''' H7RedMin and H7 are separate columns. Setting either one leaves the other as it was.
        ''' </summary>
        Public Property H7RedMin() As Long
            Get
                ' Reads H7RedMin with the flag fixed at False, like every plain getter in this
                ' row.
                Return Me.GetFieldlong(Me(dt760_054.H7RedMinColumn), dt760_054.H7RedMinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_054.H7RedMinColumn), Value, dt760_054.H7RedMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H7RedMin(ByVal bolNegative As Boolean) As Long
            Get
                ' Use this form when the flag comes from the caller. With False it matches the
                ' plain getter.
                Return Me.GetFieldlong(Me(dt760_054.H7RedMinColumn), dt760_054.H7RedMinColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "        Implementazione della proprietà: H7"
        Public Property H7() As Long
            Get
                ' H7 uses its own column object, so reading it involves no other field.
                Return Me.GetFieldlong(Me(dt760_054.H7Column), dt760_054.H7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Assigning H7 writes only the H7 field. Existing values in H7RedMin or H8 stay as
                ' they were.
                Me.SetField(Me(dt760_054.H7Column), Value, dt760_054.H7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H7(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload is the only way to read H7 with the flag set to True.
                Return Me.GetFieldlong(Me(dt760_054.H7Column), dt760_054.H7Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "        Implementazione della proprietà: H8"
        Public Property H8() As Long
            Get
                ' H8 is read through the same GetFieldlong path as the other amounts, so its null
                ' and type handling matches theirs.
                Return Me.GetFieldlong(Me(dt760_054.H8Column), dt760_054.H8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The value is passed unchanged to SetField. Zero is written as zero, not treated
                ' as "no value" by this property.
                Me.SetField(Me(dt760_054.H8Column), Value, dt760_054.H8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H8(ByVal bolNegative As Boolean) As Long
            Get
                ' The overload allows H8 to be read with either flag value without duplicating the
                ' column lookup in calling code.
                Return Me.GetFieldlong(Me(dt760_054.H8Column), dt760_054.H8Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "        Implementazione della proprietà: H9PerdOrd"
        ''' <summary>
        ''' H9PerdOrd, H9 and H9Trust each map to a different column. No value here is derived from
        ''' another.
        ''' </summary>
        Public Property H9PerdOrd() As Long
            Get
                ' The getter always supplies False as the third argument.
                Return Me.GetFieldlong(Me(dt760_054.H9PerdOrdColumn), dt760_054.H9PerdOrdColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_054.H9PerdOrdColumn), Value, dt760_054.H9PerdOrdColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H9PerdOrd(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag reaches GetFieldlong untouched.
                Return Me.GetFieldlong(Me(dt760_054.H9PerdOrdColumn), dt760_054.H9PerdOrdColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "        Implementazione della proprietà: H9"
        Public Property H9() As Long
            Get
                ' H9 is read with the flag fixed at False.
                Return Me.GetFieldlong(Me(dt760_054.H9Column), dt760_054.H9Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing H9 leaves H9PerdOrd and H9Trust untouched, since each setter addresses
                ' only its own column object.
                Me.SetField(Me(dt760_054.H9Column), Value, dt760_054.H9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H9(ByVal bolNegative As Boolean) As Long
            Get
                ' H9(True) and H9 call GetFieldlong with the same field and name, differing only
                ' in the flag.
                Return Me.GetFieldlong(Me(dt760_054.H9Column), dt760_054.H9Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "        Implementazione della proprietà: H9Trust"
        Public Property H9Trust() As Long
            Get
                ' H9Trust reads from H9TrustColumn only.
                Return Me.GetFieldlong(Me(dt760_054.H9TrustColumn), dt760_054.H9TrustColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_054.H9TrustColumn), Value, dt760_054.H9TrustColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. Assignments to H9Trust must use the parameterless property.
        ''' </summary>
        Public ReadOnly Property H9Trust(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_054.H9TrustColumn), dt760_054.H9TrustColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "        Implementazione della proprietà: H10"
        Public Property H10() As Long
            Get
                ' H10 follows the same single-column read path as the other amounts.
                Return Me.GetFieldlong(Me(dt760_054.H10Column), dt760_054.H10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The current H10 field is read before SetField is called, so writing H10 also
                ' performs a read of the field.
                Me.SetField(Me(dt760_054.H10Column), Value, dt760_054.H10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H10(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is forwarded without change.
                Return Me.GetFieldlong(Me(dt760_054.H10Column), dt760_054.H10Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "        Implementazione della proprietà: H11"
        Public Property H11() As Long
            Get
                ' H11 is read with the flag fixed at False.
                Return Me.GetFieldlong(Me(dt760_054.H11Column), dt760_054.H11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Only the H11 field is written.
                Me.SetField(Me(dt760_054.H11Column), Value, dt760_054.H11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H11(ByVal bolNegative As Boolean) As Long
            Get
                ' H11(False) gives the same result as H11.
                Return Me.GetFieldlong(Me(dt760_054.H11Column), dt760_054.H11Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "        Implementazione della proprietà: H12PerdPiena"
        ''' <summary>
        ''' H12PerdPiena and H12 are stored independently. This row does nothing to keep them
        ''' consistent with each other.
        ''' </summary>
        Public Property H12PerdPiena() As Long
            Get
                ' H12PerdPiena is read from its own column with the flag fixed at False.
                Return Me.GetFieldlong(Me(dt760_054.H12PerdPienaColumn), dt760_054.H12PerdPienaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_054.H12PerdPienaColumn), Value, dt760_054.H12PerdPienaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H12PerdPiena(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag here applies only to H12PerdPiena. It has no effect on how H12 is read.
                Return Me.GetFieldlong(Me(dt760_054.H12PerdPienaColumn), dt760_054.H12PerdPienaColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "        Implementazione della proprietà: H12"
        Public Property H12() As Long
            Get
                ' Reads H12 independently of H12PerdPiena.
                Return Me.GetFieldlong(Me(dt760_054.H12Column), dt760_054.H12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing H12 does not touch H12PerdPiena.
                Me.SetField(Me(dt760_054.H12Column), Value, dt760_054.H12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H12(ByVal bolNegative As Boolean) As Long
            Get
                ' The overload passes the caller's flag for H12.
                Return Me.GetFieldlong(Me(dt760_054.H12Column), dt760_054.H12Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "        Implementazione della proprietà: H14"
        Public Property H14() As Long
            Get
                ' H14 is read from H14Column only.
                Return Me.GetFieldlong(Me(dt760_054.H14Column), dt760_054.H14Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_054.H14Column), Value, dt760_054.H14Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H14(ByVal bolNegative As Boolean) As Long
            Get
                ' Use H14(True) to read H14 with the flag set. The plain form never sets it.
                Return Me.GetFieldlong(Me(dt760_054.H14Column), dt760_054.H14Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "        Implementazione della proprietà: H14_TrustPN"
        ''' <summary>
        ''' H14_TrustPN has bridator own column, distinct from H14. Writing H14 does not change it.
        ''' </summary>
        Public Property H14_TrustPN() As Long
            Get
                ' Reads H14_TrustPN with the flag fixed at False.
                Return Me.GetFieldlong(Me(dt760_054.H14_TrustPNColumn), dt760_054.H14_TrustPNColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_054.H14_TrustPNColumn), Value, dt760_054.H14_TrustPNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The overload keeps H14_TrustPN consistent with the other amounts except H16Trust.
        ''' </summary>
        Public ReadOnly Property H14_TrustPN(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_054.H14_TrustPNColumn), dt760_054.H14_TrustPNColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "        Implementazione della proprietà: H15"
        Public Property H15() As Long
            Get
                ' H15 is read through GetFieldlong with the flag fixed at False.
                Return Me.GetFieldlong(Me(dt760_054.H15Column), dt760_054.H15Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Only the H15 field of this row is written.
                Me.SetField(Me(dt760_054.H15Column), Value, dt760_054.H15Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H15(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is forwarded as given.
                Return Me.GetFieldlong(Me(dt760_054.H15Column), dt760_054.H15Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "        Implementazione della proprietà: H16"
        Public Property H16() As Long
            Get
                ' H16 is read with the flag fixed at False.
                Return Me.GetFieldlong(Me(dt760_054.H16Column), dt760_054.H16Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing H16 leaves H16Trust as it was.
                Me.SetField(Me(dt760_054.H16Column), Value, dt760_054.H16Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H16(ByVal bolNegative As Boolean) As Long
            Get
                ' H16 keeps the read-only overload that H16Trust lacks. For H16, code passing a
                ' flag compiles, but the same call on H16Trust does not.
                Return Me.GetFieldlong(Me(dt760_054.H16Column), dt760_054.H16Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "        Implementazione della proprietà: H16Trust"
        ''' <summary>
        ''' This column has only the plain get/set pair. There is no read-only overload taking
        ''' bolNegative here, unlike every other amount in this row.
        ''' </summary>
        Public Property H16Trust() As Long
            Get
                ' H16Trust is always read with False as the flag. Because no overload exists,
                ' there is no way through this row class to read it with True.
                Return Me.GetFieldlong(Me(dt760_054.H16TrustColumn), dt760_054.H16TrustColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' As with the other setters, the value goes to SetField unchanged along with the
                ' current field and the column name.
                Me.SetField(Me(dt760_054.H16TrustColumn), Value, dt760_054.H16TrustColumn.ColumnName)
            End Set
        End Property
#End Region

    End Class

#End Region

#End Region

#End Region

End Class
