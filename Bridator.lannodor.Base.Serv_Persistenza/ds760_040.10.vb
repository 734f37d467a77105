' Gives typed access to the cells of one row of the ds760_040 data set, so callers read and write
' amounts and codes through named properties instead of column objects. Every property takes its
' cell from the row through the matching column of dt760_040. It passes that cell and the column's
' name to a helper inherited from DataRowBase: GetFieldLong, GetFieldShort or GetFieldString to
' read, and SetField to write. Most Long columns come as a pair: a read/write property whose
' getter passes False as the last helper argument, and a read-only overload whose bolNegative
' argument is passed in its place. No property checks or relates values, so any agreement between
' columns is left to the caller.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_040
    Inherits DataSetBase
    Partial Public Class _760_040Row
        Inherits DataRowBase

        ''' <summary>
        ''' Reading Imp14AltVarAum with no argument makes the same GetFieldLong call as the overload
        ''' below with bolNegative set to False. The setter does no check of its own before
        ''' SetField.
        ''' </summary>
        Public Property Imp14AltVarAum As Long
            Get
                ' Me(column) is the standard DataRow indexer, returning this row's current value
                ' for that column as an Object; the column's name goes to the helper beside it.
                Return GetFieldLong(Me(dt760_040.Imp14AltVarAumColumn), dt760_040.Imp14AltVarAumColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_040.Imp14AltVarAumColumn), value, dt760_040.Imp14AltVarAumColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB lets this parameterised property share its name with the read/write one, so
        ''' row.Imp14AltVarAum selects the getter above and row.Imp14AltVarAum(True) selects this
        ''' one. The flag reaches GetFieldLong unchanged, and any effect it has on the result comes
        ''' from that helper.
        ''' </summary>
        Public ReadOnly Property Imp14AltVarAum(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_040.Imp14AltVarAumColumn), dt760_040.Imp14AltVarAumColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Cod99AltVarAum is the only String column in the row; GetFieldString takes no flag, so it
        ''' has no bolNegative overload.
        ''' </summary>
        Public Property Cod99AltVarAum As String
            Get
                Return GetFieldString(Me(dt760_040.Cod99AltVarAumColumn), dt760_040.Cod99AltVarAumColumn.ColumnName)
            End Get
            Set(value As String)
                ' The string goes to SetField exactly as given, without trimming or length checks
                ' here.
                SetField(Me(dt760_040.Cod99AltVarAumColumn), value, dt760_040.Cod99AltVarAumColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' AltVarAumDivSucc follows the same getter, setter and overload pattern as Imp14AltVarAum,
        ''' on its own column.
        ''' </summary>
        Public Property AltVarAumDivSucc As Long
            Get
                Return GetFieldLong(Me(dt760_040.AltVarAumDivSuccColumn), dt760_040.AltVarAumDivSuccColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_040.AltVarAumDivSuccColumn), value, dt760_040.AltVarAumDivSuccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltVarAumDivSucc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_040.AltVarAumDivSuccColumn), dt760_040.AltVarAumDivSuccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AltVarAum is stored separately from Imp14AltVarAum and AltVarAumDivSucc; setting one of
        ''' them leaves the other two cells as they were.
        ''' </summary>
        Public Property AltVarAum As Long
            Get
                Return GetFieldLong(Me(dt760_040.AltVarAumColumn), dt760_040.AltVarAumColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_040.AltVarAumColumn), value, dt760_040.AltVarAumColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload only forwards bolNegative; it does not compute AltVarAum from any other
        ''' column.
        ''' </summary>
        Public ReadOnly Property AltVarAum(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_040.AltVarAumColumn), dt760_040.AltVarAumColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotVarAumento is a column of bridator own. Nothing here works it out from the other variation
        ''' amounts, so the caller keeps it in line with them.
        ''' </summary>
        Public Property TotVarAumento As Long
            Get
                Return GetFieldLong(Me(dt760_040.TotVarAumentoColumn), dt760_040.TotVarAumentoColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_040.TotVarAumentoColumn), value, dt760_040.TotVarAumentoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing True here still reads only the stored total cell; the flag is forwarded and
        ''' nothing is summed.
        ''' </summary>
        Public ReadOnly Property TotVarAumento(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_040.TotVarAumentoColumn), dt760_040.TotVarAumentoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' UtilFndRiscOnDed uses the same Long pattern: a plain getter with False, and a flagged
        ''' read-only overload.
        ''' </summary>
        Public Property UtilFndRiscOnDed As Long
            Get
                Return GetFieldLong(Me(dt760_040.UtilFndRiscOnDedColumn), dt760_040.UtilFndRiscOnDedColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_040.UtilFndRiscOnDedColumn), value, dt760_040.UtilFndRiscOnDedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property UtilFndRiscOnDed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_040.UtilFndRiscOnDedColumn), dt760_040.UtilFndRiscOnDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AmmMarchiAvv is written through SetField with the Long the caller gives, with no sign or
        ''' range check in this property.
        ''' </summary>
        Public Property AmmMarchiAvv As Long
            Get
                Return GetFieldLong(Me(dt760_040.AmmMarchiAvvColumn), dt760_040.AmmMarchiAvvColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_040.AmmMarchiAvvColumn), value, dt760_040.AmmMarchiAvvColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AmmMarchiAvv(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_040.AmmMarchiAvvColumn), dt760_040.AmmMarchiAvvColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VarDimIASIFRSDiv, VarDimIASIFRSc1, VarDimIASIFRSc2 and VarDimIASIFRS are four
        ''' independent columns, each with its own getter, setter and flagged overload.
        ''' </summary>
        Public Property VarDimIASIFRSDiv As Long
            Get
                Return GetFieldLong(Me(dt760_040.VarDimIASIFRSDivColumn), dt760_040.VarDimIASIFRSDivColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_040.VarDimIASIFRSDivColumn), value, dt760_040.VarDimIASIFRSDivColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimIASIFRSDiv(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_040.VarDimIASIFRSDivColumn), dt760_040.VarDimIASIFRSDivColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimIASIFRSc1 As Long
            Get
                Return GetFieldLong(Me(dt760_040.VarDimIASIFRSc1Column), dt760_040.VarDimIASIFRSc1Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_040.VarDimIASIFRSc1Column), value, dt760_040.VarDimIASIFRSc1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimIASIFRSc1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_040.VarDimIASIFRSc1Column), dt760_040.VarDimIASIFRSc1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimIASIFRSc2 As Long
            Get
                Return GetFieldLong(Me(dt760_040.VarDimIASIFRSc2Column), dt760_040.VarDimIASIFRSc2Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_040.VarDimIASIFRSc2Column), value, dt760_040.VarDimIASIFRSc2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimIASIFRSc2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_040.VarDimIASIFRSc2Column), dt760_040.VarDimIASIFRSc2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VarDimIASIFRS is read from its own cell and is not derived from VarDimIASIFRSDiv, c1 or
        ''' c2. After any of those changes, the caller must set it again if it is meant to agree
        ''' with them.
        ''' </summary>
        Public Property VarDimIASIFRS As Long
            Get
                Return GetFieldLong(Me(dt760_040.VarDimIASIFRSColumn), dt760_040.VarDimIASIFRSColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_040.VarDimIASIFRSColumn), value, dt760_040.VarDimIASIFRSColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like the other overloads, the bolNegative value only changes the last argument of the
        ''' same GetFieldLong call.
        ''' </summary>
        Public ReadOnly Property VarDimIASIFRS(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_040.VarDimIASIFRSColumn), dt760_040.VarDimIASIFRSColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Short columns are read with GetFieldShort, which takes no flag, so each has only a
        ''' single read/write property. A Short holds only -32768 to 32767. If a caller assigns an
        ''' Integer of 40000 under implicit conversion, the conversion to Short throws
        ''' OverflowException before SetField is reached.
        ''' </summary>
        Public Property NumGGItaVarDim1 As Short
            Get
                Return GetFieldShort(Me(dt760_040.NumGGItaVarDim1Column), dt760_040.NumGGItaVarDim1Column.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dt760_040.NumGGItaVarDim1Column), value, dt760_040.NumGGItaVarDim1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumGGItaVarDim2 matches NumGGItaVarDim1 apart from the column it targets.
        ''' </summary>
        Public Property NumGGItaVarDim2 As Short
            Get
                Return GetFieldShort(Me(dt760_040.NumGGItaVarDim2Column), dt760_040.NumGGItaVarDim2Column.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dt760_040.NumGGItaVarDim2Column), value, dt760_040.NumGGItaVarDim2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumGGItaVarDim3 completes the set of three; no code here keeps the three in any order or
        ''' relation.
        ''' </summary>
        Public Property NumGGItaVarDim3 As Short
            Get
                Return GetFieldShort(Me(dt760_040.NumGGItaVarDim3Column), dt760_040.NumGGItaVarDim3Column.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dt760_040.NumGGItaVarDim3Column), value, dt760_040.NumGGItaVarDim3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumGGEstVarDim1 to NumGGEstVarDim3 mirror NumGGItaVarDim1 to NumGGItaVarDim3 column for
        ''' column, but nothing links a value in one set to the other.
        ''' </summary>
        Public Property NumGGEstVarDim1 As Short
            Get
                Return GetFieldShort(Me(dt760_040.NumGGEstVarDim1Column), dt760_040.NumGGEstVarDim1Column.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dt760_040.NumGGEstVarDim1Column), value, dt760_040.NumGGEstVarDim1Column.ColumnName)
            End Set
        End Property

        Public Property NumGGEstVarDim2 As Short
            Get
                Return GetFieldShort(Me(dt760_040.NumGGEstVarDim2Column), dt760_040.NumGGEstVarDim2Column.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dt760_040.NumGGEstVarDim2Column), value, dt760_040.NumGGEstVarDim2Column.ColumnName)
            End Set
        End Property

        Public Property NumGGEstVarDim3 As Short
            Get
                Return GetFieldShort(Me(dt760_040.NumGGEstVarDim3Column), dt760_040.NumGGEstVarDim3Column.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dt760_040.NumGGEstVarDim3Column), value, dt760_040.NumGGEstVarDim3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' SpeTrasCorrVarDim1 to SpeTrasCorrVarDim3 return to the Long pattern, each with a plain
        ''' getter and a bolNegative overload.
        ''' </summary>
        Public Property SpeTrasCorrVarDim1 As Long
            Get
                Return GetFieldLong(Me(dt760_040.SpeTrasCorrVarDim1Column), dt760_040.SpeTrasCorrVarDim1Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_040.SpeTrasCorrVarDim1Column), value, dt760_040.SpeTrasCorrVarDim1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeTrasCorrVarDim1(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged read uses the same cell as the getter above; only the last helper
                ' argument differs.
                Return GetFieldLong(Me(dt760_040.SpeTrasCorrVarDim1Column), dt760_040.SpeTrasCorrVarDim1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SpeTrasCorrVarDim2 is independent of SpeTrasCorrVarDim1; setting it does not touch the
        ''' other cells.
        ''' </summary>
        Public Property SpeTrasCorrVarDim2 As Long
            Get
                Return GetFieldLong(Me(dt760_040.SpeTrasCorrVarDim2Column), dt760_040.SpeTrasCorrVarDim2Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_040.SpeTrasCorrVarDim2Column), value, dt760_040.SpeTrasCorrVarDim2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeTrasCorrVarDim2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_040.SpeTrasCorrVarDim2Column), dt760_040.SpeTrasCorrVarDim2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SpeTrasCorrVarDim3 ends the set of three; the shown code keeps no total of the three.
        ''' </summary>
        Public Property SpeTrasCorrVarDim3 As Long
            Get
                Return GetFieldLong(Me(dt760_040.SpeTrasCorrVarDim3Column), dt760_040.SpeTrasCorrVarDim3Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_040.SpeTrasCorrVarDim3Column), value, dt760_040.SpeTrasCorrVarDim3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeTrasCorrVarDim3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_040.SpeTrasCorrVarDim3Column), dt760_040.SpeTrasCorrVarDim3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotCostiTrasVarDim1 is a stored column, not a sum of SpeTrasCorrVarDim1 or any other
        ''' cell here. The caller sets it, and a later change to related columns leaves it
        ''' unchanged.
        ''' </summary>
        Public Property TotCostiTrasVarDim1 As Long
            Get
                Return GetFieldLong(Me(dt760_040.TotCostiTrasVarDim1Column), dt760_040.TotCostiTrasVarDim1Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_040.TotCostiTrasVarDim1Column), value, dt760_040.TotCostiTrasVarDim1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCostiTrasVarDim1(ByVal bolNegative As Boolean) As Long
            Get
                ' The last overload in the row keeps the same contract: omitting the argument
                ' means False, and True is passed to GetFieldLong as is.
                Return GetFieldLong(Me(dt760_040.TotCostiTrasVarDim1Column), dt760_040.TotCostiTrasVarDim1Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
