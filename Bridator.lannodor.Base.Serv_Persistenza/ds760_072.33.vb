' Exposes each amount column of one row of a typed data set as a strongly typed property, so
' callers read and write values by name instead of by column object. Every amount follows the same
' pattern. A read/write property's getter and setter take the column object and its name from
' dt760_072 and pass them to the base row helpers: GetFieldlong or GetFieldDec to read, SetField
' to write. A read-only overload adds a Boolean that is forwarded to the same read helper, and the
' parameterless getter always forwards False. The first group of amounts is typed Long and the
' later group Decimal, and each read helper matches its property's type.
Imports System.Xml.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_072
    Inherits DataSetBase
    Partial Public Class _760_072Row
        Inherits DataRowBase
        ''' <summary>
        ''' Read/write accessor for a Long column. Both the getter and the setter look the column up
        ''' through dt760_072, so renaming or removing that column breaks every accessor built on it
        ''' at once.
        ''' </summary>
        Public Property SpeCompNegQuoDed() As Long
            Get
                ' Passes the row's current item for the column, the column name and False to
                ' GetFieldlong. Converting to Long and interpreting the Boolean are left entirely
                ' to that helper.
                Return GetFieldlong(Me.Item(dt760_072.SpeCompNegQuoDedColumn), dt760_072.SpeCompNegQuoDedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Hands SetField the value currently in the column together with the new value and
                ' the column name, so the helper sees both the old and the new value in a single
                ' call.
                SetField(Me.Item(dt760_072.SpeCompNegQuoDedColumn), Value, dt760_072.SpeCompNegQuoDedColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic allows this overload because its parameter list differs from the read/write
        ''' property. It has no setter, so every write goes through the parameterless form.
        ''' </summary>
        Public ReadOnly Property SpeCompNegQuoDed(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded unchanged as the third argument, so
                ' SpeCompNegQuoDed(False) returns exactly what the parameterless getter returns.
                Return GetFieldlong(Me.Item(dt760_072.SpeCompNegQuoDedColumn), dt760_072.SpeCompNegQuoDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pair of accessors as above for another Long column; only the column object and its
        ''' name change.
        ''' </summary>
        Public Property SpeCompNegLim() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_072.SpeCompNegLimColumn), dt760_072.SpeCompNegLimColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_072.SpeCompNegLimColumn), Value, dt760_072.SpeCompNegLimColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' With True this reads the same stored value as the property above; any difference in the
        ''' result comes only from how GetFieldlong treats the flag.
        ''' </summary>
        Public ReadOnly Property SpeCompNegLim(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_072.SpeCompNegLimColumn), dt760_072.SpeCompNegLimColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Every Long accessor in this group repeats one shape, so adding a new Long amount means
        ''' copying a read/write property and its read-only overload and pointing both at the new
        ''' column.
        ''' </summary>
        Public Property RegForfAutotrasp() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_072.RegForfAutotraspColumn), dt760_072.RegForfAutotraspColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_072.RegForfAutotraspColumn), Value, dt760_072.RegForfAutotraspColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RegForfAutotrasp(ByVal bolNegative As Boolean) As Long
            Get
                ' The read-only overload shares the column and the helper with the read/write
                ' property, so both always read the same stored value.
                Return GetFieldlong(Me.Item(dt760_072.RegForfAutotraspColumn), dt760_072.RegForfAutotraspColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NolOccNaviTrasp() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_072.NolOccNaviTraspColumn), dt760_072.NolOccNaviTraspColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_072.NolOccNaviTraspColumn), Value, dt760_072.NolOccNaviTraspColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NolOccNaviTrasp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_072.NolOccNaviTraspColumn), dt760_072.NolOccNaviTraspColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The getter and the setter must name the same column; if a copied accessor pointed them
        ''' at different columns, writes and reads would silently land on different fields.
        ''' </summary>
        Public Property RegForfAttProd() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_072.RegForfAttProdColumn), dt760_072.RegForfAttProdColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_072.RegForfAttProdColumn), Value, dt760_072.RegForfAttProdColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RegForfAttProd(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_072.RegForfAttProdColumn), dt760_072.RegForfAttProdColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpMarTonnage() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_072.ImpMarTonnageColumn), dt760_072.ImpMarTonnageColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_072.ImpMarTonnageColumn), Value, dt760_072.ImpMarTonnageColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpMarTonnage(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_072.ImpMarTonnageColumn), dt760_072.ImpMarTonnageColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same Long pattern; the value written by the setter is the one the next getter call
        ''' returns, through the same column reference.
        ''' </summary>
        Public Property PlusvCessAz() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_072.PlusvCessAzColumn), dt760_072.PlusvCessAzColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_072.PlusvCessAzColumn), Value, dt760_072.PlusvCessAzColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PlusvCessAz(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_072.PlusvCessAzColumn), dt760_072.PlusvCessAzColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AltriProvNoCompRedd() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_072.AltriProvNoCompReddColumn), dt760_072.AltriProvNoCompReddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_072.AltriProvNoCompReddColumn), Value, dt760_072.AltriProvNoCompReddColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltriProvNoCompRedd(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_072.AltriProvNoCompReddColumn), dt760_072.AltriProvNoCompReddColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Another Long amount; like the others, reading it with False or without an argument goes
        ''' down the same path through GetFieldlong.
        ''' </summary>
        Public Property DedForfImpCarb() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_072.DedForfImpCarbColumn), dt760_072.DedForfImpCarbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_072.DedForfImpCarbColumn), Value, dt760_072.DedForfImpCarbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DedForfImpCarb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_072.DedForfImpCarbColumn), dt760_072.DedForfImpCarbColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ContrViadottoGenova() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_072.ContrViadottoGenovaColumn), dt760_072.ContrViadottoGenovaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_072.ContrViadottoGenovaColumn), Value, dt760_072.ContrViadottoGenovaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ContrViadottoGenova(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_072.ContrViadottoGenovaColumn), dt760_072.ContrViadottoGenovaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ContrAltriCompNeg and SpeCompNegLim read different columns even though their names look
        ''' alike; each accessor owns only the column it names.
        ''' </summary>
        Public Property ContrAltriCompNeg() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_072.ContrAltriCompNegColumn), dt760_072.ContrAltriCompNegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_072.ContrAltriCompNegColumn), Value, dt760_072.ContrAltriCompNegColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ContrAltriCompNeg(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_072.ContrAltriCompNegColumn), dt760_072.ContrAltriCompNegColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Last of the Long amounts; the property after the following summary starts the Decimal
        ''' group.
        ''' </summary>
        Public Property AltreRettFisc() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_072.AltreRettFiscColumn), dt760_072.AltreRettFiscColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_072.AltreRettFiscColumn), Value, dt760_072.AltreRettFiscColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Boolean overload of the last Long amount follows the same rule: no setter, with the
        ''' flag passed straight through to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property AltreRettFisc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_072.AltreRettFiscColumn), dt760_072.AltreRettFiscColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' From here on the amounts are Decimal and are read through GetFieldDec. The eleven
        ''' amounts above are Long and are read through GetFieldlong. If a property's type changes,
        ''' bridator helper has to change with it, because the setter then hands SetField a value of the
        ''' new type.
        ''' </summary>
        Public Property DivSocEstCont() As Decimal
            Get
                ' Same shape as the Long getters but calls GetFieldDec, so the value comes back as
                ' a Decimal and can keep a fractional part instead of being a whole number.
                Return GetFieldDec(Me.Item(dt760_072.DivSocEstContColumn), dt760_072.DivSocEstContColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The Decimal value goes to SetField as it is, while the Long setters above pass a
                ' Long, so the two groups reach SetField with different argument types.
                SetField(Me.Item(dt760_072.DivSocEstContColumn), Value, dt760_072.DivSocEstContColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Forwards bolNegative to GetFieldDec; DivSocEstCont(False) gives the same result as the
        ''' parameterless getter.
        ''' </summary>
        Public ReadOnly Property DivSocEstCont(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_072.DivSocEstContColumn), dt760_072.DivSocEstContColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TrasfAz() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_072.TrasfAzColumn), dt760_072.TrasfAzColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(dt760_072.TrasfAzColumn), Value, dt760_072.TrasfAzColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TrasfAz(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_072.TrasfAzColumn), dt760_072.TrasfAzColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' RettFisc and AltreRettFisc read different columns with different types, Decimal here and
        ''' Long above; the similar names do not share storage.
        ''' </summary>
        Public Property RettFisc() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_072.RettFiscColumn), dt760_072.RettFiscColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(dt760_072.RettFiscColumn), Value, dt760_072.RettFiscColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RettFisc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_072.RettFiscColumn), dt760_072.RettFiscColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same Decimal pattern. The column is still resolved through dt760_072, so its column
        ''' object and name must exist there.
        ''' </summary>
        Public Property SpesePiuEsercizi() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_072.SpesePiuEserciziColumn), dt760_072.SpesePiuEserciziColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(dt760_072.SpesePiuEserciziColumn), Value, dt760_072.SpesePiuEserciziColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpesePiuEsercizi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_072.SpesePiuEserciziColumn), dt760_072.SpesePiuEserciziColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Reads and writes go through the same column reference, so a value set here is the one
        ''' the next read returns.
        ''' </summary>
        Public Property SpeseStudiRic() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_072.SpeseStudiRicColumn), dt760_072.SpeseStudiRicColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(dt760_072.SpeseStudiRicColumn), Value, dt760_072.SpeseStudiRicColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeseStudiRic(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_072.SpeseStudiRicColumn), dt760_072.SpeseStudiRicColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property SpeseManutenzione() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_072.SpeseManutenzioneColumn), dt760_072.SpeseManutenzioneColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(dt760_072.SpeseManutenzioneColumn), Value, dt760_072.SpeseManutenzioneColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only Decimal overload: no setter, with the flag passed straight through to
        ''' GetFieldDec.
        ''' </summary>
        Public ReadOnly Property SpeseManutenzione(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_072.SpeseManutenzioneColumn), dt760_072.SpeseManutenzioneColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The last amount has only the read/write form. Unlike the properties above, it has no
        ''' read-only overload taking a Boolean, so callers can reach only the False variant,
        ''' through this getter.
        ''' </summary>
        Public Property CompensiNonCorr() As Decimal
            Get
                ' Reads with False through GetFieldDec, matching what the missing Boolean overload
                ' would return when called with False.
                Return GetFieldDec(Me.Item(dt760_072.CompensiNonCorrColumn), dt760_072.CompensiNonCorrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Writes the Decimal value through SetField with the current column item and name,
                ' the same as the other Decimal setters.
                SetField(Me.Item(dt760_072.CompensiNonCorrColumn), Value, dt760_072.CompensiNonCorrColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
