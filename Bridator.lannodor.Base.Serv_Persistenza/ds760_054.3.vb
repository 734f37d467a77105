' Typed row and table members over a data table holding one record per combination of three text
' keys, with text flags, text change date and time, a 0/1 code and two series of Long totals. The
' table finds a row by its composite key. Each row keeps a reference to its own typed table, so
' every accessor reaches its DataColumn directly. Every accessor passes the stored value and the
' column name to base-class helpers that convert on read and store on write. Each Long total has a
' read/write property and a read-only overload taking a Boolean that is forwarded to the base
' reader.
Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.Framework.Base.Serv_DefBase.ClsComboEnum

Imports System.ComponentModel

Partial Public Class ds760_054
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Public Partial Class _760_054DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' DataRowCollection.Find matches the array against the table's primary key column by
        ''' column, so the table's key must be exactly these three columns in this order; it returns
        ''' Nothing when no row matches, which the cast passes on, and it throws
        ''' MissingPrimaryKeyException if the table has no key.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_054Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_054Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_054Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Friend, so rows come only from the table's own row creation, which supplies the
        ''' DataRowBuilder; the cached table below must be set before any accessor runs.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The typed table is cached once here so every accessor can reach bridator column objects
            ' without casting Me.Table again.
            Me.dt760_054 = CType(Me.Table, _760_054DataTable)
        End Sub

        ''' <summary>
        ''' Reads go through GetFieldString with the raw column value and the column name, so
        ''' conversion of the stored value, including DBNull, is left to the base helper rather than
        ''' done here.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(dt760_054.FLAGColumn), dt760_054.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_054.FLAGColumn), value, dt760_054.FLAGColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The change date is stored as text. Bridator format is not checked here, so any string is
        ''' accepted.
        ''' </summary>
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_054.DatVarColumn), dt760_054.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_054.DatVarColumn), value, dt760_054.DatVarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The time is a separate text column next to DatVar; the two are never combined or checked
        ''' against each other, so a caller can change one without the other.
        ''' </summary>
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_054.OraVarColumn), dt760_054.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_054.OraVarColumn), value, dt760_054.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dt760_054.FlagEditColumn), dt760_054.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_054.FlagEditColumn), value, dt760_054.FlagEditColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' First part of the composite key, so after this value changes FindByKey must be given the
        ''' new value to reach the row.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(dt760_054.ChiavePadreColumn), dt760_054.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_054.ChiavePadreColumn), value, dt760_054.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Second part of the composite key; as with ChiavePadre, FindByKey must be called with the
        ''' current value to find the row.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_054.ChiaveCustomColumn), dt760_054.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_054.ChiaveCustomColumn), value, dt760_054.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Calc_H is the only field here whose setter limits bridator values. Every other setter stores
        ''' what it is given.
        ''' </summary>
        Public Property Calc_H() As Short
            Get
                ' Read through GetFieldShort, so what the row already holds is returned as stored,
                ' even if it was loaded from the data source with a value outside 0 and 1.
                Return Me.GetFieldShort(Me(dt760_054.Calc_HColumn), dt760_054.Calc_HColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The check is a substring test on the text form, but a Short's text is only
                ' digits with an optional minus, so only 0 and 1 pass. A value such as 10 or -1
                ' fails because bridator text is not part of "0|1".
                If Not "0|1".Contains(value.ToString) Then
                    ' A rejected value raises no exception: a modal message naming the value and
                    ' the column is shown, and the caller gets control back only after it is
                    ' dismissed.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_H della tabella 760_054", value.ToString))
                    ' Leaving here skips SetField, so the column keeps its previous value and
                    ' nothing tells the calling code that the assignment was refused.
                    Exit Property
                End If
                ' Reached only for 0 or 1.
                Me.SetField(Me(dt760_054.Calc_HColumn), value, dt760_054.Calc_HColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The plain getter always passes False as the last argument, so TotMin_I returns the same
        ''' as TotMin_I(False); every total below follows the same pattern.
        ''' </summary>
        Public Property TotMin_I() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_054.TotMin_IColumn), dt760_054.TotMin_IColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_054.TotMin_IColumn), value, dt760_054.TotMin_IColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload that passes the caller's flag unchanged to GetFieldlong, so the only
        ''' difference from the plain getter is that flag; it has no setter, so writes always go
        ''' through the parameterless property.
        ''' </summary>
        Public ReadOnly Property TotMin_I(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_054.TotMin_IColumn), dt760_054.TotMin_IColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pattern as TotMin_I: one column, a plain getter that passes False and a setter that
        ''' stores the value as given.
        ''' </summary>
        Public Property TotRedPart_I() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_054.TotRedPart_IColumn), dt760_054.TotRedPart_IColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_054.TotRedPart_IColumn), value, dt760_054.TotRedPart_IColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotRedPart_I(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_054.TotRedPart_IColumn), dt760_054.TotRedPart_IColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotPerPart_I() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_054.TotPerPart_IColumn), dt760_054.TotPerPart_IColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_054.TotPerPart_IColumn), value, dt760_054.TotPerPart_IColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotPerPart_I(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_054.TotPerPart_IColumn), dt760_054.TotPerPart_IColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotPerdIll_I() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_054.TotPerdIll_IColumn), dt760_054.TotPerdIll_IColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_054.TotPerdIll_IColumn), value, dt760_054.TotPerdIll_IColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotPerdIll_I(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_054.TotPerdIll_IColumn), dt760_054.TotPerdIll_IColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The setter stores any Long without a range or sign check, unlike Calc_H; for example, -5
        ''' reaches SetField unchanged.
        ''' </summary>
        Public Property TotSocSemp_I() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_054.TotSocSemp_IColumn), dt760_054.TotSocSemp_IColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_054.TotSocSemp_IColumn), value, dt760_054.TotSocSemp_IColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotSocSemp_I(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_054.TotSocSemp_IColumn), dt760_054.TotSocSemp_IColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotRit_I() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_054.TotRit_IColumn), dt760_054.TotRit_IColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_054.TotRit_IColumn), value, dt760_054.TotRit_IColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotRit_I(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_054.TotRit_IColumn), dt760_054.TotRit_IColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotCre_I() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_054.TotCre_IColumn), dt760_054.TotCre_IColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_054.TotCre_IColumn), value, dt760_054.TotCre_IColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotCre_I(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_054.TotCre_IColumn), dt760_054.TotCre_IColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotOrd_I() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_054.TotOrd_IColumn), dt760_054.TotOrd_IColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_054.TotOrd_IColumn), value, dt760_054.TotOrd_IColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotOrd_I(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_054.TotOrd_IColumn), dt760_054.TotOrd_IColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Like the other totals, this column is never derived from the rest; if it is meant to
        ''' agree with them, the caller must write it.
        ''' </summary>
        Public Property TotOne_I() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_054.TotOne_IColumn), dt760_054.TotOne_IColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_054.TotOne_IColumn), value, dt760_054.TotOne_IColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotOne_I(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_054.TotOne_IColumn), dt760_054.TotOne_IColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Last total of the first series; its overload below follows the same pattern.
        ''' </summary>
        Public Property TotImpEst_I() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_054.TotImpEst_IColumn), dt760_054.TotImpEst_IColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_054.TotImpEst_IColumn), value, dt760_054.TotImpEst_IColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotImpEst_I(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_054.TotImpEst_IColumn), dt760_054.TotImpEst_IColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The second series starts here. Bridator columns are separate from the _I series, so writing a
        ''' _II total never changes the matching _I total.
        ''' </summary>
        Public Property TotMin_II() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_054.TotMin_IIColumn), dt760_054.TotMin_IIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_054.TotMin_IIColumn), value, dt760_054.TotMin_IIColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The overload takes the same flag as in the first series, so callers reading both series
        ''' pass it in the same way.
        ''' </summary>
        Public ReadOnly Property TotMin_II(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_054.TotMin_IIColumn), dt760_054.TotMin_IIColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotRedPart_II() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_054.TotRedPart_IIColumn), dt760_054.TotRedPart_IIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_054.TotRedPart_IIColumn), value, dt760_054.TotRedPart_IIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotRedPart_II(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_054.TotRedPart_IIColumn), dt760_054.TotRedPart_IIColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotPerPart_II() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_054.TotPerPart_IIColumn), dt760_054.TotPerPart_IIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_054.TotPerPart_IIColumn), value, dt760_054.TotPerPart_IIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotPerPart_II(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_054.TotPerPart_IIColumn), dt760_054.TotPerPart_IIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Last total of the second series; as with the others, the plain getter passes False.
        ''' </summary>
        Public Property TotPerdIll_II() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_054.TotPerdIll_IIColumn), dt760_054.TotPerdIll_IIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_054.TotPerdIll_IIColumn), value, dt760_054.TotPerdIll_IIColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only like every overload here, so setting this total with a flag argument does not
        ''' compile.
        ''' </summary>
        Public ReadOnly Property TotPerdIll_II(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_054.TotPerdIll_IIColumn), dt760_054.TotPerdIll_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
