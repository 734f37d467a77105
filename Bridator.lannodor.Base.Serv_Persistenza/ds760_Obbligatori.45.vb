' Exposes the cells of a dt760_029 row in the ds760_Obbligatori data set as typed Long properties.
' Each column gets a read-write property. Its getter passes the cell's current content, the column
' name and False to the inherited GetFieldlong. Its setter passes the current content, the new
' Value and the column name to the inherited SetField. Every column except N19DiCui also has a
' read-only overload that forwards a caller's bolNegative flag in place of the fixed False. No
' property reads or writes another column, so the properties can be used in any order, and any
' conversion or checking happens inside the two inherited helpers.
Imports Bridator.Framework.Base.Serv_Eccezioni
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_029Row
        Inherits DataRowBase

        ''' <summary>
        ''' The setter takes a Long, so Integer values widen implicitly, while Decimal or Double
        ''' values need an explicit conversion when Option Strict is on.
        ''' </summary>
        Public Property N15DaRH() As Long
            Get
                ' Me.Item with a DataColumn reads the current version of that cell. It throws for
                ' a deleted row, or for a column that does not belong to this row's table, before
                ' GetFieldlong runs. Otherwise GetFieldlong gets the raw Object, which can be
                ' DBNull.Value for an unset cell.
                Return GetFieldlong(Me.Item(dt760_029.N15DaRHColumn), dt760_029.N15DaRHColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The cell is read through Me.Item before anything is written, so SetField
                ' receives the old content alongside Value and the column name. Writing to a
                ' deleted row therefore fails at that read. The brackets in [dt760_029] only
                ' escape the identifier and name the same member as dt760_029 in the getter.
                SetField(Me.Item([dt760_029].N15DaRHColumn), Value, [dt760_029].N15DaRHColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The overload is legal because its parameter list differs from the read-write form.
        ''' N15DaRH(False) gives exactly what the parameterless getter returns, since that getter
        ''' hard-codes False. The overload has no setter, so writes always go through the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property N15DaRH(ByVal bolNegative As Boolean) As Long
            Get
                ' Only the flag differs from the getter above. The same cell and column name reach
                ' GetFieldlong, so choosing True or False cannot change what is stored.
                Return GetFieldlong(Me.Item(dt760_029.N15DaRHColumn), dt760_029.N15DaRHColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The same pair of accessors repeats for every column in this row. Adding a field
        ''' means adding both forms and using the matching column object in all three calls,
        ''' including bridator ColumnName.
        ''' </summary>
        Public Property N15DaRL() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.N15DaRLColumn), dt760_029.N15DaRLColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item([dt760_029].N15DaRLColumn), Value, [dt760_029].N15DaRLColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N15DaRL(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.N15DaRLColumn), dt760_029.N15DaRLColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N15DaRF repeats the pattern of N15DaRH and N15DaRL exactly and is read and written on
        ''' its own, with no link to its neighbours.
        ''' </summary>
        Public Property N15DaRF() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.N15DaRFColumn), dt760_029.N15DaRFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item([dt760_029].N15DaRFColumn), Value, [dt760_029].N15DaRFColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N15DaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.N15DaRFColumn), dt760_029.N15DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each property works on one column only: setting N15Trasp reads and writes N15TraspColumn
        ''' and nothing else in the row.
        ''' </summary>
        Public Property N15Trasp() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.N15TraspColumn), dt760_029.N15TraspColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item([dt760_029].N15TraspColumn), Value, [dt760_029].N15TraspColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N15Trasp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.N15TraspColumn), dt760_029.N15TraspColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N15AltriAcc follows the same two-accessor pattern; its setter and both getters all refer
        ''' to N15AltriAccColumn.
        ''' </summary>
        Public Property N15AltriAcc() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.N15AltriAccColumn), dt760_029.N15AltriAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item([dt760_029].N15AltriAccColumn), Value, [dt760_029].N15AltriAccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N15AltriAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.N15AltriAccColumn), dt760_029.N15AltriAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N15DaRS() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.N15DaRSColumn), dt760_029.N15DaRSColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item([dt760_029].N15DaRSColumn), Value, [dt760_029].N15DaRSColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N15DaRS(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.N15DaRSColumn), dt760_029.N15DaRSColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N15RitNonUt closes the group of N15-prefixed columns that sit beside N15, and like them
        ''' it is written independently.
        ''' </summary>
        Public Property N15RitNonUt() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.N15RitNonUtColumn), dt760_029.N15RitNonUtColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item([dt760_029].N15RitNonUtColumn), Value, [dt760_029].N15RitNonUtColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N15RitNonUt(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.N15RitNonUtColumn), dt760_029.N15RitNonUtColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N15 is stored in bridator own column, separate from the N15-prefixed columns above.
        ''' Nothing in this row derives it from them, so callers that keep them consistent must
        ''' set it explicitly.
        ''' </summary>
        Public Property N15() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.N15Column), dt760_029.N15Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item([dt760_029].N15Column), Value, [dt760_029].N15Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passing True or False here only changes the flag given to GetFieldlong; because this is
        ''' a getter, the value held in N15Column stays as it was.
        ''' </summary>
        Public ReadOnly Property N15(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.N15Column), dt760_029.N15Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N16 and N17 are plain stored columns. Nothing in this row computes them, and setting one
        ''' does not touch the other.
        ''' </summary>
        Public Property N16() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.N16Column), dt760_029.N16Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item([dt760_029].N16Column), Value, [dt760_029].N16Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N16(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.N16Column), dt760_029.N16Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N17() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.N17Column), dt760_029.N17Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item([dt760_029].N17Column), Value, [dt760_029].N17Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N17(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.N17Column), dt760_029.N17Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N18Comp and N18Trust each map to their own column; reading one never consults the other.
        ''' </summary>
        Public Property N18Comp() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.N18CompColumn), dt760_029.N18CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item([dt760_029].N18CompColumn), Value, [dt760_029].N18CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N18Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.N18CompColumn), dt760_029.N18CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N18Trust() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.N18TrustColumn), dt760_029.N18TrustColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item([dt760_029].N18TrustColumn), Value, [dt760_029].N18TrustColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N18Trust(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.N18TrustColumn), dt760_029.N18TrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N18 likewise has bridator own column. Writing N18Comp or N18Trust does not update it.
        ''' </summary>
        Public Property N18() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.N18Column), dt760_029.N18Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item([dt760_029].N18Column), Value, [dt760_029].N18Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like the other read-only overloads, this one only forwards bolNegative and cannot be
        ''' assigned to.
        ''' </summary>
        Public ReadOnly Property N18(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.N18Column), dt760_029.N18Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The underscores in N19_DaRH21 and N19_DaRL4 also appear in their column members,
        ''' N19_DaRH21Column and N19_DaRL4Column. Renaming a property leaves the column member name
        ''' unchanged, so both must be edited together.
        ''' </summary>
        Public Property N19_DaRH21() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.N19_DaRH21Column), dt760_029.N19_DaRH21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item([dt760_029].N19_DaRH21Column), Value, [dt760_029].N19_DaRH21Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N19_DaRH21(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.N19_DaRH21Column), dt760_029.N19_DaRH21Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N19_DaRL4() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.N19_DaRL4Column), dt760_029.N19_DaRL4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item([dt760_029].N19_DaRL4Column), Value, [dt760_029].N19_DaRL4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N19_DaRL4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.N19_DaRL4Column), dt760_029.N19_DaRL4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N19Ecced, N19DaCNM and N19DaRV keep the same pairing of a read-write property with a
        ''' read-only bolNegative overload.
        ''' </summary>
        Public Property N19Ecced() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.N19EccedColumn), dt760_029.N19EccedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item([dt760_029].N19EccedColumn), Value, [dt760_029].N19EccedColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N19Ecced(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.N19EccedColumn), dt760_029.N19EccedColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N19DaCNM() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.N19DaCNMColumn), dt760_029.N19DaCNMColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item([dt760_029].N19DaCNMColumn), Value, [dt760_029].N19DaCNMColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N19DaCNM(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.N19DaCNMColumn), dt760_029.N19DaCNMColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' As with every column, the getter passes False unless the caller uses the overload below.
        ''' </summary>
        Public Property N19DaRV() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.N19DaRVColumn), dt760_029.N19DaRVColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item([dt760_029].N19DaRVColumn), Value, [dt760_029].N19DaRVColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N19DaRV(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.N19DaRVColumn), dt760_029.N19DaRVColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N19DiCui is the only property here marked Overloads, and it is declared only in its
        ''' parameterless form. A call such as N19DiCui(True) therefore does not resolve to anything
        ''' declared in this class.
        ''' </summary>
        Public Overloads Property N19DiCui() As Long
            Get
                ' Reads with the flag fixed at False; in this class it is the only read path for
                ' N19DiCui.
                Return GetFieldlong(Me.Item(dt760_029.N19DiCuiColumn), dt760_029.N19DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Uses the same write path as every other column: the current cell, the new Value
                ' and N19DiCuiColumn.ColumnName go to SetField.
                SetField(Me.Item([dt760_029].N19DiCuiColumn), Value, [dt760_029].N19DiCuiColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
