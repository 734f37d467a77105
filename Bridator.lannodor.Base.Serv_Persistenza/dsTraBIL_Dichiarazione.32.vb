' Gives calling code typed Long access to the columns of one _BIL_005Row in the
' dsTraBIL_Dichiarazione data set, with the row class nested inside the data set's partial class.
' Every getter indexes the row with a column object taken from dtBIL_005 and hands the raw cell
' value, the column name and a Boolean flag to the inherited GetFieldlong, which does the
' conversion. Every setter hands the cell, the new value and the column name to the inherited
' SetField. Most columns come in pairs: a read-write property that always passes False as the
' flag, and a read-only overload of the same name that forwards the caller's flag unchanged.
Imports System
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_005Row
        Inherits DataRowBase

        ''' <summary>
        ''' BI4Costo is the only column in this class that appears solely in the flagged read-only
        ''' form, so no member here can assign it, and each read must state the flag explicitly.
        ''' </summary>
        Public ReadOnly Property BI4Costo(ByVal bolNegative As Boolean) As Long
            Get
                ' The raw cell is passed as it is, so what happens when the cell is empty or
                ' DBNull is decided entirely inside GetFieldlong; nothing here checks for it
                ' first.
                Return GetFieldlong(Me(Me.dtBIL_005.BI4CostoColumn), Me.dtBIL_005.BI4CostoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reading row.BI4RivalTot and row.BI4RivalTot(False) makes identical GetFieldlong calls,
        ''' so the two always return the same value; only the True form can give a different result.
        ''' </summary>
        Public Property BI4RivalTot() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI4RivalTotColumn), Me.dtBIL_005.BI4RivalTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The write goes through SetField rather than assigning Me(column) directly, so
                ' whatever SetField does with the value and the column name is applied to every
                ' column in this class alike.
                SetField(Me(Me.dtBIL_005.BI4RivalTotColumn), Value, Me.dtBIL_005.BI4RivalTotColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB lets this read-only overload share its name with the read-write property because it
        ''' takes a parameter; the compiler picks the form by whether an argument is supplied.
        ''' </summary>
        Public ReadOnly Property BI4RivalTot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI4RivalTotColumn), Me.dtBIL_005.BI4RivalTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BI4RivalLegge() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI4RivalLeggeColumn), Me.dtBIL_005.BI4RivalLeggeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The column object is used to index the row, and bridator name is passed alongside.
                ' Renaming the column in the table changes both together, so nothing here needs
                ' editing.
                SetField(Me(Me.dtBIL_005.BI4RivalLeggeColumn), Value, Me.dtBIL_005.BI4RivalLeggeColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Only the parameterless form of each column can be assigned; the flagged overload has no
        ''' setter, so an assignment such as row.BI4RivalLegge(True) = 5 does not compile.
        ''' </summary>
        Public ReadOnly Property BI4RivalLegge(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI4RivalLeggeColumn), Me.dtBIL_005.BI4RivalLeggeColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each property names its column twice, once as the row indexer key and once for its name.
        ''' When adding a column, both must come from the same dtBIL_005 column object, or the cell
        ''' that is read and the name that is passed would refer to different columns.
        ''' </summary>
        Public Property BI4RivalEconomica() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI4RivalEconomicaColumn), Me.dtBIL_005.BI4RivalEconomicaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_005.BI4RivalEconomicaColumn), Value, Me.dtBIL_005.BI4RivalEconomicaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI4RivalEconomica(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI4RivalEconomicaColumn), Me.dtBIL_005.BI4RivalEconomicaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' As with the other pairs, the flag is only forwarded here; its meaning lives in
        ''' GetFieldlong, so changing how the flag behaves means changing that method, not these
        ''' properties.
        ''' </summary>
        Public Property BI4AmmoTot() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI4AmmoTotColumn), Me.dtBIL_005.BI4AmmoTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_005.BI4AmmoTotColumn), Value, Me.dtBIL_005.BI4AmmoTotColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI4AmmoTot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI4AmmoTotColumn), Me.dtBIL_005.BI4AmmoTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BI4SvalTot() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI4SvalTotColumn), Me.dtBIL_005.BI4SvalTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_005.BI4SvalTotColumn), Value, Me.dtBIL_005.BI4SvalTotColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI4SvalTot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI4SvalTotColumn), Me.dtBIL_005.BI4SvalTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BI5 and Q_BI5 below read and write separate columns, so setting one through these
        ''' members never changes the other.
        ''' </summary>
        Public Property BI5() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI5Column), Me.dtBIL_005.BI5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_005.BI5Column), Value, Me.dtBIL_005.BI5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI5Column), Me.dtBIL_005.BI5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q_BI5() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.Q_BI5Column), Me.dtBIL_005.Q_BI5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_005.Q_BI5Column), Value, Me.dtBIL_005.Q_BI5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_BI5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.Q_BI5Column), Me.dtBIL_005.Q_BI5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BI5Incre, BI5Ricla and BI5Decre are stored in their own columns, and no member here
        ''' recomputes BI5 or any other column when one of them is set.
        ''' </summary>
        Public Property BI5Incre() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI5IncreColumn), Me.dtBIL_005.BI5IncreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_005.BI5IncreColumn), Value, Me.dtBIL_005.BI5IncreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI5Incre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI5IncreColumn), Me.dtBIL_005.BI5IncreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BI5Ricla() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI5RiclaColumn), Me.dtBIL_005.BI5RiclaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_005.BI5RiclaColumn), Value, Me.dtBIL_005.BI5RiclaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI5Ricla(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI5RiclaColumn), Me.dtBIL_005.BI5RiclaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter passes the new Long as given, with no sign handling; only the getters take a
        ''' flag.
        ''' </summary>
        Public Property BI5Decre() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI5DecreColumn), Me.dtBIL_005.BI5DecreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_005.BI5DecreColumn), Value, Me.dtBIL_005.BI5DecreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI5Decre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI5DecreColumn), Me.dtBIL_005.BI5DecreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BI5Rival() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI5RivalColumn), Me.dtBIL_005.BI5RivalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_005.BI5RivalColumn), Value, Me.dtBIL_005.BI5RivalColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload follows the same pattern as the others: BI5Rival(False) and the
        ''' parameterless BI5Rival read the same value.
        ''' </summary>
        Public ReadOnly Property BI5Rival(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI5RivalColumn), Me.dtBIL_005.BI5RivalColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BI5Ammo, BI5AmmoConto and BI5UtiFndAmmo are three distinct columns; assigning one leaves
        ''' the other two untouched.
        ''' </summary>
        Public Property BI5Ammo() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI5AmmoColumn), Me.dtBIL_005.BI5AmmoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_005.BI5AmmoColumn), Value, Me.dtBIL_005.BI5AmmoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI5Ammo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI5AmmoColumn), Me.dtBIL_005.BI5AmmoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BI5AmmoConto() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI5AmmoContoColumn), Me.dtBIL_005.BI5AmmoContoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_005.BI5AmmoContoColumn), Value, Me.dtBIL_005.BI5AmmoContoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI5AmmoConto(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI5AmmoContoColumn), Me.dtBIL_005.BI5AmmoContoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BI5UtiFndAmmo() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI5UtiFndAmmoColumn), Me.dtBIL_005.BI5UtiFndAmmoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_005.BI5UtiFndAmmoColumn), Value, Me.dtBIL_005.BI5UtiFndAmmoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI5UtiFndAmmo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI5UtiFndAmmoColumn), Me.dtBIL_005.BI5UtiFndAmmoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BI5UtiFndSval mirrors BI5UtiFndAmmo above, but on its own column, so the two never share
        ''' a value through these members.
        ''' </summary>
        Public Property BI5UtiFndSval() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI5UtiFndSvalColumn), Me.dtBIL_005.BI5UtiFndSvalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_005.BI5UtiFndSvalColumn), Value, Me.dtBIL_005.BI5UtiFndSvalColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI5UtiFndSval(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI5UtiFndSvalColumn), Me.dtBIL_005.BI5UtiFndSvalColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A value assigned here is read back through GetFieldlong, so a later read returns the
        ''' converted cell contents rather than the Long that was passed to SetField.
        ''' </summary>
        Public Property BI5Sval() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI5SvalColumn), Me.dtBIL_005.BI5SvalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_005.BI5SvalColumn), Value, Me.dtBIL_005.BI5SvalColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI5Sval(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI5SvalColumn), Me.dtBIL_005.BI5SvalColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
