' Exposes the header fields of the 760_027 row as typed properties. Each read hands the row
' indexer's cell value and the column's name to GetFieldlong or GetFieldDec, and each write hands
' the cell, the new value and the name to SetField; the column objects come from dt760_027. Every
' field except Q62ImpRate appears twice: a read/write property and a read-only overload taking
' bolNegative, both bound to the same column, so a value set through one is what the other reads.
' The row is the only shared state, and calls need no particular order. With Option Strict Off,
' implicit narrowing conversions compile and are checked only at run time.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_027
    Inherits DataSetBase

    Partial Public Class _760_027Row
        Inherits DataRowBase


#Region " TESTATA "

        ''' <summary>
        ''' 42.2 Imponibile
        ''' </summary>
        Public Overloads Property Q62Imponibile() As Long
            Get
                ' The value comes from the row indexer as an Object, so a null column arrives as
                ' DBNull and bridator conversion is left to GetFieldlong. The column name is passed
                ' alongside because the value itself carries no name.
                Return GetFieldlong(Me(Me.dt760_027.Q62ImponibileColumn), dt760_027.Q62ImponibileColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' The setter passes the cell's current content along with the new value and the
                ' column name. The parameter is a Long, so under Option Strict Off a caller who
                ' assigns the Double 12.5 stores 12, and one who assigns 13.5 stores 14. Visual
                ' Basic rounds half to even before SetField runs.
                SetField(Me(Me.dt760_027.Q62ImponibileColumn), Value, Me.dt760_027.Q62ImponibileColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' 42.2 Imponibile
        ''' </summary>
        Public Overloads ReadOnly Property Q62Imponibile(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is passed straight to GetFieldlong, which decides how it changes the
                ' result. The getter above calls the same helper without it. Writes take no flag,
                ' so this variant is read-only and shares bridator column with the read/write property.
                Return GetFieldlong(Me(Me.dt760_027.Q62ImponibileColumn), dt760_027.Q62ImponibileColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' 42.3 Imposta
        ''' </summary>
        Public Overloads Property Q62Imposta() As Long
            Get
                ' Each getter pairs the indexed cell with the name of that same column. If an edit
                ' indexed one column but passed another's ColumnName, the property would read one
                ' value while reporting a different column.
                Return GetFieldlong(Me(Me.dt760_027.Q62ImpostaColumn), dt760_027.Q62ImpostaColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.Q62ImpostaColumn), Value, Me.dt760_027.Q62ImpostaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' 42.3 Imposta
        ''' </summary>
        Public Overloads ReadOnly Property Q62Imposta(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload shares its name with the read/write property and is picked by its
                ' arguments. Q62Imposta reads the plain value, while Q62Imposta(True) or
                ' Q62Imposta(False) goes through the flagged helper call.
                Return GetFieldlong(Me(Me.dt760_027.Q62ImpostaColumn), dt760_027.Q62ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        '''  42.4 Startup
        ''' </summary>
        Public Overloads Property Q62Startup2() As Long
            Get
                ' The column object is fetched from dt760_027 on every access, and the row keeps
                ' no separate copy. Each read therefore reflects the cell as it is at that moment.
                Return GetFieldlong(Me(Me.dt760_027.Q62Startup2Column), dt760_027.Q62Startup2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.Q62Startup2Column), Value, Me.dt760_027.Q62Startup2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        '''  42.4 Startup
        ''' </summary>
        Public Overloads ReadOnly Property Q62Startup2(ByVal bolNegative As Boolean) As Long
            Get
                ' Like every flagged overload here, this one has no setter, so an assignment such
                ' as Q62Startup2(True) = 5 does not compile.
                Return GetFieldlong(Me(Me.dt760_027.Q62Startup2Column), dt760_027.Q62Startup2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        '''  42.5 Altre Det.d'imp
        ''' </summary>
        Public Overloads Property Q62AltrDet() As Long
            Get
                ' Because the property is declared Overloads, a DataRowBase member with the same
                ' name and signature is hidden. Base members with other signatures stay callable.
                Return GetFieldlong(Me(Me.dt760_027.Q62AltrDetColumn), dt760_027.Q62AltrDetColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.Q62AltrDetColumn), Value, Me.dt760_027.Q62AltrDetColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        '''  42.5 Altre Det.d'imp
        ''' </summary>
        Public Overloads ReadOnly Property Q62AltrDet(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.Q62AltrDetColumn), dt760_027.Q62AltrDetColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' 42.6 Detrazione
        ''' </summary>
        Public Overloads Property Q62Detraz() As Long
            Get
                ' Q62Detraz reads through GetFieldlong like the fields above it. Switching it to
                ' GetFieldDec would also mean changing the property type to Decimal, as the
                ' interest fields further down do.
                Return GetFieldlong(Me(Me.dt760_027.Q62DetrazColumn), dt760_027.Q62DetrazColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.Q62DetrazColumn), Value, Me.dt760_027.Q62DetrazColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' 42.6 Detrazione
        ''' </summary>
        Public Overloads ReadOnly Property Q62Detraz(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.Q62DetrazColumn), dt760_027.Q62DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        '''  42.7 Im.da Vers/Eccedenza
        ''' </summary>
        Public Overloads Property Q62ImpNetta() As Long
            Get
                ' One Long column holds the value for both cases named in the summary. Nothing in
                ' this property tells them apart, so any distinction rests on the stored value and
                ' on what GetFieldlong returns.
                Return GetFieldlong(Me(Me.dt760_027.Q62ImpNettaColumn), dt760_027.Q62ImpNettaColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.Q62ImpNettaColumn), Value, Me.dt760_027.Q62ImpNettaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        '''  42.7 Im.da Vers/Eccedenza
        ''' </summary>
        Public Overloads ReadOnly Property Q62ImpNetta(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.Q62ImpNettaColumn), dt760_027.Q62ImpNettaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' 42.9 Credito Imp Ritenute
        ''' </summary>
        Public Overloads Property Q62CredImpRit() As Long
            Get
                ' The getter and setter take ColumnName from the same column object rather than
                ' from a literal. If the column is renamed, both accessors follow it without
                ' further edits.
                Return GetFieldlong(Me(Me.dt760_027.Q62CredImpRitColumn), dt760_027.Q62CredImpRitColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.Q62CredImpRitColumn), Value, Me.dt760_027.Q62CredImpRitColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' 42.9 Credito Imp Ritenute
        ''' </summary>
        Public Overloads ReadOnly Property Q62CredImpRit(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.Q62CredImpRitColumn), dt760_027.Q62CredImpRitColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        '''  42.10 Alloggi Sociali
        ''' </summary>
        Public Overloads Property Q62AlloggiSoc() As Long
            Get
                ' The numbers in the summaries are labels only. Each property is bound purely
                ' through its column object, so renumbering or reordering the summaries changes no
                ' behaviour.
                Return GetFieldlong(Me(Me.dt760_027.Q62AlloggiSocColumn), dt760_027.Q62AlloggiSocColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.Q62AlloggiSocColumn), Value, Me.dt760_027.Q62AlloggiSocColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        '''  42.10 Alloggi Sociali
        ''' </summary>
        Public Overloads ReadOnly Property Q62AlloggiSoc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.Q62AlloggiSocColumn), dt760_027.Q62AlloggiSocColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' 42.11 Altri Crediti
        ''' </summary>
        Public Overloads Property Q62AltriCre() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.Q62AltriCreColumn), dt760_027.Q62AltriCreColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.Q62AltriCreColumn), Value, Me.dt760_027.Q62AltriCreColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' 42.11 Altri Crediti
        ''' </summary>
        Public Overloads ReadOnly Property Q62AltriCre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.Q62AltriCreColumn), dt760_027.Q62AltriCreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        '''  42.12  Credito di imposta
        ''' </summary>
        Public Overloads Property Q62CredImpImp() As Long
            Get
                ' The getter, setter and flagged read of Q62CredImpImp all index
                ' Q62CredImpImpColumn. Changing the column in one accessor but not the others
                ' would split reads and writes across two cells.
                Return GetFieldlong(Me(Me.dt760_027.Q62CredImpImpColumn), dt760_027.Q62CredImpImpColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.Q62CredImpImpColumn), Value, Me.dt760_027.Q62CredImpImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        '''  42.12  Credito di imposta
        ''' </summary>
        Public Overloads ReadOnly Property Q62CredImpImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.Q62CredImpImpColumn), dt760_027.Q62CredImpImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' 42.14 Ecce.prec.a nuova
        ''' </summary>
        Public Overloads Property Q62EccPrec() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.Q62EccPrecColumn), dt760_027.Q62EccPrecColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.Q62EccPrecColumn), Value, Me.dt760_027.Q62EccPrecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' 42.14 Ecce.prec.a nuova
        ''' </summary>
        Public Overloads ReadOnly Property Q62EccPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.Q62EccPrecColumn), dt760_027.Q62EccPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' 42.13 Ec.comp.tr.F24
        ''' </summary>
        Public Overloads Property Q62EccF24() As Long
            Get
                ' Declaration order has no effect on binding. Q62EccPrec (42.14) comes before
                ' Q62EccF24 (42.13) here, and each still reads and writes only its own column.
                Return GetFieldlong(Me(Me.dt760_027.Q62EccF24Column), dt760_027.Q62EccF24Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.Q62EccF24Column), Value, Me.dt760_027.Q62EccF24Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' 42.13 Ec.comp.tr.F24
        ''' </summary>
        Public Overloads ReadOnly Property Q62EccF24(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.Q62EccF24Column), dt760_027.Q62EccF24Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' 42.15 Interessi su accert.per IRAP  Dovuti
        ''' </summary>
        Public Overloads Property Q62IAccDov() As Decimal
            Get
                ' The interest fields switch to GetFieldDec and Decimal, so fractional amounts
                ' survive. A stored 12.35 reads back as 12.35, while a Long property has no place
                ' for the .35.
                Return GetFieldDec(Me(Me.dt760_027.Q62IAccDovColumn), dt760_027.Q62IAccDovColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                ' The same helper name, SetField, receives a Decimal here and a Long in the
                ' properties above. The value's type therefore travels with the call.
                SetField(Me(Me.dt760_027.Q62IAccDovColumn), Value, Me.dt760_027.Q62IAccDovColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' 42.15 Interessi su accert.per IRAP  Dovuti
        ''' </summary>
        Public Overloads ReadOnly Property Q62IAccDov(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flagged Decimal read mirrors the Long ones, passing bolNegative to
                ' GetFieldDec as the third argument.
                Return GetFieldDec(Me(Me.dt760_027.Q62IAccDovColumn), dt760_027.Q62IAccDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' 42.15 Interessi su accert.per IRAP Versati
        ''' </summary>
        Public Overloads Property Q62IAccVer() As Decimal
            Get
                ' Q62IAccDov and Q62IAccVer share the 42.15 label but bind to separate columns, so
                ' setting one never changes the other.
                Return GetFieldDec(Me(Me.dt760_027.Q62IAccVerColumn), dt760_027.Q62IAccVerColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_027.Q62IAccVerColumn), Value, Me.dt760_027.Q62IAccVerColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' 42.15 Interessi su accert.per IRAP Versati
        ''' </summary>
        Public Overloads ReadOnly Property Q62IAccVer(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_027.Q62IAccVerColumn), dt760_027.Q62IAccVerColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' 42.16 Interessi su accert.per Imposta Sostitutiva  Dovuti
        ''' </summary>
        Public Overloads Property Q62IIAccDov() As Decimal
            Get
                ' Q62IIAccDov and Q62IIAccVer repeat the Dovuti and Versati pairing under 42.16.
                ' Again each has its own Decimal column.
                Return GetFieldDec(Me(Me.dt760_027.Q62IIAccDovColumn), dt760_027.Q62IIAccDovColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_027.Q62IIAccDovColumn), Value, Me.dt760_027.Q62IIAccDovColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' 42.16 Interessi su accert.per Imposta Sostitutiva  Dovuti
        ''' </summary>
        Public Overloads ReadOnly Property Q62IIAccDov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_027.Q62IIAccDovColumn), dt760_027.Q62IIAccDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' 42.16 Interessi su accert.per Imposta Sostitutiva Versati
        ''' </summary>
        Public Overloads Property Q62IIAccVer() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_027.Q62IIAccVerColumn), dt760_027.Q62IIAccVerColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_027.Q62IIAccVerColumn), Value, Me.dt760_027.Q62IIAccVerColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' 42.16 Interessi su accert.per Imposta Sostitutiva Versati
        ''' </summary>
        Public Overloads ReadOnly Property Q62IIAccVer(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This is the last of the Decimal fields. The properties after it return to Long
                ' and GetFieldlong, so fractional input to them is rounded as described for
                ' Q62Imponibile.
                Return GetFieldDec(Me(Me.dt760_027.Q62IIAccVerColumn), dt760_027.Q62IIAccVerColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' 43.3 Interessi per acconto
        ''' </summary>
        Public Overloads Property Q62Acc() As Long
            Get
                ' Q62Acc is labelled 43.3, yet it lives in the same row and region as the 42.x
                ' fields and uses the same Long read/write and flagged-read pattern.
                Return GetFieldlong(Me(Me.dt760_027.Q62AccColumn), dt760_027.Q62AccColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.Q62AccColumn), Value, Me.dt760_027.Q62AccColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' 43.3 Interessi per acconto
        ''' </summary>
        Public Overloads ReadOnly Property Q62Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.Q62AccColumn), dt760_027.Q62AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' 43.4 Da trasferire
        ''' </summary>
        Public Overloads Property Q62DaTR2() As Long
            Get
                ' Q62DaTR2 follows the same pairing: a plain read/write property over
                ' Q62DaTR2Column and a read-only overload that adds bolNegative.
                Return GetFieldlong(Me(Me.dt760_027.Q62DaTR2Column), dt760_027.Q62DaTR2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.Q62DaTR2Column), Value, Me.dt760_027.Q62DaTR2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' 43.4 Da trasferire
        ''' </summary>
        Public Overloads ReadOnly Property Q62DaTR2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.Q62DaTR2Column), dt760_027.Q62DaTR2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' 43.11 Saldo Rata
        ''' </summary>
        Public Property Q62ImpRate() As Long
            Get
                ' Unlike the other properties, Q62ImpRate is declared without Overloads and has no
                ' bolNegative variant. Callers can only use the plain read and write.
                Return GetFieldlong(Me(Me.dt760_027.Q62ImpRateColumn), dt760_027.Q62ImpRateColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Writes use the same SetField call as the other Long fields, passing the current
                ' cell, the new value and the column name in that order.
                SetField(Me(Me.dt760_027.Q62ImpRateColumn), Value, Me.dt760_027.Q62ImpRateColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class
