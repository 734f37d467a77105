Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_029
  Inherits DataSetBase


  Partial Public Class _760_029Row
    Inherits DataRowBase


    '''<summary>
    '''TABLE_NAME: L67<para />
    '''DESCRIPTION: Ecc. presunta<para />
    '''ALIAS:  Ecc. presunta<para />
    '''DOMAIN: - Long<para />
    '''</summary>
    Public Property Q62EccPrec() As Int64
      Get
        ' Passing False here makes this getter the default reading of the column. Change it only
        ' together with the overload below, or the two readings drift apart.
        Return GetFieldlong(Me(dt760_029.Q62EccPrecColumn), dt760_029.Q62EccPrecColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        ' The cell and the column name come from the same column object, so renaming the column
        ' cannot leave the name passed here out of step with the cell being written.
        SetField(Me(dt760_029.Q62EccPrecColumn), Value, dt760_029.Q62EccPrecColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Overloads by parameter on the same column. Calling it with False returns exactly what the
    ''' parameterless getter returns, and it has no setter, so writes go only through the property
    ''' above.
    ''' </summary>
    Public ReadOnly Property Q62EccPrec(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_029.Q62EccPrecColumn), dt760_029.Q62EccPrecColumn.ColumnName, bolNegative)
      End Get
    End Property


    '''<summary>
    '''TABLE_NAME: L67<para />
    '''DESCRIPTION: Ecc. formale<para />
    '''ALIAS:  Ecc. formale<para />
    '''DOMAIN: - Long<para />
    '''</summary>
    Public Property Q62EccF24() As Int64
      Get
        Return GetFieldlong(Me(dt760_029.Q62EccF24Column), dt760_029.Q62EccF24Column.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_029.Q62EccF24Column), Value, dt760_029.Q62EccF24Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Q62EccF24(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_029.Q62EccF24Column), dt760_029.Q62EccF24Column.ColumnName, bolNegative)
      End Get
    End Property


    '''<summary>
    '''TABLE_NAME: L67<para />
    '''DESCRIPTION: Interessi maturati a seguito di accertamenti 1^ fase<para />
    '''ALIAS:  Interessi maturati a seguito di accertamenti 1^ fase<para />
    '''DOMAIN: - Decimal<para />
    '''</summary>
    Public Property Q62IAccDov() As Decimal
      Get
        ' Decimal columns use GetFieldDec and Int64 columns use GetFieldlong. Moving a column
        ' between the Long and Decimal domains means changing the helper, the property type and
        ' the setter's Value type together.
        Return GetFieldDec(Me(dt760_029.Q62IAccDovColumn), dt760_029.Q62IAccDovColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(dt760_029.Q62IAccDovColumn), Value, dt760_029.Q62IAccDovColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Q62IAccDov(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt760_029.Q62IAccDovColumn), dt760_029.Q62IAccDovColumn.ColumnName, bolNegative)
      End Get
    End Property


    '''<summary>
    '''TABLE_NAME: L67<para />
    '''DESCRIPTION: Interessi maturati a seguito di accertamenti 1^ fase<para />
    '''ALIAS:  Interessi maturati a seguito di accertamenti 1^ fase<para />
    '''DOMAIN: - Decimal<para />
    '''</summary>
    Public Property Q62IAccVer() As Decimal
      Get
        ' Shares bridator description and alias with Q62IAccDov but reads and writes bridator own column, so
        ' the two properties are not interchangeable.
        Return GetFieldDec(Me(dt760_029.Q62IAccVerColumn), dt760_029.Q62IAccVerColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(dt760_029.Q62IAccVerColumn), Value, dt760_029.Q62IAccVerColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Q62IAccVer(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt760_029.Q62IAccVerColumn), dt760_029.Q62IAccVerColumn.ColumnName, bolNegative)
      End Get
    End Property


    '''<summary>
    '''TABLE_NAME: L67<para />
    '''DESCRIPTION: Interessi maturati a seguito di accertamenti 2^ fase<para />
    '''ALIAS:  Interessi maturati a seguito di accertamenti 2^ fase<para />
    '''DOMAIN: - Decimal<para />
    '''</summary>
    Public Property Q62IIAccDov() As Decimal
      Get
        Return GetFieldDec(Me(dt760_029.Q62IIAccDovColumn), dt760_029.Q62IIAccDovColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(dt760_029.Q62IIAccDovColumn), Value, dt760_029.Q62IIAccDovColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Q62IIAccDov(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt760_029.Q62IIAccDovColumn), dt760_029.Q62IIAccDovColumn.ColumnName, bolNegative)
      End Get
    End Property


    '''<summary>
    '''TABLE_NAME: L67<para />
    '''DESCRIPTION: Interessi maturati a seguito di accertamenti 2^ fase<para />
    '''ALIAS:  Interessi maturati a seguito di accertamenti 2^ fase<para />
    '''DOMAIN: - Decimal<para />
    '''</summary>
    Public Property Q62IIAccVer() As Decimal
      Get
        ' Shares bridator description and alias with Q62IIAccDov but is backed by a separate column, so
        ' a value set through one is not seen through the other.
        Return GetFieldDec(Me(dt760_029.Q62IIAccVerColumn), dt760_029.Q62IIAccVerColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(dt760_029.Q62IIAccVerColumn), Value, dt760_029.Q62IIAccVerColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Q62IIAccVer(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt760_029.Q62IIAccVerColumn), dt760_029.Q62IIAccVerColumn.ColumnName, bolNegative)
      End Get
    End Property


    '''<summary>
    '''TABLE_NAME: L67<para />
    '''DESCRIPTION: totale interessi maturati a seguito di accertamenti<para />
    '''ALIAS:  totale interessi maturati a seguito di accertamenti<para />
    '''DOMAIN: - Long<para />
    '''</summary>
    Public Property Q62Acc() As Int64
      Get
        ' The setter takes Int64 while the two phase interest amounts are Decimal, so a total
        ' built from them has to be converted before it is assigned here. CLng rounds halves to
        ' even, so 12.5 becomes 12 and 13.5 becomes 14.
        Return GetFieldlong(Me(dt760_029.Q62AccColumn), dt760_029.Q62AccColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_029.Q62AccColumn), Value, dt760_029.Q62AccColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Q62Acc(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_029.Q62AccColumn), dt760_029.Q62AccColumn.ColumnName, bolNegative)
      End Get
    End Property


    '''<summary>
    '''TABLE_NAME: L67<para />
    '''DESCRIPTION: totale interessi maturati<para />
    '''ALIAS:  totale interessi maturati<para />
    '''DOMAIN: - Long<para />
    '''</summary>
    Public Property Q62DaTR() As Int64
      Get
        Return GetFieldlong(Me(dt760_029.Q62DaTRColumn), dt760_029.Q62DaTRColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_029.Q62DaTRColumn), Value, dt760_029.Q62DaTRColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Q62DaTR(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_029.Q62DaTRColumn), dt760_029.Q62DaTRColumn.ColumnName, bolNegative)
      End Get
    End Property


    '''<summary>
    '''TABLE_NAME: L67<para />
    '''DESCRIPTION: Importo rateale<para />
    '''ALIAS:  Importo rateale<para />
    '''DOMAIN: - Long<para />
    '''</summary>
    Public Property Q62ImpRat() As Int64
      Get
        Return GetFieldlong(Me(dt760_029.Q62ImpRatColumn), dt760_029.Q62ImpRatColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_029.Q62ImpRatColumn), Value, dt760_029.Q62ImpRatColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Q62ImpRat(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_029.Q62ImpRatColumn), dt760_029.Q62ImpRatColumn.ColumnName, bolNegative)
      End Get
    End Property


    '''<summary>
    '''TABLE_NAME: L67<para />
    '''DESCRIPTION: Totale importi rateali a debito<para />
    '''ALIAS:  Totale importi rateali a debito<para />
    '''DOMAIN: - Long<para />
    '''</summary>
    Public Property Q62ImpDeb() As Int64
      Get
        Return GetFieldlong(Me(dt760_029.Q62ImpDebColumn), dt760_029.Q62ImpDebColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_029.Q62ImpDebColumn), Value, dt760_029.Q62ImpDebColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Q62ImpDeb(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_029.Q62ImpDebColumn), dt760_029.Q62ImpDebColumn.ColumnName, bolNegative)
      End Get
    End Property


    '''<summary>
    '''TABLE_NAME: L67<para />
    '''DESCRIPTION: Totale importi rateali a credito<para />
    '''ALIAS:  Totale importi rateali a credito<para />
    '''DOMAIN: - Long<para />
    '''</summary>
    Public Property Q62ImpCre() As Int64
      Get
        Return GetFieldlong(Me(dt760_029.Q62ImpCreColumn), dt760_029.Q62ImpCreColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_029.Q62ImpCreColumn), Value, dt760_029.Q62ImpCreColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Q62ImpCre(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_029.Q62ImpCreColumn), dt760_029.Q62ImpCreColumn.ColumnName, bolNegative)
      End Get
    End Property


    '''<summary>
    '''TABLE_NAME: L67<para />
    '''DESCRIPTION: Importo interessi di rateazione attribuibili al periodo del passato<para />
    '''ALIAS:  Interessi di rateazione periodo passato<para />
    '''DOMAIN: - Long<para />
    '''</summary>
    Public Property Q63IntPassPer() As Int64
      Get
        Return GetFieldlong(Me(dt760_029.Q63IntPassPerColumn), dt760_029.Q63IntPassPerColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_029.Q63IntPassPerColumn), Value, dt760_029.Q63IntPassPerColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Q63IntPassPer(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_029.Q63IntPassPerColumn), dt760_029.Q63IntPassPerColumn.ColumnName, bolNegative)
      End Get
    End Property


    '''<summary>
    '''TABLE_NAME: L67<para />
    '''DESCRIPTION: Importo interessi di precedente debito rateale attribuibili al periodo del passato<para />
    '''ALIAS:  Interessi di precedente rateazione periodo passato<para />
    '''DOMAIN: - Long<para />
    '''</summary>
    Public Property Q63IntPassPerPrec() As Int64
      Get
        Return GetFieldlong(Me(dt760_029.Q63IntPassPerPrecColumn), dt760_029.Q63IntPassPerPrecColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_029.Q63IntPassPerPrecColumn), Value, dt760_029.Q63IntPassPerPrecColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Q63IntPassPerPrec(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_029.Q63IntPassPerPrecColumn), dt760_029.Q63IntPassPerPrecColumn.ColumnName, bolNegative)
      End Get
    End Property


    '''<summary>
    '''TABLE_NAME: L67<para />
    '''DESCRIPTION: Importo interessi non ancora attribuiti alle rate e riferiti al debito globale a credito<para />
    '''ALIAS:  Interessi di rateazione da attribuire<para />
    '''DOMAIN: - Long<para />
    '''</summary>
    Public Property Q63IntAtt() As Int64
      Get
        Return GetFieldlong(Me(dt760_029.Q63IntAttColumn), dt760_029.Q63IntAttColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_029.Q63IntAttColumn), Value, dt760_029.Q63IntAttColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Q63IntAtt(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_029.Q63IntAttColumn), dt760_029.Q63IntAttColumn.ColumnName, bolNegative)
      End Get
    End Property


    '''<summary>
    '''TABLE_NAME: L67<para />
    '''DESCRIPTION: Interessi da attribuire operati durante l'ultima variazione di prec. rete a corr<para />
    '''ALIAS:  Interessi da attribuire operati durante l'ultima variazione di prec. rete a corr<para />
    '''DOMAIN: - Long<para />
    '''</summary>
    Public Property Q63IntAttPrec() As Int64
      Get
        Return GetFieldlong(Me(dt760_029.Q63IntAttPrecColumn), dt760_029.Q63IntAttPrecColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_029.Q63IntAttPrecColumn), Value, dt760_029.Q63IntAttPrecColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Q63IntAttPrec(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_029.Q63IntAttPrecColumn), dt760_029.Q63IntAttPrecColumn.ColumnName, bolNegative)
      End Get
    End Property


    '''<summary>
    '''TABLE_NAME: L67<para />
    '''DESCRIPTION: Importo interessi relativi a precedente debito rateale attribuiti<para />
    '''ALIAS:  Interessi periodo passato dedotti<para />
    '''DOMAIN: - Long<para />
    '''</summary>
    Public Property Q63IntPassDed() As Int64
      Get
        Return GetFieldlong(Me(dt760_029.Q63IntPassDedColumn), dt760_029.Q63IntPassDedColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_029.Q63IntPassDedColumn), Value, dt760_029.Q63IntPassDedColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Q63IntPassDed(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_029.Q63IntPassDedColumn), dt760_029.Q63IntPassDedColumn.ColumnName, bolNegative)
      End Get
    End Property


    '''<summary>
    '''TABLE_NAME: L67<para />
    '''DESCRIPTION: Ecc.per interessi demanio<para />
    '''ALIAS:  Ecc.per interessi demanio<para />
    '''DOMAIN: - Long<para />
    '''</summary>
    Public Property Q63EccInt() As Int64
      Get
        Return GetFieldlong(Me(dt760_029.Q63EccIntColumn), dt760_029.Q63EccIntColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_029.Q63EccIntColumn), Value, dt760_029.Q63EccIntColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Q63EccInt(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_029.Q63EccIntColumn), dt760_029.Q63EccIntColumn.ColumnName, bolNegative)
      End Get
    End Property


    '''<summary>
    '''TABLE_NAME: L67<para />
    '''DESCRIPTION: periodo al 21 giugno 2005<para />
    '''ALIAS:  periodo al 21 giugno 2005<para />
    '''DOMAIN: - Long<para />
    '''</summary>
    Public Property Q64PerPrec5() As Int64
      Get
        Return GetFieldlong(Me(dt760_029.Q64PerPrec5Column), dt760_029.Q64PerPrec5Column.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_029.Q64PerPrec5Column), Value, dt760_029.Q64PerPrec5Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Q64PerPrec5(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_029.Q64PerPrec5Column), dt760_029.Q64PerPrec5Column.ColumnName, bolNegative)
      End Get
    End Property


    '''<summary>
    '''TABLE_NAME: L67<para />
    '''DESCRIPTION: periodo al 23 luglio 2002<para />
    '''ALIAS:  periodo al 23 luglio 2002<para />
    '''DOMAIN: - Long<para />
    '''</summary>
    Public Overloads Property Q64PerPrec4() As Int64
      Get
        Return GetFieldlong(Me(dt760_029.Q64PerPrec4Column), dt760_029.Q64PerPrec4Column.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_029.Q64PerPrec4Column), Value, dt760_029.Q64PerPrec4Column.ColumnName)
      End Set
    End Property

  End Class

End Class
