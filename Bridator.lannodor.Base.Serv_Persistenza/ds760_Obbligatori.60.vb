' Gives typed access to the cells of one row of the dt760_029 table through a nested row class
' that extends DataRowBase. Every property reads or writes one column. Reads go through the base
' helpers GetFieldlong, GetFieldDec or GetFieldString, and writes go through SetField. Each call
' passes the current cell, fetched with the row indexer and the column object, along with that
' column's name. Most columns also have a read-only overload that takes a Boolean and passes it on
' to the helper. The plain getter of the same column sends False in that position.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

	Partial Public Class _760_029Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The getter hands GetFieldlong three things: the raw cell value from Me(column), the
        ''' column name, and the flag False. The helper turns these into a Long, and any handling of
        ''' an empty cell happens there, not in this class. The setter passes the same cell and
        ''' column name to SetField together with the new value.
        ''' </summary>
        Public Property S120_c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.S120_c4Column), dt760_029.S120_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.S120_c4Column), Value, dt760_029.S120_c4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is a VB parameterised property that overloads S120_c4 by its parameter list.
        ''' S120_c4 and S120_c4(False) make identical calls and so return the same value.
        ''' S120_c4(True) differs only in the third argument it passes to GetFieldlong. Because it
        ''' is ReadOnly, all writes go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property S120_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.S120_c4Column), dt760_029.S120_c4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Follows the same pattern as S120_c4. It uses a Long getter and setter on its own column,
        ''' plus a read-only overload that forwards bolNegative.
        ''' </summary>
        Public Property S121_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.S121_c1Column), dt760_029.S121_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.S121_c1Column), Value, dt760_029.S121_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S121_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.S121_c1Column), dt760_029.S121_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S121_c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.S121_c4Column), dt760_029.S121_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.S121_c4Column), Value, dt760_029.S121_c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S121_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.S121_c4Column), dt760_029.S121_c4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each column is looked up through dt760_029 on every access. Renaming a column there
        ''' requires changing both the Column member and every place it is used here, because the
        ''' name is read from ColumnName and never written as a literal.
        ''' </summary>
        Public Property S122_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.S122_c1Column), dt760_029.S122_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.S122_c1Column), Value, dt760_029.S122_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S122_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.S122_c1Column), dt760_029.S122_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S122_c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.S122_c4Column), dt760_029.S122_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.S122_c4Column), Value, dt760_029.S122_c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S122_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.S122_c4Column), dt760_029.S122_c4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S123_c2, S123_c3 and S123_c5 are separate columns with identical accessors. Nothing here
        ''' reads one of them while setting another.
        ''' </summary>
        Public Property S123_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.S123_c2Column), dt760_029.S123_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.S123_c2Column), Value, dt760_029.S123_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S123_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.S123_c2Column), dt760_029.S123_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S123_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.S123_c3Column), dt760_029.S123_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.S123_c3Column), Value, dt760_029.S123_c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S123_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.S123_c3Column), dt760_029.S123_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S123_c5 completes the S123 group. Its overload forwards bolNegative unchanged, just as
        ''' its siblings do.
        ''' </summary>
        Public Property S123_c5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.S123_c5Column), dt760_029.S123_c5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.S123_c5Column), Value, dt760_029.S123_c5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S123_c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.S123_c5Column), dt760_029.S123_c5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S124Agev, S124VarAum and S124 are three independent columns. This row neither computes
        ''' nor checks any relation between them, and each setter writes only bridator own column.
        ''' </summary>
        Public Property S124Agev() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.S124AgevColumn), dt760_029.S124AgevColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.S124AgevColumn), Value, dt760_029.S124AgevColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S124Agev(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.S124AgevColumn), dt760_029.S124AgevColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The setter writes only the S124VarAum cell, so any value derived from it elsewhere keeps
        ''' its old value until it is recomputed.
        ''' </summary>
        Public Property S124VarAum() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.S124VarAumColumn), dt760_029.S124VarAumColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.S124VarAumColumn), Value, dt760_029.S124VarAumColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S124VarAum(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.S124VarAumColumn), dt760_029.S124VarAumColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S124 follows the Long pattern. Both of its getters read the S124Column cell and nothing
        ''' else.
        ''' </summary>
        Public Property S124() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.S124Column), dt760_029.S124Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.S124Column), Value, dt760_029.S124Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S124(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.S124Column), dt760_029.S124Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S125 is the last Long column in the S-group and uses the same GetFieldlong and SetField
        ''' pair.
        ''' </summary>
        Public Property S125() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.S125Column), dt760_029.S125Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.S125Column), Value, dt760_029.S125Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S125(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.S125Column), dt760_029.S125Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' SoggOp is the only String column here. GetFieldString takes just the cell and the column
        ''' name, with no flag, so there is no Boolean overload. The setter accepts a String and
        ''' passes it to the same SetField used for the numeric columns.
        ''' </summary>
        Public Property SoggOp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_029.SoggOpColumn), dt760_029.SoggOpColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_029.SoggOpColumn), Value, dt760_029.SoggOpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' TR_ImpRat and TR_Rata store Long values, while the TR_II and TR_III columns below store
        ''' Decimal values. Keep the getter helper, the setter parameter type and the property type
        ''' in step when changing a column's type.
        ''' </summary>
        Public Property TR_ImpRat() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.TR_ImpRatColumn), dt760_029.TR_ImpRatColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.TR_ImpRatColumn), Value, dt760_029.TR_ImpRatColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag goes straight to GetFieldlong with no logic applied here. TR_ImpRat(False)
        ''' therefore returns exactly what TR_ImpRat returns.
        ''' </summary>
        Public ReadOnly Property TR_ImpRat(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.TR_ImpRatColumn), dt760_029.TR_ImpRatColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TR_Rata() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.TR_RataColumn), dt760_029.TR_RataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.TR_RataColumn), Value, dt760_029.TR_RataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR_Rata(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.TR_RataColumn), dt760_029.TR_RataColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TR_IIRata reads through GetFieldDec instead of GetFieldlong, so the value comes back as
        ''' a Decimal. The setter takes a Decimal, and changing that type would also change what
        ''' SetField receives.
        ''' </summary>
        Public Property TR_IIRata() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_029.TR_IIRataColumn), dt760_029.TR_IIRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_029.TR_IIRataColumn), Value, dt760_029.TR_IIRataColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload mirrors the Long ones. It is read-only and forwards bolNegative to
        ''' GetFieldDec as its third argument.
        ''' </summary>
        Public ReadOnly Property TR_IIRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_029.TR_IIRataColumn), dt760_029.TR_IIRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TR_IIRataInt is a separate Decimal column. Writing it does not touch TR_IIRata or
        ''' TR_IIRataTot.
        ''' </summary>
        Public Property TR_IIRataInt() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_029.TR_IIRataIntColumn), dt760_029.TR_IIRataIntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_029.TR_IIRataIntColumn), Value, dt760_029.TR_IIRataIntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR_IIRataInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_029.TR_IIRataIntColumn), dt760_029.TR_IIRataIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TR_IIRataTot is stored, not computed. The getter returns whatever was last set in its
        ''' own cell, whatever values TR_IIRata and TR_IIRataInt hold.
        ''' </summary>
        Public Property TR_IIRataTot() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_029.TR_IIRataTotColumn), dt760_029.TR_IIRataTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_029.TR_IIRataTotColumn), Value, dt760_029.TR_IIRataTotColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR_IIRataTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_029.TR_IIRataTotColumn), dt760_029.TR_IIRataTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TR_IIIRata is the last column accessor and follows the Decimal pattern, using
        ''' GetFieldDec to read and SetField to write.
        ''' </summary>
        Public Property TR_IIIRata() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_029.TR_IIIRataColumn), dt760_029.TR_IIIRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_029.TR_IIIRataColumn), Value, dt760_029.TR_IIIRataColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like the other Decimal overloads, TR_IIIRata(False) and TR_IIIRata return the same
        ''' value, since both pass False to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property TR_IIIRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_029.TR_IIIRataColumn), dt760_029.TR_IIIRataColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
