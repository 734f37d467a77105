' Gives the typed row of the ds760_140 dataset Long-typed read and write access to its PN7, PN8
' and PN9 columns, so callers work with properties instead of raw cells. Every getter passes the
' base method GetFieldlong three things: the raw cell from the row indexer, the column name and a
' Boolean flag. Every setter passes SetField the current cell, the new Long and the column name.
' All columns are reached through column objects exposed by dt760_140, so this row and that table
' must agree on the set of columns. Most columns come in pairs: a read/write property that always
' passes False as the flag, and a read-only overload that lets the caller choose it.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_140
    Inherits DataSetBase

    Partial Public Class _760_140Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read/write accessor for the PN7 QuoRH column. Reading it makes the same call as the
        ''' overload below with bolNegative set to False, so PN7_E_QuoRH and PN7_E_QuoRH(False)
        ''' return the same value.
        ''' </summary>
        Public Property PN7_E_QuoRH() As Long
            Get
                ' Me(column) uses the DataRow indexer to fetch the raw cell, which is DBNull.Value
                ' when the cell is empty. GetFieldlong receives that object with the column name
                ' and returns a Long.
                Return GetFieldlong(Me(dt760_140.PN7_E_QuoRHColumn), dt760_140.PN7_E_QuoRHColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField gets the cell's current content first, then the new Long, then the
                ' column name. All three must name the same column, or one column's content would
                ' be paired with another column's name.
                SetField(Me(dt760_140.PN7_E_QuoRHColumn), value, dt760_140.PN7_E_QuoRHColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is told apart only by its Boolean parameter and has no setter. An
        ''' assignment such as PN7_E_QuoRH(True) = x does not compile, so callers must assign
        ''' through the parameterless form.
        ''' </summary>
        Public ReadOnly Property PN7_E_QuoRH(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is passed unchanged as GetFieldlong's third argument, and this
                ' overload adds no logic of its own. Any difference from the plain getter
                ' therefore comes entirely from how GetFieldlong treats the flag.
                Return GetFieldlong(Me(dt760_140.PN7_E_QuoRHColumn), dt760_140.PN7_E_QuoRHColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The PN8 group starts here. Every member repeats the same getter, setter and
        ''' flagged-getter pattern and differs only in which dt760_140 column it names.
        ''' </summary>
        Public Property PN8_E_daRC() As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN8_E_daRCColumn), dt760_140.PN8_E_daRCColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_140.PN8_E_daRCColumn), value, dt760_140.PN8_E_daRCColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with the other flagged readers, PN8_E_daRC(False) makes exactly the call the plain
        ''' getter makes.
        ''' </summary>
        Public ReadOnly Property PN8_E_daRC(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN8_E_daRCColumn), dt760_140.PN8_E_daRCColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' To add a column, copy a block like this one. The copy must change the column reference
        ''' in the getter, the setter and the flagged reader alike, because nothing here ties a
        ''' property's name to its column.
        ''' </summary>
        Public Property PN8_E_daRD() As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN8_E_daRDColumn), dt760_140.PN8_E_daRDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_140.PN8_E_daRDColumn), value, dt760_140.PN8_E_daRDColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN8_E_daRD(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN8_E_daRDColumn), dt760_140.PN8_E_daRDColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pattern, bound to the daRE column in both the read/write and the flagged forms.
        ''' </summary>
        Public Property PN8_E_daRE() As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN8_E_daREColumn), dt760_140.PN8_E_daREColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_140.PN8_E_daREColumn), value, dt760_140.PN8_E_daREColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN8_E_daRE(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN8_E_daREColumn), dt760_140.PN8_E_daREColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pattern for daRF. Its PN9 namesake further down is a separate column with its own
        ''' accessors.
        ''' </summary>
        Public Property PN8_E_daRF() As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN8_E_daRFColumn), dt760_140.PN8_E_daRFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_140.PN8_E_daRFColumn), value, dt760_140.PN8_E_daRFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN8_E_daRF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN8_E_daRFColumn), dt760_140.PN8_E_daRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pattern for daRG, which also has a separate PN9 namesake below.
        ''' </summary>
        Public Property PN8_E_daRG() As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN8_E_daRGColumn), dt760_140.PN8_E_daRGColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_140.PN8_E_daRGColumn), value, dt760_140.PN8_E_daRGColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN8_E_daRG(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN8_E_daRGColumn), dt760_140.PN8_E_daRGColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pattern for daRH. PN9_E_daRH below reads a different column despite the matching
        ''' suffix.
        ''' </summary>
        Public Property PN8_E_daRH() As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN8_E_daRHColumn), dt760_140.PN8_E_daRHColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_140.PN8_E_daRHColumn), value, dt760_140.PN8_E_daRHColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN8_E_daRH(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN8_E_daRHColumn), dt760_140.PN8_E_daRHColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' PN8_E_daRL_I and PN8_E_daRL_II are separate columns. Each accessor must keep to bridator
        ''' own suffix in all three column references.
        ''' </summary>
        Public Property PN8_E_daRL_I() As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN8_E_daRL_IColumn), dt760_140.PN8_E_daRL_IColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter references PN8_E_daRL_IColumn twice, once for the current cell and
                ' once for the name, and both must stay in step with the getter above.
                SetField(Me(dt760_140.PN8_E_daRL_IColumn), value, dt760_140.PN8_E_daRL_IColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN8_E_daRL_I(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN8_E_daRL_IColumn), dt760_140.PN8_E_daRL_IColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This block and the one above carry the same pattern, so a change to one's column
        ''' handling has to be made to the other by hand.
        ''' </summary>
        Public Property PN8_E_daRL_II() As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN8_E_daRL_IIColumn), dt760_140.PN8_E_daRL_IIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_140.PN8_E_daRL_IIColumn), value, dt760_140.PN8_E_daRL_IIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN8_E_daRL_II(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN8_E_daRL_IIColumn), dt760_140.PN8_E_daRL_IIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Values travel as Long in both directions, so a fractional amount cannot pass through
        ''' these properties unchanged.
        ''' </summary>
        Public Property PN8_E_daRS() As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN8_E_daRSColumn), dt760_140.PN8_E_daRSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_140.PN8_E_daRSColumn), value, dt760_140.PN8_E_daRSColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN8_E_daRS(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN8_E_daRSColumn), dt760_140.PN8_E_daRSColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' daRT closes the PN8 group. Like the others, it uses one column object for all three
        ''' references.
        ''' </summary>
        Public Property PN8_E_daRT() As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN8_E_daRTColumn), dt760_140.PN8_E_daRTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_140.PN8_E_daRTColumn), value, dt760_140.PN8_E_daRTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN8_E_daRT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN8_E_daRTColumn), dt760_140.PN8_E_daRTColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The PN9 group starts here. The group prefix selects the column, so writing PN8 instead
        ''' of PN9 reads or writes the other group's cell without any error.
        ''' </summary>
        Public Property PN9_E_daRH() As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN9_E_daRHColumn), dt760_140.PN9_E_daRHColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_140.PN9_E_daRHColumn), value, dt760_140.PN9_E_daRHColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN9_E_daRH(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN9_E_daRHColumn), dt760_140.PN9_E_daRHColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pattern for the PN9 daRF column, independent of PN8_E_daRF.
        ''' </summary>
        Public Property PN9_E_daRF() As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN9_E_daRFColumn), dt760_140.PN9_E_daRFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_140.PN9_E_daRFColumn), value, dt760_140.PN9_E_daRFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN9_E_daRF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN9_E_daRFColumn), dt760_140.PN9_E_daRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pattern for the PN9 daRG column, independent of PN8_E_daRG.
        ''' </summary>
        Public Property PN9_E_daRG() As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN9_E_daRGColumn), dt760_140.PN9_E_daRGColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_140.PN9_E_daRGColumn), value, dt760_140.PN9_E_daRGColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN9_E_daRG(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN9_E_daRGColumn), dt760_140.PN9_E_daRGColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' PN9 has a single daRL column with no _I/_II split, unlike the PN8 pair above.
        ''' </summary>
        Public Property PN9_E_daRL() As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN9_E_daRLColumn), dt760_140.PN9_E_daRLColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_140.PN9_E_daRLColumn), value, dt760_140.PN9_E_daRLColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN9_E_daRL(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN9_E_daRLColumn), dt760_140.PN9_E_daRLColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' AltriImp follows the same Long pattern as the da-prefixed columns and is read and
        ''' written through PN9_E_AltriImpColumn only.
        ''' </summary>
        Public Property PN9_E_AltriImp() As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN9_E_AltriImpColumn), dt760_140.PN9_E_AltriImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_140.PN9_E_AltriImpColumn), value, dt760_140.PN9_E_AltriImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN9_E_AltriImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN9_E_AltriImpColumn), dt760_140.PN9_E_AltriImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' QuoRH appears under both PN7 and PN9. This property and bridator flagged reader must use
        ''' the PN9 column only.
        ''' </summary>
        Public Property PN9_E_QuoRH() As Long
            Get
                ' The plain getter passes False as the flag. Only the overload below lets a caller
                ' change it for this column.
                Return GetFieldlong(Me(dt760_140.PN9_E_QuoRHColumn), dt760_140.PN9_E_QuoRHColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_140.PN9_E_QuoRHColumn), value, dt760_140.PN9_E_QuoRHColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing False here matches PN9_E_QuoRH, not PN7_E_QuoRH.
        ''' </summary>
        Public ReadOnly Property PN9_E_QuoRH(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN9_E_QuoRHColumn), dt760_140.PN9_E_QuoRHColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' QuoRF and QuoRG appear only in the PN9 group among these accessors.
        ''' </summary>
        Public Property PN9_E_QuoRF() As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN9_E_QuoRFColumn), dt760_140.PN9_E_QuoRFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_140.PN9_E_QuoRFColumn), value, dt760_140.PN9_E_QuoRFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN9_E_QuoRF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN9_E_QuoRFColumn), dt760_140.PN9_E_QuoRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Unlike the other columns, QuoRG is exposed only through this read/write form, and its
        ''' getter always passes False as the flag.
        ''' </summary>
        Public Property PN9_E_QuoRG() As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN9_E_QuoRGColumn), dt760_140.PN9_E_QuoRGColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Assignments go through SetField with PN9_E_QuoRGColumn for both the current cell
                ' and the name, matching the getter above.
                SetField(Me(dt760_140.PN9_E_QuoRGColumn), value, dt760_140.PN9_E_QuoRGColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
