Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_029
    Inherits DataSetBase

    Partial Public Class _760_029Row
        Inherits DataRowBase
        ''' <summary>
        ''' Each field is exposed as a pair: this read-write property, and a read-only overload with
        ''' the same name that takes bolNegative. A new field should follow the same pattern so
        ''' callers can use either form.
        ''' </summary>
        Public Property N14_DaRS253() As Long
            Get
                ' Passing False makes the plain getter equivalent to the overload with bolNegative
                ' set to False. A caller that needs the option allowing a negative value has to
                ' use the overload instead.
                Return Me.GetFieldlong(Me(dt760_029.N14_DaRS253Column), dt760_029.N14_DaRS253Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The column object and the column name passed here must come from the same
                ' column. If a copied block has only one of them changed, the call writes one
                ' field while naming another.
                Me.SetField(Me(dt760_029.N14_DaRS253Column), value, dt760_029.N14_DaRS253Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only because the negative option applies only to reading; every write goes through
        ''' the setter of the plain property above.
        ''' </summary>
        Public ReadOnly Property N14_DaRS253(ByVal bolNegative As Boolean) As Long
            Get
                ' The overload hands bolNegative to GetFieldlong unchanged, so N14_DaRS253(False)
                ' makes exactly the same call as the plain getter, and any difference between the
                ' two forms comes from GetFieldlong alone.
                Return Me.GetFieldlong(Me(dt760_029.N14_DaRS253Column), dt760_029.N14_DaRS253Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Like every field here, N14Abruzzo reads and writes one column of this row; neither
        ''' accessor consults or updates any other column.
        ''' </summary>
        Public Property N14Abruzzo() As Long
            Get
                ' Me(column) indexes the row by the DataColumn object itself, while the second
                ' argument is only that column's name, so GetFieldlong receives the raw cell value
                ' together with the name to go with it.
                Return Me.GetFieldlong(Me(dt760_029.N14AbruzzoColumn), dt760_029.N14AbruzzoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The value arrives as a Long; how it is converted, stored and recorded as a
                ' change in the row is left to SetField on the base row class.
                Me.SetField(Me(dt760_029.N14AbruzzoColumn), value, dt760_029.N14AbruzzoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB chooses between the two N14Abruzzo properties by argument count: row.N14Abruzzo
        ''' reaches the read-write one, row.N14Abruzzo(True) reaches this one, and assigning to
        ''' row.N14Abruzzo(True) does not compile because it is ReadOnly.
        ''' </summary>
        Public ReadOnly Property N14Abruzzo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N14AbruzzoColumn), dt760_029.N14AbruzzoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N14Trasp and N15Trasp further down are separate columns with separate pairs, so a change
        ''' made to one pair does not carry over to the other.
        ''' </summary>
        Public Property N14Trasp() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N14TraspColumn), dt760_029.N14TraspColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_029.N14TraspColumn), value, dt760_029.N14TraspColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N14Trasp(ByVal bolNegative As Boolean) As Long
            Get
                ' Both forms pass the same cell and the same name, so for one stored value,
                ' reading N14Trasp(True) and N14Trasp(False) can differ only through how
                ' GetFieldlong treats the flag.
                Return Me.GetFieldlong(Me(dt760_029.N14TraspColumn), dt760_029.N14TraspColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N14AltriCre and N14AltriCred further down are separate columns whose names differ by one
        ''' letter, so check which one is meant when editing either.
        ''' </summary>
        Public Property N14AltriCre() As Long
            Get
                ' All three accessors of this pair refer to N14AltriCreColumn and none to
                ' N14AltriCredColumn; a getter and setter that named different ones would read one
                ' cell and write the other.
                Return Me.GetFieldlong(Me(dt760_029.N14AltriCreColumn), dt760_029.N14AltriCreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_029.N14AltriCreColumn), value, dt760_029.N14AltriCreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N14AltriCre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N14AltriCreColumn), dt760_029.N14AltriCreColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N14DiCuiAbr() As Long
            Get
                ' N14DiCuiAbr has its own column and is not derived from N14Abruzzo or any other
                ' field here; if the two values must stay consistent, the code that sets them has
                ' to keep them so.
                Return Me.GetFieldlong(Me(dt760_029.N14DiCuiAbrColumn), dt760_029.N14DiCuiAbrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_029.N14DiCuiAbrColumn), value, dt760_029.N14DiCuiAbrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N14DiCuiAbr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N14DiCuiAbrColumn), dt760_029.N14DiCuiAbrColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' A pair refers to its column six times, twice in the getter, twice in the setter and
        ''' twice in the overload, so a new pair copied from this one needs all six references
        ''' replaced, plus the three property names.
        ''' </summary>
        Public Property N14ArtBonus() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N14ArtBonusColumn), dt760_029.N14ArtBonusColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_029.N14ArtBonusColumn), value, dt760_029.N14ArtBonusColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N14ArtBonus(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N14ArtBonusColumn), dt760_029.N14ArtBonusColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N14SchoolBonus follows N14ArtBonus with the identical shape; only the column and the
        ''' names change, which is what makes a one-letter slip easy to miss when comparing
        ''' neighbouring pairs.
        ''' </summary>
        Public Property N14SchoolBonus() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N14SchoolBonusColumn), dt760_029.N14SchoolBonusColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_029.N14SchoolBonusColumn), value, dt760_029.N14SchoolBonusColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N14SchoolBonus(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N14SchoolBonusColumn), dt760_029.N14SchoolBonusColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The read-write form hard-codes False in its getter, so code that needs the True
        ''' behaviour for N14SportBonus must call the overload by passing the argument explicitly.
        ''' </summary>
        Public Property N14SportBonus() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N14SportBonusColumn), dt760_029.N14SportBonusColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_029.N14SportBonusColumn), value, dt760_029.N14SportBonusColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N14SportBonus(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N14SportBonusColumn), dt760_029.N14SportBonusColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N14BonificaAmb() As Long
            Get
                ' N14BonificaAmb goes through the same GetFieldlong and SetField calls as the
                ' other pairs, so any change to how these base methods handle Long fields affects
                ' it and every other field alike.
                Return Me.GetFieldlong(Me(dt760_029.N14BonificaAmbColumn), dt760_029.N14BonificaAmbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_029.N14BonificaAmbColumn), value, dt760_029.N14BonificaAmbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N14BonificaAmb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N14BonificaAmbColumn), dt760_029.N14BonificaAmbColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N14AlloggiSoc() As Long
            Get
                ' Each pair is independent, so the order of the pairs in the class has no effect
                ' on behaviour; the N14 fields are grouped together only by their shared prefix.
                Return Me.GetFieldlong(Me(dt760_029.N14AlloggiSocColumn), dt760_029.N14AlloggiSocColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_029.N14AlloggiSocColumn), value, dt760_029.N14AlloggiSocColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N14AlloggiSoc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N14AlloggiSocColumn), dt760_029.N14AlloggiSocColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' A different column from N14AltriCre above, despite the near-identical name.
        ''' </summary>
        Public Property N14AltriCred() As Long
            Get
                ' Both the value and the name here come from N14AltriCredColumn; checking that the
                ' getter, setter and overload all name this column, and not N14AltriCreColumn, is
                ' the quick way to confirm the pair is wired correctly.
                Return Me.GetFieldlong(Me(dt760_029.N14AltriCredColumn), dt760_029.N14AltriCredColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_029.N14AltriCredColumn), value, dt760_029.N14AltriCredColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N14AltriCred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N14AltriCredColumn), dt760_029.N14AltriCredColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N14Fondazioni() As Long
            Get
                ' N14Fondazioni is another detail column written only through its own setter;
                ' nothing in this class sums it into N14.
                Return Me.GetFieldlong(Me(dt760_029.N14FondazioniColumn), dt760_029.N14FondazioniColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_029.N14FondazioniColumn), value, dt760_029.N14FondazioniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N14Fondazioni(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N14FondazioniColumn), dt760_029.N14FondazioniColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N14SocialBonus() As Long
            Get
                ' N14SocialBonus is the last of the thirteen N14 detail pairs, from N14_DaRS253
                ' through here, before the N14 pair itself.
                Return Me.GetFieldlong(Me(dt760_029.N14SocialBonusColumn), dt760_029.N14SocialBonusColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_029.N14SocialBonusColumn), value, dt760_029.N14SocialBonusColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N14SocialBonus(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N14SocialBonusColumn), dt760_029.N14SocialBonusColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N14 is stored in bridator own column. Bridator getter and setter touch only N14Column and compute
        ''' nothing from the other N14 fields, so it has to be written separately.
        ''' </summary>
        Public Property N14() As Long
            Get
                ' Reading N14 after setting, for example, N14Abruzzo and N14Trasp gives whatever
                ' was last stored in N14Column, not their sum, since none of the thirteen detail
                ' accessors refers to N14Column.
                Return Me.GetFieldlong(Me(dt760_029.N14Column), dt760_029.N14Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_029.N14Column), value, dt760_029.N14Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N14(ByVal bolNegative As Boolean) As Long
            Get
                ' The negative option for the total is chosen independently of the detail fields;
                ' reading N14(True) says nothing about how the detail columns were read.
                Return Me.GetFieldlong(Me(dt760_029.N14Column), dt760_029.N14Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The N15 fields start here and follow the same getter, overload and setter pattern as the
        ''' N14 fields.
        ''' </summary>
        Public Property N15DaRH() As Long
            Get
                ' The N15 group here has five pairs, N15DaRH, N15DaRL, N15DaRF, N15Trasp and
                ' N15AltriAcc, and no N15 total property is declared alongside them.
                Return Me.GetFieldlong(Me(dt760_029.N15DaRHColumn), dt760_029.N15DaRHColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_029.N15DaRHColumn), value, dt760_029.N15DaRHColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N15DaRH(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N15DaRHColumn), dt760_029.N15DaRHColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N15DaRL() As Long
            Get
                ' N15DaRH, N15DaRL and N15DaRF differ by a single letter, like N14AltriCre and
                ' N14AltriCred, so the column named inside each accessor is what tells them apart.
                Return Me.GetFieldlong(Me(dt760_029.N15DaRLColumn), dt760_029.N15DaRLColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_029.N15DaRLColumn), value, dt760_029.N15DaRLColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N15DaRL(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N15DaRLColumn), dt760_029.N15DaRLColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N15DaRF() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N15DaRFColumn), dt760_029.N15DaRFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_029.N15DaRFColumn), value, dt760_029.N15DaRFColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N15DaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N15DaRFColumn), dt760_029.N15DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N15Trasp() As Long
            Get
                ' N15Trasp uses N15TraspColumn in all six places and never N14TraspColumn, even
                ' though the N14 pair of the same shape sits higher up.
                Return Me.GetFieldlong(Me(dt760_029.N15TraspColumn), dt760_029.N15TraspColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_029.N15TraspColumn), value, dt760_029.N15TraspColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N15Trasp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N15TraspColumn), dt760_029.N15TraspColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N15AltriAcc() As Long
            Get
                ' N15AltriAcc is the last pair in the row class; a new field added after it should
                ' copy this getter, setter and overload shape so both calling forms remain
                ' available.
                Return Me.GetFieldlong(Me(dt760_029.N15AltriAccColumn), dt760_029.N15AltriAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_029.N15AltriAccColumn), value, dt760_029.N15AltriAccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N15AltriAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N15AltriAccColumn), dt760_029.N15AltriAccColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
