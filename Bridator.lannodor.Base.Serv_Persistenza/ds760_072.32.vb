Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_072
  Inherits DataSetBase

  Partial Public Class _760_072Row
    Inherits DataRowBase

    ''' <summary>
    ''' The first six figures are Decimal and are read through GetFieldDec. From RettFiscRF on they
    ''' are Long and are read through GetFieldlong. A new accessor should use the helper that
    ''' matches bridator column type.
    ''' </summary>
    Public Overloads Property ProvDivImpAltri() As [Decimal]
      Get
        ' The parameterless getter passes False, so it returns the value as stored.
        ' Callers that need the inverted reading must use the ProvDivImpAltri(True) overload.
        Return GetFieldDec(Me(dt760_072.ProvDivImpAltriColumn), dt760_072.ProvDivImpAltriColumn.ColumnName, False)
      End Get
      Set(ByVal Value As [Decimal])
        ' The cell and the column name both come from the same column object, so they stay in step
        ' if the column is renamed.
        SetField(Me(dt760_072.ProvDivImpAltriColumn), Value, dt760_072.ProvDivImpAltriColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' This overload is read-only because the flag exists only on the read path. The setters take
    ''' no flag, so any sign handling applies when reading, not when writing.
    ''' </summary>
    Public Overloads ReadOnly Property ProvDivImpAltri(ByVal bolNegative As Boolean) As [Decimal]
      Get
        ' The flag is forwarded untouched, so this read and the parameterless getter differ only
        ' in the third argument to GetFieldDec; the column object and its name are the same in
        ' both calls.
        Return GetFieldDec(Me(dt760_072.ProvDivImpAltriColumn), dt760_072.ProvDivImpAltriColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' TotaleDetIntAtt keeps the Decimal shape of ProvDivImpAltri: a read-write property plus a
    ''' read-only overload on the same column, which VB tells apart only by the argument list.
    ''' </summary>
    Public Overloads Property TotaleDetIntAtt() As [Decimal]
      Get
        ' Me(column) uses the DataRow indexer that takes a DataColumn object, so finding the cell
        ' does not depend on the column's string name; the name travels to the helper as a
        ' separate argument.
        Return GetFieldDec(Me(dt760_072.TotaleDetIntAttColumn), dt760_072.TotaleDetIntAttColumn.ColumnName, False)
      End Get
      Set(ByVal Value As [Decimal])
        ' The first argument is the cell's current content read through the indexer, which is
        ' DBNull.Value for an empty cell; how that value is handled is up to SetField.
        SetField(Me(dt760_072.TotaleDetIntAttColumn), Value, dt760_072.TotaleDetIntAttColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' TotaleDetIntAtt(False) makes exactly the same GetFieldDec call as the parameterless getter,
    ''' so only passing True can produce a different reading.
    ''' </summary>
    Public Overloads ReadOnly Property TotaleDetIntAtt(ByVal bolNegative As Boolean) As [Decimal]
      Get
        Return GetFieldDec(Me(dt760_072.TotaleDetIntAttColumn), dt760_072.TotaleDetIntAttColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The setter accepts any Decimal, including negative values and fractions; nothing in this
    ''' class checks range or sign before SetField.
    ''' </summary>
    Public Overloads Property DiffValCostProd() As [Decimal]
      Get
        Return GetFieldDec(Me(dt760_072.DiffValCostProdColumn), dt760_072.DiffValCostProdColumn.ColumnName, False)
      End Get
      Set(ByVal Value As [Decimal])
        SetField(Me(dt760_072.DiffValCostProdColumn), Value, dt760_072.DiffValCostProdColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property DiffValCostProd(ByVal bolNegative As Boolean) As [Decimal]
      Get
        Return GetFieldDec(Me(dt760_072.DiffValCostProdColumn), dt760_072.DiffValCostProdColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' AmmImmobImm and AmmImmobMat are two distinct columns with identical accessors; nothing here
    ''' sums or cross-checks them, so a figure built from both has to read each one.
    ''' </summary>
    Public Overloads Property AmmImmobImm() As [Decimal]
      Get
        Return GetFieldDec(Me(dt760_072.AmmImmobImmColumn), dt760_072.AmmImmobImmColumn.ColumnName, False)
      End Get
      Set(ByVal Value As [Decimal])
        SetField(Me(dt760_072.AmmImmobImmColumn), Value, dt760_072.AmmImmobImmColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property AmmImmobImm(ByVal bolNegative As Boolean) As [Decimal]
      Get
        Return GetFieldDec(Me(dt760_072.AmmImmobImmColumn), dt760_072.AmmImmobImmColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Writing AmmImmobMat leaves AmmImmobImm as it was, since each setter names only its own
    ''' column.
    ''' </summary>
    Public Overloads Property AmmImmobMat() As [Decimal]
      Get
        Return GetFieldDec(Me(dt760_072.AmmImmobMatColumn), dt760_072.AmmImmobMatColumn.ColumnName, False)
      End Get
      Set(ByVal Value As [Decimal])
        SetField(Me(dt760_072.AmmImmobMatColumn), Value, dt760_072.AmmImmobMatColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property AmmImmobMat(ByVal bolNegative As Boolean) As [Decimal]
      Get
        Return GetFieldDec(Me(dt760_072.AmmImmobMatColumn), dt760_072.AmmImmobMatColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' CanoniLeasing is the last Decimal figure. Moving a Decimal read here into one of the Long
    ''' properties below needs a narrowing conversion, and CLng rounds halves to even, so 7.5
    ''' becomes 8 and 6.5 becomes 6.
    ''' </summary>
    Public Overloads Property CanoniLeasing() As [Decimal]
      Get
        Return GetFieldDec(Me(dt760_072.CanoniLeasingColumn), dt760_072.CanoniLeasingColumn.ColumnName, False)
      End Get
      Set(ByVal Value As [Decimal])
        SetField(Me(dt760_072.CanoniLeasingColumn), Value, dt760_072.CanoniLeasingColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' This overload also returns Decimal, so arithmetic that mixes the two readings keeps Decimal
    ''' precision.
    ''' </summary>
    Public Overloads ReadOnly Property CanoniLeasing(ByVal bolNegative As Boolean) As [Decimal]
      Get
        Return GetFieldDec(Me(dt760_072.CanoniLeasingColumn), dt760_072.CanoniLeasingColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' This is the only field without a sign overload. It goes through GetFieldShort with no
    ''' negative flag, so every caller reads it the same way.
    ''' </summary>
    Public Overloads Property FlagRettFiscRF() As Short
      Get
        Return GetFieldShort(Me(dt760_072.FlagRettFiscRFColumn), dt760_072.FlagRettFiscRFColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' Value is typed Short, so a caller holding an Integer must narrow it first; 40000 does
        ' not fit in -32768 to 32767, and the conversion throws OverflowException before SetField
        ' is reached.
        SetField(Me(dt760_072.FlagRettFiscRFColumn), Value, dt760_072.FlagRettFiscRFColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' This Long figure follows the same pattern as the Decimal fields. Bridator parameterless getter
    ''' fixes the flag to False, and a read-only overload takes the flag from the caller.
    ''' </summary>
    Public Overloads Property RettFiscRF() As Long
      Get
        ' Long here is the 64-bit integer, so these amounts carry no fractional part; what happens
        ' to a stored cell that holds decimals is decided by GetFieldlong.
        Return GetFieldlong(Me(dt760_072.RettFiscRFColumn), dt760_072.RettFiscRFColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' The same SetField name is called with Decimal, Short and Long values in this class, so
        ' it has to accept each of these types.
        SetField(Me(dt760_072.RettFiscRFColumn), Value, dt760_072.RettFiscRFColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Every later field repeats this pair. The property without arguments is the one used for
    ''' writing, and this overload only reads with the caller's flag.
    ''' </summary>
    Public Overloads ReadOnly Property RettFiscRF(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_072.RettFiscRFColumn), dt760_072.RettFiscRFColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' PlusvSoprAtt starts the run of Long amounts that repeat the RettFiscRF pair unchanged; only
    ''' the column object differs from one accessor to the next.
    ''' </summary>
    Public Overloads Property PlusvSoprAtt() As Long
      Get
        Return GetFieldlong(Me(dt760_072.PlusvSoprAttColumn), dt760_072.PlusvSoprAttColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_072.PlusvSoprAttColumn), Value, dt760_072.PlusvSoprAttColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property PlusvSoprAtt(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_072.PlusvSoprAttColumn), dt760_072.PlusvSoprAttColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Overloads Property ProvSpeImm() As Long
      Get
        Return GetFieldlong(Me(dt760_072.ProvSpeImmColumn), dt760_072.ProvSpeImmColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_072.ProvSpeImmColumn), Value, dt760_072.ProvSpeImmColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property ProvSpeImm(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_072.ProvSpeImmColumn), dt760_072.ProvSpeImmColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' A negative Long such as -500 is passed to SetField as given; no setter in this block checks
    ''' sign or range.
    ''' </summary>
    Public Overloads Property CompAmm() As Long
      Get
        Return GetFieldlong(Me(dt760_072.CompAmmColumn), dt760_072.CompAmmColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_072.CompAmmColumn), Value, dt760_072.CompAmmColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property CompAmm(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_072.CompAmmColumn), dt760_072.CompAmmColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' OnFiscContr and OnUtSoc are separate columns with the same accessor shape, and nothing in
    ''' this class keeps them consistent with each other.
    ''' </summary>
    Public Overloads Property OnFiscContr() As Long
      Get
        Return GetFieldlong(Me(dt760_072.OnFiscContrColumn), dt760_072.OnFiscContrColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_072.OnFiscContrColumn), Value, dt760_072.OnFiscContrColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property OnFiscContr(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_072.OnFiscContrColumn), dt760_072.OnFiscContrColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Overloads Property OnUtSoc() As Long
      Get
        Return GetFieldlong(Me(dt760_072.OnUtSocColumn), dt760_072.OnUtSocColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_072.OnUtSocColumn), Value, dt760_072.OnUtSocColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property OnUtSoc(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_072.OnUtSocColumn), dt760_072.OnUtSocColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Overloads Property SpeseUltPer() As Long
      Get
        Return GetFieldlong(Me(dt760_072.SpeseUltPerColumn), dt760_072.SpeseUltPerColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_072.SpeseUltPerColumn), Value, dt760_072.SpeseUltPerColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property SpeseUltPer(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_072.SpeseUltPerColumn), dt760_072.SpeseUltPerColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' No default is applied here, so what VarRim returns for an empty cell is whatever
    ''' GetFieldlong produces from DBNull.Value.
    ''' </summary>
    Public Overloads Property VarRim() As Long
      Get
        Return GetFieldlong(Me(dt760_072.VarRimColumn), dt760_072.VarRimColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_072.VarRimColumn), Value, dt760_072.VarRimColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property VarRim(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_072.VarRimColumn), dt760_072.VarRimColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Overloads Property SpeMan() As Long
      Get
        Return GetFieldlong(Me(dt760_072.SpeManColumn), dt760_072.SpeManColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_072.SpeManColumn), Value, dt760_072.SpeManColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property SpeMan(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_072.SpeManColumn), dt760_072.SpeManColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' SvalAccMin follows the same pair, so to add a similar column a maintainer copies this block
    ''' and replaces the column reference in all four places: the getter, the setter and both
    ''' arguments of the overload.
    ''' </summary>
    Public Overloads Property SvalAccMin() As Long
      Get
        Return GetFieldlong(Me(dt760_072.SvalAccMinColumn), dt760_072.SvalAccMinColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_072.SvalAccMinColumn), Value, dt760_072.SvalAccMinColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property SvalAccMin(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_072.SvalAccMinColumn), dt760_072.SvalAccMinColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' RegForfSocAgr and SpeseMezziTrasp after it are ordinary Long amounts. Their setters write
    ''' only their own column and never touch another one.
    ''' </summary>
    Public Overloads Property RegForfSocAgr() As Long
      Get
        Return GetFieldlong(Me(dt760_072.RegForfSocAgrColumn), dt760_072.RegForfSocAgrColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_072.RegForfSocAgrColumn), Value, dt760_072.RegForfSocAgrColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property RegForfSocAgr(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_072.RegForfSocAgrColumn), dt760_072.RegForfSocAgrColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Overloads Property SpeseMezziTrasp() As Long
      Get
        Return GetFieldlong(Me(dt760_072.SpeseMezziTraspColumn), dt760_072.SpeseMezziTraspColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_072.SpeseMezziTraspColumn), Value, dt760_072.SpeseMezziTraspColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Like every overload with a Boolean argument above, this one is ReadOnly, so an assignment
    ''' such as SpeseMezziTrasp(True) = 1 does not compile; writes must use SpeseMezziTrasp without
    ''' an argument.
    ''' </summary>
    Public Overloads ReadOnly Property SpeseMezziTrasp(ByVal bolNegative As Boolean) As Long
      Get
        ' As in every accessor, the cell and the column name come from the same
        ' SpeseMezziTraspColumn object, so the value read and the name passed with it always
        ' belong to one column.
        Return GetFieldlong(Me(dt760_072.SpeseMezziTraspColumn), dt760_072.SpeseMezziTraspColumn.ColumnName, bolNegative)
      End Get
    End Property

  End Class


End Class
