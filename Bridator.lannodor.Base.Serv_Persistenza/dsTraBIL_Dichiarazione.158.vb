Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase
    Partial Public Class _BIL_088Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each property passes one column twice: once as the indexed value and once as bridator
        ''' ColumnName. When adding or copying a property, both must name the same column, or the
        ''' helper receives a value labelled with another field's name.
        ''' </summary>
        Public Property CompC_B15 As String
            Get
                ' The indexer takes the DataColumn object rather than bridator name. It throws
                ' ArgumentException if that column belongs to a different table than the one this
                ' row is in. It also throws if the row is Deleted, since a deleted row has no
                ' current version to read.
                Return Me.GetFieldString(Me(dtBIL_088.CompC_B15Column), dtBIL_088.CompC_B15Column.ColumnName)
            End Get
            Set(value As String)
                ' The current value is read through the indexer before SetField runs. So assigning
                ' to a row in the Deleted state fails on that read, just as the getter does, and
                ' SetField is never reached.
                Me.SetField(Me(dtBIL_088.CompC_B15Column), value, dtBIL_088.CompC_B15Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CompC_B10 is wired the same way as CompC_B15 above. Its getter and setter differ from
        ''' that one only in which dtBIL_088 column object they hand to the indexer and to the
        ''' helper.
        ''' </summary>
        Public Property CompC_B10 As String
            Get
                ' The property adds no conversion or check of its own. Whatever GetFieldString
                ' returns for this cell, including how it treats an empty cell, is exactly what
                ' callers get.
                Return Me.GetFieldString(Me(dtBIL_088.CompC_B10Column), dtBIL_088.CompC_B10Column.ColumnName)
            End Get
            Set(value As String)
                ' Every setter in this row passes the current cell value first, the new value
                ' second and the column name last. Keep that order when adding a property: both
                ' leading arguments are plain values, and nothing in this row would flag a swap.
                Me.SetField(Me(dtBIL_088.CompC_B10Column), value, dtBIL_088.CompC_B10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RaccordoPdcCee maps to RaccordoPdcCeeColumn. Across this row each property name matches
        ''' its column member's name minus the Column suffix, which is how a property is paired with
        ''' its column when reading the code.
        ''' </summary>
        Public Property RaccordoPdcCee As String
            Get
                ' dtBIL_088 is referenced twice per read, once for the indexer and once for
                ' ColumnName. If the column member is renamed or replaced, both references must
                ' change together.
                Return Me.GetFieldString(Me(dtBIL_088.RaccordoPdcCeeColumn), dtBIL_088.RaccordoPdcCeeColumn.ColumnName)
            End Get
            Set(value As String)
                ' The new value goes to SetField unchanged. A Nothing assigned here is passed on
                ' as is, because the property itself rejects nothing.
                Me.SetField(Me(dtBIL_088.RaccordoPdcCeeColumn), value, dtBIL_088.RaccordoPdcCeeColumn.ColumnName)
            End Set
        End Property

        Public Property ScRettiCont As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.ScRettiContColumn), dtBIL_088.ScRettiContColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtBIL_088.ScRettiContColumn), value, dtBIL_088.ScRettiContColumn.ColumnName)
            End Set
        End Property

        Public Property CodiceProfilo As String
            Get
                ' CodiceProfilo is read as text like its neighbours, so any numeric meaning a
                ' caller gives it has to be parsed outside this row.
                Return Me.GetFieldString(Me(dtBIL_088.CodiceProfiloColumn), dtBIL_088.CodiceProfiloColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtBIL_088.CodiceProfiloColumn), value, dtBIL_088.CodiceProfiloColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The TipoDoc properties are declared in the order 11, 16, 09, 17, 18, 15, 10, 14 rather
        ''' than numerically. Declaration order has no effect on behaviour, because each property
        ''' reaches its column through its own member of dtBIL_088.
        ''' </summary>
        Public Property TipoDoc11 As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.TipoDoc11Column), dtBIL_088.TipoDoc11Column.ColumnName)
            End Get
            Set(value As String)
                ' Each TipoDoc setter writes only the column it names. Setting one TipoDoc field
                ' passes no other TipoDoc column to SetField.
                Me.SetField(Me(dtBIL_088.TipoDoc11Column), value, dtBIL_088.TipoDoc11Column.ColumnName)
            End Set
        End Property

        Public Property TipoDoc16 As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.TipoDoc16Column), dtBIL_088.TipoDoc16Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtBIL_088.TipoDoc16Column), value, dtBIL_088.TipoDoc16Column.ColumnName)
            End Set
        End Property

        Public Property TipoDoc09 As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.TipoDoc09Column), dtBIL_088.TipoDoc09Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtBIL_088.TipoDoc09Column), value, dtBIL_088.TipoDoc09Column.ColumnName)
            End Set
        End Property

        Public Property TipoDoc17 As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.TipoDoc17Column), dtBIL_088.TipoDoc17Column.ColumnName)
            End Get
            Set(value As String)
                ' When copying this block for another TipoDoc number, the digits must change in
                ' all four column references, two here in the setter and two in the getter.
                Me.SetField(Me(dtBIL_088.TipoDoc17Column), value, dtBIL_088.TipoDoc17Column.ColumnName)
            End Set
        End Property

        Public Property TipoDoc18 As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.TipoDoc18Column), dtBIL_088.TipoDoc18Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtBIL_088.TipoDoc18Column), value, dtBIL_088.TipoDoc18Column.ColumnName)
            End Set
        End Property

        Public Property TipoDoc15 As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.TipoDoc15Column), dtBIL_088.TipoDoc15Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtBIL_088.TipoDoc15Column), value, dtBIL_088.TipoDoc15Column.ColumnName)
            End Set
        End Property

        Public Property TipoDoc10 As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.TipoDoc10Column), dtBIL_088.TipoDoc10Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtBIL_088.TipoDoc10Column), value, dtBIL_088.TipoDoc10Column.ColumnName)
            End Set
        End Property

        Public Property TipoDoc14 As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.TipoDoc14Column), dtBIL_088.TipoDoc14Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtBIL_088.TipoDoc14Column), value, dtBIL_088.TipoDoc14Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' FirmaDoc, LinguaDocumenti and FirmaDocCons are the only fields read through
        ''' GetFieldShort and written as Short. Every other property goes through GetFieldString.
        ''' Changing one of these column types means switching the getter helper and the setter's
        ''' value type together.
        ''' </summary>
        Public Property FirmaDoc As Short
            Get
                ' Short cannot be Nothing, so what a caller sees for an empty FirmaDoc cell rests
                ' entirely on GetFieldShort.
                Return Me.GetFieldShort(Me(dtBIL_088.FirmaDocColumn), dtBIL_088.FirmaDocColumn.ColumnName)
            End Get
            Set(value As Short)
                ' The setter uses the same SetField call shape as the String setters, with current
                ' value, new value and column name. Only the type of the value argument differs.
                Me.SetField(Me(dtBIL_088.FirmaDocColumn), value, dtBIL_088.FirmaDocColumn.ColumnName)
            End Set
        End Property

        Public Property LinguaDocumenti As Short
            Get
                ' LinguaDocumenti is returned as a Short, so callers comparing it with text must
                ' convert first.
                Return Me.GetFieldShort(Me(dtBIL_088.LinguaDocumentiColumn), dtBIL_088.LinguaDocumentiColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(dtBIL_088.LinguaDocumentiColumn), value, dtBIL_088.LinguaDocumentiColumn.ColumnName)
            End Set
        End Property

        Public Property BilancioOrd As String
            Get
                ' BilancioOrd, BilancioAbb and BilancioCons are three separate text columns. Each
                ' setter passes only its own column to SetField.
                Return Me.GetFieldString(Me(dtBIL_088.BilancioOrdColumn), dtBIL_088.BilancioOrdColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtBIL_088.BilancioOrdColumn), value, dtBIL_088.BilancioOrdColumn.ColumnName)
            End Set
        End Property

        Public Property BilancioAbb As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.BilancioAbbColumn), dtBIL_088.BilancioAbbColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtBIL_088.BilancioAbbColumn), value, dtBIL_088.BilancioAbbColumn.ColumnName)
            End Set
        End Property

        Public Property BilancioCons As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.BilancioConsColumn), dtBIL_088.BilancioConsColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtBIL_088.BilancioConsColumn), value, dtBIL_088.BilancioConsColumn.ColumnName)
            End Set
        End Property

        Public Property RelaReviCons As String
            Get
                ' RelaReviCons follows the String pattern. Its value is read fresh from the row on
                ' every get, with nothing cached in the property.
                Return Me.GetFieldString(Me(dtBIL_088.RelaReviConsColumn), dtBIL_088.RelaReviConsColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtBIL_088.RelaReviConsColumn), value, dtBIL_088.RelaReviConsColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Filler16 and Filler17 are read and written through the same helpers as every other text
        ''' field. Nothing in this row treats them differently.
        ''' </summary>
        Public Property Filler16 As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.Filler16Column), dtBIL_088.Filler16Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtBIL_088.Filler16Column), value, dtBIL_088.Filler16Column.ColumnName)
            End Set
        End Property

        Public Property RelaColleCons As String
            Get
                ' RelaColleCons, like the other Cons-suffixed text fields, goes through
                ' GetFieldString with its own column name as the label.
                Return Me.GetFieldString(Me(dtBIL_088.RelaColleConsColumn), dtBIL_088.RelaColleConsColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtBIL_088.RelaColleConsColumn), value, dtBIL_088.RelaColleConsColumn.ColumnName)
            End Set
        End Property

        Public Property TipoDocAlleCons As String
            Get
                ' TipoDocAlleCons belongs to the Cons-suffixed group rather than to the numbered
                ' TipoDoc properties above, and it is declared with them.
                Return Me.GetFieldString(Me(dtBIL_088.TipoDocAlleConsColumn), dtBIL_088.TipoDocAlleConsColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtBIL_088.TipoDocAlleConsColumn), value, dtBIL_088.TipoDocAlleConsColumn.ColumnName)
            End Set
        End Property

        Public Property RelaGestCons As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.RelaGestConsColumn), dtBIL_088.RelaGestConsColumn.ColumnName)
            End Get
            Set(value As String)
                ' A write to RelaGestCons reads the current RelaGestCons cell first, so the value
                ' SetField receives as current is always from this same column.
                Me.SetField(Me(dtBIL_088.RelaGestConsColumn), value, dtBIL_088.RelaGestConsColumn.ColumnName)
            End Set
        End Property

        Public Property VerbApproCons As String
            Get
                ' VerbApproCons is read through GetFieldString like the rest of the Cons text
                ' fields.
                Return Me.GetFieldString(Me(dtBIL_088.VerbApproConsColumn), dtBIL_088.VerbApproConsColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtBIL_088.VerbApproConsColumn), value, dtBIL_088.VerbApproConsColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' FirmaDocCons uses the Short helpers, like FirmaDoc, while the Cons-suffixed fields
        ''' around it are strings. Check the type before using a neighbour as a template.
        ''' </summary>
        Public Property FirmaDocCons As Short
            Get
                Return Me.GetFieldShort(Me(dtBIL_088.FirmaDocConsColumn), dtBIL_088.FirmaDocConsColumn.ColumnName)
            End Get
            Set(value As Short)
                ' The value is a Short here, so assigning a String to FirmaDocCons needs a
                ' conversion at the call site before it reaches SetField.
                Me.SetField(Me(dtBIL_088.FirmaDocConsColumn), value, dtBIL_088.FirmaDocConsColumn.ColumnName)
            End Set
        End Property

        Public Property Filler17 As String
            Get
                ' Filler17 returns the cell text as GetFieldString gives it, with no trimming or
                ' padding added in the property.
                Return Me.GetFieldString(Me(dtBIL_088.Filler17Column), dtBIL_088.Filler17Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtBIL_088.Filler17Column), value, dtBIL_088.Filler17Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RichC_N01 is the last property in the row and follows the String pattern. A column added
        ''' after it needs its column object named twice in the getter and twice in the setter.
        ''' </summary>
        Public Property RichC_N01 As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.RichC_N01Column), dtBIL_088.RichC_N01Column.ColumnName)
            End Get
            Set(value As String)
                ' As in every other setter, the column name passed to SetField comes from the same
                ' column object used in the indexer, so the label always matches the cell being
                ' changed.
                Me.SetField(Me(dtBIL_088.RichC_N01Column), value, dtBIL_088.RichC_N01Column.ColumnName)
            End Set
        End Property

    End Class

End Class
