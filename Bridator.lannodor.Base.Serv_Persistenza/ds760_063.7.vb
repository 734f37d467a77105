' Gives each record of the ds760_063 dataset typed read and write access to its columns, with one
' property per column. Every getter indexes the row with a column object from dt760_063 and passes
' that cell, together with the column's name, to a base helper chosen by type: GetFieldlong for
' Long, GetFieldShort for Short and GetFieldString for String. Every setter passes the same cell,
' the new value and the column name to SetField. Each Long column also gets a read-only overload
' that forwards a caller-supplied bolNegative flag, where the plain getter always passes False.
' The properties keep no state of their own; everything lives in the row.
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_063
    Inherits DataSetBase
    Partial Public Class _760_063Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' S129 sets the pattern that every Long column below repeats: a read-write property whose
        ''' getter passes a fixed False flag, paired with a read-only overload of the same name.
        ''' </summary>
        Public Property S129 As Long
            Get
                ' The cell and the column name both come from the same dt760_063 column object, so
                ' the two arguments cannot refer to different columns here.
                Return GetFieldlong(Me(dt760_063.S129Column), dt760_063.S129Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' Writes go through SetField instead of assigning Me(column) directly, so whatever
                ' SetField does is applied to every column in the same way.
                SetField(Me(dt760_063.S129Column), value, dt760_063.S129Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB lets a parameterized property share its name with a parameterless one. Callers write
        ''' S129(True) or S129(False), and S129(False) makes exactly the same GetFieldlong call as
        ''' plain S129.
        ''' </summary>
        Public ReadOnly Property S129(bolNegative As Boolean) As Long
            Get
                ' This overload has no setter, so writes to the column always go through the
                ' parameterless S129.
                Return GetFieldlong(Me(dt760_063.S129Column), dt760_063.S129Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each property must name its own Column in three places: the getter's cell, the getter's
        ''' column name and the setter. A copied block that misses one of them would pair one
        ''' column's value with another column's name.
        ''' </summary>
        Public Property S142_c1Num As Long
            Get
                Return GetFieldlong(Me(dt760_063.S142_c1NumColumn), dt760_063.S142_c1NumColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_063.S142_c1NumColumn), value, dt760_063.S142_c1NumColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload differs from S142_c1Num only in forwarding the flag instead of False.
        ''' </summary>
        Public ReadOnly Property S142_c1Num(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_063.S142_c1NumColumn), dt760_063.S142_c1NumColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S142 has two columns, c1Num and c2Imp. Each has its own accessors, and no property here
        ''' combines them.
        ''' </summary>
        Public Property S142_c2Imp As Long
            Get
                Return GetFieldlong(Me(dt760_063.S142_c2ImpColumn), dt760_063.S142_c2ImpColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_063.S142_c2ImpColumn), value, dt760_063.S142_c2ImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S142_c2Imp(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_063.S142_c2ImpColumn), dt760_063.S142_c2ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S143 has five columns, c1 to c5, each read and written independently. This class exposes
        ''' no total or cross-check between them.
        ''' </summary>
        Public Property S143_c1Num As Long
            Get
                Return GetFieldlong(Me(dt760_063.S143_c1NumColumn), dt760_063.S143_c1NumColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_063.S143_c1NumColumn), value, dt760_063.S143_c1NumColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S143_c1Num(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_063.S143_c1NumColumn), dt760_063.S143_c1NumColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S143_c2Imp As Long
            Get
                Return GetFieldlong(Me(dt760_063.S143_c2ImpColumn), dt760_063.S143_c2ImpColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_063.S143_c2ImpColumn), value, dt760_063.S143_c2ImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' For bolNegative = False this returns the same value as S143_c2Imp, because the call is
        ''' otherwise identical.
        ''' </summary>
        Public ReadOnly Property S143_c2Imp(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_063.S143_c2ImpColumn), dt760_063.S143_c2ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S143_c3Num As Long
            Get
                Return GetFieldlong(Me(dt760_063.S143_c3NumColumn), dt760_063.S143_c3NumColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_063.S143_c3NumColumn), value, dt760_063.S143_c3NumColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S143_c3Num(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_063.S143_c3NumColumn), dt760_063.S143_c3NumColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S143_c4Imp As Long
            Get
                Return GetFieldlong(Me(dt760_063.S143_c4ImpColumn), dt760_063.S143_c4ImpColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_063.S143_c4ImpColumn), value, dt760_063.S143_c4ImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S143_c4Imp(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_063.S143_c4ImpColumn), dt760_063.S143_c4ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' c5Imp is the last of the S143 group and follows the same getter, setter and overload
        ''' layout.
        ''' </summary>
        Public Property S143_c5Imp As Long
            Get
                Return GetFieldlong(Me(dt760_063.S143_c5ImpColumn), dt760_063.S143_c5ImpColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_063.S143_c5ImpColumn), value, dt760_063.S143_c5ImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S143_c5Imp(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_063.S143_c5ImpColumn), dt760_063.S143_c5ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The String column is read through GetFieldString, which takes only the cell and the
        ''' name. It has no flag argument and no overload.
        ''' </summary>
        Public Property S144VarCritVal As String
            Get
                Return GetFieldString(Me(dt760_063.S144VarCritValColumn), dt760_063.S144VarCritValColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_063.S144VarCritValColumn), value, dt760_063.S144VarCritValColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Short columns are read through GetFieldShort with no flag. None of the Short properties
        ''' has a bolNegative overload, unlike the Long ones.
        ''' </summary>
        Public Property NumModSismiche As Short
            Get
                Return GetFieldShort(Me(dt760_063.NumModSismicheColumn), dt760_063.NumModSismicheColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dt760_063.NumModSismicheColumn), value, dt760_063.NumModSismicheColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Long columns hold values up to about 9.2e18. Callers working in Integer widen implicitly
        ''' when they assign to this property.
        ''' </summary>
        Public Property S152TotDet65 As Long
            Get
                Return GetFieldlong(Me(dt760_063.S152TotDet65Column), dt760_063.S152TotDet65Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_063.S152TotDet65Column), value, dt760_063.S152TotDet65Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S152TotDet65(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_063.S152TotDet65Column), dt760_063.S152TotDet65Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' NumMod153_154 is one column and one property, even though its name carries two numbers.
        ''' </summary>
        Public Property NumMod153_154 As Short
            Get
                Return GetFieldShort(Me(dt760_063.NumMod153_154Column), dt760_063.NumMod153_154Column.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dt760_063.NumMod153_154Column), value, dt760_063.NumMod153_154Column.ColumnName)
            End Set
        End Property
        Public Property NumMod155 As Short
            Get
                Return GetFieldShort(Me(dt760_063.NumMod155Column), dt760_063.NumMod155Column.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dt760_063.NumMod155Column), value, dt760_063.NumMod155Column.ColumnName)
            End Set
        End Property
        Public Property NumModStartup As Short
            Get
                Return GetFieldShort(Me(dt760_063.NumModStartupColumn), dt760_063.NumModStartupColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dt760_063.NumModStartupColumn), value, dt760_063.NumModStartupColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' S162TotDed is a separate column from S164TotDed further down, even though the name
        ''' endings match.
        ''' </summary>
        Public Property S162TotDed As Long
            Get
                Return GetFieldlong(Me(dt760_063.S162TotDedColumn), dt760_063.S162TotDedColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_063.S162TotDedColumn), value, dt760_063.S162TotDedColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S162TotDed(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_063.S162TotDedColumn), dt760_063.S162TotDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' NumModS163 is a Short column with no overload. S163TotEccAttr, which follows, is a
        ''' separate Long column that does have one.
        ''' </summary>
        Public Property NumModS163 As Short
            Get
                Return GetFieldShort(Me(dt760_063.NumModS163Column), dt760_063.NumModS163Column.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dt760_063.NumModS163Column), value, dt760_063.NumModS163Column.ColumnName)
            End Set
        End Property
        Public Property S163TotEccAttr As Long
            Get
                Return GetFieldlong(Me(dt760_063.S163TotEccAttrColumn), dt760_063.S163TotEccAttrColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_063.S163TotEccAttrColumn), value, dt760_063.S163TotEccAttrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S163TotEccAttr(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_063.S163TotEccAttrColumn), dt760_063.S163TotEccAttrColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S164TotDed reads and writes only S164TotDedColumn; it never touches the S164TotDedTrust
        ''' column.
        ''' </summary>
        Public Property S164TotDed As Long
            Get
                Return GetFieldlong(Me(dt760_063.S164TotDedColumn), dt760_063.S164TotDedColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_063.S164TotDedColumn), value, dt760_063.S164TotDedColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S164TotDed(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_063.S164TotDedColumn), dt760_063.S164TotDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This field and S164TotDed share a prefix but are separate columns, each with bridator own
        ''' getter, setter and overload.
        ''' </summary>
        Public Property S164TotDedTrust As Long
            Get
                Return GetFieldlong(Me(dt760_063.S164TotDedTrustColumn), dt760_063.S164TotDedTrustColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_063.S164TotDedTrustColumn), value, dt760_063.S164TotDedTrustColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The getter for the flag on the Trust column passes bolNegative to GetFieldlong against
        ''' S164TotDedTrustColumn, not against S164TotDed's column.
        ''' </summary>
        Public ReadOnly Property S164TotDedTrust(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_063.S164TotDedTrustColumn), dt760_063.S164TotDedTrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The names S165EcceResDaSCS1661 and S165EcceResDaSCS1662 differ only in their final digit
        ''' but map to two distinct columns. A swap between them would compile without complaint.
        ''' </summary>
        Public Property S165EcceResDaSCS1661 As Long
            Get
                Return GetFieldlong(Me(dt760_063.S165EcceResDaSCS1661Column), dt760_063.S165EcceResDaSCS1661Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_063.S165EcceResDaSCS1661Column), value, dt760_063.S165EcceResDaSCS1661Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S165EcceResDaSCS1661(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_063.S165EcceResDaSCS1661Column), dt760_063.S165EcceResDaSCS1661Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S165EcceResDaSCS1662 As Long
            Get
                Return GetFieldlong(Me(dt760_063.S165EcceResDaSCS1662Column), dt760_063.S165EcceResDaSCS1662Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_063.S165EcceResDaSCS1662Column), value, dt760_063.S165EcceResDaSCS1662Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload and the one for S165EcceResDaSCS1661 must each keep their own column on
        ''' both arguments.
        ''' </summary>
        Public ReadOnly Property S165EcceResDaSCS1662(bolNegative As Boolean) As Long
            Get
                ' This is the last flag-forwarding overload in the row class. Like every one
                ' before it, it only varies the third GetFieldlong argument.
                Return GetFieldlong(Me(dt760_063.S165EcceResDaSCS1662Column), dt760_063.S165EcceResDaSCS1662Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
