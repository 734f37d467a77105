Partial Public Class ds760_034
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_034Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        '''<summary>
        '''Represents the column  named 'ImpSosQ61IRata_2', that references to the values of the property ImpSosQ61IRata_2 for entities of type ds760_034,DS._760_034.ImpSosQ61IRata_2
        '''</summary>
        '''<value>The value set to the column dt760_034.ImpSosQ61IRata_2Column</value>
        '''<returns>A value from the column dt760_034.ImpSosQ61IRata_2Column</returns>
        '''<remarks>Metadata that describe the column/property: 
        '''      Name: ImpSosQ61IRata_2
        '''      NColumnOriginal: 2.22
        '''      ColumnType: Colonna come da database
        '''      NColumnDestination: 
        '''      Description: Colonna del dataset di appoggio per il 760, per importo sostitutivo quadro 61, 2 rata.  
        '''      CanIStore: Si
        '''      CanIPrint: Si
        '''      CanISend: Si
        '''      IsReadOnly: no
        '''      IsNullable: No
        '''      IsKey: il campo non fa parte della primary key.
        '''      DefaultValue: 
        '''      MaxLunghezza: 0
        '''      PositionOrder: 12
        '''</remarks>
        Public Property ImpSosQ61IRata_2() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.ImpSosQ61IRata_2Column), Me.dt760_034.ImpSosQ61IRata_2Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_034.ImpSosQ61IRata_2Column), value, Me.dt760_034.ImpSosQ61IRata_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSosQ61IRata_2(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.ImpSosQ61IRata_2Column), Me.dt760_034.ImpSosQ61IRata_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the column  named 'ImpSosQ100', that references to the values of the property ImpSosQ100 for entities of type ds760_034,DS._760_034.ImpSosQ100
        '''</summary>
        '''<value>The value set to the column dt760_034.ImpSosQ100Column</value>
        '''<returns>A value from the column dt760_034.ImpSosQ100Column</returns>
        '''<remarks>Metadata that describe the column/property: 
        '''      Name: ImpSosQ100
        '''      NColumnOriginal: 2.27
        '''      ColumnType: Colonna come da database
        '''      NColumnDestination: 
        '''      Description: Colonna del dataset di appoggio per il 760, per importo sostitutivo quadro 100.  
        '''      CanIStore: Si
        '''      CanIPrint: Si
        '''      CanISend: Si
        '''      IsReadOnly: no
        '''      IsNullable: No
        '''      IsKey: il campo non fa parte della primary key.
        '''      DefaultValue: 
        '''      MaxLunghezza: 0
        '''      PositionOrder: 14
        '''</remarks>
        Public Property ImpSosQ100() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.ImpSosQ100Column), Me.dt760_034.ImpSosQ100Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_034.ImpSosQ100Column), value, Me.dt760_034.ImpSosQ100Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSosQ100(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.ImpSosQ100Column), Me.dt760_034.ImpSosQ100Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the column  named 'I_ImpSosQ58IIRata', that references to the values of the property I_ImpSosQ58IIRata for entities of type ds760_034,DS._760_034.I_ImpSosQ58IIRata
        '''</summary>
        '''<value>The value set to the column dt760_034.I_ImpSosQ58IIRataColumn</value>
        '''<returns>A value from the column dt760_034.I_ImpSosQ58IIRataColumn</returns>
        '''<remarks>Metadata that describe the column/property: 
        '''      Name: I_ImpSosQ58IIRata
        '''      NColumnOriginal: Non presente nel 
        '''      ColumnType: 
        '''      NColumnDestination: 760 Isocronizzata
        '''      Description: Colonna del dataset di appoggio per il 760, che esegue il compundo dei campi ImpSosQ58IIRata_1, ImpSosQ58IIRata_2.  
        '''      CanIStore: Si
        '''      CanIPrint: Si
        '''      CanISend: No
        '''      IsReadOnly: no
        '''      IsNullable: No
        '''      IsKey: il campo non fa parte della primary key.
        '''      DefaultValue: 
        '''      MaxLunghezza: 0
        '''      PositionOrder: 15
        '''</remarks>
        Public Property I_ImpSosQ58IIRata() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.I_ImpSosQ58IIRataColumn), Me.dt760_034.I_ImpSosQ58IIRataColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_034.I_ImpSosQ58IIRataColumn), value, Me.dt760_034.I_ImpSosQ58IIRataColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpSosQ58IIRata(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.I_ImpSosQ58IIRataColumn), Me.dt760_034.I_ImpSosQ58IIRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the column  named 'I_ImpSosQ58IRata_2', that references to the values of the property I_ImpSosQ58IRata_2 for entities of type ds760_034,DS._760_034.I_ImpSosQ58IRata_2
        '''</summary>
        '''<value>The value set to the column dt760_034.I_ImpSosQ58IRata_2Column</value>
        '''<returns>A value from the column dt760_034.I_ImpSosQ58IRata_2Column</returns>
        '''<remarks>Metadata that describe the column/property: 
        '''      Name: I_ImpSosQ58IRata_2
        '''      NColumnOriginal: Non presente nel 
        '''      ColumnType: 
        '''      NColumnDestination: 760 Isocronizzata
        '''      Description: Colonna del dataset di appoggio per il 760, per importo sostitutivo quadro 58, 2 rata.  
        '''      CanIStore: Si
        '''      CanIPrint: Si
        '''      CanISend: No
        '''      IsReadOnly: no
        '''      IsNullable: No
        '''      IsKey: il campo non fa parte della primary key.
        '''      DefaultValue: 
        '''      MaxLunghezza: 0
        '''      PositionOrder: 16
        '''</remarks>
        Public Property I_ImpSosQ58IRata_2() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.I_ImpSosQ58IRata_2Column), Me.dt760_034.I_ImpSosQ58IRata_2Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_034.I_ImpSosQ58IRata_2Column), value, Me.dt760_034.I_ImpSosQ58IRata_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpSosQ58IRata_2(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.I_ImpSosQ58IRata_2Column), Me.dt760_034.I_ImpSosQ58IRata_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the column  named 'I_ImpSosQ60IIRata', that references to the values of the property I_ImpSosQ60IIRata for entities of type ds760_034,DS._760_034.I_ImpSosQ60IIRata
        '''</summary>
        '''<value>The value set to the column dt760_034.I_ImpSosQ60IIRataColumn</value>
        '''<returns>A value from the column dt760_034.I_ImpSosQ60IIRataColumn</returns>
        '''<remarks>Metadata that describe the column/property: 
        '''      Name: I_ImpSosQ60IIRata
        '''      NColumnOriginal: Non presente nel 
        '''      ColumnType: 
        '''      NColumnDestination: 760 Isocronizzata
        '''      Description: Colonna del dataset di appoggio per il 760, per importo sostitutivo quadro 60, 2 rata.  
        '''      CanIStore: Si
        '''      CanIPrint: Si
        '''      CanISend: No
        '''      IsReadOnly: no
        '''      IsNullable: No
        '''      IsKey: il campo non fa parte della primary key.
        '''      DefaultValue: 
        '''      MaxLunghezza: 0
        '''      PositionOrder: 17
        '''</remarks>
        Public Property I_ImpSosQ60IIRata() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.I_ImpSosQ60IIRataColumn), Me.dt760_034.I_ImpSosQ60IIRataColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_034.I_ImpSosQ60IIRataColumn), value, Me.dt760_034.I_ImpSosQ60IIRataColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpSosQ60IIRata(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.I_ImpSosQ60IIRataColumn), Me.dt760_034.I_ImpSosQ60IIRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the column  named 'I_ImpSosQ60IRata_2', that references to the values of the property I_ImpSosQ60IRata_2 for entities of type ds760_034,DS._760_034.I_ImpSosQ60IRata_2
        '''</summary>
        '''<value>The value set to the column dt760_034.I_ImpSosQ60IRata_2Column</value>
        '''<returns>A value from the column dt760_034.I_ImpSosQ60IRata_2Column</returns>
        '''<remarks>Metadata that describe the column/property: 
        '''      Name: I_ImpSosQ60IRata_2
        '''      NColumnOriginal: Non presente nel 
        '''      ColumnType: 
        '''      NColumnDestination: 760 Isocronizzata
        '''      Description: Colonna del dataset di appoggio per il 760, per importo sostitutivo quadro 60, 2 rata.  
        '''      CanIStore: Si
        '''      CanIPrint: Si
        '''      CanISend: No
        '''      IsReadOnly: no
        '''      IsNullable: No
        '''      IsKey: il campo non fa parte della primary key.
        '''      DefaultValue: 
        '''      MaxLunghezza: 0
        '''      PositionOrder: 18
        '''</remarks>
        Public Property I_ImpSosQ60IRata_2() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.I_ImpSosQ60IRata_2Column), Me.dt760_034.I_ImpSosQ60IRata_2Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_034.I_ImpSosQ60IRata_2Column), value, Me.dt760_034.I_ImpSosQ60IRata_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpSosQ60IRata_2(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.I_ImpSosQ60IRata_2Column), Me.dt760_034.I_ImpSosQ60IRata_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the column  named 'I_ImpSosQ61IIRata', that references to the values of the property I_ImpSosQ61IIRata for entities of type ds760_034,DS._760_034.I_ImpSosQ61IIRata
        '''</summary>
        '''<value>The value set to the column dt760_034.I_ImpSosQ61IIRataColumn</value>
        '''<returns>A value from the column dt760_034.I_ImpSosQ61IIRataColumn</returns>
        '''<remarks>Metadata that describe the column/property: 
        '''      Name: I_ImpSosQ61IIRata
        '''      NColumnOriginal: Non presente nel 
        '''      ColumnType: 
        '''      NColumnDestination: 760 Isocronizzata
        '''      Description: Colonna del dataset di appoggio per il 760, per importo sostitutivo quadro 61, 2 rata.  
        '''      CanIStore: Si
        '''      CanIPrint: Si
        '''      CanISend: No
        '''      IsReadOnly: no
        '''      IsNullable: No
        '''      IsKey: il campo non fa parte della primary key.
        '''      DefaultValue: 
        '''      MaxLunghezza: 0
        '''      PositionOrder: 19
        '''</remarks>
        Public Property I_ImpSosQ61IIRata() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.I_ImpSosQ61IIRataColumn), Me.dt760_034.I_ImpSosQ61IIRataColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_034.I_ImpSosQ61IIRataColumn), value, Me.dt760_034.I_ImpSosQ61IIRataColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpSosQ61IIRata(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.I_ImpSosQ61IIRataColumn), Me.dt760_034.I_ImpSosQ61IIRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the column  named 'I_ImpSosQ61IRata_2', that references to the values of the property I_ImpSosQ61IRata_2 for entities of type ds760_034,DS._760_034.I_ImpSosQ61IRata_2
        '''</summary>
        '''<value>The value set to the column dt760_034.I_ImpSosQ61IRata_2Column</value>
        '''<returns>A value from the column dt760_034.I_ImpSosQ61IRata_2Column</returns>
        '''<remarks>Metadata that describe the column/property: 
        '''      Name: I_ImpSosQ61IRata_2
        '''      NColumnOriginal: Non presente nel 
        '''      ColumnType: 
        '''      NColumnDestination: 760 Isocronizzata
        '''      Description: Colonna del dataset di appoggio per il 760, per importo sostitutivo quadro 61, 2 rata.  
        '''      CanIStore: Si
        '''      CanIPrint: Si
        '''      CanISend: No
        '''      IsReadOnly: no
        '''      IsNullable: No
        '''      IsKey: il campo non fa parte della primary key.
        '''      DefaultValue: 
        '''      MaxLunghezza: 0
        '''      PositionOrder: 20
        '''</remarks>
        Public Property I_ImpSosQ61IRata_2() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.I_ImpSosQ61IRata_2Column), Me.dt760_034.I_ImpSosQ61IRata_2Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_034.I_ImpSosQ61IRata_2Column), value, Me.dt760_034.I_ImpSosQ61IRata_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpSosQ61IRata_2(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.I_ImpSosQ61IRata_2Column), Me.dt760_034.I_ImpSosQ61IRata_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the column  named 'I_ImpSosQ100', that references to the values of the property I_ImpSosQ100 for entities of type ds760_034,DS._760_034.I_ImpSosQ100
        '''</summary>
        '''<value>The value set to the column dt760_034.I_ImpSosQ100Column</value>
        '''<returns>A value from the column dt760_034.I_ImpSosQ100Column</returns>
        '''<remarks>Metadata that describe the column/property: 
        '''      Name: I_ImpSosQ100
        '''      NColumnOriginal: Non presente nel 
        '''      ColumnType: 
        '''      NColumnDestination: 760 Isocronizzata
        '''      Description: Colonna del dataset di appoggio per il 760, per importo sostitutivo quadro 100.  
        '''      CanIStore: Si
        '''      CanIPrint: Si
        '''      CanISend: No
        '''      IsReadOnly: no
        '''      IsNullable: No
        '''      IsKey: il campo non fa parte della primary key.
        '''      DefaultValue: 
        '''      MaxLunghezza: 0
        '''      PositionOrder: 22
        '''</remarks>
        Public Property I_ImpSosQ100() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.I_ImpSosQ100Column), Me.dt760_034.I_ImpSosQ100Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_034.I_ImpSosQ100Column), value, Me.dt760_034.I_ImpSosQ100Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpSosQ100(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.I_ImpSosQ100Column), Me.dt760_034.I_ImpSosQ100Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the column  named 'Sys_NumArc', that references to the values of the property Sys_NumArc for entities of type ds760_034,DS._760_034.Sys_NumArc
        '''</summary>
        '''<value>The value set to the column dt760_034.Sys_NumArcColumn</value>
        '''<returns>A value from the column dt760_034.Sys_NumArcColumn</returns>
        '''<remarks>Metadata that describe the column/property: 
        '''      Name: Sys_NumArc
        '''      NColumnOriginal: Non presente nel module 760
        '''      ColumnType: 
        '''      NColumnDestination: 
        '''      Description: Colonna utilizzata per l'archivio fisico del documento.  
        '''      CanIStore: Si
        '''      CanIPrint: Si
        '''      CanISend: No
        '''      IsReadOnly: no
        '''      IsNullable: No
        '''      IsKey: il campo non fa parte della primary key.
        '''      DefaultValue: 
        '''      MaxLunghezza: 0
        '''      PositionOrder: 33
        '''</remarks>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(Me.dt760_034.Sys_NumArcColumn), Me.dt760_034.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt760_034.Sys_NumArcColumn), value, Me.dt760_034.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents the column  named 'Sys_Identity', that references to the values of the property Sys_Identity for entities of type ds760_034,DS._760_034.Sys_Identity
        '''</summary>
        '''<value>The value set to the column dt760_034.Sys_IdentityColumn</value>
        '''<returns>A value from the column dt760_034.Sys_IdentityColumn</returns>
        '''<remarks>Metadata that describe the column/property: 
        '''      Name: Sys_Identity
        '''      NColumnOriginal: Non presente nel module 760
        '''      ColumnType: 
        '''      NColumnDestination: 
        '''      Description: Colonna utilizzata per l'ordinamento.  
        '''      CanIStore: Si
        '''      CanIPrint: Si
        '''      CanISend: No
        '''      IsReadOnly: no
        '''      IsNullable: No
        '''      IsKey: il campo non fa parte della primary key.
        '''      DefaultValue: 
        '''      MaxLunghezza: 0
        '''      PositionOrder: 34
        '''</remarks>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(Me.dt760_034.Sys_IdentityColumn), Me.dt760_034.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt760_034.Sys_IdentityColumn), value, Me.dt760_034.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents the column  named 'Sys_NumDic', that references to the values of the property Sys_NumDic for entities of type ds760_034,DS._760_034.Sys_NumDic
        '''</summary>
        '''<value>The value set to the column dt760_034.Sys_NumDicColumn</value>
        '''<returns>A value from the column dt760_034.Sys_NumDicColumn</returns>
        '''<remarks>Metadata that describe the column/property: 
        '''      Name: Sys_NumDic
        '''      NColumnOriginal: Non presente nel module 760
        '''      ColumnType: 
        '''      NColumnDestination: 
        '''      Description: Colonna utilizzata per passare il numero del dicgitalizzativore in modo da creare una directory specifica in fase di archivio.  
        '''      CanIStore: Si
        '''      CanIPrint: Si
        '''      CanISend: No
        '''      IsReadOnly: no
        '''      IsNullable: No
        '''      IsKey: il campo non fa parte della primary key.
        '''      DefaultValue: 
        '''      MaxLunghezza: 0
        '''      PositionOrder: 35
        '''</remarks>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(Me.dt760_034.Sys_NumDicColumn), Me.dt760_034.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt760_034.Sys_NumDicColumn), value, Me.dt760_034.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
