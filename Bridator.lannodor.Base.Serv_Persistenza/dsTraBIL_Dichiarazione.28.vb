' Gives typed Long access to the cells of one row of the BIL_005 table in the
' dsTraBIL_Dichiarazione dataset. Nearly every column gets two members with the same name: a
' read-write property and a read-only overload that takes a bolNegative flag. All reads go through
' GetFieldlong in DataRowBase, and all writes go through SetField. Each call passes the cell value
' found with the column object from dtBIL_005, plus that column's name. The parameterless getter
' always passes False, and the overload hands the caller's flag through unchanged.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

#Region " Dataset row definition "

    Partial Public Class _BIL_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' This column has only the flag-taking reader in this class and no setter, so code here
        ''' cannot write it through a typed property. The flag goes to GetFieldlong unchanged, so
        ''' any special handling of negative values is decided in the base class.
        ''' </summary>
        Public ReadOnly Property BI1Ricla(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) is the DataRow indexer that takes a DataColumn, so the cell is found
                ' through the column object of this row's table. The ColumnName string is only an
                ' extra argument to the helper.
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BI1RiclaColumn), Me.dtBIL_005.BI1RiclaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VB allows a parameterless property and a parameterized one to share a name. So
        ''' row.BI1Decre and row.BI1Decre(True) are two separate members that read the same cell.
        ''' </summary>
        Public Property BI1Decre() As Long
            Get
                ' Because False is fixed here, row.BI1Decre always returns the same value as
                ' row.BI1Decre(False). Callers that need the other handling must use the overload.
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BI1DecreColumn), Me.dtBIL_005.BI1DecreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The Long goes to SetField as it is, together with the same cell and column name
                ' that the getter uses. Any conversion, null handling or change tracking happens
                ' in the base class and not here.
                MyBase.SetField(Me(Me.dtBIL_005.BI1DecreColumn), Value, Me.dtBIL_005.BI1DecreColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A read-only overload. Assigning to BI1Decre always resolves to the parameterless
        ''' property above.
        ''' </summary>
        Public ReadOnly Property BI1Decre(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BI1DecreColumn), Me.dtBIL_005.BI1DecreColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Follows the same pattern as BI1Decre. Reads go through GetFieldlong with False, and
        ''' writes go through SetField on the BI1Rival column.
        ''' </summary>
        Public Property BI1Rival() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BI1RivalColumn), Me.dtBIL_005.BI1RivalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dtBIL_005.BI1RivalColumn), Value, Me.dtBIL_005.BI1RivalColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' For example, BI1Rival(True) reads the same cell as BI1Rival and differs only in the flag
        ''' sent to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property BI1Rival(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BI1RivalColumn), Me.dtBIL_005.BI1RivalColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Works in the same way for the BI1Ammo column. Nothing in this row keeps it in step with
        ''' BI1AmmoTot or BI1AmmoConto, so callers must set each one.
        ''' </summary>
        Public Property BI1Ammo() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BI1AmmoColumn), Me.dtBIL_005.BI1AmmoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dtBIL_005.BI1AmmoColumn), Value, Me.dtBIL_005.BI1AmmoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI1Ammo(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BI1AmmoColumn), Me.dtBIL_005.BI1AmmoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Holds its own stored value. Setting BI1Ammo does not change it, and setting it does not
        ''' change BI1Ammo.
        ''' </summary>
        Public Property BI1AmmoConto() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BI1AmmoContoColumn), Me.dtBIL_005.BI1AmmoContoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dtBIL_005.BI1AmmoContoColumn), Value, Me.dtBIL_005.BI1AmmoContoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI1AmmoConto(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BI1AmmoContoColumn), Me.dtBIL_005.BI1AmmoContoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Uses the same get-and-set pair as the members above. Each property touches only its own
        ''' column.
        ''' </summary>
        Public Property BI1UtiFndAmmo() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BI1UtiFndAmmoColumn), Me.dtBIL_005.BI1UtiFndAmmoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dtBIL_005.BI1UtiFndAmmoColumn), Value, Me.dtBIL_005.BI1UtiFndAmmoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI1UtiFndAmmo(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BI1UtiFndAmmoColumn), Me.dtBIL_005.BI1UtiFndAmmoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Plain stored column. No arithmetic in this class links it to BI1Sval or BI1SvalTot.
        ''' </summary>
        Public Property BI1UtiFndSval() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BI1UtiFndSvalColumn), Me.dtBIL_005.BI1UtiFndSvalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dtBIL_005.BI1UtiFndSvalColumn), Value, Me.dtBIL_005.BI1UtiFndSvalColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI1UtiFndSval(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BI1UtiFndSvalColumn), Me.dtBIL_005.BI1UtiFndSvalColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Writes go straight to the BI1Sval cell. Reading BI1SvalTot afterwards does not reflect
        ''' the change unless that column is also set.
        ''' </summary>
        Public Property BI1Sval() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BI1SvalColumn), Me.dtBIL_005.BI1SvalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dtBIL_005.BI1SvalColumn), Value, Me.dtBIL_005.BI1SvalColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI1Sval(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BI1SvalColumn), Me.dtBIL_005.BI1SvalColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Uses the same accessor pair. It is independent of BI1TotVar, even though both describe
        ''' variations.
        ''' </summary>
        Public Property BI1AltreVar() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BI1AltreVarColumn), Me.dtBIL_005.BI1AltreVarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dtBIL_005.BI1AltreVarColumn), Value, Me.dtBIL_005.BI1AltreVarColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI1AltreVar(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BI1AltreVarColumn), Me.dtBIL_005.BI1AltreVarColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The getter just returns the stored cell. For example, after setting BI1AltreVar to 5,
        ''' BI1TotVar still reads whatever was last stored in its own column.
        ''' </summary>
        Public Property BI1TotVar() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BI1TotVarColumn), Me.dtBIL_005.BI1TotVarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dtBIL_005.BI1TotVarColumn), Value, Me.dtBIL_005.BI1TotVarColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI1TotVar(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BI1TotVarColumn), Me.dtBIL_005.BI1TotVarColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Uses the same read-write pattern on the BI1Costo column, with no validation of the sign
        ''' or range of the Long in this class.
        ''' </summary>
        Public Property BI1Costo() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BI1CostoColumn), Me.dtBIL_005.BI1CostoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dtBIL_005.BI1CostoColumn), Value, Me.dtBIL_005.BI1CostoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI1Costo(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BI1CostoColumn), Me.dtBIL_005.BI1CostoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Stored independently of BI1Rival, BI1RivalLegge and BI1RivalEconomica. None of these
        ''' setters updates this column.
        ''' </summary>
        Public Property BI1RivalTot() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BI1RivalTotColumn), Me.dtBIL_005.BI1RivalTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dtBIL_005.BI1RivalTotColumn), Value, Me.dtBIL_005.BI1RivalTotColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI1RivalTot(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BI1RivalTotColumn), Me.dtBIL_005.BI1RivalTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Uses the same pattern on the BI1RivalLegge column, reading with False and writing
        ''' through SetField.
        ''' </summary>
        Public Property BI1RivalLegge() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BI1RivalLeggeColumn), Me.dtBIL_005.BI1RivalLeggeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dtBIL_005.BI1RivalLeggeColumn), Value, Me.dtBIL_005.BI1RivalLeggeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI1RivalLegge(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BI1RivalLeggeColumn), Me.dtBIL_005.BI1RivalLeggeColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Uses the same pattern on the BI1RivalEconomica column. The flag-taking overload follows
        ''' below, as it does for the other columns.
        ''' </summary>
        Public Property BI1RivalEconomica() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BI1RivalEconomicaColumn), Me.dtBIL_005.BI1RivalEconomicaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dtBIL_005.BI1RivalEconomicaColumn), Value, Me.dtBIL_005.BI1RivalEconomicaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI1RivalEconomica(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BI1RivalEconomicaColumn), Me.dtBIL_005.BI1RivalEconomicaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The total of the depreciation is a stored column with no derivation in this row, so it
        ''' must be set explicitly together with bridator parts.
        ''' </summary>
        Public Property BI1AmmoTot() As Long
            Get
                ' The getter returns the stored cell through GetFieldlong with False, just like
                ' the non-total columns.
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BI1AmmoTotColumn), Me.dtBIL_005.BI1AmmoTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dtBIL_005.BI1AmmoTotColumn), Value, Me.dtBIL_005.BI1AmmoTotColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag-taking reader of the total follows the same rule as the other overloads, so
        ''' BI1AmmoTot(False) equals BI1AmmoTot.
        ''' </summary>
        Public ReadOnly Property BI1AmmoTot(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BI1AmmoTotColumn), Me.dtBIL_005.BI1AmmoTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The total of the write-downs is a stored column, set and read like the others. No sum of
        ''' bridator parts is done here.
        ''' </summary>
        Public Property BI1SvalTot() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BI1SvalTotColumn), Me.dtBIL_005.BI1SvalTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dtBIL_005.BI1SvalTotColumn), Value, Me.dtBIL_005.BI1SvalTotColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Reads the stored total with the caller's flag. No bridator parts are summed at read time
        ''' either.
        ''' </summary>
        Public ReadOnly Property BI1SvalTot(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BI1SvalTotColumn), Me.dtBIL_005.BI1SvalTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Belongs to a different item than the BI1 group but uses the same pair of accessors. The
        ''' getter reads with False, and the setter writes through SetField on BI2Column.
        ''' </summary>
        Public Property BI2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BI2Column), Me.dtBIL_005.BI2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dtBIL_005.BI2Column), Value, Me.dtBIL_005.BI2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The caller's flag reaches GetFieldlong unchanged, so BI2(False) and the parameterless
        ''' BI2 give the same result.
        ''' </summary>
        Public ReadOnly Property BI2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BI2Column), Me.dtBIL_005.BI2Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

#End Region

End Class
