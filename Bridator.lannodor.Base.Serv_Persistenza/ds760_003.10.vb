' Extends the typed row _760_003Row of dataset ds760_003 with Long accessors for columns numbered
' 05 to 24 of dt760_003. Every read goes through the inherited GetFieldlong, which receives the
' raw field value from the DataRow indexer together with the column's name. Every write goes
' through SetField, which receives the current raw value, the new Long and the name. Most columns
' have a read/write property that always passes False as the Boolean flag, plus a read-only
' overload that forwards the caller's bolNegative. No state is kept beyond the row's own fields,
' and no property touches any column but its own.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_003
  Inherits DataSetBase


#Region "DataRowBase"
#Region "_760_003Row"
  Partial Public Class _760_003Row
    Inherits DataRowBase

#Region "Column Property"
    '05	SpeRappInDed	Integer8		
    Public Overloads ReadOnly Property SpeRappInded(ByVal bolNegative As Boolean) As Long
      Get
        ' SpeRappInded exists only in this Boolean form, so every read of the column must choose
        ' the flag, and nothing in this class writes the column.
        Return MyBase.GetFieldlong(Me(dt760_003.SpeRappIndedColumn), dt760_003.SpeRappIndedColumn.ColumnName, bolNegative)
      End Get
    End Property

    '06	SpeRappDed100	Integer8		
    Public Property SpeRappDed100() As Long
      Get
        ' Returns the same value as SpeRappDed100(False), because the parameterless getter fixes
        ' the flag to False; the two forms can differ only when a caller passes True.
        Return MyBase.GetFieldlong(Me(dt760_003.SpeRappDed100Column), dt760_003.SpeRappDed100Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' The first argument is the field's current raw value taken through the indexer, not the
        ' column itself. A stored 120 replaced by 300 therefore reaches SetField as the current
        ' value 120, the new value 300 and the column name.
        SetField(Me(dt760_003.SpeRappDed100Column), Value, dt760_003.SpeRappDed100Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' VB tells this read-only overload apart from the read/write property only by its Boolean
    ''' parameter, so SpeRappDed100 written with no argument always resolves to the other property.
    ''' </summary>
    Public ReadOnly Property SpeRappDed100(ByVal bolNegative As Boolean) As Long
      Get
        ' bolNegative is passed through unchanged, and its effect on the returned Long is decided
        ' entirely inside GetFieldlong.
        Return MyBase.GetFieldlong(Me(dt760_003.SpeRappDed100Column), dt760_003.SpeRappDed100Column.ColumnName, bolNegative)
      End Get
    End Property

    '07	SpeDedParziale	Integer8		
    Public Property SpeDedParziale() As Long
      Get
        ' The field is looked up by column object, not by name string, and the ColumnName is
        ' handed to GetFieldlong only as a second argument.
        Return MyBase.GetFieldlong(Me(dt760_003.SpeDedParzialeColumn), dt760_003.SpeDedParzialeColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' Only this column is written here; SpeDedParziale75 and the other amounts in the row are
        ' not updated in step.
        SetField(Me(dt760_003.SpeDedParzialeColumn), Value, dt760_003.SpeDedParzialeColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property SpeDedParziale(ByVal bolNegative As Boolean) As Long
      Get
        ' Calling SpeDedParziale(False) gives the same value as the parameterless property above.
        Return MyBase.GetFieldlong(Me(dt760_003.SpeDedParzialeColumn), dt760_003.SpeDedParzialeColumn.ColumnName, bolNegative)
      End Get
    End Property
    '08	SpeDedParziale75	Integer8		
    Public Property SpeDedParziale75() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_003.SpeDedParziale75Column), dt760_003.SpeDedParziale75Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' The setter takes the caller's value as given, with no range check or sign check on this
        ' side before SetField.
        SetField(Me(dt760_003.SpeDedParziale75Column), Value, dt760_003.SpeDedParziale75Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property SpeDedParziale75(ByVal bolNegative As Boolean) As Long
      Get
        ' This is the only place a caller can read SpeDedParziale75 with the flag set to True.
        Return MyBase.GetFieldlong(Me(dt760_003.SpeDedParziale75Column), dt760_003.SpeDedParziale75Column.ColumnName, bolNegative)
      End Get
    End Property

    '09	RicGestCaratt	Integer8		
    Public Property RicGestCaratt() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_003.RicGestCarattColumn), dt760_003.RicGestCarattColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' RicGestCaratt follows the same pattern: the read/write form uses False, and this setter
        ' writes through SetField.
        SetField(Me(dt760_003.RicGestCarattColumn), Value, dt760_003.RicGestCarattColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property RicGestCaratt(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_003.RicGestCarattColumn), dt760_003.RicGestCarattColumn.ColumnName, bolNegative)
      End Get
    End Property
    '10	RapprLimDed	Integer8		
    Public Property RapprLimDed() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_003.RapprLimDedColumn), dt760_003.RapprLimDedColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' A value written here can be read back through RapprLimDed or RapprLimDed(bolNegative);
        ' both forms read the same field.
        SetField(Me(dt760_003.RapprLimDedColumn), Value, dt760_003.RapprLimDedColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property RapprLimDed(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_003.RapprLimDedColumn), dt760_003.RapprLimDedColumn.ColumnName, bolNegative)
      End Get
    End Property
    '11	SpeAlb	Integer8		
    Public Property SpeAlb() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_003.SpeAlbColumn), dt760_003.SpeAlbColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' SpeAlb is stored independently, so nothing else in the row changes when it is set.
        SetField(Me(dt760_003.SpeAlbColumn), Value, dt760_003.SpeAlbColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property SpeAlb(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_003.SpeAlbColumn), dt760_003.SpeAlbColumn.ColumnName, bolNegative)
      End Get
    End Property
    '12	SpeseRapp_c1	Integer8		
    Public Property SpeseRapp_c1() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_003.SpeseRapp_c1Column), dt760_003.SpeseRapp_c1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' Writing SpeseRapp_c1 leaves SpeseTOT untouched, so a caller that needs the total to
        ' match must also set SpeseTOT.
        SetField(Me(dt760_003.SpeseRapp_c1Column), Value, dt760_003.SpeseRapp_c1Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property SpeseRapp_c1(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_003.SpeseRapp_c1Column), dt760_003.SpeseRapp_c1Column.ColumnName, bolNegative)
      End Get
    End Property
    '13	SpeseRapp_c2	Integer8		
    Public Property SpeseRapp_c2() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_003.SpeseRapp_c2Column), dt760_003.SpeseRapp_c2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' The same holds for SpeseRapp_c2: the only column this setter changes is SpeseRapp_c2.
        SetField(Me(dt760_003.SpeseRapp_c2Column), Value, dt760_003.SpeseRapp_c2Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property SpeseRapp_c2(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_003.SpeseRapp_c2Column), dt760_003.SpeseRapp_c2Column.ColumnName, bolNegative)
      End Get
    End Property
    '14	SpeseTOT	Integer8		
    Public Property SpeseTOT() As Long
      Get
        ' The total is a column of bridator own, stored through the same SetField as any other
        ' amount. Nothing in this class derives it from SpeseRapp_c1, SpeseRapp_c2 or any other
        ' column.
        Return MyBase.GetFieldlong(Me(dt760_003.SpeseTOTColumn), dt760_003.SpeseTOTColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' The setter stores whatever total it is given. For example, with SpeseRapp_c1 = 100 and
        ' SpeseRapp_c2 = 50, SpeseTOT stays at its earlier value until a caller assigns 150 here.
        SetField(Me(dt760_003.SpeseTOTColumn), Value, dt760_003.SpeseTOTColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property SpeseTOT(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_003.SpeseTOTColumn), dt760_003.SpeseTOTColumn.ColumnName, bolNegative)
      End Get
    End Property
    '15	SpManutenzione	Integer8		
    Public Property SpManutenzione() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_003.SpManutenzioneColumn), dt760_003.SpManutenzioneColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' SpManutenzione is written through the same SetField call shape as every other column in
        ' the row.
        SetField(Me(dt760_003.SpManutenzioneColumn), Value, dt760_003.SpManutenzioneColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property SpManutenzione(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_003.SpManutenzioneColumn), dt760_003.SpManutenzioneColumn.ColumnName, bolNegative)
      End Get
    End Property
    '16	Art105_c1	Integer8		
    Public Property Art105_c1() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_003.Art105_c1Column), dt760_003.Art105_c1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' Art105_c1 is one of the amounts listed before AccSvalTOT, but setting it does not change
        ' AccSvalTOT.
        SetField(Me(dt760_003.Art105_c1Column), Value, dt760_003.Art105_c1Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Art105_c1(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_003.Art105_c1Column), dt760_003.Art105_c1Column.ColumnName, bolNegative)
      End Get
    End Property
    '17	Art106_c2	Integer8		
    Public Property Art106_c2() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_003.Art106_c2Column), dt760_003.Art106_c2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' Setting Art106_c2 likewise leaves AccSvalTOT as it was.
        SetField(Me(dt760_003.Art106_c2Column), Value, dt760_003.Art106_c2Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Art106_c2(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_003.Art106_c2Column), dt760_003.Art106_c2Column.ColumnName, bolNegative)
      End Get
    End Property
    '18	AltriAccSval	Integer8		
    Public Property AltriAccSval() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_003.AltriAccSvalColumn), dt760_003.AltriAccSvalColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' Setting AltriAccSval affects only its own column, just like Art105_c1 and Art106_c2.
        SetField(Me(dt760_003.AltriAccSvalColumn), Value, dt760_003.AltriAccSvalColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property AltriAccSval(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_003.AltriAccSvalColumn), dt760_003.AltriAccSvalColumn.ColumnName, bolNegative)
      End Get
    End Property
    '19  AccSvalTOT	Integer8		
    Public Property AccSvalTOT() As Long
      Get
        ' AccSvalTOT is read straight from its own column and is never computed from Art105_c1,
        ' Art106_c2 or AltriAccSval.
        Return MyBase.GetFieldlong(Me(dt760_003.AccSvalTOTColumn), dt760_003.AccSvalTOTColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_003.AccSvalTOTColumn), Value, dt760_003.AccSvalTOTColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property AccSvalTOT(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_003.AccSvalTOTColumn), dt760_003.AccSvalTOTColumn.ColumnName, bolNegative)
      End Get
    End Property
    '20	SinistriAltro	Integer8		
    Public Property SinistriAltro() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_003.SinistriAltroColumn), dt760_003.SinistriAltroColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' Setting SinistriAltro does not update SinistriTOT.
        SetField(Me(dt760_003.SinistriAltroColumn), Value, dt760_003.SinistriAltroColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property SinistriAltro(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_003.SinistriAltroColumn), dt760_003.SinistriAltroColumn.ColumnName, bolNegative)
      End Get
    End Property
    '21	SinistriC3	Integer8		
    Public Property SinistriC3() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_003.SinistriC3Column), dt760_003.SinistriC3Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' Setting SinistriC3 does not update SinistriTOT either.
        SetField(Me(dt760_003.SinistriC3Column), Value, dt760_003.SinistriC3Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property SinistriC3(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_003.SinistriC3Column), dt760_003.SinistriC3Column.ColumnName, bolNegative)
      End Get
    End Property
    '22	SinistriTOT	Integer8		
    Public Property SinistriTOT() As Long
      Get
        ' SinistriTOT reflects SinistriAltro and SinistriC3 only if a caller wrote it after
        ' writing them, because this getter simply returns the stored field.
        Return MyBase.GetFieldlong(Me(dt760_003.SinistriTOTColumn), dt760_003.SinistriTOTColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_003.SinistriTOTColumn), Value, dt760_003.SinistriTOTColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property SinistriTOT(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_003.SinistriTOTColumn), dt760_003.SinistriTOTColumn.ColumnName, bolNegative)
      End Get
    End Property
    '23	SpEccQuotaDed	Integer8		
    Public Property SpEccQuotaDed() As Long
      Get
        ' SpEccQuotaDed is the last column here that has both the read/write form and the Boolean
        ' overload.
        Return MyBase.GetFieldlong(Me(dt760_003.SpEccQuotaDedColumn), dt760_003.SpEccQuotaDedColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_003.SpEccQuotaDedColumn), Value, dt760_003.SpEccQuotaDedColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property SpEccQuotaDed(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_003.SpEccQuotaDedColumn), dt760_003.SpEccQuotaDedColumn.ColumnName, bolNegative)
      End Get
    End Property
    '24	DiffCambiAum	

    Public Property DiffCambiAum() As Long
      Get
        ' DiffCambiAum has only the read/write form, with no Boolean overload. Bridator reads
        ' therefore always pass False, and callers wanting the other reading have to go through
        ' GetFieldlong with the column directly.
        Return MyBase.GetFieldlong(Me(dt760_003.DiffCambiAumColumn), dt760_003.DiffCambiAumColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' Unlike the other columns, the inline note for DiffCambiAum records no type, but the
        ' accessor still writes and reads it as a Long through SetField and GetFieldlong.
        SetField(Me(dt760_003.DiffCambiAumColumn), Value, dt760_003.DiffCambiAumColumn.ColumnName)
      End Set

    End Property

#End Region

  End Class
#End Region
#End Region


End Class
