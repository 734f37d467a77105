Option Strict Off
Option Explicit On

Partial Public Class ds760_029
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_029Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt760_029 As _760_029DataTable

        '''<summary>
        '''Represents strongly named DataColumn '760_029.N5AltriRedd'.
        '''</summary>
        Public Property N5AltriRedd() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N5AltriReddColumn), Me.dt760_029.N5AltriReddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N5AltriReddColumn), Value, Me.dt760_029.N5AltriReddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5AltriRedd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N5AltriReddColumn), Me.dt760_029.N5AltriReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '760_029.N5RimbOneri'.
        '''</summary>
        Public Property N5RimbOneri() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N5RimbOneriColumn), Me.dt760_029.N5RimbOneriColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N5RimbOneriColumn), Value, Me.dt760_029.N5RimbOneriColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5RimbOneri(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N5RimbOneriColumn), Me.dt760_029.N5RimbOneriColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '760_029.N6DaRH14'.
        '''</summary>
        Public Property N6DaRH14() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaRH14Column), Me.dt760_029.N6DaRH14Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N6DaRH14Column), Value, Me.dt760_029.N6DaRH14Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6DaRH14(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaRH14Column), Me.dt760_029.N6DaRH14Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '760_029.N6DaRH9'.
        '''</summary>
        Public Property N6DaRH9() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaRH9Column), Me.dt760_029.N6DaRH9Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N6DaRH9Column), Value, Me.dt760_029.N6DaRH9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6DaRH9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaRH9Column), Me.dt760_029.N6DaRH9Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '760_029.N6DaRF58'.
        '''</summary>
        Public Property N6DaRF58() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaRF58Column), Me.dt760_029.N6DaRF58Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N6DaRF58Column), Value, Me.dt760_029.N6DaRF58Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6DaRF58(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaRF58Column), Me.dt760_029.N6DaRF58Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '760_029.N6DaRF63'.
        '''</summary>
        Public Property N6DaRF63() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaRF63Column), Me.dt760_029.N6DaRF63Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N6DaRF63Column), Value, Me.dt760_029.N6DaRF63Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6DaRF63(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaRF63Column), Me.dt760_029.N6DaRF63Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '760_029.N6DaRS'.
        '''</summary>
        Public Property N6DaRS() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaRSColumn), Me.dt760_029.N6DaRSColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N6DaRSColumn), Value, Me.dt760_029.N6DaRSColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6DaRS(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaRSColumn), Me.dt760_029.N6DaRSColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '760_029.N6DaRS113c16_RS'.
        '''</summary>
        Public Property N6DaRS113c16_RS() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaRS113c16_RSColumn), Me.dt760_029.N6DaRS113c16_RSColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N6DaRS113c16_RSColumn), Value, Me.dt760_029.N6DaRS113c16_RSColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6DaRS113c16_RS(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaRS113c16_RSColumn), Me.dt760_029.N6DaRS113c16_RSColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '760_029.N6DaRS113c16_RF'.
        '''</summary>
        Public Property N6DaRS113c16_RF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaRS113c16_RFColumn), Me.dt760_029.N6DaRS113c16_RFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N6DaRS113c16_RFColumn), Value, Me.dt760_029.N6DaRS113c16_RFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6DaRS113c16_RF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaRS113c16_RFColumn), Me.dt760_029.N6DaRS113c16_RFColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '760_029.N6DaRS174'.
        '''</summary>
        Public Property N6DaRS174() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaRS174Column), Me.dt760_029.N6DaRS174Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N6DaRS174Column), Value, Me.dt760_029.N6DaRS174Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6DaRS174(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaRS174Column), Me.dt760_029.N6DaRS174Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '760_029.N6DiCui'.
        '''</summary>
        Public Property N6DiCui() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DiCuiColumn), Me.dt760_029.N6DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N6DiCuiColumn), Value, Me.dt760_029.N6DiCuiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DiCuiColumn), Me.dt760_029.N6DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '760_029.N6Redd'.
        '''</summary>
        Public Property N6Redd() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6ReddColumn), Me.dt760_029.N6ReddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N6ReddColumn), Value, Me.dt760_029.N6ReddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6ReddColumn), Me.dt760_029.N6ReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '760_029.N6ACE'.
        '''</summary>
        Public Property N6ACE() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6ACEColumn), Me.dt760_029.N6ACEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N6ACEColumn), Value, Me.dt760_029.N6ACEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6ACE(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6ACEColumn), Me.dt760_029.N6ACEColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '760_029.N6'.
        '''</summary>
        Public Property N6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6Column), Me.dt760_029.N6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N6Column), Value, Me.dt760_029.N6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6Column), Me.dt760_029.N6Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '760_029.N6DaImposte'.
        '''</summary>
        Public Property N6DaImposte() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaImposteColumn), Me.dt760_029.N6DaImposteColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N6DaImposteColumn), Value, Me.dt760_029.N6DaImposteColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6DaImposte(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaImposteColumn), Me.dt760_029.N6DaImposteColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '760_029.N6StartUp'.
        '''</summary>
        Public Property N6StartUp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6StartUpColumn), Me.dt760_029.N6StartUpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N6StartUpColumn), Value, Me.dt760_029.N6StartUpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6StartUp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6StartUpColumn), Me.dt760_029.N6StartUpColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '760_029.N6Liberalita'.
        '''</summary>
        Public Property N6Liberalita() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6LiberalitaColumn), Me.dt760_029.N6LiberalitaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N6LiberalitaColumn), Value, Me.dt760_029.N6LiberalitaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6Liberalita(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6LiberalitaColumn), Me.dt760_029.N6LiberalitaColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '760_029.N6ReddCompl'.
        '''</summary>
        Public Property N6ReddCompl() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6ReddComplColumn), Me.dt760_029.N6ReddComplColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N6ReddComplColumn), Value, Me.dt760_029.N6ReddComplColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6ReddCompl(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6ReddComplColumn), Me.dt760_029.N6ReddComplColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents strongly named DataColumn '760_029.N6CredImp'.
        '''</summary>
        Public Property N6CredImp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6CredImpColumn), Me.dt760_029.N6CredImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N6CredImpColumn), Value, Me.dt760_029.N6CredImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6CredImp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6CredImpColumn), Me.dt760_029.N6CredImpColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
