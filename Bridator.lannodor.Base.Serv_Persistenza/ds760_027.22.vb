Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_027
    Inherits DataSetBase

    '''<summary>
    '''This type contains some or all of the information about the row
    '''    Spec: ID: AB.Pro.2.0.025.Cod.2.2
    '''</summary>
    Partial Public Class _760_027Row
        Inherits DataRowBase

        '''<summary>
        '''This member manage the access to the column N7.Rid_Ires.
        '''</summary>
        Public Overloads ReadOnly Property N7Rid_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's bolNegative goes to GetFieldlong unchanged, so the handling of
                ' negative amounts is decided there and not in this row. This form is
                ' read-only and takes an argument, so it can't be the target of an assignment.
                Return Me.GetFieldlong(Me(dt760_027.N7Rid_IresColumn), dt760_027.N7Rid_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''This member manage the access to the column N7.Rid_Ires.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.2
        '''</summary>
        Public Property N8Rid_Ires() As Long
            Get
                ' The parameterless getter always passes False, so it returns the same value
                ' as N8Rid_Ires(False). Code that needs the other handling of negatives must
                ' call the overload with True.
                Return Me.GetFieldlong(Me(dt760_027.N8Rid_IresColumn), dt760_027.N8Rid_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The cell's current content is read with Me(column) before SetField runs, and
                ' it is passed along with the new value. SetField therefore receives both the
                ' old and the new value of the cell. A DBNull cell arrives as DBNull.Value,
                ' not as zero.
                Me.SetField(Me(dt760_027.N8Rid_IresColumn), value, dt760_027.N8Rid_IresColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''This member manage the access to the column N7.Rid_Ires.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.2
        '''</summary>
        Public ReadOnly Property N8Rid_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' Visual Basic picks between the two N8Rid_Ires forms by the argument list.
                ' N8Rid_Ires(True) or N8Rid_Ires(False) reaches this read-only form, while
                ' N8Rid_Ires with no argument is the only form that can be assigned.
                Return Me.GetFieldlong(Me(dt760_027.N8Rid_IresColumn), dt760_027.N8Rid_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''This member manage the access to the column N8.Di_cui_Abruzzo_Ires.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.3
        '''</summary>
        Public Property N25DiCuiAbruzzo_Ires() As Long
            Get
                ' The column name comes from the same column object as the cell rather than
                ' from a literal. That way it always matches the cell being read, even if the
                ' column is renamed in the table definition.
                Return Me.GetFieldlong(Me(dt760_027.N25DiCuiAbruzzo_IresColumn), dt760_027.N25DiCuiAbruzzo_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' As in every setter here, the Long value goes to SetField with no sign check
                ' in this row. A negative amount is passed on as it is.
                Me.SetField(Me(dt760_027.N25DiCuiAbruzzo_IresColumn), value, dt760_027.N25DiCuiAbruzzo_IresColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''This member manage the access to the column N8.Di_cui_Abruzzo_Ires.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.3
        '''</summary>
        Public ReadOnly Property N25DiCuiAbruzzo_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.N25DiCuiAbruzzo_IresColumn), dt760_027.N25DiCuiAbruzzo_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''This member manage the access to the column N9.IRES_da_CE_2.6.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.4
        '''</summary>
        Public Property N24_IresDaCE26() As Long
            Get
                ' Like every other amount column in this row, this one has a settable form
                ' fixed at False and a read-only form that forwards bolNegative. Changing the
                ' False in one getter would make it differ from bridator overload called with
                ' False.
                Return Me.GetFieldlong(Me(dt760_027.N24_IresDaCE26Column), dt760_027.N24_IresDaCE26Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_027.N24_IresDaCE26Column), value, dt760_027.N24_IresDaCE26Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''This member manage the access to the column N9.IRES_da_CE_2.6.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.4
        '''</summary>
        Public ReadOnly Property N24_IresDaCE26(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.N24_IresDaCE26Column), dt760_027.N24_IresDaCE26Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''This member manage the access to the column N9.Altri.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.5
        '''</summary>
        Public Property N24_IresAltri() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.N24_IresAltriColumn), dt760_027.N24_IresAltriColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_027.N24_IresAltriColumn), value, dt760_027.N24_IresAltriColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''This member manage the access to the column N9.Altri.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.5
        '''</summary>
        Public ReadOnly Property N24_IresAltri(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.N24_IresAltriColumn), dt760_027.N24_IresAltriColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''This member manage the access to the column N10.Fondi_Ires.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.6
        '''</summary>
        Public Property N14Fondi_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.N14Fondi_IresColumn), dt760_027.N14Fondi_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_027.N14Fondi_IresColumn), value, dt760_027.N14Fondi_IresColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''This member manage the access to the column N10.Fondi_Ires.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.6
        '''</summary>
        Public ReadOnly Property N14Fondi_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.N14Fondi_IresColumn), dt760_027.N14Fondi_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''This member manage the access to the column N11.Imp_Est_Ires.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.7
        '''</summary>
        Public Property N14ImpEst_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.N14ImpEst_IresColumn), dt760_027.N14ImpEst_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_027.N14ImpEst_IresColumn), value, dt760_027.N14ImpEst_IresColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''This member manage the access to the column N11.Imp_Est_Ires.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.7
        '''</summary>
        Public ReadOnly Property N14ImpEst_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.N14ImpEst_IresColumn), dt760_027.N14ImpEst_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''This member manage the access to the column N12.Altri_crediti_Ires.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.8
        '''</summary>
        Public Property N25AltriCrediti_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.N25AltriCrediti_IresColumn), dt760_027.N25AltriCrediti_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_027.N25AltriCrediti_IresColumn), value, dt760_027.N25AltriCrediti_IresColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''This member manage the access to the column N12.Altri_crediti_Ires.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.8
        '''</summary>
        Public ReadOnly Property N25AltriCrediti_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.N25AltriCrediti_IresColumn), dt760_027.N25AltriCrediti_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''This member manage the access to the column Q62.Imp_Est_Ires.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.9
        '''</summary>
        Public Property Q62ImpEst_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62ImpEst_IresColumn), dt760_027.Q62ImpEst_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_027.Q62ImpEst_IresColumn), value, dt760_027.Q62ImpEst_IresColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''This member manage the access to the column Q62.Imp_Est_Ires.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.9
        '''</summary>
        Public ReadOnly Property Q62ImpEst_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62ImpEst_IresColumn), dt760_027.Q62ImpEst_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''This member manage the access to the column Q62.Totale_Ires.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.10
        '''</summary>
        Public Property Q62Totale_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62Totale_IresColumn), dt760_027.Q62Totale_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_027.Q62Totale_IresColumn), value, dt760_027.Q62Totale_IresColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''This member manage the access to the column Q62.Totale_Ires.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.10
        '''</summary>
        Public ReadOnly Property Q62Totale_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q62Totale_IresColumn), dt760_027.Q62Totale_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''This member manage the access to the column FlagN15.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.11
        '''</summary>
        Public Property FlagN15() As Short
            Get
                ' FlagN15 is read through GetFieldShort, which takes no negative switch, and
                ' it is stored as a Short. Unlike the amount columns, it has no overload with
                ' a bolNegative argument.
                Return Me.GetFieldShort(Me(dt760_027.FlagN15Column), dt760_027.FlagN15Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The Short value reaches SetField together with the cell's current content
                ' and the column name, in the same order as the Long setters use.
                Me.SetField(Me(dt760_027.FlagN15Column), value, dt760_027.FlagN15Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''This member manage the access to the column Redd_Terr_P.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.16
        '''</summary>
        Public Property ReddTerr_P() As Long
            Get
                ' The Redd..._P columns from here on follow the same pair of forms as the
                ' amounts above. The getter without an argument always passes False to
                ' GetFieldlong.
                Return Me.GetFieldlong(Me(dt760_027.ReddTerr_PColumn), dt760_027.ReddTerr_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_027.ReddTerr_PColumn), value, dt760_027.ReddTerr_PColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''This member manage the access to the column Redd_Terr_P.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.16
        '''</summary>
        Public ReadOnly Property ReddTerr_P(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing True or False here only changes the third argument given to
                ' GetFieldlong. The cell and the column name are the same as in the settable
                ' form above.
                Return Me.GetFieldlong(Me(dt760_027.ReddTerr_PColumn), dt760_027.ReddTerr_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''This member manage the access to the column Redd_Fabb_P.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.17
        '''</summary>
        Public Property ReddFabb_P() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.ReddFabb_PColumn), dt760_027.ReddFabb_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_027.ReddFabb_PColumn), value, dt760_027.ReddFabb_PColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''This member manage the access to the column Redd_Fabb_P.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.17
        '''</summary>
        Public ReadOnly Property ReddFabb_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.ReddFabb_PColumn), dt760_027.ReddFabb_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''This member manage the access to the column Redd_EntiCont_Pub_P.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.18
        '''</summary>
        Public Property ReddEntiContPub_P() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.ReddEntiContPub_PColumn), dt760_027.ReddEntiContPub_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_027.ReddEntiContPub_PColumn), value, dt760_027.ReddEntiContPub_PColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''This member manage the access to the column Redd_EntiCont_Pub_P.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.18
        '''</summary>
        Public ReadOnly Property ReddEntiContPub_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.ReddEntiContPub_PColumn), dt760_027.ReddEntiContPub_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''This member manage the access to the column Redd_AllAgr_P.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.19
        '''</summary>
        Public Property ReddAllAgr_P() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.ReddAllAgr_PColumn), dt760_027.ReddAllAgr_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_027.ReddAllAgr_PColumn), value, dt760_027.ReddAllAgr_PColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''This member manage the access to the column Redd_AllAgr_P.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.19
        '''</summary>
        Public ReadOnly Property ReddAllAgr_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.ReddAllAgr_PColumn), dt760_027.ReddAllAgr_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''This member manage the access to the column Redd_ArtProf_P.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.20
        '''</summary>
        Public Property ReddArtProf_P() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.ReddArtProf_PColumn), dt760_027.ReddArtProf_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_027.ReddArtProf_PColumn), value, dt760_027.ReddArtProf_PColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''This member manage the access to the column Redd_ArtProf_P.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.20
        '''</summary>
        Public ReadOnly Property ReddArtProf_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.ReddArtProf_PColumn), dt760_027.ReddArtProf_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''This member manage the access to the column Redd_ImpContOrd_P.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.21
        '''</summary>
        Public Property ReddImpContOrd_P() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.ReddImpContOrd_PColumn), dt760_027.ReddImpContOrd_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_027.ReddImpContOrd_PColumn), value, dt760_027.ReddImpContOrd_PColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''This member manage the access to the column Redd_ImpContOrd_P.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.21
        '''</summary>
        Public ReadOnly Property ReddImpContOrd_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.ReddImpContOrd_PColumn), dt760_027.ReddImpContOrd_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''This member manage the access to the column Redd_ImpContSemp_P.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.22
        '''</summary>
        Public Property ReddImpContSemp_P() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.ReddImpContSemp_PColumn), dt760_027.ReddImpContSemp_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_027.ReddImpContSemp_PColumn), value, dt760_027.ReddImpContSemp_PColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''This member manage the access to the column Redd_ImpContSemp_P.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.22
        '''</summary>
        Public ReadOnly Property ReddImpContSemp_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.ReddImpContSemp_PColumn), dt760_027.ReddImpContSemp_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''This member manage the access to the column Redd_Partecip_P.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.23
        '''</summary>
        Public Property ReddPartecip_P() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.ReddPartecip_PColumn), dt760_027.ReddPartecip_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_027.ReddPartecip_PColumn), value, dt760_027.ReddPartecip_PColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''This member manage the access to the column Redd_Partecip_P.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.23
        '''</summary>
        Public ReadOnly Property ReddPartecip_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.ReddPartecip_PColumn), dt760_027.ReddPartecip_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''This member manage the access to the column Redd_Div_P.
        '''    Spec: ID: AB.Pro.2.0.025.Cod.2.24
        '''</summary>
        Public Property ReddDiv_P() As Long
            Get
                ' ReddDiv_P has only the settable form, so every read through this row passes
                ' False. Through this row there is no way to request the other handling of a
                ' negative value for this column.
                Return Me.GetFieldlong(Me(dt760_027.ReddDiv_PColumn), dt760_027.ReddDiv_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' This is the last setter in the row. Like the others, it reads the current
                ' cell through Me(column) before handing the new value to SetField, so a
                ' deleted row makes the indexer throw before SetField is called.
                Me.SetField(Me(dt760_027.ReddDiv_PColumn), value, dt760_027.ReddDiv_PColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
