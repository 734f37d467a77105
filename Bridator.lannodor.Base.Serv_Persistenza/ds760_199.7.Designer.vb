Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data.SqlClient

Partial Public Class ds760_199
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_199Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property S182CodZFU() As String
            Get
                Return GetFieldString(Me(dt760_199.S182CodZFUColumn), dt760_199.S182CodZFUColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S182CodZFUColumn), Value, dt760_199.S182CodZFUColumn.ColumnName)
            End Set
        End Property


        Public Property S182PerImp() As Short
            Get
                Return GetFieldShort(Me(dt760_199.S182PerImpColumn), dt760_199.S182PerImpColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_199.S182PerImpColumn), Value, dt760_199.S182PerImpColumn.ColumnName)
            End Set
        End Property


        Public Property S182Dip() As Short
            Get
                Return GetFieldShort(Me(dt760_199.S182DipColumn), dt760_199.S182DipColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_199.S182DipColumn), Value, dt760_199.S182DipColumn.ColumnName)
            End Set
        End Property


        Public Property S182ReddZFU() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S182ReddZFUColumn), dt760_199.S182ReddZFUColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S182ReddZFUColumn), Value, dt760_199.S182ReddZFUColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S182ReddZFU(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S182ReddZFUColumn), dt760_199.S182ReddZFUColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S182ReddFruito() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S182ReddFruitoColumn), dt760_199.S182ReddFruitoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S182ReddFruitoColumn), Value, dt760_199.S182ReddFruitoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S182ReddFruito(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S182ReddFruitoColumn), dt760_199.S182ReddFruitoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S182CodFis() As String
            Get
                Return GetFieldString(Me(dt760_199.S182CodFisColumn), dt760_199.S182CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S182CodFisColumn), Value, dt760_199.S182CodFisColumn.ColumnName)
            End Set
        End Property


        Public Property S182AmmAgev() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S182AmmAgevColumn), dt760_199.S182AmmAgevColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S182AmmAgevColumn), Value, dt760_199.S182AmmAgevColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S182AmmAgev(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S182AmmAgevColumn), dt760_199.S182AmmAgevColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S182AmmUtAcc() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S182AmmUtAccColumn), dt760_199.S182AmmUtAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S182AmmUtAccColumn), Value, dt760_199.S182AmmUtAccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S182AmmUtAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S182AmmUtAccColumn), dt760_199.S182AmmUtAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S182Differenza() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S182DifferenzaColumn), dt760_199.S182DifferenzaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S182DifferenzaColumn), Value, dt760_199.S182DifferenzaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S182Differenza(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S182DifferenzaColumn), dt760_199.S182DifferenzaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S183CodZFU() As String
            Get
                Return GetFieldString(Me(dt760_199.S183CodZFUColumn), dt760_199.S183CodZFUColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S183CodZFUColumn), Value, dt760_199.S183CodZFUColumn.ColumnName)
            End Set
        End Property


        Public Property S183PerImp() As Short
            Get
                Return GetFieldShort(Me(dt760_199.S183PerImpColumn), dt760_199.S183PerImpColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_199.S183PerImpColumn), Value, dt760_199.S183PerImpColumn.ColumnName)
            End Set
        End Property


        Public Property S183Dip() As Short
            Get
                Return GetFieldShort(Me(dt760_199.S183DipColumn), dt760_199.S183DipColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_199.S183DipColumn), Value, dt760_199.S183DipColumn.ColumnName)
            End Set
        End Property


        Public Property S183ReddZFU() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S183ReddZFUColumn), dt760_199.S183ReddZFUColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S183ReddZFUColumn), Value, dt760_199.S183ReddZFUColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S183ReddZFU(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S183ReddZFUColumn), dt760_199.S183ReddZFUColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S183ReddFruito() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S183ReddFruitoColumn), dt760_199.S183ReddFruitoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S183ReddFruitoColumn), Value, dt760_199.S183ReddFruitoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S183ReddFruito(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S183ReddFruitoColumn), dt760_199.S183ReddFruitoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S183CodFis() As String
            Get
                Return GetFieldString(Me(dt760_199.S183CodFisColumn), dt760_199.S183CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S183CodFisColumn), Value, dt760_199.S183CodFisColumn.ColumnName)
            End Set
        End Property


        Public Property S183AmmAgev() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S183AmmAgevColumn), dt760_199.S183AmmAgevColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S183AmmAgevColumn), Value, dt760_199.S183AmmAgevColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S183AmmAgev(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S183AmmAgevColumn), dt760_199.S183AmmAgevColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S183AmmUtAcc() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S183AmmUtAccColumn), dt760_199.S183AmmUtAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S183AmmUtAccColumn), Value, dt760_199.S183AmmUtAccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S183AmmUtAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S183AmmUtAccColumn), dt760_199.S183AmmUtAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S183Differenza() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S183DifferenzaColumn), dt760_199.S183DifferenzaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S183DifferenzaColumn), Value, dt760_199.S183DifferenzaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S183Differenza(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S183DifferenzaColumn), dt760_199.S183DifferenzaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S184ReddEse_RF() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S184ReddEse_RFColumn), dt760_199.S184ReddEse_RFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S184ReddEse_RFColumn), Value, dt760_199.S184ReddEse_RFColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S184ReddEse_RF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S184ReddEse_RFColumn), dt760_199.S184ReddEse_RFColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S184ReddEse_RH() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S184ReddEse_RHColumn), dt760_199.S184ReddEse_RHColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S184ReddEse_RHColumn), Value, dt760_199.S184ReddEse_RHColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S184ReddEse_RH(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S184ReddEse_RHColumn), dt760_199.S184ReddEse_RHColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S184Fruito() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S184FruitoColumn), dt760_199.S184FruitoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S184FruitoColumn), Value, dt760_199.S184FruitoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S184Fruito(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S184FruitoColumn), dt760_199.S184FruitoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S184TotAgev() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S184TotAgevColumn), dt760_199.S184TotAgevColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S184TotAgevColumn), Value, dt760_199.S184TotAgevColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S184TotAgev(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S184TotAgevColumn), dt760_199.S184TotAgevColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
