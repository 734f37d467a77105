' Exposes the fields of one row of the 760_155 data set as typed properties, so callers read and
' write cells by name instead of indexing columns themselves. Every getter takes the current cell
' value from the row's default indexer, using a column object from dt760_155, and hands it to a
' base-class helper together with that column's name: GetFieldString for text and GetFieldDec for
' amounts. Every setter passes the cell, the new value and the same column name to SetField.
' Fields fall into three prefixed groups, Banche, Q_Q49 and MS. Each group has three text fields
' followed by decimal fields, and every decimal field also has a read-only overload taking a
' bolNegative flag.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_155
   Inherits DataSetBase


   Partial Public Class _760_155Row
      Inherits DataRowBase

      ''' <summary>
      ''' First text field of the Banche group. Like every String property here it has no overload
      ''' and no sign flag, so whatever happens to an empty cell on read is decided entirely inside
      ''' GetFieldString.
      ''' </summary>
      Public Property Banche_IAccDaVe_Vers() As String
         Get
            ' The helper receives the cell value and the column name as two separate arguments, so
            ' both must refer to the same dt760_155 column when editing. Otherwise the helper
            ' would get a value from one column paired with another column's name.
            Return GetFieldString(Me(dt760_155.Banche_IAccDaVe_VersColumn), dt760_155.Banche_IAccDaVe_VersColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            ' The current cell, the new value and the column name all go to SetField. The setter
            ' does no assignment of its own, so any write to the row happens through SetField.
            SetField(Me(dt760_155.Banche_IAccDaVe_VersColumn), value, dt760_155.Banche_IAccDaVe_VersColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' This is a separate column from Banche_Ridetermina below, and the two names differ only by
      ''' the _I suffix. Check which column a caller means before replacing one with the other.
      ''' </summary>
      Public Property Banche_Ridetermina_I() As String
         Get
            Return GetFieldString(Me(dt760_155.Banche_Ridetermina_IColumn), dt760_155.Banche_Ridetermina_IColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            SetField(Me(dt760_155.Banche_Ridetermina_IColumn), value, dt760_155.Banche_Ridetermina_IColumn.ColumnName)
         End Set
      End Property
      Public Property Banche_Ridetermina() As String
         Get
            Return GetFieldString(Me(dt760_155.Banche_RideterminaColumn), dt760_155.Banche_RideterminaColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            SetField(Me(dt760_155.Banche_RideterminaColumn), value, dt760_155.Banche_RideterminaColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' The parameterless getter always passes False as the third GetFieldDec argument, so it
      ''' returns the same as Banche_AccRid(False). The setter uses the same SetField call as the
      ''' text fields, with a Decimal value.
      ''' </summary>
      Public Property Banche_AccRid() As Decimal
         Get
            Return GetFieldDec(Me(dt760_155.Banche_AccRidColumn), dt760_155.Banche_AccRidColumn.ColumnName, False)
         End Get
         Set(ByVal value As Decimal)
            SetField(Me(dt760_155.Banche_AccRidColumn), value, dt760_155.Banche_AccRidColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' Read-only overload over the same column: it uses the same cell and name, but the caller
      ''' chooses the bolNegative flag that GetFieldDec receives. VB allows a property to be
      ''' overloaded by parameter list, and because this form has no Set, an assignment always binds
      ''' to the parameterless form. For example, row.Banche_AccRid(True) and row.Banche_AccRid
      ''' differ only in that flag.
      ''' </summary>
      Public ReadOnly Property Banche_AccRid(ByVal bolNegative As Boolean) As Decimal
         Get
            Return GetFieldDec(Me(dt760_155.Banche_AccRidColumn), dt760_155.Banche_AccRidColumn.ColumnName, bolNegative)
         End Get
      End Property
      Public Property Banche_IAccDovRid() As Decimal
         Get
            Return GetFieldDec(Me(dt760_155.Banche_IAccDovRidColumn), dt760_155.Banche_IAccDovRidColumn.ColumnName, False)
         End Get
         Set(ByVal value As Decimal)
            SetField(Me(dt760_155.Banche_IAccDovRidColumn), value, dt760_155.Banche_IAccDovRidColumn.ColumnName)
         End Set
      End Property
      Public ReadOnly Property Banche_IAccDovRid(ByVal bolNegative As Boolean) As Decimal
         Get
            Return GetFieldDec(Me(dt760_155.Banche_IAccDovRidColumn), dt760_155.Banche_IAccDovRidColumn.ColumnName, bolNegative)
         End Get
      End Property
      Public Property Banche_IIAccDovRid() As Decimal
         Get
            Return GetFieldDec(Me(dt760_155.Banche_IIAccDovRidColumn), dt760_155.Banche_IIAccDovRidColumn.ColumnName, False)
         End Get
         Set(ByVal value As Decimal)
            SetField(Me(dt760_155.Banche_IIAccDovRidColumn), value, dt760_155.Banche_IIAccDovRidColumn.ColumnName)
         End Set
      End Property
      Public ReadOnly Property Banche_IIAccDovRid(ByVal bolNegative As Boolean) As Decimal
         Get
            Return GetFieldDec(Me(dt760_155.Banche_IIAccDovRidColumn), dt760_155.Banche_IIAccDovRidColumn.ColumnName, bolNegative)
         End Get
      End Property
      Public Property Banche_IAccDaVersRid() As Decimal
         Get
            Return GetFieldDec(Me(dt760_155.Banche_IAccDaVersRidColumn), dt760_155.Banche_IAccDaVersRidColumn.ColumnName, False)
         End Get
         Set(ByVal value As Decimal)
            SetField(Me(dt760_155.Banche_IAccDaVersRidColumn), value, dt760_155.Banche_IAccDaVersRidColumn.ColumnName)
         End Set
      End Property
      Public ReadOnly Property Banche_IAccDaVersRid(ByVal bolNegative As Boolean) As Decimal
         Get
            Return GetFieldDec(Me(dt760_155.Banche_IAccDaVersRidColumn), dt760_155.Banche_IAccDaVersRidColumn.ColumnName, bolNegative)
         End Get
      End Property
      ''' <summary>
      ''' This name ends in Ri rather than Rid, matching its column accessor
      ''' Banche_IIAccDaVersRiColumn. The matching Q_Q49 field is spelled Q_Q49_IIAccDaVersRid, so
      ''' changing the prefix alone does not give the corresponding property in the other group.
      ''' </summary>
      Public Property Banche_IIAccDaVersRi() As Decimal
         Get
            Return GetFieldDec(Me(dt760_155.Banche_IIAccDaVersRiColumn), dt760_155.Banche_IIAccDaVersRiColumn.ColumnName, False)
         End Get
         Set(ByVal value As Decimal)
            SetField(Me(dt760_155.Banche_IIAccDaVersRiColumn), value, dt760_155.Banche_IIAccDaVersRiColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' Flag overload for the Ri-spelled column. Any rename has to be applied to both the property
      ''' pair and the column accessor together.
      ''' </summary>
      Public ReadOnly Property Banche_IIAccDaVersRi(ByVal bolNegative As Boolean) As Decimal
         Get
            Return GetFieldDec(Me(dt760_155.Banche_IIAccDaVersRiColumn), dt760_155.Banche_IIAccDaVersRiColumn.ColumnName, bolNegative)
         End Get
      End Property
      ''' <summary>
      ''' The Q_Q49 group repeats the Banche layout of three text fields, then five decimal fields,
      ''' each with a flag overload; only the column objects differ. This text field is spelled
      ''' IAccDaVer_Vers, whereas Banche uses IAccDaVe_Vers and MS uses IAccDaVers_Vers.
      ''' </summary>
      Public Property Q_Q49_IAccDaVer_Vers() As String
         Get
            Return GetFieldString(Me(dt760_155.Q_Q49_IAccDaVer_VersColumn), dt760_155.Q_Q49_IAccDaVer_VersColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            SetField(Me(dt760_155.Q_Q49_IAccDaVer_VersColumn), value, dt760_155.Q_Q49_IAccDaVer_VersColumn.ColumnName)
         End Set
      End Property
      Public Property Q_Q49_Ridetermina_I() As String
         Get
            Return GetFieldString(Me(dt760_155.Q_Q49_Ridetermina_IColumn), dt760_155.Q_Q49_Ridetermina_IColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            SetField(Me(dt760_155.Q_Q49_Ridetermina_IColumn), value, dt760_155.Q_Q49_Ridetermina_IColumn.ColumnName)
         End Set
      End Property
      Public Property Q_Q49_Ridetermina() As String
         Get
            Return GetFieldString(Me(dt760_155.Q_Q49_RideterminaColumn), dt760_155.Q_Q49_RideterminaColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            SetField(Me(dt760_155.Q_Q49_RideterminaColumn), value, dt760_155.Q_Q49_RideterminaColumn.ColumnName)
         End Set
      End Property
      Public Property Q_Q49_AccRid() As Decimal
         Get
            Return GetFieldDec(Me(dt760_155.Q_Q49_AccRidColumn), dt760_155.Q_Q49_AccRidColumn.ColumnName, False)
         End Get
         Set(ByVal value As Decimal)
            SetField(Me(dt760_155.Q_Q49_AccRidColumn), value, dt760_155.Q_Q49_AccRidColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' As in the Banche group, passing False here gives exactly the value of the parameterless
      ''' Q_Q49_AccRid getter.
      ''' </summary>
      Public ReadOnly Property Q_Q49_AccRid(ByVal bolNegative As Boolean) As Decimal
         Get
            Return GetFieldDec(Me(dt760_155.Q_Q49_AccRidColumn), dt760_155.Q_Q49_AccRidColumn.ColumnName, bolNegative)
         End Get
      End Property
      Public Property Q_Q49_IAccDovRid() As Decimal
         Get
            Return GetFieldDec(Me(dt760_155.Q_Q49_IAccDovRidColumn), dt760_155.Q_Q49_IAccDovRidColumn.ColumnName, False)
         End Get
         Set(ByVal value As Decimal)
            SetField(Me(dt760_155.Q_Q49_IAccDovRidColumn), value, dt760_155.Q_Q49_IAccDovRidColumn.ColumnName)
         End Set
      End Property
      Public ReadOnly Property Q_Q49_IAccDovRid(ByVal bolNegative As Boolean) As Decimal
         Get
            Return GetFieldDec(Me(dt760_155.Q_Q49_IAccDovRidColumn), dt760_155.Q_Q49_IAccDovRidColumn.ColumnName, bolNegative)
         End Get
      End Property
      Public Property Q_Q49_IIAccDovRid() As Decimal
         Get
            Return GetFieldDec(Me(dt760_155.Q_Q49_IIAccDovRidColumn), dt760_155.Q_Q49_IIAccDovRidColumn.ColumnName, False)
         End Get
         Set(ByVal value As Decimal)
            SetField(Me(dt760_155.Q_Q49_IIAccDovRidColumn), value, dt760_155.Q_Q49_IIAccDovRidColumn.ColumnName)
         End Set
      End Property
      Public ReadOnly Property Q_Q49_IIAccDovRid(ByVal bolNegative As Boolean) As Decimal
         Get
            Return GetFieldDec(Me(dt760_155.Q_Q49_IIAccDovRidColumn), dt760_155.Q_Q49_IIAccDovRidColumn.ColumnName, bolNegative)
         End Get
      End Property
      Public Property Q_Q49_IAccDaVersRid() As Decimal
         Get
            Return GetFieldDec(Me(dt760_155.Q_Q49_IAccDaVersRidColumn), dt760_155.Q_Q49_IAccDaVersRidColumn.ColumnName, False)
         End Get
         Set(ByVal value As Decimal)
            SetField(Me(dt760_155.Q_Q49_IAccDaVersRidColumn), value, dt760_155.Q_Q49_IAccDaVersRidColumn.ColumnName)
         End Set
      End Property
      Public ReadOnly Property Q_Q49_IAccDaVersRid(ByVal bolNegative As Boolean) As Decimal
         Get
            Return GetFieldDec(Me(dt760_155.Q_Q49_IAccDaVersRidColumn), dt760_155.Q_Q49_IAccDaVersRidColumn.ColumnName, bolNegative)
         End Get
      End Property
      ''' <summary>
      ''' Spelled with the full Rid ending, unlike its Banche counterpart Banche_IIAccDaVersRi.
      ''' </summary>
      Public Property Q_Q49_IIAccDaVersRid() As Decimal
         Get
            Return GetFieldDec(Me(dt760_155.Q_Q49_IIAccDaVersRidColumn), dt760_155.Q_Q49_IIAccDaVersRidColumn.ColumnName, False)
         End Get
         Set(ByVal value As Decimal)
            SetField(Me(dt760_155.Q_Q49_IIAccDaVersRidColumn), value, dt760_155.Q_Q49_IIAccDaVersRidColumn.ColumnName)
         End Set
      End Property
      Public ReadOnly Property Q_Q49_IIAccDaVersRid(ByVal bolNegative As Boolean) As Decimal
         Get
            Return GetFieldDec(Me(dt760_155.Q_Q49_IIAccDaVersRidColumn), dt760_155.Q_Q49_IIAccDaVersRidColumn.ColumnName, bolNegative)
         End Get
      End Property
      ''' <summary>
      ''' The MS group has the same three text fields. It is followed by only two decimal fields,
      ''' AccRid and IAccDovRid, each with its flag overload, and has no II or DaVers amounts.
      ''' </summary>
      Public Property MS_IAccDaVers_Vers() As String
         Get
            Return GetFieldString(Me(dt760_155.MS_IAccDaVers_VersColumn), dt760_155.MS_IAccDaVers_VersColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            SetField(Me(dt760_155.MS_IAccDaVers_VersColumn), value, dt760_155.MS_IAccDaVers_VersColumn.ColumnName)
         End Set
      End Property
      Public Property MS_Ridetermina_I() As String
         Get
            Return GetFieldString(Me(dt760_155.MS_Ridetermina_IColumn), dt760_155.MS_Ridetermina_IColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            SetField(Me(dt760_155.MS_Ridetermina_IColumn), value, dt760_155.MS_Ridetermina_IColumn.ColumnName)
         End Set
      End Property
      Public Property MS_Ridetermina() As String
         Get
            Return GetFieldString(Me(dt760_155.MS_RideterminaColumn), dt760_155.MS_RideterminaColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            SetField(Me(dt760_155.MS_RideterminaColumn), value, dt760_155.MS_RideterminaColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' The getter passes False to GetFieldDec and the setter goes through SetField, the same as
      ''' the amount fields in the other two groups.
      ''' </summary>
      Public Property MS_AccRid() As Decimal
         Get
            Return GetFieldDec(Me(dt760_155.MS_AccRidColumn), dt760_155.MS_AccRidColumn.ColumnName, False)
         End Get
         Set(ByVal value As Decimal)
            SetField(Me(dt760_155.MS_AccRidColumn), value, dt760_155.MS_AccRidColumn.ColumnName)
         End Set
      End Property
      Public ReadOnly Property MS_AccRid(ByVal bolNegative As Boolean) As Decimal
         Get
            Return GetFieldDec(Me(dt760_155.MS_AccRidColumn), dt760_155.MS_AccRidColumn.ColumnName, bolNegative)
         End Get
      End Property
      Public Property MS_IAccDovRid() As Decimal
         Get
            Return GetFieldDec(Me(dt760_155.MS_IAccDovRidColumn), dt760_155.MS_IAccDovRidColumn.ColumnName, False)
         End Get
         Set(ByVal value As Decimal)
            SetField(Me(dt760_155.MS_IAccDovRidColumn), value, dt760_155.MS_IAccDovRidColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' Last member of the row class. As everywhere here, both the column object and the column
      ''' name come from dt760_155, so renaming a column there means updating both arguments of
      ''' every call that uses it.
      ''' </summary>
      Public ReadOnly Property MS_IAccDovRid(ByVal bolNegative As Boolean) As Decimal
         Get
            Return GetFieldDec(Me(dt760_155.MS_IAccDovRidColumn), dt760_155.MS_IAccDovRidColumn.ColumnName, bolNegative)
         End Get
      End Property

   End Class

End Class
