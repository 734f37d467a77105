' Exposes typed properties over the columns of one BIL_001 data row in the partial nested row
' class of the dataset. Each getter reads the cell with Me.Item on a column object held by the
' row's dtBIL_001 table and hands it, with the column name, to a DataRowBase helper. String
' columns go through GetFieldString and Short columns through GetFieldShort. Every setter passes
' the current cell, the new value and the column name to the generic SetField of the matching
' type. TipoDich is the only property in this file that checks the incoming value before it calls
' SetField.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

#Region "Nested Classes"

    Partial Public Class _BIL_001Row
        Inherits DataRowBase

#Region "Property"
        ''' <summary>
        ''' The column object comes from dtBIL_001 on each call, so the property follows whatever
        ''' table instance the row currently reports. No column index is cached in the row.
        ''' </summary>
        Public Property Denom1() As String
            Get
                ' The raw cell value and the column name both go to GetFieldString. Any handling
                ' of null or missing data is left to that base helper, not to this property.
                Return MyBase.GetFieldString(Me.Item(Me.dtBIL_001.Denom1Column), Me.dtBIL_001.Denom1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' SetField receives the current cell content as its first argument and the new
                ' value as its second. Any comparison or change tracking between the two therefore
                ' happens in the base class, not here.
                MyBase.SetField(Of String)(Me.Item(Me.dtBIL_001.Denom1Column), value, Me.dtBIL_001.Denom1Column.ColumnName)
            End Set
        End Property
        Public Property Filler01() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dtBIL_001.Filler01Column), Me.dtBIL_001.Filler01Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me.Item(Me.dtBIL_001.Filler01Column), value, Me.dtBIL_001.Filler01Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Short-typed columns read through GetFieldShort instead of GetFieldString. The same
        ''' pattern of cell, column and name is used, so a schema type change means switching both
        ''' the helper and the property type.
        ''' </summary>
        Public Property ReddIrap() As Short
            Get
                ' The value is returned as a Short, so callers never see the raw object stored in
                ' the cell.
                Return MyBase.GetFieldShort(Me.Item(Me.dtBIL_001.ReddIrapColumn), Me.dtBIL_001.ReddIrapColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Of Short)(Me.Item(Me.dtBIL_001.ReddIrapColumn), value, Me.dtBIL_001.ReddIrapColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Of the Short columns in this file, only this one has its setter guarded. The getter
        ''' returns whatever the cell holds, including values written by other code paths.
        ''' </summary>
        Public Property TipoDich() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(Me.dtBIL_001.TipoDichColumn), Me.dtBIL_001.TipoDichColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The test is a substring search on the text of the value, not a numeric
                ' comparison. For example, 3 becomes "3", which is found, so the value is written.
                ' 7 becomes "7", which is absent, so it is rejected. 12 becomes "12", which does
                ' not occur because the digits are split by "|", so it is rejected too. -1 becomes
                ' "-1" and fails in the same way. Only 0 through 5 pass.
                If Not ("0|1|2|3|4|5").Contains(value.ToString) Then
                    ' A rejected value only raises a modal box and does not throw. The caller
                    ' cannot tell that the assignment failed, and the column keeps bridator previous
                    ' value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoDich della tabella BIL_001", value.ToString))
                Else
                    ' Only accepted values reach this write, so the column is changed only on this
                    ' branch.
                    MyBase.SetField(Of Short)(Me.Item(Me.dtBIL_001.TipoDichColumn), value, Me.dtBIL_001.TipoDichColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Unlike TipoDich, this setter writes any Short without a range test. It relies on
        ''' whatever SetField or the table schema enforce.
        ''' </summary>
        Public Property TipoDichIrap() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(Me.dtBIL_001.TipoDichIrapColumn), Me.dtBIL_001.TipoDichIrapColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Of Short)(Me.Item(Me.dtBIL_001.TipoDichIrapColumn), value, Me.dtBIL_001.TipoDichIrapColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same unguarded Short pattern as TipoDichIrap, keyed on TipoDichCNMColumn.
        ''' </summary>
        Public Property TipoDichCNM() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(Me.dtBIL_001.TipoDichCNMColumn), Me.dtBIL_001.TipoDichCNMColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Of Short)(Me.Item(Me.dtBIL_001.TipoDichCNMColumn), value, Me.dtBIL_001.TipoDichCNMColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Reads and writes TipoDichSemp770Column with the Short helpers. There is no allowed-value
        ''' list like the one on TipoDich.
        ''' </summary>
        Public Property TipoDichSemp770() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(Me.dtBIL_001.TipoDichSemp770Column), Me.dtBIL_001.TipoDichSemp770Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Of Short)(Me.Item(Me.dtBIL_001.TipoDichSemp770Column), value, Me.dtBIL_001.TipoDichSemp770Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' String column handled by the GetFieldString and SetField(Of String) pair. Content and
        ''' length are passed through unchanged by this property.
        ''' </summary>
        Public Property CorrIntParz770() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dtBIL_001.CorrIntParz770Column), Me.dtBIL_001.CorrIntParz770Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me.Item(Me.dtBIL_001.CorrIntParz770Column), value, Me.dtBIL_001.CorrIntParz770Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ImpDal and ImpAl are separate String columns. Nothing in this class compares the two
        ''' values or enforces an order between them.
        ''' </summary>
        Public Property ImpDal() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dtBIL_001.ImpDalColumn), Me.dtBIL_001.ImpDalColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me.Item(Me.dtBIL_001.ImpDalColumn), value, Me.dtBIL_001.ImpDalColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Written independently of ImpDal, so a caller that needs both set must assign each one.
        ''' </summary>
        Public Property ImpAl() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dtBIL_001.ImpAlColumn), Me.dtBIL_001.ImpAlColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me.Item(Me.dtBIL_001.ImpAlColumn), value, Me.dtBIL_001.ImpAlColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Stored as a String even though only a flag might be expected. Callers read and write
        ''' text, not a Boolean.
        ''' </summary>
        Public Property Simulazione() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dtBIL_001.SimulazioneColumn), Me.dtBIL_001.SimulazioneColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me.Item(Me.dtBIL_001.SimulazioneColumn), value, Me.dtBIL_001.SimulazioneColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The three PrgTipoDich properties are plain Short accessors. Setting one does not touch
        ''' TipoDichCNM, TipoDichIrap or any other column.
        ''' </summary>
        Public Property PrgTipoDichCNM() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(Me.dtBIL_001.PrgTipoDichCNMColumn), Me.dtBIL_001.PrgTipoDichCNMColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Of Short)(Me.Item(Me.dtBIL_001.PrgTipoDichCNMColumn), value, Me.dtBIL_001.PrgTipoDichCNMColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Keyed on PrgTipoDichIrapColumn. It follows the same read and write path as
        ''' PrgTipoDichCNM.
        ''' </summary>
        Public Property PrgTipoDichIrap() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(Me.dtBIL_001.PrgTipoDichIrapColumn), Me.dtBIL_001.PrgTipoDichIrapColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Of Short)(Me.Item(Me.dtBIL_001.PrgTipoDichIrapColumn), value, Me.dtBIL_001.PrgTipoDichIrapColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Keyed on PrgTipoDichRedColumn. There is no range check before SetField.
        ''' </summary>
        Public Property PrgTipoDichRed() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(Me.dtBIL_001.PrgTipoDichRedColumn), Me.dtBIL_001.PrgTipoDichRedColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Of Short)(Me.Item(Me.dtBIL_001.PrgTipoDichRedColumn), value, Me.dtBIL_001.PrgTipoDichRedColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' DatVarOmn and OraVarOmn are held as Strings, not as DateTime. Any format is whatever the
        ''' caller supplies, with no parsing in this class.
        ''' </summary>
        Public Property DatVarOmn() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dtBIL_001.DatVarOmnColumn), Me.dtBIL_001.DatVarOmnColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me.Item(Me.dtBIL_001.DatVarOmnColumn), value, Me.dtBIL_001.DatVarOmnColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Independent of DatVarOmn. Updating one does not update the other.
        ''' </summary>
        Public Property OraVarOmn() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dtBIL_001.OraVarOmnColumn), Me.dtBIL_001.OraVarOmnColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me.Item(Me.dtBIL_001.OraVarOmnColumn), value, Me.dtBIL_001.OraVarOmnColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CodAnag and NoGestAnag are separate String columns. No rule between them is applied
        ''' here.
        ''' </summary>
        Public Property CodAnag() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dtBIL_001.CodAnagColumn), Me.dtBIL_001.CodAnagColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me.Item(Me.dtBIL_001.CodAnagColumn), value, Me.dtBIL_001.CodAnagColumn.ColumnName)
            End Set
        End Property
        Public Property NoGestAnag() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dtBIL_001.NoGestAnagColumn), Me.dtBIL_001.NoGestAnagColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me.Item(Me.dtBIL_001.NoGestAnagColumn), value, Me.dtBIL_001.NoGestAnagColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CodComLeg and ComLeg are stored in separate columns. Assigning one leaves the other
        ''' unchanged, so keeping them consistent is up to the caller.
        ''' </summary>
        Public Property CodComLeg() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dtBIL_001.CodComLegColumn), Me.dtBIL_001.CodComLegColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me.Item(Me.dtBIL_001.CodComLegColumn), value, Me.dtBIL_001.CodComLegColumn.ColumnName)
            End Set
        End Property
        Public Property ComLeg() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dtBIL_001.ComLegColumn), Me.dtBIL_001.ComLegColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me.Item(Me.dtBIL_001.ComLegColumn), value, Me.dtBIL_001.ComLegColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ProLeg, IndLeg and CapLeg each map to their own String column through the same helper
        ''' pair.
        ''' </summary>
        Public Property ProLeg() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dtBIL_001.ProLegColumn), Me.dtBIL_001.ProLegColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me.Item(Me.dtBIL_001.ProLegColumn), value, Me.dtBIL_001.ProLegColumn.ColumnName)
            End Set
        End Property
        Public Property IndLeg() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dtBIL_001.IndLegColumn), Me.dtBIL_001.IndLegColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me.Item(Me.dtBIL_001.IndLegColumn), value, Me.dtBIL_001.IndLegColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Kept as a String, so leading zeros in the stored text survive the round trip through
        ''' this property.
        ''' </summary>
        Public Property CapLeg() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dtBIL_001.CapLegColumn), Me.dtBIL_001.CapLegColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me.Item(Me.dtBIL_001.CapLegColumn), value, Me.dtBIL_001.CapLegColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' PreTel and NumTel are separate columns. Nothing here joins or checks them together.
        ''' </summary>
        Public Property PreTel() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dtBIL_001.PreTelColumn), Me.dtBIL_001.PreTelColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me.Item(Me.dtBIL_001.PreTelColumn), value, Me.dtBIL_001.PreTelColumn.ColumnName)
            End Set
        End Property
        Public Property NumTel() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dtBIL_001.NumTelColumn), Me.dtBIL_001.NumTelColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me.Item(Me.dtBIL_001.NumTelColumn), value, Me.dtBIL_001.NumTelColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CodPro1 and DesPro1 are written independently. Setting one does not look up or fill in
        ''' the other.
        ''' </summary>
        Public Property CodPro1() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dtBIL_001.CodPro1Column), Me.dtBIL_001.CodPro1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me.Item(Me.dtBIL_001.CodPro1Column), value, Me.dtBIL_001.CodPro1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Last accessor in this block. It uses the same String pattern as the other text columns,
        ''' keyed on DesPro1Column.
        ''' </summary>
        Public Property DesPro1() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dtBIL_001.DesPro1Column), Me.dtBIL_001.DesPro1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me.Item(Me.dtBIL_001.DesPro1Column), value, Me.dtBIL_001.DesPro1Column.ColumnName)
            End Set
        End Property
#End Region

    End Class

#End Region

End Class
