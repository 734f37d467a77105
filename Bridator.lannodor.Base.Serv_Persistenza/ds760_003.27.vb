' Extends the ds760_003 row class with Long accessors for columns reached through dt760_003, each
' column ending in _c1 or _c2. Every read passes the current cell value, the column name and a
' Boolean flag to GetFieldlong. Every write passes the current cell value, the new Long and the
' column name to SetField. Each column apart from IASAltreAtt_c2 has a read-write property with no
' arguments and a read-only overload taking bolNegative, and the parameterless getter is that
' overload with False fixed. The members keep no fields of their own, so they can be called in any
' order on a row.
Partial Public Class ds760_003
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _760_003Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' This property has parameters and is read-only, so it is called as
        ''' row.IASAltreAtt_c2(True) or row.IASAltreAtt_c2(False). bolNegative goes to GetFieldlong
        ''' unchanged, and its effect is decided entirely there.
        ''' </summary>
        Public ReadOnly Property IASAltreAtt_c2(ByVal bolNegative As Boolean) As Long
            Get
                ' The column is passed twice, once as bridator cell (Me(column), the typed DataRow
                ' indexer) and once as bridator ColumnName. Both must name the same column when this
                ' line is edited.
                Return Me.GetFieldlong(Me(Me.dt760_003.IASAltreAtt_c2Column), Me.dt760_003.IASAltreAtt_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VB lets this read-write property share its name with the read-only IASPartec_c1(Boolean)
        ''' because their parameter lists differ. Writing row.IASPartec_c1 binds to this property,
        ''' and row.IASPartec_c1(x) binds to the overload.
        ''' </summary>
        Public Property IASPartec_c1() As Long
            Get
                ' The raw cell value is passed with no DBNull check here, so a missing value is
                ' handled, if at all, inside GetFieldlong. The literal False makes this getter
                ' return what IASPartec_c1(False) returns.
                Return Me.GetFieldlong(Me(Me.dt760_003.IASPartec_c1Column), Me.dt760_003.IASPartec_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField takes cell, new value, name, while GetFieldlong takes cell, name, flag,
                ' so keep this order when deriving a setter from a getter line. The cell argument
                ' is read before the write, so SetField receives both the old and the new value.
                Me.SetField(Me(Me.dt760_003.IASPartec_c1Column), Value, Me.dt760_003.IASPartec_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' There is no setter, so writes to this column go only through the parameterless
        ''' IASPartec_c1. This overload only lets a caller pick the flag for each read.
        ''' </summary>
        Public ReadOnly Property IASPartec_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IASPartec_c1Column), Me.dt760_003.IASPartec_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _c2 members repeat the _c1 members against the second column. If one _c1Column
        ''' reference is left in a _c2 member, it still compiles, but it reads or writes the wrong
        ''' cell silently.
        ''' </summary>
        Public Property IASPartec_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IASPartec_c2Column), Me.dt760_003.IASPartec_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' This assignment reaches only IASPartec_c2Column. Nothing in this code links the
                ' value to IASPartec_c1.
                Me.SetField(Me(Me.dt760_003.IASPartec_c2Column), Value, Me.dt760_003.IASPartec_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IASPartec_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IASPartec_c2Column), Me.dt760_003.IASPartec_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This block has the same four-member layout as IASPartec. Only the column changes, so
        ''' each copied member must have all bridator dt760_003 column references changed together.
        ''' </summary>
        Public Property IASAltreAttFin_c1() As Long
            Get
                ' Example: for one stored cell, row.IASAltreAttFin_c1 and
                ' row.IASAltreAttFin_c1(False) build identical GetFieldlong calls, so they return
                ' the same Long. Only passing True can give a different result.
                Return Me.GetFieldlong(Me(Me.dt760_003.IASAltreAttFin_c1Column), Me.dt760_003.IASAltreAttFin_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.IASAltreAttFin_c1Column), Value, Me.dt760_003.IASAltreAttFin_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IASAltreAttFin_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IASAltreAttFin_c1Column), Me.dt760_003.IASAltreAttFin_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IASAltreAttFin_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IASAltreAttFin_c2Column), Me.dt760_003.IASAltreAttFin_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.IASAltreAttFin_c2Column), Value, Me.dt760_003.IASAltreAttFin_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IASAltreAttFin_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IASAltreAttFin_c2Column), Me.dt760_003.IASAltreAttFin_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IASImpDiff follows the same shape. Its getter and overload differ only in the literal
        ''' False versus bolNegative, so a change to the call pattern belongs in both.
        ''' </summary>
        Public Property IASImpDiff_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IASImpDiff_c1Column), Me.dt760_003.IASImpDiff_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value arrives as Long and is handed to SetField as Long with no conversion here.
                ' Any fitting of the number to the column's own type is left to SetField.
                Me.SetField(Me(Me.dt760_003.IASImpDiff_c1Column), Value, Me.dt760_003.IASImpDiff_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IASImpDiff_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IASImpDiff_c1Column), Me.dt760_003.IASImpDiff_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IASImpDiff_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IASImpDiff_c2Column), Me.dt760_003.IASImpDiff_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.IASImpDiff_c2Column), Value, Me.dt760_003.IASImpDiff_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IASImpDiff_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IASImpDiff_c2Column), Me.dt760_003.IASImpDiff_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The column is fetched from dt760_003 on every call, never cached in the row. So the
        ''' accessor always uses whatever column object that member returns at the moment of the
        ''' call.
        ''' </summary>
        Public Property IASInvImm_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IASInvImm_c1Column), Me.dt760_003.IASInvImm_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.IASInvImm_c1Column), Value, Me.dt760_003.IASInvImm_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IASInvImm_c1(ByVal bolNegative As Boolean) As Long
            Get
                ' This goes through the same path as the parameterless getter above, with the
                ' caller's flag in place of False.
                Return Me.GetFieldlong(Me(Me.dt760_003.IASInvImm_c1Column), Me.dt760_003.IASInvImm_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IASInvImm_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IASInvImm_c2Column), Me.dt760_003.IASInvImm_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.IASInvImm_c2Column), Value, Me.dt760_003.IASInvImm_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IASInvImm_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IASInvImm_c2Column), Me.dt760_003.IASInvImm_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IASRim_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IASRim_c1Column), Me.dt760_003.IASRim_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Each assignment makes exactly one SetField call. Setting IASRim_c1 and then
                ' IASRim_c2 makes two separate calls, in the caller's order.
                Me.SetField(Me(Me.dt760_003.IASRim_c1Column), Value, Me.dt760_003.IASRim_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IASRim_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IASRim_c1Column), Me.dt760_003.IASRim_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IASRim_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IASRim_c2Column), Me.dt760_003.IASRim_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.IASRim_c2Column), Value, Me.dt760_003.IASRim_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IASRim_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IASRim_c2Column), Me.dt760_003.IASRim_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IASCrediti keeps the four-member layout: get/set with no arguments and a read-only
        ''' flagged overload, for each of _c1 and _c2.
        ''' </summary>
        Public Property IASCrediti_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IASCrediti_c1Column), Me.dt760_003.IASCrediti_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.IASCrediti_c1Column), Value, Me.dt760_003.IASCrediti_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IASCrediti_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IASCrediti_c1Column), Me.dt760_003.IASCrediti_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IASCrediti_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IASCrediti_c2Column), Me.dt760_003.IASCrediti_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.IASCrediti_c2Column), Value, Me.dt760_003.IASCrediti_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IASCrediti_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IASCrediti_c2Column), Me.dt760_003.IASCrediti_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IASAttFin is a different column from IASAltreAttFin above. The names are close, so check
        ''' the full column name when editing either block.
        ''' </summary>
        Public Property IASAttFin_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IASAttFin_c1Column), Me.dt760_003.IASAttFin_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter names IASAttFin_c1Column twice, once for the cell and once for
                ' ColumnName. Both must change together, as with the getters.
                Me.SetField(Me(Me.dt760_003.IASAttFin_c1Column), Value, Me.dt760_003.IASAttFin_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IASAttFin_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IASAttFin_c1Column), Me.dt760_003.IASAttFin_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IASAttFin_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IASAttFin_c2Column), Me.dt760_003.IASAttFin_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.IASAttFin_c2Column), Value, Me.dt760_003.IASAttFin_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IASAttFin_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IASAttFin_c2Column), Me.dt760_003.IASAttFin_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' FondiLiq drops the IAS prefix but uses the same call pattern and overload pair as the
        ''' IAS blocks.
        ''' </summary>
        Public Property FondiLiq_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.FondiLiq_c1Column), Me.dt760_003.FondiLiq_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.FondiLiq_c1Column), Value, Me.dt760_003.FondiLiq_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FondiLiq_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.FondiLiq_c1Column), Me.dt760_003.FondiLiq_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property FondiLiq_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.FondiLiq_c2Column), Me.dt760_003.FondiLiq_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing FondiLiq_c2 has no effect on FondiLiq_c1 in this code. Each setter only
                ' touches its own column.
                Me.SetField(Me(Me.dt760_003.FondiLiq_c2Column), Value, Me.dt760_003.FondiLiq_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FondiLiq_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.FondiLiq_c2Column), Me.dt760_003.FondiLiq_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' LavCorso is the last column pair here and follows the identical pattern, so a new column
        ''' can be added by copying this block and replacing every LavCorso_cN reference.
        ''' </summary>
        Public Property LavCorso_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.LavCorso_c1Column), Me.dt760_003.LavCorso_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.LavCorso_c1Column), Value, Me.dt760_003.LavCorso_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LavCorso_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.LavCorso_c1Column), Me.dt760_003.LavCorso_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LavCorso_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.LavCorso_c2Column), Me.dt760_003.LavCorso_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Example: row.LavCorso_c2 = 42 reads the current LavCorso_c2 cell and calls
                ' SetField with that cell, 42 and the column's name.
                Me.SetField(Me(Me.dt760_003.LavCorso_c2Column), Value, Me.dt760_003.LavCorso_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LavCorso_c2(ByVal bolNegative As Boolean) As Long
            Get
                ' Like every flagged overload here, the result comes straight from GetFieldlong,
                ' with no extra handling of bolNegative in this class.
                Return Me.GetFieldlong(Me(Me.dt760_003.LavCorso_c2Column), Me.dt760_003.LavCorso_c2Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
