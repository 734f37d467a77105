Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_072
  Inherits DataSetBase

  Partial Public Class _760_072Row
    Inherits DataRowBase
    ''' <summary>
    ''' The getter hands GetFieldString the cell value read through the row indexer and the column
    ''' name. This property adds no handling of its own for an unset or unusual cell, so whatever
    ''' happens there is left to the base class.
    ''' </summary>
    Public Property FlagPerditaIlli() As String
      Get
        ' This flag is the only String field here and is read through GetFieldString. It has no
        ' bolNegative overload, unlike the Long amounts.
        Return MyBase.GetFieldString(Me(dt760_072.FlagPerditaIlliColumn), dt760_072.FlagPerditaIlliColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        ' Me(...) is evaluated before SetField runs, so SetField receives the cell's current value
        ' first, the new value second and the column name third, and this property does nothing
        ' after the call.
        MyBase.SetField(Me(dt760_072.FlagPerditaIlliColumn), value, dt760_072.FlagPerditaIlliColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' This read-write property and the ReadOnly one below share the name ReddPerd_EncSpPf and
    ''' differ only by the Boolean parameter. Visual Basic binds assignments and argument-less reads
    ''' here, and any read with an argument to the overload.
    ''' </summary>
    Public Property ReddPerd_EncSpPf() As Long
      Get
        ' Each call passes both the cell value and the column name, and both come from the same
        ' column object. When adding or copying a field, keep the two arguments on the same
        ' column, or the base receives one column's value under another column's name.
        Return MyBase.GetFieldlong(Me(dt760_072.ReddPerd_EncSpPfColumn), dt760_072.ReddPerd_EncSpPfColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        ' The setter takes no sign flag, so only the read side tells the two getter forms apart.
        MyBase.SetField(Me(dt760_072.ReddPerd_EncSpPfColumn), value, dt760_072.ReddPerd_EncSpPfColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' The plain getter above is this overload called with False, so ReddPerd_EncSpPf returns the
    ''' same as ReddPerd_EncSpPf(False). Only callers passing True get a different treatment from
    ''' GetFieldlong. Every Long amount with both forms in this row is paired the same way.
    ''' </summary>
    Public ReadOnly Property ReddPerd_EncSpPf(ByVal bolNegative As Boolean) As Long
      Get
        ' bolNegative is forwarded to GetFieldlong unchanged. Since this overload is ReadOnly, a
        ' value can only be written through the parameterless property, whose setter takes no
        ' flag.
        Return MyBase.GetFieldlong(Me(dt760_072.ReddPerd_EncSpPfColumn), dt760_072.ReddPerd_EncSpPfColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Perd_PN repeats the ReddPerd_EncSpPf pattern with Perd_PNColumn in all six places. When
    ''' cloning this block for a new amount, every one of those column references has to be renamed,
    ''' not just the property name.
    ''' </summary>
    Public Property Perd_PN() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_072.Perd_PNColumn), dt760_072.Perd_PNColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(Me(dt760_072.Perd_PNColumn), value, dt760_072.Perd_PNColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' A read written as row.Perd_PN(True) binds to this overload, while row.Perd_PN with no
    ''' argument binds to the property above and is the same as row.Perd_PN(False).
    ''' </summary>
    Public ReadOnly Property Perd_PN(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_072.Perd_PNColumn), dt760_072.Perd_PNColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' PerditeAnno is read and written only as a whole Long. This row holds no running total and
    ''' computes it from no other column, so callers set it directly.
    ''' </summary>
    Public Property PerditeAnno() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_072.PerditeAnnoColumn), dt760_072.PerditeAnnoColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        ' No range or sign check runs here, and a negative or zero Long is handed to SetField
        ' exactly as the caller passed it.
        MyBase.SetField(Me(dt760_072.PerditeAnnoColumn), value, dt760_072.PerditeAnnoColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Like each ReadOnly overload in this row, it reads the same cell as the property of the same
    ''' name above, so only the flag given to GetFieldlong can make the two results differ.
    ''' </summary>
    Public ReadOnly Property PerditeAnno(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_072.PerditeAnnoColumn), dt760_072.PerditeAnnoColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' The c1, c2 and c3 compensation amounts are three independent columns. Nothing in this row
    ''' adds them up or checks any order or limit between them.
    ''' </summary>
    Public Property PerditeComp_c1() As Long
      Get
        ' The c1 getter makes the same GetFieldlong call as PerditeComp_c1(False) below, so the
        ' two are interchangeable for reads.
        Return MyBase.GetFieldlong(Me(dt760_072.PerditeComp_c1Column), dt760_072.PerditeComp_c1Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(Me(dt760_072.PerditeComp_c1Column), value, dt760_072.PerditeComp_c1Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Callers that need a flagged read of c1 have to use this form. The flag is not stored
    ''' anywhere, so it must be passed on every read.
    ''' </summary>
    Public ReadOnly Property PerditeComp_c1(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_072.PerditeComp_c1Column), dt760_072.PerditeComp_c1Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property PerditeComp_c2() As Long
      Get
        ' c2 follows c1 exactly, with PerditeComp_c2Column in each call, and a value written here
        ' is not visible through c1 or c3.
        Return MyBase.GetFieldlong(Me(dt760_072.PerditeComp_c2Column), dt760_072.PerditeComp_c2Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(Me(dt760_072.PerditeComp_c2Column), value, dt760_072.PerditeComp_c2Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property PerditeComp_c2(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_072.PerditeComp_c2Column), dt760_072.PerditeComp_c2Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property PerditeComp_c3() As Long
      Get
        ' c3 reads its own column in the same way. Its Ires twin, PerditeComp_c3Ires at the end of
        ' the row, lacks the flagged overload that this one has.
        Return MyBase.GetFieldlong(Me(dt760_072.PerditeComp_c3Column), dt760_072.PerditeComp_c3Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(Me(dt760_072.PerditeComp_c3Column), value, dt760_072.PerditeComp_c3Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property PerditeComp_c3(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_072.PerditeComp_c3Column), dt760_072.PerditeComp_c3Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Reddito_ENC_PF() As Long
      Get
        ' Reddito_ENC_PF and ReddPerd_EncSpPf near the top are different columns despite the close
        ' names. Check the column object, not the property name, when wiring a caller to either.
        Return MyBase.GetFieldlong(Me(dt760_072.Reddito_ENC_PFColumn), dt760_072.Reddito_ENC_PFColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(Me(dt760_072.Reddito_ENC_PFColumn), value, dt760_072.Reddito_ENC_PFColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Reddito_ENC_PF(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_072.Reddito_ENC_PFColumn), dt760_072.Reddito_ENC_PFColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property ReddTrustPN() As Long
      Get
        ' ReddTrustPN and Reddito_ENC_PF have no Ires-suffixed twin in this row, unlike Perd_PN,
        ' ReddPerd_EncSpPf, PerditeAnno and the three compensation amounts.
        Return MyBase.GetFieldlong(Me(dt760_072.ReddTrustPNColumn), dt760_072.ReddTrustPNColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(Me(dt760_072.ReddTrustPNColumn), value, dt760_072.ReddTrustPNColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ReddTrustPN(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_072.ReddTrustPNColumn), dt760_072.ReddTrustPNColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Each IRES amount uses bridator own column, separate from the like-named non-IRES amount. The
    ''' accessors shown here never copy values between the two, so each must be set on bridator own when
    ''' both are needed.
    ''' </summary>
    Public Property PerdNoCompIlliIres() As Long
      Get
        ' The three PerdNoComp amounts appear only with the Ires suffix, so for them this row has
        ' no plain column to fall back on or compare with.
        Return MyBase.GetFieldlong(Me(dt760_072.PerdNoCompIlliIresColumn), dt760_072.PerdNoCompIlliIresColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(Me(dt760_072.PerdNoCompIlliIresColumn), value, dt760_072.PerdNoCompIlliIresColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property PerdNoCompIlliIres(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_072.PerdNoCompIlliIresColumn), dt760_072.PerdNoCompIlliIresColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property PerdNoCompPNIllIres() As Long
      Get
        ' PerdNoCompPNIllIres and PerdNoCompPNIres below differ only by Ill in the name. Each
        ' block is wired to its own column, so a swapped reference in either block would exchange
        ' the two amounts.
        Return MyBase.GetFieldlong(Me(dt760_072.PerdNoCompPNIllIresColumn), dt760_072.PerdNoCompPNIllIresColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(Me(dt760_072.PerdNoCompPNIllIresColumn), value, dt760_072.PerdNoCompPNIllIresColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property PerdNoCompPNIllIres(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_072.PerdNoCompPNIllIresColumn), dt760_072.PerdNoCompPNIllIresColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property PerdNoCompPNIres() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_072.PerdNoCompPNIresColumn), dt760_072.PerdNoCompPNIresColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(Me(dt760_072.PerdNoCompPNIresColumn), value, dt760_072.PerdNoCompPNIresColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property PerdNoCompPNIres(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_072.PerdNoCompPNIresColumn), dt760_072.PerdNoCompPNIresColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property ProvEse_c2Ires() As Long
      Get
        ' ProvEse_c2Ires is the only ProvEse amount here and has no non-Ires form. Nothing in this
        ' row ties its c2 suffix to PerditeComp_c2 or PerditeComp_c2Ires.
        Return MyBase.GetFieldlong(Me(dt760_072.ProvEse_c2IresColumn), dt760_072.ProvEse_c2IresColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(Me(dt760_072.ProvEse_c2IresColumn), value, dt760_072.ProvEse_c2IresColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ProvEse_c2Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_072.ProvEse_c2IresColumn), dt760_072.ProvEse_c2IresColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Perd_PNIres() As Long
      Get
        ' Same shape as Perd_PN but bound to Perd_PNIresColumn, so the six column references in
        ' this block all name the Ires column.
        Return MyBase.GetFieldlong(Me(dt760_072.Perd_PNIresColumn), dt760_072.Perd_PNIresColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(Me(dt760_072.Perd_PNIresColumn), value, dt760_072.Perd_PNIresColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Perd_PNIres(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_072.Perd_PNIresColumn), dt760_072.Perd_PNIresColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property ReddPerd_EncSpPfIres() As Long
      Get
        ' ReddPerd_EncSpPfIres pairs with ReddPerd_EncSpPf at the top, and as there, the plain
        ' getter is the False case of the overload below.
        Return MyBase.GetFieldlong(Me(dt760_072.ReddPerd_EncSpPfIresColumn), dt760_072.ReddPerd_EncSpPfIresColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(Me(dt760_072.ReddPerd_EncSpPfIresColumn), value, dt760_072.ReddPerd_EncSpPfIresColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ReddPerd_EncSpPfIres(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_072.ReddPerd_EncSpPfIresColumn), dt760_072.ReddPerd_EncSpPfIresColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property PerditeAnnoIres() As Long
      Get
        ' PerditeAnnoIres reads and writes only its own column and derives nothing from the Ires
        ' compensation amounts that follow.
        Return MyBase.GetFieldlong(Me(dt760_072.PerditeAnnoIresColumn), dt760_072.PerditeAnnoIresColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(Me(dt760_072.PerditeAnnoIresColumn), value, dt760_072.PerditeAnnoIresColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property PerditeAnnoIres(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_072.PerditeAnnoIresColumn), dt760_072.PerditeAnnoIresColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property PerditeComp_c1Ires() As Long
      Get
        ' c1Ires and c2Ires each have both getter forms, matching the plain c1 and c2.
        Return MyBase.GetFieldlong(Me(dt760_072.PerditeComp_c1IresColumn), dt760_072.PerditeComp_c1IresColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(Me(dt760_072.PerditeComp_c1IresColumn), value, dt760_072.PerditeComp_c1IresColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property PerditeComp_c1Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_072.PerditeComp_c1IresColumn), dt760_072.PerditeComp_c1IresColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property PerditeComp_c2Ires() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_072.PerditeComp_c2IresColumn), dt760_072.PerditeComp_c2IresColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(Me(dt760_072.PerditeComp_c2IresColumn), value, dt760_072.PerditeComp_c2IresColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property PerditeComp_c2Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt760_072.PerditeComp_c2IresColumn), dt760_072.PerditeComp_c2IresColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property PerditeComp_c3Ires() As Long
      Get
        ' PerditeComp_c3Ires ends the row with only this read-write form. There is no
        ' PerditeComp_c3Ires(bolNegative) overload, and this getter always passes False to
        ' GetFieldlong.
        Return MyBase.GetFieldlong(Me(dt760_072.PerditeComp_c3IresColumn), dt760_072.PerditeComp_c3IresColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        ' This setter closes the row and, like the rest, stores the Long without a sign flag, so
        ' every Ires amount is written the same way as the plain ones.
        MyBase.SetField(Me(dt760_072.PerditeComp_c3IresColumn), value, dt760_072.PerditeComp_c3IresColumn.ColumnName)
      End Set
    End Property
  End Class

End Class
