' Typed accessors for one row of the ds760_289 data set. Each property maps to a single column
' object reached through Me.dt760_289 and sends its reads and writes to helper methods of the base
' row class. Long columns come in pairs: a read/write property whose getter passes False to
' GetFieldlong, and a read-only overload that passes the caller's Boolean instead. Short and
' String columns use GetFieldShort and GetFieldString, which take no flag. Every setter hands
' SetField the current cell value, the new value and the column name. No property keeps a field of
' its own, so the row's cells are the only state the accessors share.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_289
	Inherits DataSetBase
	
       Partial Public Class _760_289Row
           Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
           
           ''' <summary>
           ''' The parameterless getter fixes the third argument to False. A call to
           ''' row.NE6_EccImpEstPrec and a call to row.NE6_EccImpEstPrec(False) therefore make the
           ''' same GetFieldlong call and return the same number.
           ''' </summary>
           Public Overloads Property NE6_EccImpEstPrec() As Long
               Get
                   ' Me(column) reads the current cell through the row's default indexer.
                   ' GetFieldlong receives that value plus the column name, so the conversion to
                   ' Long happens in the helper, not in the property.
                   Return Me.GetFieldlong(Me(Me.dt760_289.NE6_EccImpEstPrecColumn), Me.dt760_289.NE6_EccImpEstPrecColumn.ColumnName, False)
               End Get
               Set
                   ' SetField is given both the cell's present value and the incoming value,
                   ' alongside the column name. The property itself does no comparison or
                   ' conversion before the write.
                   Me.SetField(Me(Me.dt760_289.NE6_EccImpEstPrecColumn), value, Me.dt760_289.NE6_EccImpEstPrecColumn.ColumnName)
               End Set
           End Property
           
           ''' <summary>
           ''' The read-only overload has no setter, so it can only be read, for example x =
           ''' row.NE6_EccImpEstPrec(True). Assigning through it does not compile, and writes must
           ''' go through the parameterless property.
           ''' </summary>
           Public Overloads ReadOnly Property NE6_EccImpEstPrec(bolNegative As Boolean) As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_289.NE6_EccImpEstPrecColumn), Me.dt760_289.NE6_EccImpEstPrecColumn.ColumnName, bolNegative)
               End Get
           End Property
           
           ''' <summary>
           ''' The same pair pattern repeats here, bound to NE6_CrEccEstPrecColumn in the getter,
           ''' the overload and the setter alike.
           ''' </summary>
           Public Overloads Property NE6_CrEccEstPrec() As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_289.NE6_CrEccEstPrecColumn), Me.dt760_289.NE6_CrEccEstPrecColumn.ColumnName, False)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_289.NE6_CrEccEstPrecColumn), value, Me.dt760_289.NE6_CrEccEstPrecColumn.ColumnName)
               End Set
           End Property
           
           Public Overloads ReadOnly Property NE6_CrEccEstPrec(bolNegative As Boolean) As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_289.NE6_CrEccEstPrecColumn), Me.dt760_289.NE6_CrEccEstPrecColumn.ColumnName, bolNegative)
               End Get
           End Property
           
           ''' <summary>
           ''' This property is bound to NE6_EccImpNazResColumn. Its overload on the next property
           ''' must name that same column for both the value and the column name arguments.
           ''' </summary>
           Public Overloads Property NE6_EccImpNazRes() As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_289.NE6_EccImpNazResColumn), Me.dt760_289.NE6_EccImpNazResColumn.ColumnName, False)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_289.NE6_EccImpNazResColumn), value, Me.dt760_289.NE6_EccImpNazResColumn.ColumnName)
               End Set
           End Property
           
           Public Overloads ReadOnly Property NE6_EccImpNazRes(bolNegative As Boolean) As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_289.NE6_EccImpNazResColumn), Me.dt760_289.NE6_EccImpNazResColumn.ColumnName, bolNegative)
               End Get
           End Property
           
           ''' <summary>
           ''' This property follows the same pair pattern, bound to NE6_EccImpEstResColumn.
           ''' </summary>
           Public Overloads Property NE6_EccImpEstRes() As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_289.NE6_EccImpEstResColumn), Me.dt760_289.NE6_EccImpEstResColumn.ColumnName, False)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_289.NE6_EccImpEstResColumn), value, Me.dt760_289.NE6_EccImpEstResColumn.ColumnName)
               End Set
           End Property
           
           Public Overloads ReadOnly Property NE6_EccImpEstRes(bolNegative As Boolean) As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_289.NE6_EccImpEstResColumn), Me.dt760_289.NE6_EccImpEstResColumn.ColumnName, bolNegative)
               End Get
           End Property
           
           ''' <summary>
           ''' The NE6_Debito pair follows the same structure: the plain getter passes False, and
           ''' the overload passes the caller's flag unchanged.
           ''' </summary>
           Public Overloads Property NE6_Debito() As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_289.NE6_DebitoColumn), Me.dt760_289.NE6_DebitoColumn.ColumnName, False)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_289.NE6_DebitoColumn), value, Me.dt760_289.NE6_DebitoColumn.ColumnName)
               End Set
           End Property
           
           Public Overloads ReadOnly Property NE6_Debito(bolNegative As Boolean) As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_289.NE6_DebitoColumn), Me.dt760_289.NE6_DebitoColumn.ColumnName, bolNegative)
               End Get
           End Property
           
           ''' <summary>
           ''' A Short column has no Boolean overload, so this property carries no Overloads
           ''' modifier. GetFieldShort is called with only the cell value and the column name.
           ''' </summary>
           Public Property NE6_CreInd() As Short
               Get
                   Return Me.GetFieldShort(Me(Me.dt760_289.NE6_CreIndColumn), Me.dt760_289.NE6_CreIndColumn.ColumnName)
               End Get
               Set
                   ' A Short value goes to the same SetField used by the Long and String setters,
                   ' so one write path serves every column type in this row.
                   Me.SetField(Me(Me.dt760_289.NE6_CreIndColumn), value, Me.dt760_289.NE6_CreIndColumn.ColumnName)
               End Set
           End Property
           
           ''' <summary>
           ''' A String column reads through GetFieldString with no sign flag and has only the
           ''' read/write form.
           ''' </summary>
           Public Property NE7_CodEst() As String
               Get
                   Return Me.GetFieldString(Me(Me.dt760_289.NE7_CodEstColumn), Me.dt760_289.NE7_CodEstColumn.ColumnName)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_289.NE7_CodEstColumn), value, Me.dt760_289.NE7_CodEstColumn.ColumnName)
               End Set
           End Property
           
           ''' <summary>
           ''' From here the Long pattern repeats for each group. A new Long field should copy both
           ''' the read/write property and bridator read-only Boolean overload. It should also pass
           ''' False in the plain getter, so callers that ignore the sign keep getting the same
           ''' reading.
           ''' </summary>
           Public Overloads Property NE7_EccImpNaz() As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_289.NE7_EccImpNazColumn), Me.dt760_289.NE7_EccImpNazColumn.ColumnName, False)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_289.NE7_EccImpNazColumn), value, Me.dt760_289.NE7_EccImpNazColumn.ColumnName)
               End Set
           End Property
           
           Public Overloads ReadOnly Property NE7_EccImpNaz(bolNegative As Boolean) As Long
               Get
                   ' The Boolean is passed straight through to GetFieldlong. Whatever the flag
                   ' changes is decided there, and this property adds no logic of its own.
                   Return Me.GetFieldlong(Me(Me.dt760_289.NE7_EccImpNazColumn), Me.dt760_289.NE7_EccImpNazColumn.ColumnName, bolNegative)
               End Get
           End Property
           
           Public Overloads Property NE7_EccImpEst() As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_289.NE7_EccImpEstColumn), Me.dt760_289.NE7_EccImpEstColumn.ColumnName, False)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_289.NE7_EccImpEstColumn), value, Me.dt760_289.NE7_EccImpEstColumn.ColumnName)
               End Set
           End Property
           
           Public Overloads ReadOnly Property NE7_EccImpEst(bolNegative As Boolean) As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_289.NE7_EccImpEstColumn), Me.dt760_289.NE7_EccImpEstColumn.ColumnName, bolNegative)
               End Get
           End Property
           
           ''' <summary>
           ''' The NE7_Credito pair is bound to NE7_CreditoColumn in all three column references.
           ''' </summary>
           Public Overloads Property NE7_Credito() As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_289.NE7_CreditoColumn), Me.dt760_289.NE7_CreditoColumn.ColumnName, False)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_289.NE7_CreditoColumn), value, Me.dt760_289.NE7_CreditoColumn.ColumnName)
               End Set
           End Property
           
           Public Overloads ReadOnly Property NE7_Credito(bolNegative As Boolean) As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_289.NE7_CreditoColumn), Me.dt760_289.NE7_CreditoColumn.ColumnName, bolNegative)
               End Get
           End Property
           
           ''' <summary>
           ''' This property follows the same pattern, bound to NE7_EccImpNazResColumn.
           ''' </summary>
           Public Overloads Property NE7_EccImpNazRes() As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_289.NE7_EccImpNazResColumn), Me.dt760_289.NE7_EccImpNazResColumn.ColumnName, False)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_289.NE7_EccImpNazResColumn), value, Me.dt760_289.NE7_EccImpNazResColumn.ColumnName)
               End Set
           End Property
           
           Public Overloads ReadOnly Property NE7_EccImpNazRes(bolNegative As Boolean) As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_289.NE7_EccImpNazResColumn), Me.dt760_289.NE7_EccImpNazResColumn.ColumnName, bolNegative)
               End Get
           End Property
           
           ''' <summary>
           ''' This property is the last Long pair of the NE7 group, bound to
           ''' NE7_EccImpEstResColumn.
           ''' </summary>
           Public Overloads Property NE7_EccImpEstRes() As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_289.NE7_EccImpEstResColumn), Me.dt760_289.NE7_EccImpEstResColumn.ColumnName, False)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_289.NE7_EccImpEstResColumn), value, Me.dt760_289.NE7_EccImpEstResColumn.ColumnName)
               End Set
           End Property
           
           Public Overloads ReadOnly Property NE7_EccImpEstRes(bolNegative As Boolean) As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_289.NE7_EccImpEstResColumn), Me.dt760_289.NE7_EccImpEstResColumn.ColumnName, bolNegative)
               End Get
           End Property
           
           ''' <summary>
           ''' The NE8 fields mirror the NE7 ones name for name, each bound to bridator own NE8 column.
           ''' When a property is copied between groups, every column reference in it must change,
           ''' in the getter, the overload and the setter alike. A missed one silently reads or
           ''' writes the other group's column.
           ''' </summary>
           Public Property NE8_CodEst() As String
               Get
                   ' The value and the column name both come from NE8_CodEstColumn. Both
                   ' references must change together if the property is rebound to another column.
                   Return Me.GetFieldString(Me(Me.dt760_289.NE8_CodEstColumn), Me.dt760_289.NE8_CodEstColumn.ColumnName)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_289.NE8_CodEstColumn), value, Me.dt760_289.NE8_CodEstColumn.ColumnName)
               End Set
           End Property
           
           ''' <summary>
           ''' The NE8 Long pairs keep the same getter, overload and setter layout as NE7, with
           ''' False fixed in the plain getter.
           ''' </summary>
           Public Overloads Property NE8_EccImpNaz() As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_289.NE8_EccImpNazColumn), Me.dt760_289.NE8_EccImpNazColumn.ColumnName, False)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_289.NE8_EccImpNazColumn), value, Me.dt760_289.NE8_EccImpNazColumn.ColumnName)
               End Set
           End Property
           
           Public Overloads ReadOnly Property NE8_EccImpNaz(bolNegative As Boolean) As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_289.NE8_EccImpNazColumn), Me.dt760_289.NE8_EccImpNazColumn.ColumnName, bolNegative)
               End Get
           End Property
           
           ''' <summary>
           ''' This property is bound to NE8_EccImpEstColumn in the getter, the overload and the
           ''' setter.
           ''' </summary>
           Public Overloads Property NE8_EccImpEst() As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_289.NE8_EccImpEstColumn), Me.dt760_289.NE8_EccImpEstColumn.ColumnName, False)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_289.NE8_EccImpEstColumn), value, Me.dt760_289.NE8_EccImpEstColumn.ColumnName)
               End Set
           End Property
           
           Public Overloads ReadOnly Property NE8_EccImpEst(bolNegative As Boolean) As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_289.NE8_EccImpEstColumn), Me.dt760_289.NE8_EccImpEstColumn.ColumnName, bolNegative)
               End Get
           End Property
           
           ''' <summary>
           ''' The NE8_Credito pair is bound to NE8_CreditoColumn. Its overload passes bolNegative
           ''' through unchanged.
           ''' </summary>
           Public Overloads Property NE8_Credito() As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_289.NE8_CreditoColumn), Me.dt760_289.NE8_CreditoColumn.ColumnName, False)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_289.NE8_CreditoColumn), value, Me.dt760_289.NE8_CreditoColumn.ColumnName)
               End Set
           End Property
           
           Public Overloads ReadOnly Property NE8_Credito(bolNegative As Boolean) As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_289.NE8_CreditoColumn), Me.dt760_289.NE8_CreditoColumn.ColumnName, bolNegative)
               End Get
           End Property
           
           ''' <summary>
           ''' This property follows the same pair pattern, bound to NE8_EccImpNazResColumn.
           ''' </summary>
           Public Overloads Property NE8_EccImpNazRes() As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_289.NE8_EccImpNazResColumn), Me.dt760_289.NE8_EccImpNazResColumn.ColumnName, False)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_289.NE8_EccImpNazResColumn), value, Me.dt760_289.NE8_EccImpNazResColumn.ColumnName)
               End Set
           End Property
           
           Public Overloads ReadOnly Property NE8_EccImpNazRes(bolNegative As Boolean) As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_289.NE8_EccImpNazResColumn), Me.dt760_289.NE8_EccImpNazResColumn.ColumnName, bolNegative)
               End Get
           End Property
           
           ''' <summary>
           ''' This property is the final Long pair of the NE8 group, bound to
           ''' NE8_EccImpEstResColumn.
           ''' </summary>
           Public Overloads Property NE8_EccImpEstRes() As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_289.NE8_EccImpEstResColumn), Me.dt760_289.NE8_EccImpEstResColumn.ColumnName, False)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_289.NE8_EccImpEstResColumn), value, Me.dt760_289.NE8_EccImpEstResColumn.ColumnName)
               End Set
           End Property
           
           Public Overloads ReadOnly Property NE8_EccImpEstRes(bolNegative As Boolean) As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_289.NE8_EccImpEstResColumn), Me.dt760_289.NE8_EccImpEstResColumn.ColumnName, bolNegative)
               End Get
           End Property
           
           ''' <summary>
           ''' The NE9 group opens with a String column read through GetFieldString, as the NE7 and
           ''' NE8 groups do.
           ''' </summary>
           Public Property NE9_CodEst() As String
               Get
                   Return Me.GetFieldString(Me(Me.dt760_289.NE9_CodEstColumn), Me.dt760_289.NE9_CodEstColumn.ColumnName)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_289.NE9_CodEstColumn), value, Me.dt760_289.NE9_CodEstColumn.ColumnName)
               End Set
           End Property
           
           ''' <summary>
           ''' This property is the read/write half of the NE9_EccImpNaz pair, and its getter passes
           ''' False.
           ''' </summary>
           Public Overloads Property NE9_EccImpNaz() As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_289.NE9_EccImpNazColumn), Me.dt760_289.NE9_EccImpNazColumn.ColumnName, False)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_289.NE9_EccImpNazColumn), value, Me.dt760_289.NE9_EccImpNazColumn.ColumnName)
               End Set
           End Property
           
           ''' <summary>
           ''' This read-only half forwards the caller's flag for NE9_EccImpNazColumn, matching the
           ''' Boolean overloads of the earlier groups.
           ''' </summary>
           Public Overloads ReadOnly Property NE9_EccImpNaz(bolNegative As Boolean) As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_289.NE9_EccImpNazColumn), Me.dt760_289.NE9_EccImpNazColumn.ColumnName, bolNegative)
               End Get
           End Property
           
       End Class
       
   End Class
   
