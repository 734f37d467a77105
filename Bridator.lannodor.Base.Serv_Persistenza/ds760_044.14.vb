' Adds typed accessors to the row class of the ds760_044 dataset, so callers read and write each
' column of the dt760_044 table by property name instead of by column lookup. Every accessor takes
' its column object from dt760_044, gets the current cell with Me(column), and passes that cell
' and the column's name to a DataRowBase helper: GetFieldlong or GetFieldString to read, SetField
' to write. Most Long columns have two forms: a read/write property that always passes False as
' the bolNegative flag, and a read-only overload that takes the flag from the caller. Both classes
' are Partial, so these members merge with any other declarations of the same classes at compile
' time.
Imports Microsoft.VisualBasic
Imports System


Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_044
    Inherits DataSetBase

    Partial Public Class _760_044Row
        Inherits DataRowBase



        ''' <summary>
        ''' The getter always passes False for bolNegative, so row.AV_ImpSostC1 and
        ''' row.AV_ImpSostC1(False) return the same value. The setter does no range check of its
        ''' own, so any validation of the Long depends on SetField.
        ''' </summary>
        Public Property AV_ImpSostC1() As Long
            Get
                ' The column name goes along with the cell value so GetFieldlong knows which field
                ' it is converting. The column is read from dt760_044 on every call, so these
                ' accessors keep no cached copy of it.
                Return GetFieldlong(Me(dt760_044.AV_ImpSostC1Column), dt760_044.AV_ImpSostC1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField gets the cell's current contents, the new value and the column name, in
                ' that order. Every setter in this class uses this order, so a change to
                ' SetField's signature means editing each of them.
                SetField(Me(dt760_044.AV_ImpSostC1Column), value, dt760_044.AV_ImpSostC1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB picks this overload by its argument list, so a caller writes AV_ImpSostC1(True) to
        ''' read with the flag set. It has no setter, so every write to this column goes through the
        ''' parameterless form above.
        ''' </summary>
        Public ReadOnly Property AV_ImpSostC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.AV_ImpSostC1Column), dt760_044.AV_ImpSostC1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pair pattern as AV_ImpSostC1 but a separate column. A value written here is not
        ''' copied into AV_ImpSostC1, and the reverse is also true.
        ''' </summary>
        Public Property AV_ImpSostTrust() As Long
            Get
                Return GetFieldlong(Me(dt760_044.AV_ImpSostTrustColumn), dt760_044.AV_ImpSostTrustColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_044.AV_ImpSostTrustColumn), value, dt760_044.AV_ImpSostTrustColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AV_ImpSostTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.AV_ImpSostTrustColumn), dt760_044.AV_ImpSostTrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is the only String column in the row. It reads through GetFieldString, which takes
        ''' no bolNegative flag, so it has no overloaded read-only form. The setter passes the
        ''' String to the same SetField that the Long setters use.
        ''' </summary>
        Public Property InsusRimanenze() As String
            Get
                ' Unlike the Long getters, this one passes only the cell and the column name, with
                ' no third argument.
                Return GetFieldString(Me(dt760_044.InsusRimanenzeColumn), dt760_044.InsusRimanenzeColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_044.InsusRimanenzeColumn), value, dt760_044.InsusRimanenzeColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' RimFinaliArt92, RimFinaliArt93 and RimFinaliArt94 are three separate columns with
        ''' identical accessor pairs. Setting one leaves the other two unchanged.
        ''' </summary>
        Public Property RimFinaliArt92() As Long
            Get
                Return GetFieldlong(Me(dt760_044.RimFinaliArt92Column), dt760_044.RimFinaliArt92Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_044.RimFinaliArt92Column), value, dt760_044.RimFinaliArt92Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Returns what GetFieldlong makes of the same stored cell with the caller's flag. The flag
        ''' only affects how the value is read and is never stored, so it changes nothing in the
        ''' row.
        ''' </summary>
        Public ReadOnly Property RimFinaliArt92(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.RimFinaliArt92Column), dt760_044.RimFinaliArt92Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RimFinaliArt93() As Long
            Get
                Return GetFieldlong(Me(dt760_044.RimFinaliArt93Column), dt760_044.RimFinaliArt93Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_044.RimFinaliArt93Column), value, dt760_044.RimFinaliArt93Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RimFinaliArt93(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.RimFinaliArt93Column), dt760_044.RimFinaliArt93Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RimFinaliArt94() As Long
            Get
                Return GetFieldlong(Me(dt760_044.RimFinaliArt94Column), dt760_044.RimFinaliArt94Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_044.RimFinaliArt94Column), value, dt760_044.RimFinaliArt94Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RimFinaliArt94(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.RimFinaliArt94Column), dt760_044.RimFinaliArt94Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Stored in its own column like the three RimFinaliArt columns. None of these accessors
        ''' adds the four together, so any total must be computed and written by the caller.
        ''' </summary>
        Public Property RimFinAggi() As Long
            Get
                Return GetFieldlong(Me(dt760_044.RimFinAggiColumn), dt760_044.RimFinAggiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_044.RimFinAggiColumn), value, dt760_044.RimFinAggiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RimFinAggi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.RimFinAggiColumn), dt760_044.RimFinAggiColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Returns the stored value as it is. No subtraction happens on read, so the column holds
        ''' whatever value was last assigned through the setter.
        ''' </summary>
        Public Property DifferenzaIres() As Long
            Get
                Return GetFieldlong(Me(dt760_044.DifferenzaIresColumn), dt760_044.DifferenzaIresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_044.DifferenzaIresColumn), value, dt760_044.DifferenzaIresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DifferenzaIres(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.DifferenzaIresColumn), dt760_044.DifferenzaIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' A separate column from DifferenzaIres. Writing DedCarbIres does not recalculate
        ''' DifferenzaIres or DifferenzaRid_Ires.
        ''' </summary>
        Public Property DedCarbIres() As Long
            Get
                Return GetFieldlong(Me(dt760_044.DedCarbIresColumn), dt760_044.DedCarbIresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_044.DedCarbIresColumn), value, dt760_044.DedCarbIresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DedCarbIres(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.DedCarbIresColumn), dt760_044.DedCarbIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Stored independently of DifferenzaIres. Setting DifferenzaIres does not change this
        ''' column.
        ''' </summary>
        Public Property DifferenzaRid_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_044.DifferenzaRid_IresColumn), dt760_044.DifferenzaRid_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_044.DifferenzaRid_IresColumn), value, dt760_044.DifferenzaRid_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DifferenzaRid_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.DifferenzaRid_IresColumn), dt760_044.DifferenzaRid_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' A component column. Writing it leaves ReddPart_TOT_Ires as it was, because no accessor
        ''' here keeps the total in step with its parts.
        ''' </summary>
        Public Property ReddPart_c3_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_044.ReddPart_c3_IresColumn), dt760_044.ReddPart_c3_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_044.ReddPart_c3_IresColumn), value, dt760_044.ReddPart_c3_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddPart_c3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.ReddPart_c3_IresColumn), dt760_044.ReddPart_c3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The total is kept as its own stored value, not summed from other columns when read. For
        ''' example, setting ReddPart_c3_Ires to 500 leaves this getter returning the previously
        ''' stored total.
        ''' </summary>
        Public Property ReddPart_TOT_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_044.ReddPart_TOT_IresColumn), dt760_044.ReddPart_TOT_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_044.ReddPart_TOT_IresColumn), value, dt760_044.ReddPart_TOT_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddPart_TOT_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.ReddPart_TOT_IresColumn), dt760_044.ReddPart_TOT_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' PerdPart_TOT_Ires has bridator own column, separate from ReddPart_TOT_Ires. Setting one
        ''' never updates the other.
        ''' </summary>
        Public Property PerdPart_TOT_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_044.PerdPart_TOT_IresColumn), dt760_044.PerdPart_TOT_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_044.PerdPart_TOT_IresColumn), value, dt760_044.PerdPart_TOT_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdPart_TOT_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.PerdPart_TOT_IresColumn), dt760_044.PerdPart_TOT_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' PerditeNoComp_Ires, PerdNoCompIll_Ires, PerdNoCompPN_Ires and PerdNoCompPNIll_Ires are
        ''' four separate columns with the same pair pattern. None of them is derived from another.
        ''' </summary>
        Public Property PerditeNoComp_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_044.PerditeNoComp_IresColumn), dt760_044.PerditeNoComp_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_044.PerditeNoComp_IresColumn), value, dt760_044.PerditeNoComp_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerditeNoComp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.PerditeNoComp_IresColumn), dt760_044.PerditeNoComp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Read/write form with the flag fixed to False. Code that needs the flag set must call the
        ''' read-only overload that follows.
        ''' </summary>
        Public Property ReddLordo_c2_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_044.ReddLordo_c2_IresColumn), dt760_044.ReddLordo_c2_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_044.ReddLordo_c2_IresColumn), value, dt760_044.ReddLordo_c2_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddLordo_c2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.ReddLordo_c2_IresColumn), dt760_044.ReddLordo_c2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Has its own column. Writing PerditeNoComp_Ires or PerdNoCompPN_Ires does not change this
        ''' value.
        ''' </summary>
        Public Property PerdNoCompIll_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_044.PerdNoCompIll_IresColumn), dt760_044.PerdNoCompIll_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_044.PerdNoCompIll_IresColumn), value, dt760_044.PerdNoCompIll_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdNoCompIll_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.PerdNoCompIll_IresColumn), dt760_044.PerdNoCompIll_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same accessor pattern as the other PerdNoComp columns. The getter passes False as the
        ''' flag, and the setter passes the Long to SetField unchanged.
        ''' </summary>
        Public Property PerdNoCompPN_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_044.PerdNoCompPN_IresColumn), dt760_044.PerdNoCompPN_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_044.PerdNoCompPN_IresColumn), value, dt760_044.PerdNoCompPN_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdNoCompPN_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.PerdNoCompPN_IresColumn), dt760_044.PerdNoCompPN_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Has its own column, separate from both PerdNoCompIll_Ires and PerdNoCompPN_Ires, so
        ''' every one of these values has to be written explicitly.
        ''' </summary>
        Public Property PerdNoCompPNIll_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_044.PerdNoCompPNIll_IresColumn), dt760_044.PerdNoCompPNIll_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_044.PerdNoCompPNIll_IresColumn), value, dt760_044.PerdNoCompPNIll_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdNoCompPNIll_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.PerdNoCompPNIll_IresColumn), dt760_044.PerdNoCompPNIll_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Has only the read/write form and no bolNegative overload, so ErogLib_c2_Ires(True) does
        ''' not compile and every read of this column passes False.
        ''' </summary>
        Public Property ErogLib_c2_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_044.ErogLib_c2_IresColumn), dt760_044.ErogLib_c2_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Like every setter in this class, it hands the current cell, the new Long and the
                ' column name to SetField, so whatever SetField does on assignment applies here as
                ' well.
                SetField(Me(dt760_044.ErogLib_c2_IresColumn), value, dt760_044.ErogLib_c2_IresColumn.ColumnName)
            End Set
        End Property

    End Class ' _760_044Row


End Class
