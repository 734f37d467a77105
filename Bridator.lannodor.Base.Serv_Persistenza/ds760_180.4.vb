Partial Public Class ds760_180
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _760_180Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        '<summary>
        '	Representa el valor de la columna 'Z23_Somme'
        '</summary>
        Public Property Z23_Somme() As Decimal
            Get
                ' The parameterless getter always passes False, so Z23_Somme returns the same as
                ' Z23_Somme(False). If this default changes, it has to change in every
                ' parameterless getter, or the paired properties will disagree.
                Return Me.GetFieldDec(Me(Me.dt760_180.Z23_SommeColumn), Me.dt760_180.Z23_SommeColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The cell is looked up by the column object, and the name passed alongside is
                ' read from that same column. Because both arguments come from one source, a
                ' renamed column cannot leave them out of step, which a literal name here could.
                Me.SetField(Me(Me.dt760_180.Z23_SommeColumn), value, Me.dt760_180.Z23_SommeColumn.ColumnName)
            End Set
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z23_Somme'
        '</summary>
        Public ReadOnly Property Z23_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The sign option exists only on the read side. This overload is read-only and has
                ' no setter, so writes always go through the parameterless Z23_Somme, which takes
                ' no option. Reading with True or False does not change what is in the row.
                Return Me.GetFieldDec(Me(Me.dt760_180.Z23_SommeColumn), Me.dt760_180.Z23_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z23_Ali'
        '</summary>
        Public Property Z23_Ali() As Decimal
            Get
                ' Z23_Ali uses the same GetFieldDec call as the amount columns in bridator group. Bridator
                ' sign option works the same way through the overload below.
                Return Me.GetFieldDec(Me(Me.dt760_180.Z23_AliColumn), Me.dt760_180.Z23_AliColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_180.Z23_AliColumn), value, Me.dt760_180.Z23_AliColumn.ColumnName)
            End Set
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z23_Ali'
        '</summary>
        Public ReadOnly Property Z23_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z23_AliColumn), Me.dt760_180.Z23_AliColumn.ColumnName, bolNegative)
            End Get
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z23_Riten'
        '</summary>
        Public Property Z23_Riten() As Decimal
            Get
                ' The Z23 to Z26 groups each carry the same three columns, Somme, Ali and Riten.
                ' Each column has a read/write property plus a read-only overload with the sign
                ' option. A new column in any group needs both members to keep the pattern.
                Return Me.GetFieldDec(Me(Me.dt760_180.Z23_RitenColumn), Me.dt760_180.Z23_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_180.Z23_RitenColumn), value, Me.dt760_180.Z23_RitenColumn.ColumnName)
            End Set
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z23_Riten'
        '</summary>
        Public ReadOnly Property Z23_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z23_RitenColumn), Me.dt760_180.Z23_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z24_Somme'
        '</summary>
        Public Property Z24_Somme() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z24_SommeColumn), Me.dt760_180.Z24_SommeColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_180.Z24_SommeColumn), value, Me.dt760_180.Z24_SommeColumn.ColumnName)
            End Set
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z24_Somme'
        '</summary>
        Public ReadOnly Property Z24_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z24_SommeColumn), Me.dt760_180.Z24_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z24_Ali'
        '</summary>
        Public Property Z24_Ali() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z24_AliColumn), Me.dt760_180.Z24_AliColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_180.Z24_AliColumn), value, Me.dt760_180.Z24_AliColumn.ColumnName)
            End Set
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z24_Ali'
        '</summary>
        Public ReadOnly Property Z24_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z24_AliColumn), Me.dt760_180.Z24_AliColumn.ColumnName, bolNegative)
            End Get
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z24_Riten'
        '</summary>
        Public Property Z24_Riten() As Decimal
            Get
                ' Z24_Riten reads with the option off. Use Z24_Riten(True) to read it with the
                ' option on.
                Return Me.GetFieldDec(Me(Me.dt760_180.Z24_RitenColumn), Me.dt760_180.Z24_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_180.Z24_RitenColumn), value, Me.dt760_180.Z24_RitenColumn.ColumnName)
            End Set
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z24_Riten'
        '</summary>
        Public ReadOnly Property Z24_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z24_RitenColumn), Me.dt760_180.Z24_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z25_Somme'
        '</summary>
        Public Property Z25_Somme() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z25_SommeColumn), Me.dt760_180.Z25_SommeColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_180.Z25_SommeColumn), value, Me.dt760_180.Z25_SommeColumn.ColumnName)
            End Set
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z25_Somme'
        '</summary>
        Public ReadOnly Property Z25_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z25_SommeColumn), Me.dt760_180.Z25_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z25_Ali'
        '</summary>
        Public Property Z25_Ali() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z25_AliColumn), Me.dt760_180.Z25_AliColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_180.Z25_AliColumn), value, Me.dt760_180.Z25_AliColumn.ColumnName)
            End Set
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z25_Ali'
        '</summary>
        Public ReadOnly Property Z25_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z25_AliColumn), Me.dt760_180.Z25_AliColumn.ColumnName, bolNegative)
            End Get
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z25_Riten'
        '</summary>
        Public Property Z25_Riten() As Decimal
            Get
                ' Z25_Riten reads with the option off. Use Z25_Riten(True) to read it with the
                ' option on.
                Return Me.GetFieldDec(Me(Me.dt760_180.Z25_RitenColumn), Me.dt760_180.Z25_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_180.Z25_RitenColumn), value, Me.dt760_180.Z25_RitenColumn.ColumnName)
            End Set
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z25_Riten'
        '</summary>
        Public ReadOnly Property Z25_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z25_RitenColumn), Me.dt760_180.Z25_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z26_Somme'
        '</summary>
        Public Property Z26_Somme() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z26_SommeColumn), Me.dt760_180.Z26_SommeColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_180.Z26_SommeColumn), value, Me.dt760_180.Z26_SommeColumn.ColumnName)
            End Set
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z26_Somme'
        '</summary>
        Public ReadOnly Property Z26_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z26_SommeColumn), Me.dt760_180.Z26_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z26_Ali'
        '</summary>
        Public Property Z26_Ali() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z26_AliColumn), Me.dt760_180.Z26_AliColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_180.Z26_AliColumn), value, Me.dt760_180.Z26_AliColumn.ColumnName)
            End Set
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z26_Ali'
        '</summary>
        Public ReadOnly Property Z26_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z26_AliColumn), Me.dt760_180.Z26_AliColumn.ColumnName, bolNegative)
            End Get
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z26_Riten'
        '</summary>
        Public Property Z26_Riten() As Decimal
            Get
                ' Z26_Riten reads with the option off. Use Z26_Riten(True) to read it with the
                ' option on.
                Return Me.GetFieldDec(Me(Me.dt760_180.Z26_RitenColumn), Me.dt760_180.Z26_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_180.Z26_RitenColumn), value, Me.dt760_180.Z26_RitenColumn.ColumnName)
            End Set
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z26_Riten'
        '</summary>
        Public ReadOnly Property Z26_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z26_RitenColumn), Me.dt760_180.Z26_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z29_Periodo'
        '</summary>
        Public Property Z29_Periodo() As String
            Get
                ' Text columns go through GetFieldString instead of GetFieldDec and have no
                ' sign-option overload. Only Decimal columns get the second getter.
                Return Me.GetFieldString(Me(Me.dt760_180.Z29_PeriodoColumn), Me.dt760_180.Z29_PeriodoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The String value goes to the same SetField used for the Decimal columns. Type
                ' checks therefore rest on SetField and on the column's own DataType, not on this
                ' property.
                Me.SetField(Me(Me.dt760_180.Z29_PeriodoColumn), value, Me.dt760_180.Z29_PeriodoColumn.ColumnName)
            End Set
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z29_Ritenute'
        '</summary>
        Public Property Z29_Ritenute() As Decimal
            Get
                ' The Z29 amount columns follow the same rule as the Z23 to Z26 groups. A plain
                ' read uses the option off, and only the overload lets the caller turn it on.
                Return Me.GetFieldDec(Me(Me.dt760_180.Z29_RitenuteColumn), Me.dt760_180.Z29_RitenuteColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_180.Z29_RitenuteColumn), value, Me.dt760_180.Z29_RitenuteColumn.ColumnName)
            End Set
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z29_Ritenute'
        '</summary>
        Public ReadOnly Property Z29_Ritenute(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Same read-only pairing as the other Decimal columns. There is no way to write
                ' Z29_Ritenute with a sign option.
                Return Me.GetFieldDec(Me(Me.dt760_180.Z29_RitenuteColumn), Me.dt760_180.Z29_RitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z29_Restituzioni'
        '</summary>
        Public Property Z29_Restituzioni() As Decimal
            Get
                ' Z29_Restituzioni reads with the option off here, the same as every other
                ' parameterless Decimal getter in this class.
                Return Me.GetFieldDec(Me(Me.dt760_180.Z29_RestituzioniColumn), Me.dt760_180.Z29_RestituzioniColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_180.Z29_RestituzioniColumn), value, Me.dt760_180.Z29_RestituzioniColumn.ColumnName)
            End Set
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z29_Restituzioni'
        '</summary>
        Public ReadOnly Property Z29_Restituzioni(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z29_RestituzioniColumn), Me.dt760_180.Z29_RestituzioniColumn.ColumnName, bolNegative)
            End Get
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z29_CreImp'
        '</summary>
        Public Property Z29_CreImp() As Decimal
            Get
                ' The parameterless Z29_CreImp passes False, so it matches Z29_CreImp(False).
                Return Me.GetFieldDec(Me(Me.dt760_180.Z29_CreImpColumn), Me.dt760_180.Z29_CreImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_180.Z29_CreImpColumn), value, Me.dt760_180.Z29_CreImpColumn.ColumnName)
            End Set
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z29_CreImp'
        '</summary>
        Public ReadOnly Property Z29_CreImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z29_CreImpColumn), Me.dt760_180.Z29_CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z29_ImpVers'
        '</summary>
        Public Property Z29_ImpVers() As Decimal
            Get
                ' The parameterless Z29_ImpVers passes False, so it matches Z29_ImpVers(False).
                Return Me.GetFieldDec(Me(Me.dt760_180.Z29_ImpVersColumn), Me.dt760_180.Z29_ImpVersColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_180.Z29_ImpVersColumn), value, Me.dt760_180.Z29_ImpVersColumn.ColumnName)
            End Set
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z29_ImpVers'
        '</summary>
        Public ReadOnly Property Z29_ImpVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z29_ImpVersColumn), Me.dt760_180.Z29_ImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z29_Interessi'
        '</summary>
        Public Property Z29_Interessi() As Decimal
            Get
                ' The parameterless Z29_Interessi passes False, so it matches
                ' Z29_Interessi(False).
                Return Me.GetFieldDec(Me(Me.dt760_180.Z29_InteressiColumn), Me.dt760_180.Z29_InteressiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_180.Z29_InteressiColumn), value, Me.dt760_180.Z29_InteressiColumn.ColumnName)
            End Set
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z29_Interessi'
        '</summary>
        Public ReadOnly Property Z29_Interessi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z29_InteressiColumn), Me.dt760_180.Z29_InteressiColumn.ColumnName, bolNegative)
            End Get
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z29_Ravvedimento'
        '</summary>
        Public Property Z29_Ravvedimento() As String
            Get
                ' Z29_Ravvedimento is stored as a String, not a Boolean. Callers compare bridator text
                ' rather than a True or False value.
                Return Me.GetFieldString(Me(Me.dt760_180.Z29_RavvedimentoColumn), Me.dt760_180.Z29_RavvedimentoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_180.Z29_RavvedimentoColumn), value, Me.dt760_180.Z29_RavvedimentoColumn.ColumnName)
            End Set
        End Property

        '<summary>
        '	Representa el valor de la columna 'Z29_Note'
        '</summary>
        Public Property Z29_Note() As String
            Get
                ' Z29_Note is the last accessor in this row class. Like the other String columns,
                ' it has a single read/write property and no overload.
                Return Me.GetFieldString(Me(Me.dt760_180.Z29_NoteColumn), Me.dt760_180.Z29_NoteColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_180.Z29_NoteColumn), value, Me.dt760_180.Z29_NoteColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
