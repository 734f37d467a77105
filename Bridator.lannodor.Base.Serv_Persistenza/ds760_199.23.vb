Partial Public Class ds760_199
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _760_199Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Instalment counts are Short, so only values from -32,768 to 32,767 fit. Converting 40000
        ''' to Short throws OverflowException in the caller, before SetField runs.
        ''' </summary>
        Public Property S510RateAnn() As Short
            Get
                ' The cell value and the column name come from the same column object, so the
                ' helper always gets a name that matches the cell it is handed. Keep them paired
                ' when adding a field by copying this pattern.
                Return MyBase.GetFieldShort(Me.Item(Me.dt760_199.S510RateAnnColumn), Me.dt760_199.S510RateAnnColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The value goes to SetField as given, with no range or blank check here. Any
                ' handling of empty or null input happens in the base class.
                MyBase.SetField(Me.Item(Me.dt760_199.S510RateAnnColumn), Value, Me.dt760_199.S510RateAnnColumn.ColumnName)
            End Set
        End Property

        Public Property S510RataN() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(Me.dt760_199.S510RataNColumn), Me.dt760_199.S510RataNColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me.Item(Me.dt760_199.S510RataNColumn), Value, Me.dt760_199.S510RataNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Amounts are Long, whole units only. A Decimal 12.5 assigned here becomes 12, and 13.5
        ''' becomes 14, because Visual Basic rounds halves to even.
        ''' </summary>
        Public Property S510ImpRata() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_199.S510ImpRataColumn), Me.dt760_199.S510ImpRataColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dt760_199.S510ImpRataColumn), Value, Me.dt760_199.S510ImpRataColumn.ColumnName)
            End Set
        End Property
        '
        ' insieme di proprietà utili per l'esemzione dal campo di segno negativo
        '
        Public ReadOnly Property S510ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload reads the same column as the parameterless S510ImpRata. The only
                ' difference is the flag passed on, and bridator effect on the sign is decided inside
                ' GetFieldlong. It has no setter, so writes always go through the parameterless
                ' property.
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_199.S510ImpRataColumn), Me.dt760_199.S510ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        '***************************************************************************
        ' GESTIONE DEI CAMPI DI TIPO CHAR O VARCHAR PER RENDERE TRASPARENTE LA BONIFICA
        ' DEI CAMPI A SECONDA DEL DATA PROVIDER (ES. ORACLE BONIFICA I CAMPI A NOTHING
        ' MENTRE QUESTA SCHIFEZZA DI DB2 TI RIEMPIE I CAMPI DI SPAZI.
        '***************************************************************************
        Public Property S511Anno() As String
            Get
                ' The year is held as text, so text order applies: "999" sorts after "2019".
                ' Convert it before comparing years as numbers.
                Return MyBase.GetFieldString(Me.Item(Me.dt760_199.S511AnnoColumn), Me.dt760_199.S511AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(Me.dt760_199.S511AnnoColumn), Value, Me.dt760_199.S511AnnoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The period is Short while the year beside it is text. The two cannot be compared or used
        ''' as one key without converting one side.
        ''' </summary>
        Public Property S511Periodo() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(Me.dt760_199.S511PeriodoColumn), Me.dt760_199.S511PeriodoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me.Item(Me.dt760_199.S511PeriodoColumn), Value, Me.dt760_199.S511PeriodoColumn.ColumnName)
            End Set
        End Property

        Public Property S511TotSpesa() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_199.S511TotSpesaColumn), Me.dt760_199.S511TotSpesaColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dt760_199.S511TotSpesaColumn), Value, Me.dt760_199.S511TotSpesaColumn.ColumnName)
            End Set
        End Property
        '
        ' insieme di proprietà utili per l'esemzione dal campo di segno negativo
        '
        Public ReadOnly Property S511TotSpesa(ByVal bolNegative As Boolean) As Long
            Get
                ' Each flagged overload reads the column of the property with the same name. If a
                ' column mapping changes, both accessors must change together, or the two reads
                ' will disagree.
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_199.S511TotSpesaColumn), Me.dt760_199.S511TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S511SpesaMan() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_199.S511SpesaManColumn), Me.dt760_199.S511SpesaManColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dt760_199.S511SpesaManColumn), Value, Me.dt760_199.S511SpesaManColumn.ColumnName)
            End Set
        End Property
        '
        ' insieme di proprietà utili per l'esemzione dal campo di segno negativo
        '
        Public ReadOnly Property S511SpesaMan(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_199.S511SpesaManColumn), Me.dt760_199.S511SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S511Detraz() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_199.S511DetrazColumn), Me.dt760_199.S511DetrazColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dt760_199.S511DetrazColumn), Value, Me.dt760_199.S511DetrazColumn.ColumnName)
            End Set
        End Property
        '
        ' insieme di proprietà utili per l'esemzione dal campo di segno negativo
        '
        Public ReadOnly Property S511Detraz(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_199.S511DetrazColumn), Me.dt760_199.S511DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S511RateAnn() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(Me.dt760_199.S511RateAnnColumn), Me.dt760_199.S511RateAnnColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me.Item(Me.dt760_199.S511RateAnnColumn), Value, Me.dt760_199.S511RateAnnColumn.ColumnName)
            End Set
        End Property

        Public Property S511RataN() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(Me.dt760_199.S511RataNColumn), Me.dt760_199.S511RataNColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me.Item(Me.dt760_199.S511RataNColumn), Value, Me.dt760_199.S511RataNColumn.ColumnName)
            End Set
        End Property

        Public Property S511ImpRata() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_199.S511ImpRataColumn), Me.dt760_199.S511ImpRataColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dt760_199.S511ImpRataColumn), Value, Me.dt760_199.S511ImpRataColumn.ColumnName)
            End Set
        End Property
        '
        ' insieme di proprietà utili per l'esemzione dal campo di segno negativo
        '
        Public ReadOnly Property S511ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_199.S511ImpRataColumn), Me.dt760_199.S511ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        '***************************************************************************
        ' GESTIONE DEI CAMPI DI TIPO CHAR O VARCHAR PER RENDERE TRASPARENTE LA BONIFICA
        ' DEI CAMPI A SECONDA DEL DATA PROVIDER (ES. ORACLE BONIFICA I CAMPI A NOTHING
        ' MENTRE QUESTA SCHIFEZZA DI DB2 TI RIEMPIE I CAMPI DI SPAZI.
        '***************************************************************************
        Public Property S512Anno() As String
            Get
                ' Unlike the S511 group, the S512 group has no period column. Code that copies one
                ' group into the other must leave S511Periodo out.
                Return MyBase.GetFieldString(Me.Item(Me.dt760_199.S512AnnoColumn), Me.dt760_199.S512AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(Me.dt760_199.S512AnnoColumn), Value, Me.dt760_199.S512AnnoColumn.ColumnName)
            End Set
        End Property

        Public Property S512TotSpesa() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_199.S512TotSpesaColumn), Me.dt760_199.S512TotSpesaColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dt760_199.S512TotSpesaColumn), Value, Me.dt760_199.S512TotSpesaColumn.ColumnName)
            End Set
        End Property
        '
        ' insieme di proprietà utili per l'esemzione dal campo di segno negativo
        '
        Public ReadOnly Property S512TotSpesa(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_199.S512TotSpesaColumn), Me.dt760_199.S512TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S512SpesaMan() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_199.S512SpesaManColumn), Me.dt760_199.S512SpesaManColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dt760_199.S512SpesaManColumn), Value, Me.dt760_199.S512SpesaManColumn.ColumnName)
            End Set
        End Property
        '
        ' insieme di proprietà utili per l'esemzione dal campo di segno negativo
        '
        Public ReadOnly Property S512SpesaMan(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_199.S512SpesaManColumn), Me.dt760_199.S512SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S512Detraz() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_199.S512DetrazColumn), Me.dt760_199.S512DetrazColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dt760_199.S512DetrazColumn), Value, Me.dt760_199.S512DetrazColumn.ColumnName)
            End Set
        End Property
        '
        ' insieme di proprietà utili per l'esemzione dal campo di segno negativo
        '
        Public ReadOnly Property S512Detraz(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_199.S512DetrazColumn), Me.dt760_199.S512DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S512RateAnn() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(Me.dt760_199.S512RateAnnColumn), Me.dt760_199.S512RateAnnColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me.Item(Me.dt760_199.S512RateAnnColumn), Value, Me.dt760_199.S512RateAnnColumn.ColumnName)
            End Set
        End Property

        Public Property S512RataN() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(Me.dt760_199.S512RataNColumn), Me.dt760_199.S512RataNColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me.Item(Me.dt760_199.S512RataNColumn), Value, Me.dt760_199.S512RataNColumn.ColumnName)
            End Set
        End Property

        Public Property S512ImpRata() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_199.S512ImpRataColumn), Me.dt760_199.S512ImpRataColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dt760_199.S512ImpRataColumn), Value, Me.dt760_199.S512ImpRataColumn.ColumnName)
            End Set
        End Property
        '
        ' insieme di proprietà utili per l'esemzione dal campo di segno negativo
        '
        Public ReadOnly Property S512ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_199.S512ImpRataColumn), Me.dt760_199.S512ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S88() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_199.S88Column), Me.dt760_199.S88Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dt760_199.S88Column), Value, Me.dt760_199.S88Column.ColumnName)
            End Set
        End Property
        '
        ' insieme di proprietà utili per l'esemzione dal campo di segno negativo
        '
        Public ReadOnly Property S88(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_199.S88Column), Me.dt760_199.S88Column.ColumnName, bolNegative)
            End Get
        End Property

        '***************************************************************************
        ' GESTIONE DEI CAMPI DI TIPO CHAR O VARCHAR PER RENDERE TRASPARENTE LA BONIFICA
        ' DEI CAMPI A SECONDA DEL DATA PROVIDER (ES. ORACLE BONIFICA I CAMPI A NOTHING
        ' MENTRE QUESTA SCHIFEZZA DI DB2 TI RIEMPIE I CAMPI DI SPAZI.
        '***************************************************************************
        Public Property S89Voce() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt760_199.S89VoceColumn), Me.dt760_199.S89VoceColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(Me.dt760_199.S89VoceColumn), Value, Me.dt760_199.S89VoceColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S89ValFisIni, S89Increm and S89Decrem are stored as independent columns. No accessor
        ''' here recomputes one from the others, so keeping them consistent is up to the caller.
        ''' </summary>
        Public Property S89ValFisIni() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_199.S89ValFisIniColumn), Me.dt760_199.S89ValFisIniColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dt760_199.S89ValFisIniColumn), Value, Me.dt760_199.S89ValFisIniColumn.ColumnName)
            End Set
        End Property
        '
        ' insieme di proprietà utili per l'esemzione dal campo di segno negativo
        '
        Public ReadOnly Property S89ValFisIni(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_199.S89ValFisIniColumn), Me.dt760_199.S89ValFisIniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S89Increm() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_199.S89IncremColumn), Me.dt760_199.S89IncremColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dt760_199.S89IncremColumn), Value, Me.dt760_199.S89IncremColumn.ColumnName)
            End Set
        End Property
        '
        ' insieme di proprietà utili per l'esemzione dal campo di segno negativo
        '
        Public ReadOnly Property S89Increm(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_199.S89IncremColumn), Me.dt760_199.S89IncremColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S89Decrem() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_199.S89DecremColumn), Me.dt760_199.S89DecremColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dt760_199.S89DecremColumn), Value, Me.dt760_199.S89DecremColumn.ColumnName)
            End Set
        End Property
        '
        ' insieme di proprietà utili per l'esemzione dal campo di segno negativo
        '
        Public ReadOnly Property S89Decrem(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_199.S89DecremColumn), Me.dt760_199.S89DecremColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class
End Class
