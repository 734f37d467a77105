Option Strict Off
Option Explicit On

Partial Public Class ds760_Obbligatori
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_029Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property N13DiCuiCE() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N13DiCuiCEColumn), Me.dt760_029.N13DiCuiCEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N13DiCuiCEColumn), Value, Me.dt760_029.N13DiCuiCEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N13DiCuiCE(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N13DiCuiCEColumn), Me.dt760_029.N13DiCuiCEColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N13() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N13Column), Me.dt760_029.N13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N13Column), Value, Me.dt760_029.N13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N13(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N13Column), Me.dt760_029.N13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N14_DaRH18() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N14_DaRH18Column), Me.dt760_029.N14_DaRH18Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N14_DaRH18Column), Value, Me.dt760_029.N14_DaRH18Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N14_DaRH18(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N14_DaRH18Column), Me.dt760_029.N14_DaRH18Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N14_DaRL4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N14_DaRL4Column), Me.dt760_029.N14_DaRL4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N14_DaRL4Column), Value, Me.dt760_029.N14_DaRL4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N14_DaRL4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N14_DaRL4Column), Me.dt760_029.N14_DaRL4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N14_DaRS253() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N14_DaRS253Column), Me.dt760_029.N14_DaRS253Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N14_DaRS253Column), Value, Me.dt760_029.N14_DaRS253Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N14_DaRS253(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N14_DaRS253Column), Me.dt760_029.N14_DaRS253Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N14Abruzzo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N14AbruzzoColumn), Me.dt760_029.N14AbruzzoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N14AbruzzoColumn), Value, Me.dt760_029.N14AbruzzoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N14Abruzzo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N14AbruzzoColumn), Me.dt760_029.N14AbruzzoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N14Trasp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N14TraspColumn), Me.dt760_029.N14TraspColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N14TraspColumn), Value, Me.dt760_029.N14TraspColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N14Trasp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N14TraspColumn), Me.dt760_029.N14TraspColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N14AltriCre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N14AltriCreColumn), Me.dt760_029.N14AltriCreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N14AltriCreColumn), Value, Me.dt760_029.N14AltriCreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N14AltriCre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N14AltriCreColumn), Me.dt760_029.N14AltriCreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N14DiCuiAbr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N14DiCuiAbrColumn), Me.dt760_029.N14DiCuiAbrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N14DiCuiAbrColumn), Value, Me.dt760_029.N14DiCuiAbrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N14DiCuiAbr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N14DiCuiAbrColumn), Me.dt760_029.N14DiCuiAbrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N14ArtBonus() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N14ArtBonusColumn), Me.dt760_029.N14ArtBonusColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N14ArtBonusColumn), Value, Me.dt760_029.N14ArtBonusColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N14ArtBonus(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N14ArtBonusColumn), Me.dt760_029.N14ArtBonusColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N14SchoolBonus() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N14SchoolBonusColumn), Me.dt760_029.N14SchoolBonusColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N14SchoolBonusColumn), Value, Me.dt760_029.N14SchoolBonusColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N14SchoolBonus(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N14SchoolBonusColumn), Me.dt760_029.N14SchoolBonusColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N14SportBonus() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N14SportBonusColumn), Me.dt760_029.N14SportBonusColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N14SportBonusColumn), Value, Me.dt760_029.N14SportBonusColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N14SportBonus(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N14SportBonusColumn), Me.dt760_029.N14SportBonusColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N14BonificaAmb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N14BonificaAmbColumn), Me.dt760_029.N14BonificaAmbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N14BonificaAmbColumn), Value, Me.dt760_029.N14BonificaAmbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N14BonificaAmb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N14BonificaAmbColumn), Me.dt760_029.N14BonificaAmbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N14AlloggiSoc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N14AlloggiSocColumn), Me.dt760_029.N14AlloggiSocColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N14AlloggiSocColumn), Value, Me.dt760_029.N14AlloggiSocColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N14AlloggiSoc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N14AlloggiSocColumn), Me.dt760_029.N14AlloggiSocColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N14AltriCred() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N14AltriCredColumn), Me.dt760_029.N14AltriCredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N14AltriCredColumn), Value, Me.dt760_029.N14AltriCredColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N14AltriCred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N14AltriCredColumn), Me.dt760_029.N14AltriCredColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N14Fondazioni() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N14FondazioniColumn), Me.dt760_029.N14FondazioniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N14FondazioniColumn), Value, Me.dt760_029.N14FondazioniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N14Fondazioni(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N14FondazioniColumn), Me.dt760_029.N14FondazioniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N14SocialBonus() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N14SocialBonusColumn), Me.dt760_029.N14SocialBonusColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N14SocialBonusColumn), Value, Me.dt760_029.N14SocialBonusColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N14SocialBonus(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N14SocialBonusColumn), Me.dt760_029.N14SocialBonusColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N14() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N14Column), Me.dt760_029.N14Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N14Column), Value, Me.dt760_029.N14Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N14(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N14Column), Me.dt760_029.N14Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
