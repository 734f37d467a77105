' Exposes string columns of one dtBIL_001 row as properties of the nested row class of
' dsTraBIL_Periodo. Every property has the same shape: the getter passes the matching column
' object of dtBIL_001 to the inherited GetFieldString, and the setter passes that same column and
' the new value to the inherited SetField. The properties share no state beyond the row itself and
' need no call order, so any of them can be read or written on its own. They are grouped by region
' into sets of columns, told apart by the suffixes AmmiDel, AmmiDis, AmmiCon1 and AmmiCon2.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Periodo
    Inherits DataSetBase

    Partial Public Class _BIL_001Row
        Inherits DataRowBase

#Region " Proprieta' Generali "

#End Region

#Region " Proprieta' Specifiche "

#Region "Amministratore Delegato"

        ''' <summary>
        ''' Each property in this region maps to a column whose name ends in AmmiDel. If a column is
        ''' renamed in dtBIL_001, both the Get line and the Set line of its property must change,
        ''' because each names the column separately.
        ''' </summary>
        Public Property CodComResAmmiDel() As String
            Get
                ' The value comes from GetFieldString rather than from the raw row item, so that
                ' inherited helper decides how a stored null or non-string cell becomes a String.
                Return Me.GetFieldString(Me.dtBIL_001.CodComResAmmiDelColumn)
            End Get
            Set(ByVal Value As String)
                ' Each setter writes only bridator own column. No property in this class checks, trims
                ' or copies a value into another column, so format and length rules must be
                ' applied elsewhere.
                Me.SetField(Me.dtBIL_001.CodComResAmmiDelColumn, Value)
            End Set
        End Property

        Public Property ComResAmmiDel() As String
            Get
                ' ComResAmmiDel and CodComResAmmiDel are separate columns, so a row can hold a
                ' residence name and a residence code that disagree. Writing one leaves the other
                ' as it was.
                Return Me.GetFieldString(Me.dtBIL_001.ComResAmmiDelColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dtBIL_001.ComResAmmiDelColumn, Value)
            End Set
        End Property

        Public Property PrResAmmiDel() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_001.PrResAmmiDelColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dtBIL_001.PrResAmmiDelColumn, Value)
            End Set
        End Property

        Public Property CapResAmmiDel() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_001.CapResAmmiDelColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dtBIL_001.CapResAmmiDelColumn, Value)
            End Set
        End Property

        Public Property IndResAmmiDel() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_001.IndResAmmiDelColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dtBIL_001.IndResAmmiDelColumn, Value)
            End Set
        End Property

        Public Property TelefonoAmmiDel() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_001.TelefonoAmmiDelColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dtBIL_001.TelefonoAmmiDelColumn, Value)
            End Set
        End Property

        Public Property EMailAmmiDel() As String
            Get
                ' EMailAmmiDel is the last property of the AmmiDel group. The next region starts a
                ' separate set of columns, and nothing in this class links the two groups.
                Return Me.GetFieldString(Me.dtBIL_001.EMailAmmiDelColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dtBIL_001.EMailAmmiDelColumn, Value)
            End Set
        End Property

#End Region

#Region "Amministratore Delegato Disgiunto"

        ' CHIAVE ALTEANTE 01
        Public Property CodFisAmmiDis() As String
            Get
                ' The AmmiDis region repeats the same property shape with columns ending in
                ' AmmiDis and starts with CodFisAmmiDis, which the comment above marks as a key.
                ' The property itself accepts any value, Nothing included, and passes it to
                ' SetField unchanged.
                Return Me.GetFieldString(Me.dtBIL_001.CodFisAmmiDisColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dtBIL_001.CodFisAmmiDisColumn, Value)
            End Set
        End Property

        ' CAMPO OPZIONALE
        Public Property CodComResAmmiDis() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_001.CodComResAmmiDisColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dtBIL_001.CodComResAmmiDisColumn, Value)
            End Set
        End Property

        Public Property ComResAmmiDis() As String
            Get
                ' To copy a property from one region to another, change its name and both column
                ' references. If one reference is left unchanged, the getter reads one group's
                ' column while the setter writes another's.
                Return Me.GetFieldString(Me.dtBIL_001.ComResAmmiDisColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dtBIL_001.ComResAmmiDisColumn, Value)
            End Set
        End Property

        Public Property PrResAmmiDis() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_001.PrResAmmiDisColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dtBIL_001.PrResAmmiDisColumn, Value)
            End Set
        End Property

        Public Property CapResAmmiDis() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_001.CapResAmmiDisColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dtBIL_001.CapResAmmiDisColumn, Value)
            End Set
        End Property

        Public Property IndResAmmiDis() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_001.IndResAmmiDisColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dtBIL_001.IndResAmmiDisColumn, Value)
            End Set
        End Property

        Public Property TelefonoAmmiDis() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_001.TelefonoAmmiDisColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dtBIL_001.TelefonoAmmiDisColumn, Value)
            End Set
        End Property

        Public Property EMailAmmiDis() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_001.EMailAmmiDisColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dtBIL_001.EMailAmmiDisColumn, Value)
            End Set
        End Property

#End Region

#Region "Amministratore Congiunto 1"

        ' CHIAVE ALTEANTE 01
        Public Property CodFisAmmiCon1() As String
            Get
                ' The AmmiCon1 region follows the AmmiDis layout column for column, including a
                ' CodFis property marked as a key and a CodComRes property marked as optional.
                ' Both groups can therefore be filled by the same sequence of assignments with
                ' only the suffix changed.
                Return Me.GetFieldString(Me.dtBIL_001.CodFisAmmiCon1Column)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dtBIL_001.CodFisAmmiCon1Column, Value)
            End Set
        End Property

        ' CAMPO OPZIONALE
        Public Property CodComResAmmiCon1() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_001.CodComResAmmiCon1Column)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dtBIL_001.CodComResAmmiCon1Column, Value)
            End Set
        End Property

        Public Property ComResAmmiCon1() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_001.ComResAmmiCon1Column)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dtBIL_001.ComResAmmiCon1Column, Value)
            End Set
        End Property

        Public Property PrResAmmiCon1() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_001.PrResAmmiCon1Column)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dtBIL_001.PrResAmmiCon1Column, Value)
            End Set
        End Property

        Public Property CapResAmmiCon1() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_001.CapResAmmiCon1Column)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dtBIL_001.CapResAmmiCon1Column, Value)
            End Set
        End Property

        Public Property IndResAmmiCon1() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_001.IndResAmmiCon1Column)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dtBIL_001.IndResAmmiCon1Column, Value)
            End Set
        End Property

        Public Property TelefonoAmmiCon1() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_001.TelefonoAmmiCon1Column)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dtBIL_001.TelefonoAmmiCon1Column, Value)
            End Set
        End Property

        Public Property EMailAmmiCon1() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_001.EMailAmmiCon1Column)
            End Get
            Set(ByVal Value As String)
                ' EMailAmmiCon1 closes the AmmiCon1 group. The AmmiCon1 and AmmiCon2 columns are
                ' members of the same row class, so both groups live in one dtBIL_001 row rather
                ' than in separate rows.
                Me.SetField(Me.dtBIL_001.EMailAmmiCon1Column, Value)
            End Set
        End Property

#End Region

#Region "Amministratore Congiunto 2"

        ' CHIAVE ALTEANTE 01
        Public Property CodFisAmmiCon2() As String
            Get
                ' The AmmiCon2 region in this class exposes four properties: CodFis, CodComRes,
                ' ComRes and PrRes. Each is again a direct Get and Set pair on its own column.
                Return Me.GetFieldString(Me.dtBIL_001.CodFisAmmiCon2Column)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dtBIL_001.CodFisAmmiCon2Column, Value)
            End Set
        End Property

        ' CAMPO OPZIONALE
        Public Property CodComResAmmiCon2() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_001.CodComResAmmiCon2Column)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dtBIL_001.CodComResAmmiCon2Column, Value)
            End Set
        End Property

        Public Property ComResAmmiCon2() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_001.ComResAmmiCon2Column)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dtBIL_001.ComResAmmiCon2Column, Value)
            End Set
        End Property

        Public Property PrResAmmiCon2() As String
            Get
                Return Me.GetFieldString(Me.dtBIL_001.PrResAmmiCon2Column)
            End Get
            Set(ByVal Value As String)
                ' PrResAmmiCon2 is the last property of this class. As with the others, the setter
                ' hands Value to SetField as given, so a Nothing passed by a caller reaches
                ' SetField unchanged.
                Me.SetField(Me.dtBIL_001.PrResAmmiCon2Column, Value)
            End Set
        End Property

#End Region

#End Region

    End Class

End Class
