' Gives each BIL_005 row typed properties that read and write its cells through field helpers
' inherited from DataRowBase. Every getter takes the raw cell with the DataRow indexer Me(column)
' and passes it, with that column's name, to a typed reader: GetFieldlong, GetFieldShort or
' GetFieldString. Every setter passes the cell, the new value and the name to SetField. Column
' objects and names all come from dtBIL_005, so a column renamed or dropped there breaks each
' accessor built on it. Most Long columns pair a read-write property with a read-only overload
' whose Boolean argument is forwarded to GetFieldlong. The properties keep no state of their own
' beyond the row's cells.
Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
#Region "Row class BIL_005"

    Partial Public Class _BIL_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' Long in Visual Basic is 64-bit, so this column is exposed as Int64. The getter does no
        ''' conversion or null test of its own; what comes back for an empty or DBNull cell is
        ''' whatever GetFieldlong returns.
        ''' </summary>
        Public Property FILLER06() As Long
            Get
                ' Me(column) is the DataRow indexer that takes a DataColumn, so the cell is found
                ' by column object rather than by name. The name is only handed to GetFieldlong as
                ' a separate second argument.
                Return (Me.GetFieldlong(Me(dtBIL_005.FILLER06Column), _
                                        dtBIL_005.FILLER06Column.ColumnName))
            End Get
            Set(ByVal Value As Long)
                ' The arguments go in the order cell, value, column name. Every setter in this
                ' class uses that same order, so a new column added by copying a block should keep
                ' it.
                Me.SetField(Me(dtBIL_005.FILLER06Column), _
                        Value, _
                        dtBIL_005.FILLER06Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic allows properties to be overloaded by parameter list. row.FILLER06
        ''' therefore resolves to the read-write form above, while row.FILLER06(True) resolves to
        ''' this read-only form, which cannot be assigned.
        ''' </summary>
        Public ReadOnly Property FILLER06(ByVal bolNegative As Boolean) As Long
            Get
                ' This uses the same cell and name as the parameterless getter and adds
                ' bolNegative as a third argument. Whatever the flag changes in the returned
                ' number is decided inside GetFieldlong, not here.
                Return (Me.GetFieldlong(Me(dtBIL_005.FILLER06Column), _
                                        dtBIL_005.FILLER06Column.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' FILLER07 repeats the FILLER06 pattern exactly, with only the column reference changed.
        ''' When copying a block for another column, every dtBIL_005 reference in both the getter
        ''' and the setter must be changed together.
        ''' </summary>
        Public Property FILLER07() As Long
            Get
                Return (Me.GetFieldlong(Me(dtBIL_005.FILLER07Column), _
                                        dtBIL_005.FILLER07Column.ColumnName))
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_005.FILLER07Column), _
                        Value, _
                        dtBIL_005.FILLER07Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FILLER07(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dtBIL_005.FILLER07Column), _
                                        dtBIL_005.FILLER07Column.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' FILLER08 follows the same read-write plus flag-taking read-only pairing as the other
        ''' FILLER columns.
        ''' </summary>
        Public Property FILLER08() As Long
            Get
                Return (Me.GetFieldlong(Me(dtBIL_005.FILLER08Column), _
                                        dtBIL_005.FILLER08Column.ColumnName))
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_005.FILLER08Column), _
                        Value, _
                        dtBIL_005.FILLER08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FILLER08(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dtBIL_005.FILLER08Column), _
                                        dtBIL_005.FILLER08Column.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' FILLER09 uses the same accessor pair; its column object and name both come from
        ''' dtBIL_005.FILLER09Column.
        ''' </summary>
        Public Property FILLER09() As Long
            Get
                Return (Me.GetFieldlong(Me(dtBIL_005.FILLER09Column), _
                                        dtBIL_005.FILLER09Column.ColumnName))
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_005.FILLER09Column), _
                        Value, _
                        dtBIL_005.FILLER09Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FILLER09(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dtBIL_005.FILLER09Column), _
                                        dtBIL_005.FILLER09Column.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' FILLER12 sits between FILLER09 and FILLER10 here. Declaration order has no effect on
        ''' access, because each property finds its cell by column object.
        ''' </summary>
        Public Property FILLER12() As Long
            Get
                Return (Me.GetFieldlong(Me(dtBIL_005.FILLER12Column), _
                                        dtBIL_005.FILLER12Column.ColumnName))
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_005.FILLER12Column), _
                        Value, _
                        dtBIL_005.FILLER12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FILLER12(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dtBIL_005.FILLER12Column), _
                                        dtBIL_005.FILLER12Column.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' FILLER10 and FILLER11 complete the FILLER group, each with the same two accessor forms.
        ''' </summary>
        Public Property FILLER10() As Long
            Get
                Return (Me.GetFieldlong(Me(dtBIL_005.FILLER10Column), _
                                        dtBIL_005.FILLER10Column.ColumnName))
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_005.FILLER10Column), _
                        Value, _
                        dtBIL_005.FILLER10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FILLER10(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dtBIL_005.FILLER10Column), _
                                        dtBIL_005.FILLER10Column.ColumnName, bolNegative))
            End Get
        End Property

        Public Property FILLER11() As Long
            Get
                Return (Me.GetFieldlong(Me(dtBIL_005.FILLER11Column), _
                                        dtBIL_005.FILLER11Column.ColumnName))
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_005.FILLER11Column), _
                        Value, _
                        dtBIL_005.FILLER11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FILLER11(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dtBIL_005.FILLER11Column), _
                                        dtBIL_005.FILLER11Column.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' CIIEntroA, CIIEntroImp and CIIEntroAltri are three Long columns with identical accessor
        ''' pairs. The CIIOltre group further down mirrors them one for one.
        ''' </summary>
        Public Property CIIEntroA() As Long
            Get
                Return (Me.GetFieldlong(Me(dtBIL_005.CIIEntroAColumn), _
                                        dtBIL_005.CIIEntroAColumn.ColumnName))
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_005.CIIEntroAColumn), _
                        Value, _
                        dtBIL_005.CIIEntroAColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The two forms call GetFieldlong with two and three arguments respectively. Whether
        ''' CIIEntroA(False) returns the same number as CIIEntroA therefore depends entirely on
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property CIIEntroA(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dtBIL_005.CIIEntroAColumn), _
                                        dtBIL_005.CIIEntroAColumn.ColumnName, bolNegative))
            End Get
        End Property

        Public Property CIIEntroImp() As Long
            Get
                Return (Me.GetFieldlong(Me(dtBIL_005.CIIEntroImpColumn), _
                                        dtBIL_005.CIIEntroImpColumn.ColumnName))
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_005.CIIEntroImpColumn), _
                        Value, _
                        dtBIL_005.CIIEntroImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CIIEntroImp(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dtBIL_005.CIIEntroImpColumn), _
                                        dtBIL_005.CIIEntroImpColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' CIIEntroAltri closes the CIIEntro group; only its column reference differs from the two
        ''' before it.
        ''' </summary>
        Public Property CIIEntroAltri() As Long
            Get
                Return (Me.GetFieldlong(Me(dtBIL_005.CIIEntroAltriColumn), _
                                        dtBIL_005.CIIEntroAltriColumn.ColumnName))
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_005.CIIEntroAltriColumn), _
                        Value, _
                        dtBIL_005.CIIEntroAltriColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CIIEntroAltri(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dtBIL_005.CIIEntroAltriColumn), _
                                        dtBIL_005.CIIEntroAltriColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' CIIOltreA, CIIOltreImp and CIIOltreAltri repeat the CIIEntro layout column for column,
        ''' each with a read-write and a flag-taking read-only form.
        ''' </summary>
        Public Property CIIOltreA() As Long
            Get
                Return (Me.GetFieldlong(Me(dtBIL_005.CIIOltreAColumn), _
                                        dtBIL_005.CIIOltreAColumn.ColumnName))
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_005.CIIOltreAColumn), _
                        Value, _
                        dtBIL_005.CIIOltreAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CIIOltreA(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dtBIL_005.CIIOltreAColumn), _
                                        dtBIL_005.CIIOltreAColumn.ColumnName, bolNegative))
            End Get
        End Property

        Public Property CIIOltreImp() As Long
            Get
                Return (Me.GetFieldlong(Me(dtBIL_005.CIIOltreImpColumn), _
                                        dtBIL_005.CIIOltreImpColumn.ColumnName))
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_005.CIIOltreImpColumn), _
                        Value, _
                        dtBIL_005.CIIOltreImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CIIOltreImp(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dtBIL_005.CIIOltreImpColumn), _
                                        dtBIL_005.CIIOltreImpColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' CIIOltreAltri is the last column of the CIIOltre group and uses the same two accessor
        ''' forms.
        ''' </summary>
        Public Property CIIOltreAltri() As Long
            Get
                Return (Me.GetFieldlong(Me(dtBIL_005.CIIOltreAltriColumn), _
                                        dtBIL_005.CIIOltreAltriColumn.ColumnName))
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_005.CIIOltreAltriColumn), _
                        Value, _
                        dtBIL_005.CIIOltreAltriColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CIIOltreAltri(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dtBIL_005.CIIOltreAltriColumn), _
                                        dtBIL_005.CIIOltreAltriColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' This is a Short column with no bolNegative overload, so bridator values are limited to
        ''' -32768..32767. A wider integer assigned here must be narrowed first, which raises an
        ''' OverflowException when it is out of range under default overflow checking.
        ''' </summary>
        Public Property CII5terRipDa() As Short
            Get
                ' This reads through GetFieldShort rather than GetFieldlong. The conversion of the
                ' stored cell to a 16-bit value is therefore done by that helper.
                Return (Me.GetFieldShort(Me(dtBIL_005.CII5terRipDaColumn), _
                                        dtBIL_005.CII5terRipDaColumn.ColumnName))
            End Get
            Set(ByVal Value As Short)
                ' The Short Value goes to SetField in the same cell, value, name order as the Long
                ' setters.
                Me.SetField(Me(dtBIL_005.CII5terRipDaColumn), _
                        Value, _
                        dtBIL_005.CII5terRipDaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the only String column in the class, and it has no Boolean overload. A Nothing
        ''' assigned here is passed unchanged to SetField, so how it is stored is decided there.
        ''' </summary>
        Public Property IntroNota() As String
            Get
                Return (Me.GetFieldString(Me(dtBIL_005.IntroNotaColumn), _
                                        dtBIL_005.IntroNotaColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_005.IntroNotaColumn), _
                        Value, _
                        dtBIL_005.IntroNotaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CalcMutua is Short, like CII5terRipDa, so it carries the same 16-bit limit. For example,
        ''' assigning an Integer 40000 fails on the narrowing conversion before SetField is ever
        ''' reached.
        ''' </summary>
        Public Property CalcMutua() As Short
            Get
                Return (Me.GetFieldShort(Me(dtBIL_005.CalcMutuaColumn), _
                                        dtBIL_005.CalcMutuaColumn.ColumnName))
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dtBIL_005.CalcMutuaColumn), _
                        Value, _
                        dtBIL_005.CalcMutuaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TipoMutua uses the same Short getter and setter shape as CalcMutua, with its own column
        ''' reference.
        ''' </summary>
        Public Property TipoMutua() As Short
            Get
                Return (Me.GetFieldShort(Me(dtBIL_005.TipoMutuaColumn), _
                                        dtBIL_005.TipoMutuaColumn.ColumnName))
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dtBIL_005.TipoMutuaColumn), _
                        Value, _
                        dtBIL_005.TipoMutuaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RicaSoci_Consu returns to the Long pattern, with both a read-write form and a read-only
        ''' form taking bolNegative.
        ''' </summary>
        Public Property RicaSoci_Consu() As Long
            Get
                Return (Me.GetFieldlong(Me(dtBIL_005.RicaSoci_ConsuColumn), _
                                        dtBIL_005.RicaSoci_ConsuColumn.ColumnName))
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_005.RicaSoci_ConsuColumn), _
                        Value, _
                        dtBIL_005.RicaSoci_ConsuColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with the other overloads, only the extra bolNegative argument passed to GetFieldlong
        ''' sets this apart from the parameterless getter.
        ''' </summary>
        Public ReadOnly Property RicaSoci_Consu(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dtBIL_005.RicaSoci_ConsuColumn), _
                                        dtBIL_005.RicaSoci_ConsuColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' RicaVend_Consu is a read-write Long accessor. A value such as 1234567890123 fits,
        ''' because Long holds up to 9223372036854775807.
        ''' </summary>
        Public Property RicaVend_Consu() As Long
            Get
                ' The cell value and column name come from dtBIL_005.RicaVend_ConsuColumn, as in
                ' the getters above.
                Return (Me.GetFieldlong(Me(dtBIL_005.RicaVend_ConsuColumn), _
                                        dtBIL_005.RicaVend_ConsuColumn.ColumnName))
            End Get
            Set(ByVal Value As Long)
                ' This setter uses the same cell, value, name argument order as every other setter
                ' in the row class.
                Me.SetField(Me(dtBIL_005.RicaVend_ConsuColumn), _
                        Value, _
                        dtBIL_005.RicaVend_ConsuColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region

End Class
