' Gives each row of table 760_004 typed read and write access to the columns it names, with one
' property per column. Each getter reads the cell through the row indexer, using the column object
' held by dt760_004, and passes it with the column name to a typed reader of DataRowBase for
' String, Decimal, Long or Short. Each setter passes the current cell, the new value and the
' column name to DataRowBase.SetField. Every Decimal and Long column also has a read-only overload
' that forwards a bolNegative flag to the same reader. The two FlagDed setters are the only ones
' that check their input before writing.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_004
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase 

  Partial Public Class _760_004Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

    ''' <summary>
    ''' The String columns up to NoDetrArt13c5 all follow this pattern, so a new String column needs
    ''' only its column object on dt760_004 and a copy of this property.
    ''' </summary>
    Public Property SocAgricola() As String
        Get
            ' The raw cell value and the column name both go to the base reader, so any conversion
            ' of an empty or null cell happens there and not in this class.
            Return MyBase.GetFieldString(Me(dt760_004.SocAgricolaColumn), dt760_004.SocAgricolaColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            ' The cell's current content is passed next to the new value, so SetField receives
            ' both the old and the new value in the same call.
            MyBase.SetField(Me(dt760_004.SocAgricolaColumn), value, dt760_004.SocAgricolaColumn.ColumnName)
        End Set
    End Property

    Public Property AttAgr() As String
        Get
            Return MyBase.GetFieldString(Me(dt760_004.AttAgrColumn), dt760_004.AttAgrColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            MyBase.SetField(Me(dt760_004.AttAgrColumn), value, dt760_004.AttAgrColumn.ColumnName)
        End Set
    End Property

    Public Property Att1094() As String
        Get
            Return MyBase.GetFieldString(Me(dt760_004.Att1094Column), dt760_004.Att1094Column.ColumnName)
        End Get
        Set(ByVal value As String)
            MyBase.SetField(Me(dt760_004.Att1094Column), value, dt760_004.Att1094Column.ColumnName)
        End Set
    End Property

    Public Property RientroLav() As String
        Get
            Return MyBase.GetFieldString(Me(dt760_004.RientroLavColumn), dt760_004.RientroLavColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            MyBase.SetField(Me(dt760_004.RientroLavColumn), value, dt760_004.RientroLavColumn.ColumnName)
        End Set
    End Property

    Public Property AzCong() As String
        Get
            Return MyBase.GetFieldString(Me(dt760_004.AzCongColumn), dt760_004.AzCongColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            MyBase.SetField(Me(dt760_004.AzCongColumn), value, dt760_004.AzCongColumn.ColumnName)
        End Set
    End Property

    Public Property ImpFam() As String
        Get
            Return MyBase.GetFieldString(Me(dt760_004.ImpFamColumn), dt760_004.ImpFamColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            MyBase.SetField(Me(dt760_004.ImpFamColumn), value, dt760_004.ImpFamColumn.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' This is the only Decimal column in the row, so it is read through GetFieldDec while every
    ''' other number is read as Long or Short.
    ''' </summary>
    Public Property QuotaImpresa() As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dt760_004.QuotaImpresaColumn), dt760_004.QuotaImpresaColumn.ColumnName)
        End Get
        Set(ByVal value As Decimal)
            MyBase.SetField(Me(dt760_004.QuotaImpresaColumn), value, dt760_004.QuotaImpresaColumn.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' The bolNegative overload reads the same column as the property above and differs only in the
    ''' extra argument passed to GetFieldDec. Being read-only, it has no setter, so writes still go
    ''' through the parameterless property.
    ''' </summary>
    Public ReadOnly Property QuotaImpresa(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(Me(dt760_004.QuotaImpresaColumn), dt760_004.QuotaImpresaColumn.ColumnName, bolNegative)
        End Get

	End Property

    Public Property RegContrSucc() As String
        Get
            Return MyBase.GetFieldString(Me(dt760_004.RegContrSuccColumn), dt760_004.RegContrSuccColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            MyBase.SetField(Me(dt760_004.RegContrSuccColumn), value, dt760_004.RegContrSuccColumn.ColumnName)
        End Set
    End Property

    Public Property NoDetrArt13c5() As String
        Get
            Return MyBase.GetFieldString(Me(dt760_004.NoDetrArt13c5Column), dt760_004.NoDetrArt13c5Column.ColumnName)
        End Get
        Set(ByVal value As String)
            MyBase.SetField(Me(dt760_004.NoDetrArt13c5Column), value, dt760_004.NoDetrArt13c5Column.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' The amount that goes with RicArt85_FlagDed. As with the other amounts, bridator setter does not
    ''' check the flag.
    ''' </summary>
    Public Property RicArt85_c1() As Long
        Get
            ' GetFieldlong is the Long counterpart of the String reader, taking the same cell and
            ' column-name pair.
            Return MyBase.GetFieldlong(Me(dt760_004.RicArt85_c1Column), dt760_004.RicArt85_c1Column.ColumnName)
        End Get
        Set(ByVal value As Long)
            MyBase.SetField(Me(dt760_004.RicArt85_c1Column), value, dt760_004.RicArt85_c1Column.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' This overload shares its name with the read-write property, so VB picks it only when a
    ''' Boolean argument is given, as in RicArt85_c1(True).
    ''' </summary>
    Public ReadOnly Property RicArt85_c1(ByVal bolNegative As Boolean) As Long
        Get
            Return MyBase.GetFieldlong(Me(dt760_004.RicArt85_c1Column), dt760_004.RicArt85_c1Column.ColumnName, bolNegative)
        End Get

	End Property

    Public Property RicArt85_DedForf() As Long
        Get
            Return MyBase.GetFieldlong(Me(dt760_004.RicArt85_DedForfColumn), dt760_004.RicArt85_DedForfColumn.ColumnName)
        End Get
        Set(ByVal value As Long)
            MyBase.SetField(Me(dt760_004.RicArt85_DedForfColumn), value, dt760_004.RicArt85_DedForfColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property RicArt85_DedForf(ByVal bolNegative As Boolean) As Long
        Get
            Return MyBase.GetFieldlong(Me(dt760_004.RicArt85_DedForfColumn), dt760_004.RicArt85_DedForfColumn.ColumnName, bolNegative)
        End Get

	End Property

    ''' <summary>
    ''' The flag is stored as a Short. Its setter is the only setter here that can refuse a value,
    ''' besides the one for RicArt145_FlagDed.
    ''' </summary>
    Public Property RicArt85_FlagDed() As Short
        Get
            Return MyBase.GetFieldShort(Me(dt760_004.RicArt85_FlagDedColumn), dt760_004.RicArt85_FlagDedColumn.ColumnName)
        End Get
        Set(ByVal value As Short)
			' The test is a substring search in "0|1|2". A Short prints as digits with an optional
			' minus sign, so only "0", "1" and "2" can match. For example, 1 gives "1" and is
			' written, 12 gives "12", which is not in the string, and -1 gives "-1", which is also
			' rejected.
			If "0|1|2".Contains(value.ToString()) = False Then
				' A rejected value is not written, so the column keeps bridator previous content. The
				' caller gets no exception, only a modal message box, which blocks until the user
				' closes it.
				MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RicArt85_FlagDed della tabella 760_004", value.ToString()))
			Else
				' Only an accepted value reaches SetField, so the stored flag stays within 0 to 2
				' as long as writes go through this property.
				MyBase.SetField(Me(dt760_004.RicArt85_FlagDedColumn), value, dt760_004.RicArt85_FlagDedColumn.ColumnName)
			End If
        End Set
    End Property

    Public Property RicArt85_Agrit() As Long
        Get
            Return MyBase.GetFieldlong(Me(dt760_004.RicArt85_AgritColumn), dt760_004.RicArt85_AgritColumn.ColumnName)
        End Get
        Set(ByVal value As Long)
            MyBase.SetField(Me(dt760_004.RicArt85_AgritColumn), value, dt760_004.RicArt85_AgritColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property RicArt85_Agrit(ByVal bolNegative As Boolean) As Long
        Get
            Return MyBase.GetFieldlong(Me(dt760_004.RicArt85_AgritColumn), dt760_004.RicArt85_AgritColumn.ColumnName, bolNegative)
        End Get

	End Property

    Public Property RicArt85_c1094() As Long
        Get
            Return MyBase.GetFieldlong(Me(dt760_004.RicArt85_c1094Column), dt760_004.RicArt85_c1094Column.ColumnName)
        End Get
        Set(ByVal value As Long)
            MyBase.SetField(Me(dt760_004.RicArt85_c1094Column), value, dt760_004.RicArt85_c1094Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property RicArt85_c1094(ByVal bolNegative As Boolean) As Long
        Get
            Return MyBase.GetFieldlong(Me(dt760_004.RicArt85_c1094Column), dt760_004.RicArt85_c1094Column.ColumnName, bolNegative)
        End Get

	End Property

    Public Property RicArt85_c2() As Long
        Get
            Return MyBase.GetFieldlong(Me(dt760_004.RicArt85_c2Column), dt760_004.RicArt85_c2Column.ColumnName)
        End Get
        Set(ByVal value As Long)
            MyBase.SetField(Me(dt760_004.RicArt85_c2Column), value, dt760_004.RicArt85_c2Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property RicArt85_c2(ByVal bolNegative As Boolean) As Long
        Get
            Return MyBase.GetFieldlong(Me(dt760_004.RicArt85_c2Column), dt760_004.RicArt85_c2Column.ColumnName, bolNegative)
        End Get

	End Property

    Public Property AltriRicavi() As Long
        Get
            Return MyBase.GetFieldlong(Me(dt760_004.AltriRicaviColumn), dt760_004.AltriRicaviColumn.ColumnName)
        End Get
        Set(ByVal value As Long)
            MyBase.SetField(Me(dt760_004.AltriRicaviColumn), value, dt760_004.AltriRicaviColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property AltriRicavi(ByVal bolNegative As Boolean) As Long
        Get
            Return MyBase.GetFieldlong(Me(dt760_004.AltriRicaviColumn), dt760_004.AltriRicaviColumn.ColumnName, bolNegative)
        End Get

	End Property

    ''' <summary>
    ''' This property mirrors RicArt85_FlagDed with the same set of allowed values, for the
    ''' RicArt145 amount.
    ''' </summary>
    Public Property RicArt145_FlagDed() As Short
        Get
            Return MyBase.GetFieldShort(Me(dt760_004.RicArt145_FlagDedColumn), dt760_004.RicArt145_FlagDedColumn.ColumnName)
        End Get
        Set(ByVal value As Short)
			' The same substring test as for RicArt85_FlagDed applies, so exactly 0, 1 and 2 pass.
			' A value of 3 gives "3", which fails and leads to the message box.
			If "0|1|2".Contains(value.ToString()) = False Then
				' Unlike a thrown exception, the message box returns control to the caller
				' afterwards, so the caller cannot tell that the value was refused except by
				' reading the property again.
				MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RicArt145_FlagDed della tabella 760_004", value.ToString()))
			Else
				' Any previous content stays unchanged whenever this branch is skipped.
				MyBase.SetField(Me(dt760_004.RicArt145_FlagDedColumn), value, dt760_004.RicArt145_FlagDedColumn.ColumnName)
			End If
        End Set
    End Property

    ''' <summary>
    ''' Nothing in this setter reads RicArt145_FlagDed, so the amount and its flag can be set in
    ''' either order.
    ''' </summary>
    Public Property RicArt145() As Long
        Get
            Return MyBase.GetFieldlong(Me(dt760_004.RicArt145Column), dt760_004.RicArt145Column.ColumnName)
        End Get
        Set(ByVal value As Long)
            MyBase.SetField(Me(dt760_004.RicArt145Column), value, dt760_004.RicArt145Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property RicArt145(ByVal bolNegative As Boolean) As Long
        Get
            Return MyBase.GetFieldlong(Me(dt760_004.RicArt145Column), dt760_004.RicArt145Column.ColumnName, bolNegative)
        End Get

	End Property

    ''' <summary>
    ''' This Long column and the ones after it, down to PlusvAut_daAltA_c1, follow the same getter,
    ''' setter and bolNegative pattern as the RicArt85 amounts, with no checks on the value.
    ''' </summary>
    Public Property AdegParStudi() As Long
        Get
            Return MyBase.GetFieldlong(Me(dt760_004.AdegParStudiColumn), dt760_004.AdegParStudiColumn.ColumnName)
        End Get
        Set(ByVal value As Long)
            MyBase.SetField(Me(dt760_004.AdegParStudiColumn), value, dt760_004.AdegParStudiColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property AdegParStudi(ByVal bolNegative As Boolean) As Long
        Get
            Return MyBase.GetFieldlong(Me(dt760_004.AdegParStudiColumn), dt760_004.AdegParStudiColumn.ColumnName, bolNegative)
        End Get

	End Property

    Public Property RicAltro() As Long
        Get
            Return MyBase.GetFieldlong(Me(dt760_004.RicAltroColumn), dt760_004.RicAltroColumn.ColumnName)
        End Get
        Set(ByVal value As Long)
            MyBase.SetField(Me(dt760_004.RicAltroColumn), value, dt760_004.RicAltroColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property RicAltro(ByVal bolNegative As Boolean) As Long
        Get
            Return MyBase.GetFieldlong(Me(dt760_004.RicAltroColumn), dt760_004.RicAltroColumn.ColumnName, bolNegative)
        End Get

	End Property

    Public Property RicNoAnnotati() As Long
        Get
            Return MyBase.GetFieldlong(Me(dt760_004.RicNoAnnotatiColumn), dt760_004.RicNoAnnotatiColumn.ColumnName)
        End Get
        Set(ByVal value As Long)
            MyBase.SetField(Me(dt760_004.RicNoAnnotatiColumn), value, dt760_004.RicNoAnnotatiColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property RicNoAnnotati(ByVal bolNegative As Boolean) As Long
        Get
            Return MyBase.GetFieldlong(Me(dt760_004.RicNoAnnotatiColumn), dt760_004.RicNoAnnotatiColumn.ColumnName, bolNegative)
        End Get

	End Property

    ''' <summary>
    ''' Its setter accepts any Long, including zero and negative values, and hands it straight to
    ''' SetField.
    ''' </summary>
    Public Property PlusvAut_daAltA_c1() As Long
        Get
            Return MyBase.GetFieldlong(Me(dt760_004.PlusvAut_daAltA_c1Column), dt760_004.PlusvAut_daAltA_c1Column.ColumnName)
        End Get
        Set(ByVal value As Long)
            MyBase.SetField(Me(dt760_004.PlusvAut_daAltA_c1Column), value, dt760_004.PlusvAut_daAltA_c1Column.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' This is the last bolNegative overload in the row. Like the others, its result depends only
    ''' on how GetFieldlong treats the flag.
    ''' </summary>
    Public ReadOnly Property PlusvAut_daAltA_c1(ByVal bolNegative As Boolean) As Long
        Get
            Return MyBase.GetFieldlong(Me(dt760_004.PlusvAut_daAltA_c1Column), dt760_004.PlusvAut_daAltA_c1Column.ColumnName, bolNegative)
        End Get

	End Property

  End Class

End Class
