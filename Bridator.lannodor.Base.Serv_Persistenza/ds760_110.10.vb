Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_110
    Inherits DataSetBase

#Region " _760_110Row "

    Partial Public Class _760_110Row
        Inherits DataRowBase

#Region " Properties "


        '''<summary>
        '''Descrizione campo (L: X(22) )
        '''</summary>
        Public Property AgevTerrStato_3() As String

            Get

                ' The column name is passed alongside the cell value, so the base helper knows
                ' which field it is reading.
                Return Me.GetFieldString(Me(Me.dt760_110.AgevTerrStato_3Column), Me.dt760_110.AgevTerrStato_3Column.ColumnName)

            End Get

            Set(ByVal Value As String)

                ' A Nothing value skips the list test and clears the field. The test looks up
                ' the value among the separate pipe-separated codes. A single letter A to
                ' F or the single space passes.
                If Value IsNot Nothing AndAlso " |A|B|C|D|E|F".Split("|"c).Contains(Value.ToString) = False Then

                    ' A rejected value shows a modal message and is not written. The column keeps
                    ' bridator previous content, and the caller gets no exception or return flag, so
                    ' code that assigns in a loop blocks on each bad value.
                    MsgBox( _
                    String.Format( _
                    "Il valore {0} non e' un valore ammesso nel combo associato alla colonna AgevTerrStato_3 della tabella 760_110", _
                    Value.ToString))

                Else

                    ' Only values that passed the list test reach the column.
                    Me.SetField(Me(Me.dt760_110.AgevTerrStato_3Column), Value, Me.dt760_110.AgevTerrStato_3Column.ColumnName)

                End If
            End Set

        End Property


        '''<summary>
        '''Descrizione campo (L: X(5) )
        '''</summary>
        Public Property AgevTerrAnnDecor_3() As String

            Get

                ' The year fields are plain strings of up to five characters. No format or list
                ' check applies on set, unlike AgevTerrStato_3.
                Return Me.GetFieldString(Me(Me.dt760_110.AgevTerrAnnDecor_3Column), Me.dt760_110.AgevTerrAnnDecor_3Column.ColumnName)

            End Get

            Set(ByVal Value As String)

                Me.SetField(Me(Me.dt760_110.AgevTerrAnnDecor_3Column), Value, Me.dt760_110.AgevTerrAnnDecor_3Column.ColumnName)

            End Set

        End Property


        '''<summary>
        '''Descrizione campo (L: X(5) )
        '''</summary>
        Public Property AgevTerrAnnRich_3() As String

            Get

                Return Me.GetFieldString(Me(Me.dt760_110.AgevTerrAnnRich_3Column), Me.dt760_110.AgevTerrAnnRich_3Column.ColumnName)

            End Get

            Set(ByVal Value As String)

                Me.SetField(Me(Me.dt760_110.AgevTerrAnnRich_3Column), Value, Me.dt760_110.AgevTerrAnnRich_3Column.ColumnName)

            End Set

        End Property


        '''<summary>
        '''Descrizione campo (L: X(2) )
        '''</summary>
        Public Property AgevTerrPr_3() As String

            Get

                Return Me.GetFieldString(Me(Me.dt760_110.AgevTerrPr_3Column), Me.dt760_110.AgevTerrPr_3Column.ColumnName)

            End Get

            Set(ByVal Value As String)

                ' No list check applies here, unlike AgevTerrStato_3. Any string is stored.
                Me.SetField(Me(Me.dt760_110.AgevTerrPr_3Column), Value, Me.dt760_110.AgevTerrPr_3Column.ColumnName)

            End Set

        End Property


        '''<summary>
        '''AvegTerrReddito_3 (L: S9(14) )
        '''</summary>
        Public Property AvegTerrReddito_3(Optional ByVal bolNegative As Boolean = False) As Long

            Get

                ' bolNegative is only forwarded on reads. The setter ignores it and stores Value
                ' exactly as given.
                Return Me.GetFieldlong(Me(Me.dt760_110.AvegTerrReddito_3Column), Me.dt760_110.AvegTerrReddito_3Column.ColumnName, bolNegative)

            End Get

            Set(ByVal Value As Long)

                ' Long covers the signed 14-digit width S9(14). The setter passes any Long through
                ' without checking that width.
                Me.SetField(Me(Me.dt760_110.AvegTerrReddito_3Column), Value, Me.dt760_110.AvegTerrReddito_3Column.ColumnName)

            End Set

        End Property


        '''<summary>
        '''AgevTerrTotReddito (L: S9(14) )
        '''</summary>
        Public Property AgevTerrTotReddito(Optional ByVal bolNegative As Boolean = False) As Long

            Get

                Return Me.GetFieldlong(Me(Me.dt760_110.AgevTerrTotRedditoColumn), Me.dt760_110.AgevTerrTotRedditoColumn.ColumnName, bolNegative)

            End Get

            Set(ByVal Value As Long)

                Me.SetField(Me(Me.dt760_110.AgevTerrTotRedditoColumn), Value, Me.dt760_110.AgevTerrTotRedditoColumn.ColumnName)

            End Set

        End Property


        '''<summary>
        '''RicProv_S24 (L: S9(13) )
        '''</summary>
        Public Property RicProv_S24(Optional ByVal bolNegative As Boolean = False) As Long

            Get

                ' The S9(13) fields use the same Long storage. A value over 13 digits is not
                ' rejected here.
                Return Me.GetFieldlong(Me(Me.dt760_110.RicProv_S24Column), Me.dt760_110.RicProv_S24Column.ColumnName, bolNegative)

            End Get

            Set(ByVal Value As Long)

                Me.SetField(Me(Me.dt760_110.RicProv_S24Column), Value, Me.dt760_110.RicProv_S24Column.ColumnName)

            End Set

        End Property


        '''<summary>
        '''RicProvAttIst_S25 (L: S9(13) )
        '''</summary>
        Public Property RicProvAttIst_S25(Optional ByVal bolNegative As Boolean = False) As Long

            Get

                Return Me.GetFieldlong(Me(Me.dt760_110.RicProvAttIst_S25Column), Me.dt760_110.RicProvAttIst_S25Column.ColumnName, bolNegative)

            End Get

            Set(ByVal Value As Long)

                Me.SetField(Me(Me.dt760_110.RicProvAttIst_S25Column), Value, Me.dt760_110.RicProvAttIst_S25Column.ColumnName)

            End Set

        End Property


        '''<summary>
        '''SpeseCompNeg_S26 (L: S9(13) )
        '''</summary>
        Public Property SpeseCompNeg_S26(Optional ByVal bolNegative As Boolean = False) As Long

            Get

                Return Me.GetFieldlong(Me(Me.dt760_110.SpeseCompNeg_S26Column), Me.dt760_110.SpeseCompNeg_S26Column.ColumnName, bolNegative)

            End Get

            Set(ByVal Value As Long)

                Me.SetField(Me(Me.dt760_110.SpeseCompNeg_S26Column), Value, Me.dt760_110.SpeseCompNeg_S26Column.ColumnName)

            End Set

        End Property


        '''<summary>
        '''RisAnteTrasf_S44 (L: S9(13) )
        '''</summary>
        Public Property RisAnteTrasf_S44(Optional ByVal bolNegative As Boolean = False) As Long

            Get

                Return Me.GetFieldlong(Me(Me.dt760_110.RisAnteTrasf_S44Column), Me.dt760_110.RisAnteTrasf_S44Column.ColumnName, bolNegative)

            End Get

            Set(ByVal Value As Long)

                Me.SetField(Me(Me.dt760_110.RisAnteTrasf_S44Column), Value, Me.dt760_110.RisAnteTrasf_S44Column.ColumnName)

            End Set

        End Property


        '''<summary>
        '''RisDivCopPerd_S45 (L: S9(13) )
        '''</summary>
        Public Property RisDivCopPerd_S45(Optional ByVal bolNegative As Boolean = False) As Long

            Get

                Return Me.GetFieldlong(Me(Me.dt760_110.RisDivCopPerd_S45Column), Me.dt760_110.RisDivCopPerd_S45Column.ColumnName, bolNegative)

            End Get

            Set(ByVal Value As Long)

                Me.SetField(Me(Me.dt760_110.RisDivCopPerd_S45Column), Value, Me.dt760_110.RisDivCopPerd_S45Column.ColumnName)

            End Set

        End Property


        '''<summary>
        '''RisSenzaOrigine_S46 (L: S9(13) )
        '''</summary>
        Public Property RisSenzaOrigine_S46(Optional ByVal bolNegative As Boolean = False) As Long

            Get

                Return Me.GetFieldlong(Me(Me.dt760_110.RisSenzaOrigine_S46Column), Me.dt760_110.RisSenzaOrigine_S46Column.ColumnName, bolNegative)

            End Get

            Set(ByVal Value As Long)

                Me.SetField(Me(Me.dt760_110.RisSenzaOrigine_S46Column), Value, Me.dt760_110.RisSenzaOrigine_S46Column.ColumnName)

            End Set

        End Property


        '''<summary>
        '''RisConOrigine_S47 (L: S9(13) )
        '''</summary>
        Public Property RisConOrigine_S47(Optional ByVal bolNegative As Boolean = False) As Long

            Get

                Return Me.GetFieldlong(Me(Me.dt760_110.RisConOrigine_S47Column), Me.dt760_110.RisConOrigine_S47Column.ColumnName, bolNegative)

            End Get

            Set(ByVal Value As Long)

                Me.SetField(Me(Me.dt760_110.RisConOrigine_S47Column), Value, Me.dt760_110.RisConOrigine_S47Column.ColumnName)

            End Set

        End Property


        '''<summary>
        '''sys: Campo per la gestione della chiave esterna. 
        '''</summary>
        Public Property Sys_NumArc() As String

            Get

                ' Sys_NumArc is the foreign key field. It links this row to bridator parent record, so
                ' changing it moves the row to another parent.
                Return Me.GetFieldString(Me(Me.dt760_110.Sys_NumArcColumn), Me.dt760_110.Sys_NumArcColumn.ColumnName)

            End Get

            Set(ByVal Value As String)

                Me.SetField(Me(Me.dt760_110.Sys_NumArcColumn), Value, Me.dt760_110.Sys_NumArcColumn.ColumnName)

            End Set

        End Property


        '''<summary>
        '''sys: Campo di identita della tabella. 
        '''</summary>
        Public Property Sys_Identity() As Integer

            Get

                ' Sys_Identity is the table's identity field. It is read back as an Integer.
                Return Me.GetFieldInt(Me(Me.dt760_110.Sys_IdentityColumn), Me.dt760_110.Sys_IdentityColumn.ColumnName)

            End Get

            Set(ByVal Value As Integer)

                Me.SetField(Me(Me.dt760_110.Sys_IdentityColumn), Value, Me.dt760_110.Sys_IdentityColumn.ColumnName)

            End Set

        End Property


        '''<summary>
        '''sys: Campo di identita della tabella. 
        '''</summary>
        Public Property Sys_NumDic() As Integer

            Get

                ' Sys_NumDic shares the identity description of Sys_Identity but is a separate
                ' Integer column with bridator own setter.
                Return Me.GetFieldInt(Me(Me.dt760_110.Sys_NumDicColumn), Me.dt760_110.Sys_NumDicColumn.ColumnName)

            End Get

            Set(ByVal Value As Integer)

                Me.SetField(Me(Me.dt760_110.Sys_NumDicColumn), Value, Me.dt760_110.Sys_NumDicColumn.ColumnName)

            End Set

        End Property


#End Region

    End Class

#End Region ' _760_110Row 

End Class
