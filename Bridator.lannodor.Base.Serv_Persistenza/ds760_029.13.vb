' Gives the row type nested in ds760_029 typed properties over its columns, each tied to a column
' object taken from dt760_029. Every getter hands GetFieldLong or GetFieldDec three things: the
' row's raw field value, the column name and a Boolean flag. Every setter hands SetField the raw
' field value, the new value and the column name. Conversion and storage are therefore decided by
' those DataRowBase helpers, not here. Option Strict Off lets implicit narrowing conversions
' compile in this file, so a type mismatch between a property and a helper parameter shows up only
' at run time.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_029
   Inherits DataSetBase

   Partial Public Class _760_029Row
       Inherits DataRowBase

   ''' <summary>
   ''' In this file N22DaRK17 can only be read. There is no setter beside it, and the caller must
   ''' supply bolNegative on every read because no parameterless form is declared here.
   ''' </summary>
   Public ReadOnly Property N22DaRK17(ByVal bolNegative As Boolean) As Long

       Get
           ' Me(column) is the DataRow indexer that takes a DataColumn, so the helper gets the
           ' stored value as an Object, which may be DBNull. The column name is passed separately
           ' because the helper is given only the value and would otherwise have no way to know
           ' which column it came from.
           Return GetFieldLong(Me(dt760_029.N22DaRK17Column), dt760_029.N22DaRK17Column.ColumnName, bolNegative)
       End Get
   End Property

   ''' <summary>
   ''' The getter hard-codes False for the flag, so for any row N22DaRKSezV and N22DaRKSezV(False)
   ''' return the same number. Keep the two getters in step if the plain form ever needs a different
   ''' default.
   ''' </summary>
   Public Property N22DaRKSezV As Long

       Get
           Return GetFieldLong(Me(dt760_029.N22DaRKSezVColumn), dt760_029.N22DaRKSezVColumn.ColumnName, False)
       End Get

       Set(ByVal value As Long)
           ' The first argument is the field's current contents, read through the indexer, not the
           ' DataColumn itself. The new Long value and the column name follow in that order, the
           ' same order every setter in this class uses.
           SetField(Me(dt760_029.N22DaRKSezVColumn), value, dt760_029.N22DaRKSezVColumn.ColumnName)
       End Set
   End Property
   ''' <summary>
   ''' This overload differs from the property above only by bridator parameter and is read-only, so
   ''' writes always go through the plain property. With True, a stored 150 reads as -150.
   ''' </summary>
   Public ReadOnly Property N22DaRKSezV(ByVal bolNegative As Boolean) As Long

       Get
           Return GetFieldLong(Me(dt760_029.N22DaRKSezVColumn), dt760_029.N22DaRKSezVColumn.ColumnName, bolNegative)
       End Get
   End Property

   ''' <summary>
   ''' The SezII pair has exactly the same shape as the SezV pair above. It is a writable Long with
   ''' False hard-coded in the getter, plus a read-only overload that lets the caller choose the
   ''' flag.
   ''' </summary>
   Public Property N22DaRKSezII As Long

       Get
           Return GetFieldLong(Me(dt760_029.N22DaRKSezIIColumn), dt760_029.N22DaRKSezIIColumn.ColumnName, False)
       End Get

       Set(ByVal value As Long)
           SetField(Me(dt760_029.N22DaRKSezIIColumn), value, dt760_029.N22DaRKSezIIColumn.ColumnName)
       End Set
   End Property
   Public ReadOnly Property N22DaRKSezII(ByVal bolNegative As Boolean) As Long

       Get
           Return GetFieldLong(Me(dt760_029.N22DaRKSezIIColumn), dt760_029.N22DaRKSezIIColumn.ColumnName, bolNegative)
       End Get
   End Property

   ''' <summary>
   ''' This is the first of the Decimal columns. Reads go through GetFieldDec instead of
   ''' GetFieldLong, and the setter passes a Decimal to SetField. Switching this column to Long
   ''' would mean changing the property type and both getters together.
   ''' </summary>
   Public Property N22IAccDov As Decimal

       Get
           Return GetFieldDec(Me(dt760_029.N22IAccDovColumn), dt760_029.N22IAccDovColumn.ColumnName, False)
       End Get

       Set(ByVal value As Decimal)
           SetField(Me(dt760_029.N22IAccDovColumn), value, dt760_029.N22IAccDovColumn.ColumnName)
       End Set
   End Property
   ''' <summary>
   ''' VB overloads properties by their parameter list, so row.N22IAccDov resolves to the writable
   ''' property and row.N22IAccDov(True) resolves to this read-only one. Assigning to the indexed
   ''' form does not compile.
   ''' </summary>
   Public ReadOnly Property N22IAccDov(ByVal bolNegative As Boolean) As Decimal

       Get
           Return GetFieldDec(Me(dt760_029.N22IAccDovColumn), dt760_029.N22IAccDovColumn.ColumnName, bolNegative)
       End Get
   End Property

   Public Property N22IAccVer As Decimal

       Get
           Return GetFieldDec(Me(dt760_029.N22IAccVerColumn), dt760_029.N22IAccVerColumn.ColumnName, False)
       End Get

       Set(ByVal value As Decimal)
           SetField(Me(dt760_029.N22IAccVerColumn), value, dt760_029.N22IAccVerColumn.ColumnName)
       End Set
   End Property
   Public ReadOnly Property N22IAccVer(ByVal bolNegative As Boolean) As Decimal

       Get
           Return GetFieldDec(Me(dt760_029.N22IAccVerColumn), dt760_029.N22IAccVerColumn.ColumnName, bolNegative)
       End Get
   End Property

   Public Property N22IIAccDov As Decimal

       Get
           Return GetFieldDec(Me(dt760_029.N22IIAccDovColumn), dt760_029.N22IIAccDovColumn.ColumnName, False)
       End Get

       Set(ByVal value As Decimal)
           SetField(Me(dt760_029.N22IIAccDovColumn), value, dt760_029.N22IIAccDovColumn.ColumnName)
       End Set
   End Property
   Public ReadOnly Property N22IIAccDov(ByVal bolNegative As Boolean) As Decimal

       Get
           Return GetFieldDec(Me(dt760_029.N22IIAccDovColumn), dt760_029.N22IIAccDovColumn.ColumnName, bolNegative)
       End Get
   End Property

   Public Property N22IIAccVer As Decimal

       Get
           Return GetFieldDec(Me(dt760_029.N22IIAccVerColumn), dt760_029.N22IIAccVerColumn.ColumnName, False)
       End Get

       Set(ByVal value As Decimal)
           SetField(Me(dt760_029.N22IIAccVerColumn), value, dt760_029.N22IIAccVerColumn.ColumnName)
       End Set
   End Property
   ''' <summary>
   ''' The second Decimal pair mirrors the first. Each of the four amounts is read and written only
   ''' through bridator own column.
   ''' </summary>
   Public ReadOnly Property N22IIAccVer(ByVal bolNegative As Boolean) As Decimal

       Get
           Return GetFieldDec(Me(dt760_029.N22IIAccVerColumn), dt760_029.N22IIAccVerColumn.ColumnName, bolNegative)
       End Get
   End Property

   ''' <summary>
   ''' N22DaRS184, N22DaRS and N22DaRS462 share a prefix but are bound to three distinct columns.
   ''' Each setter writes only to its own column, so none of them changes the others.
   ''' </summary>
   Public Property N22DaRS184 As Long

       Get
           Return GetFieldLong(Me(dt760_029.N22DaRS184Column), dt760_029.N22DaRS184Column.ColumnName, False)
       End Get

       Set(ByVal value As Long)
           SetField(Me(dt760_029.N22DaRS184Column), value, dt760_029.N22DaRS184Column.ColumnName)
       End Set
   End Property
   Public ReadOnly Property N22DaRS184(ByVal bolNegative As Boolean) As Long

       Get
           Return GetFieldLong(Me(dt760_029.N22DaRS184Column), dt760_029.N22DaRS184Column.ColumnName, bolNegative)
       End Get
   End Property

   ''' <summary>
   ''' The getter passes False, so it matches N22DaRS(False). The setter writes whatever Long it is
   ''' given, without any sign handling of its own in this class.
   ''' </summary>
   Public Property N22DaRS As Long

       Get
           Return GetFieldLong(Me(dt760_029.N22DaRSColumn), dt760_029.N22DaRSColumn.ColumnName, False)
       End Get

       Set(ByVal value As Long)
           SetField(Me(dt760_029.N22DaRSColumn), value, dt760_029.N22DaRSColumn.ColumnName)
       End Set
   End Property
   Public ReadOnly Property N22DaRS(ByVal bolNegative As Boolean) As Long

       Get
           Return GetFieldLong(Me(dt760_029.N22DaRSColumn), dt760_029.N22DaRSColumn.ColumnName, bolNegative)
       End Get
   End Property

   ''' <summary>
   ''' N22DaRF and N22DaRF68c9 are separate columns, each with bridator own getter, setter and signed
   ''' read.
   ''' </summary>
   Public Property N22DaRF As Long

       Get
           Return GetFieldLong(Me(dt760_029.N22DaRFColumn), dt760_029.N22DaRFColumn.ColumnName, False)
       End Get

       Set(ByVal value As Long)
           SetField(Me(dt760_029.N22DaRFColumn), value, dt760_029.N22DaRFColumn.ColumnName)
       End Set
   End Property
   Public ReadOnly Property N22DaRF(ByVal bolNegative As Boolean) As Long

       Get
           Return GetFieldLong(Me(dt760_029.N22DaRFColumn), dt760_029.N22DaRFColumn.ColumnName, bolNegative)
       End Get
   End Property

   ''' <summary>
   ''' The same pattern holds here: plain reads pass False, and the overload below forwards
   ''' bolNegative unchanged to GetFieldLong.
   ''' </summary>
   Public Property N22Ecc As Long

       Get
           Return GetFieldLong(Me(dt760_029.N22EccColumn), dt760_029.N22EccColumn.ColumnName, False)
       End Get

       Set(ByVal value As Long)
           SetField(Me(dt760_029.N22EccColumn), value, dt760_029.N22EccColumn.ColumnName)
       End Set
   End Property
   Public ReadOnly Property N22Ecc(ByVal bolNegative As Boolean) As Long

       Get
           Return GetFieldLong(Me(dt760_029.N22EccColumn), dt760_029.N22EccColumn.ColumnName, bolNegative)
       End Get
   End Property

   ''' <summary>
   ''' N22AccVer is a Long column. N22IAccVer and N22IIAccVer above are Decimal columns, so the
   ''' similar names do not mean shared storage or a shared type.
   ''' </summary>
   Public Property N22AccVer As Long

       Get
           Return GetFieldLong(Me(dt760_029.N22AccVerColumn), dt760_029.N22AccVerColumn.ColumnName, False)
       End Get

       Set(ByVal value As Long)
           SetField(Me(dt760_029.N22AccVerColumn), value, dt760_029.N22AccVerColumn.ColumnName)
       End Set
   End Property
   Public ReadOnly Property N22AccVer(ByVal bolNegative As Boolean) As Long

       Get
           Return GetFieldLong(Me(dt760_029.N22AccVerColumn), dt760_029.N22AccVerColumn.ColumnName, bolNegative)
       End Get
   End Property

   ''' <summary>
   ''' Getter and setter both name N22AccCedColumn. Copying this block for a new column requires
   ''' replacing the column reference in all three accessors, or one of them will still read or
   ''' write the old column.
   ''' </summary>
   Public Property N22AccCed As Long

       Get
           Return GetFieldLong(Me(dt760_029.N22AccCedColumn), dt760_029.N22AccCedColumn.ColumnName, False)
       End Get

       Set(ByVal value As Long)
           SetField(Me(dt760_029.N22AccCedColumn), value, dt760_029.N22AccCedColumn.ColumnName)
       End Set
   End Property
   Public ReadOnly Property N22AccCed(ByVal bolNegative As Boolean) As Long

       Get
           Return GetFieldLong(Me(dt760_029.N22AccCedColumn), dt760_029.N22AccCedColumn.ColumnName, bolNegative)
       End Get
   End Property

   ''' <summary>
   ''' The getter passes False, so reading N22DaEC and N22DaEC(False) gives the same value.
   ''' </summary>
   Public Property N22DaEC As Long

       Get
           Return GetFieldLong(Me(dt760_029.N22DaECColumn), dt760_029.N22DaECColumn.ColumnName, False)
       End Get

       Set(ByVal value As Long)
           SetField(Me(dt760_029.N22DaECColumn), value, dt760_029.N22DaECColumn.ColumnName)
       End Set
   End Property
   Public ReadOnly Property N22DaEC(ByVal bolNegative As Boolean) As Long

       Get
           Return GetFieldLong(Me(dt760_029.N22DaECColumn), dt760_029.N22DaECColumn.ColumnName, bolNegative)
       End Get
   End Property

   ''' <summary>
   ''' This pair is bound to N22DaRS462Column, separate from the N22DaRS and N22DaRS184 columns
   ''' above.
   ''' </summary>
   Public Property N22DaRS462 As Long

       Get
           Return GetFieldLong(Me(dt760_029.N22DaRS462Column), dt760_029.N22DaRS462Column.ColumnName, False)
       End Get

       Set(ByVal value As Long)
           SetField(Me(dt760_029.N22DaRS462Column), value, dt760_029.N22DaRS462Column.ColumnName)
       End Set
   End Property
   Public ReadOnly Property N22DaRS462(ByVal bolNegative As Boolean) As Long

       Get
           Return GetFieldLong(Me(dt760_029.N22DaRS462Column), dt760_029.N22DaRS462Column.ColumnName, bolNegative)
       End Get
   End Property

   ''' <summary>
   ''' This pair is bound to N22DaRF68c9Column. Values written through N22DaRF do not appear here.
   ''' </summary>
   Public Property N22DaRF68c9 As Long

       Get
           Return GetFieldLong(Me(dt760_029.N22DaRF68c9Column), dt760_029.N22DaRF68c9Column.ColumnName, False)
       End Get

       Set(ByVal value As Long)
           SetField(Me(dt760_029.N22DaRF68c9Column), value, dt760_029.N22DaRF68c9Column.ColumnName)
       End Set
   End Property
   Public ReadOnly Property N22DaRF68c9(ByVal bolNegative As Boolean) As Long

       Get
           Return GetFieldLong(Me(dt760_029.N22DaRF68c9Column), dt760_029.N22DaRF68c9Column.ColumnName, bolNegative)
       End Get
   End Property

   ''' <summary>
   ''' N22DaRL4c10 follows the Long pattern: a writable property that reads with False, and a
   ''' read-only overload taking the flag.
   ''' </summary>
   Public Property N22DaRL4c10 As Long

       Get
           Return GetFieldLong(Me(dt760_029.N22DaRL4c10Column), dt760_029.N22DaRL4c10Column.ColumnName, False)
       End Get

       Set(ByVal value As Long)
           SetField(Me(dt760_029.N22DaRL4c10Column), value, dt760_029.N22DaRL4c10Column.ColumnName)
       End Set
   End Property
   Public ReadOnly Property N22DaRL4c10(ByVal bolNegative As Boolean) As Long

       Get
           Return GetFieldLong(Me(dt760_029.N22DaRL4c10Column), dt760_029.N22DaRL4c10Column.ColumnName, bolNegative)
       End Get
   End Property

   ''' <summary>
   ''' The setter hands the new Long to SetField with N22RecuperoColumn's current value and name.
   ''' Any checking or conversion happens inside that helper.
   ''' </summary>
   Public Property N22Recupero As Long

       Get
           Return GetFieldLong(Me(dt760_029.N22RecuperoColumn), dt760_029.N22RecuperoColumn.ColumnName, False)
       End Get

       Set(ByVal value As Long)
           SetField(Me(dt760_029.N22RecuperoColumn), value, dt760_029.N22RecuperoColumn.ColumnName)
       End Set
   End Property
   Public ReadOnly Property N22Recupero(ByVal bolNegative As Boolean) As Long

       Get
           Return GetFieldLong(Me(dt760_029.N22RecuperoColumn), dt760_029.N22RecuperoColumn.ColumnName, bolNegative)
       End Get
   End Property

   ''' <summary>
   ''' N22CreRis has the same two-accessor shape as the Long columns above it, bound to
   ''' N22CreRisColumn.
   ''' </summary>
   Public Property N22CreRis As Long

       Get
           Return GetFieldLong(Me(dt760_029.N22CreRisColumn), dt760_029.N22CreRisColumn.ColumnName, False)
       End Get

       Set(ByVal value As Long)
           SetField(Me(dt760_029.N22CreRisColumn), value, dt760_029.N22CreRisColumn.ColumnName)
       End Set
   End Property
   Public ReadOnly Property N22CreRis(ByVal bolNegative As Boolean) As Long

       Get
           Return GetFieldLong(Me(dt760_029.N22CreRisColumn), dt760_029.N22CreRisColumn.ColumnName, bolNegative)
       End Get
   End Property

   ''' <summary>
   ''' N22 is the one column with no bolNegative overload, so it is always read with bridator stored
   ''' sign.
   ''' </summary>
   Public Property N22 As Long

       Get
           ' Because False is fixed here, code inside the row class that needs the other flag
           ' value for this column has to call GetFieldLong directly with N22Column.
           Return GetFieldLong(Me(dt760_029.N22Column), dt760_029.N22Column.ColumnName, False)
       End Get

       Set(ByVal value As Long)
           ' Writes follow the same SetField call as every other setter, passing the current
           ' value, the new Long and N22Column's name.
           SetField(Me(dt760_029.N22Column), value, dt760_029.N22Column.ColumnName)
       End Set
   End Property

   End Class

End Class
