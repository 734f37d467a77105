' Exposes the cells of one table row as typed properties: String for most columns, and Short for
' NumIntSTS and Presenta. Each getter reads the raw cell through the row indexer and hands it,
' with the column name, to a typed reader from the base class. Each setter hands the current cell,
' the new value and the column name to SetField. Column objects all come from dt760_088, and no
' property reads or writes any column but its own, so they can be set in any order. Only Presenta
' checks its input before writing.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_088
    Inherits DataSetBase


    Partial Public Class _760_088Row
        Inherits DataRowBase

#Region "Table"
#End Region

#Region "Columns"
        ''' <summary>
        ''' Each property reads and writes through the matching column of the owning table. It also
        ''' passes the column name to the base helpers, so renaming a column means changing both the
        ''' column and bridator name argument together.
        ''' </summary>
        Public Property E_CompIR_Funz_F() As String
            Get
                ' Me(column) fetches the raw cell object through the DataRow indexer keyed by the
                ' DataColumn. This getter adds no null or type check of its own, so what an empty
                ' cell yields is decided entirely by GetFieldString.
                Return GetFieldString(Me(dt760_088.E_CompIR_Funz_FColumn), dt760_088.E_CompIR_Funz_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The current cell is read and passed alongside the new value, so SetField
                ' receives both old and new. Nothing is checked here: any string, including
                ' Nothing, is forwarded as given.
                SetField(Me(dt760_088.E_CompIR_Funz_FColumn), value, dt760_088.E_CompIR_Funz_FColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' From here through M_CompNI_F every property repeats this shape with its own column. The
        ''' compiler would not notice a getter and setter pointing at different columns, so edit
        ''' both references together.
        ''' </summary>
        Public Property M_CompNF_F() As String
            Get
                Return GetFieldString(Me(dt760_088.M_CompNF_FColumn), dt760_088.M_CompNF_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.M_CompNF_FColumn), value, dt760_088.M_CompNF_FColumn.ColumnName)
            End Set
        End Property

        Public Property M_CompNR_F() As String
            Get
                Return GetFieldString(Me(dt760_088.M_CompNR_FColumn), dt760_088.M_CompNR_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.M_CompNR_FColumn), value, dt760_088.M_CompNR_FColumn.ColumnName)
            End Set
        End Property

        Public Property M_CompNX_F() As String
            Get
                Return GetFieldString(Me(dt760_088.M_CompNX_FColumn), dt760_088.M_CompNX_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.M_CompNX_FColumn), value, dt760_088.M_CompNX_FColumn.ColumnName)
            End Set
        End Property

        Public Property M_CompMF_F() As String
            Get
                Return GetFieldString(Me(dt760_088.M_CompMF_FColumn), dt760_088.M_CompMF_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.M_CompMF_FColumn), value, dt760_088.M_CompMF_FColumn.ColumnName)
            End Set
        End Property

        Public Property M_CompMR_F() As String
            Get
                Return GetFieldString(Me(dt760_088.M_CompMR_FColumn), dt760_088.M_CompMR_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.M_CompMR_FColumn), value, dt760_088.M_CompMR_FColumn.ColumnName)
            End Set
        End Property

        Public Property M_CompMX_F() As String
            Get
                Return GetFieldString(Me(dt760_088.M_CompMX_FColumn), dt760_088.M_CompMX_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.M_CompMX_FColumn), value, dt760_088.M_CompMX_FColumn.ColumnName)
            End Set
        End Property

        Public Property M_CompCN_F() As String
            Get
                Return GetFieldString(Me(dt760_088.M_CompCN_FColumn), dt760_088.M_CompCN_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.M_CompCN_FColumn), value, dt760_088.M_CompCN_FColumn.ColumnName)
            End Set
        End Property

        Public Property M_CompCS_F() As String
            Get
                Return GetFieldString(Me(dt760_088.M_CompCS_FColumn), dt760_088.M_CompCS_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.M_CompCS_FColumn), value, dt760_088.M_CompCS_FColumn.ColumnName)
            End Set
        End Property

        Public Property M_CompNE_F() As String
            Get
                Return GetFieldString(Me(dt760_088.M_CompNE_FColumn), dt760_088.M_CompNE_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.M_CompNE_FColumn), value, dt760_088.M_CompNE_FColumn.ColumnName)
            End Set
        End Property

        Public Property M_CompNC_F() As String
            Get
                Return GetFieldString(Me(dt760_088.M_CompNC_FColumn), dt760_088.M_CompNC_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.M_CompNC_FColumn), value, dt760_088.M_CompNC_FColumn.ColumnName)
            End Set
        End Property

        Public Property M_CompCC_F() As String
            Get
                Return GetFieldString(Me(dt760_088.M_CompCC_FColumn), dt760_088.M_CompCC_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.M_CompCC_FColumn), value, dt760_088.M_CompCC_FColumn.ColumnName)
            End Set
        End Property

        Public Property M_CompCK_F() As String
            Get
                Return GetFieldString(Me(dt760_088.M_CompCK_FColumn), dt760_088.M_CompCK_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.M_CompCK_FColumn), value, dt760_088.M_CompCK_FColumn.ColumnName)
            End Set
        End Property

        Public Property M_CompME_F() As String
            Get
                Return GetFieldString(Me(dt760_088.M_CompME_FColumn), dt760_088.M_CompME_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.M_CompME_FColumn), value, dt760_088.M_CompME_FColumn.ColumnName)
            End Set
        End Property

        Public Property M_CompMC_F() As String
            Get
                Return GetFieldString(Me(dt760_088.M_CompMC_FColumn), dt760_088.M_CompMC_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.M_CompMC_FColumn), value, dt760_088.M_CompMC_FColumn.ColumnName)
            End Set
        End Property

        Public Property M_CompNI_F() As String
            Get
                Return GetFieldString(Me(dt760_088.M_CompNI_FColumn), dt760_088.M_CompNI_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.M_CompNI_FColumn), value, dt760_088.M_CompNI_FColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' One of the two Short properties. Its getter goes through GetFieldShort instead of
        ''' GetFieldString, so turning the stored object into a Short is left to that helper.
        ''' </summary>
        Public Property NumIntSTS() As Short
            Get
                Return GetFieldShort(Me(dt760_088.NumIntSTSColumn), dt760_088.NumIntSTSColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' No range check happens here: any Short, negatives included, goes straight to
                ' SetField, unlike the Presenta setter further down.
                SetField(Me(dt760_088.NumIntSTSColumn), value, dt760_088.NumIntSTSColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' BarAttest and BarAttestIRAP are separate columns, and writing one never touches the
        ''' other.
        ''' </summary>
        Public Property BarAttest() As String
            Get
                Return GetFieldString(Me(dt760_088.BarAttestColumn), dt760_088.BarAttestColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.BarAttestColumn), value, dt760_088.BarAttestColumn.ColumnName)
            End Set
        End Property

        Public Property BarAttestIRAP() As String
            Get
                Return GetFieldString(Me(dt760_088.BarAttestIRAPColumn), dt760_088.BarAttestIRAPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.BarAttestIRAPColumn), value, dt760_088.BarAttestIRAPColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' InvioAvviso, InvioAltreCom, RicezAvviso and RicezAltreCom are independent String
        ''' columns. No setter here keeps them consistent with one another.
        ''' </summary>
        Public Property InvioAvviso() As String
            Get
                Return GetFieldString(Me(dt760_088.InvioAvvisoColumn), dt760_088.InvioAvvisoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.InvioAvvisoColumn), value, dt760_088.InvioAvvisoColumn.ColumnName)
            End Set
        End Property

        Public Property InvioAltreCom() As String
            Get
                Return GetFieldString(Me(dt760_088.InvioAltreComColumn), dt760_088.InvioAltreComColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.InvioAltreComColumn), value, dt760_088.InvioAltreComColumn.ColumnName)
            End Set
        End Property

        Public Property RicezAvviso() As String
            Get
                Return GetFieldString(Me(dt760_088.RicezAvvisoColumn), dt760_088.RicezAvvisoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.RicezAvvisoColumn), value, dt760_088.RicezAvvisoColumn.ColumnName)
            End Set
        End Property

        Public Property RicezAltreCom() As String
            Get
                Return GetFieldString(Me(dt760_088.RicezAltreComColumn), dt760_088.RicezAltreComColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.RicezAltreComColumn), value, dt760_088.RicezAltreComColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VistoConf, CerTrib and ScritCont follow the same unchecked pass-through, so any text,
        ''' including an empty string, is stored as given.
        ''' </summary>
        Public Property VistoConf() As String
            Get
                Return GetFieldString(Me(dt760_088.VistoConfColumn), dt760_088.VistoConfColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.VistoConfColumn), value, dt760_088.VistoConfColumn.ColumnName)
            End Set
        End Property

        Public Property CerTrib() As String
            Get
                Return GetFieldString(Me(dt760_088.CerTribColumn), dt760_088.CerTribColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.CerTribColumn), value, dt760_088.CerTribColumn.ColumnName)
            End Set
        End Property

        Public Property ScritCont() As String
            Get
                Return GetFieldString(Me(dt760_088.ScritContColumn), dt760_088.ScritContColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ScritContColumn), value, dt760_088.ScritContColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The only property whose setter filters values. Its getter does no such check, so a
        ''' stored value outside 0 to 4 that was loaded by other means is returned unchanged.
        ''' </summary>
        Public Property Presenta() As Short
            Get
                Return GetFieldShort(Me(dt760_088.PresentaColumn), dt760_088.PresentaColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' value.ToString gives decimal digits, with a leading minus for negatives, and
                ' Contains does a substring search on the literal. For 3 the text "3" is found and
                ' the write goes ahead. For 5, -1 or 12 the text is absent, because every digit in
                ' the literal is separated by a bar and there is no minus sign, so exactly 0
                ' through 4 pass. When extending the set, remember that substring matching means
                ' adding 56 would also let 5 and 6 through.
                If Not "0|1|2|3|4".Contains(value.ToString) Then
                    ' A refused value raises no exception. The user gets a modal message box and
                    ' the column keeps bridator previous value, so the caller cannot tell from the
                    ' setter alone whether the write took place.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Presenta della tabella 760_088", value.ToString))
                Else
                    ' Reached only for 0 to 4, and from here it makes the same SetField call as
                    ' the unchecked setters.
                    SetField(Me(dt760_088.PresentaColumn), value, dt760_088.PresentaColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' DatConsegna is held as a String. This accessor does no parsing or format check, so any
        ''' text reaches SetField and comes back as stored.
        ''' </summary>
        Public Property DatConsegna() As String
            Get
                Return GetFieldString(Me(dt760_088.DatConsegnaColumn), dt760_088.DatConsegnaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.DatConsegnaColumn), value, dt760_088.DatConsegnaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumProtTel1 and NumProtTel2 are distinct columns with identical accessors. Neither
        ''' setter compares its value with the other's, so the same text can be written to both.
        ''' </summary>
        Public Property NumProtTel1() As String
            Get
                Return GetFieldString(Me(dt760_088.NumProtTel1Column), dt760_088.NumProtTel1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.NumProtTel1Column), value, dt760_088.NumProtTel1Column.ColumnName)
            End Set
        End Property

        Public Property NumProtTel2() As String
            Get
                Return GetFieldString(Me(dt760_088.NumProtTel2Column), dt760_088.NumProtTel2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.NumProtTel2Column), value, dt760_088.NumProtTel2Column.ColumnName)
            End Set
        End Property
#End Region

    End Class

End Class
