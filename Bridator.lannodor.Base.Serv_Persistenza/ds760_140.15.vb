' Exposes the Long-valued cells of a ds760_140 row as typed properties on the nested row class
' _760_140Row. Each getter reads the cell through the row's default indexer, Me(column), and
' passes it with that column's name to the inherited GetFieldlong. Each setter passes the cell,
' the new value and the column name to the inherited SetField. Most columns come in pairs: a
' read/write property that passes False as the last GetFieldlong argument, and a read-only
' overload that passes the caller's Boolean instead. The properties keep no state beyond the row's
' cells and need no call order.
Option Strict Off
Option Explicit On

Imports System

Imports Bridator.Framework


Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_140
    Inherits DataSetBase

#Region "Row "

    Partial Public Class _760_140Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each property names its column twice, once for the cell lookup and once for ColumnName.
        ''' Both must be the same column, or one column's value would travel with another column's
        ''' name. Keep them matched when adding or editing a property.
        ''' </summary>
        Public Property ReddDiv_P() As Long
            Get
                ' The column name is read from the column object at run time rather than written
                ' as a literal, so it always matches the column whose cell is being read.
                Return GetFieldlong(Me(Me.dt760_140.ReddDiv_PColumn), Me.dt760_140.ReddDiv_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Option Strict is Off, so a caller can assign a non-Long here with an implicit
                ' conversion. For example, row.ReddDiv_P = 2.5 arrives as 2 and 3.5 as 4, because
                ' VB rounds to even. A value outside the Long range raises an OverflowException
                ' before SetField runs.
                SetField(Me(Me.dt760_140.ReddDiv_PColumn), value, Me.dt760_140.ReddDiv_PColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is a VB property overload distinguished only by its parameter list.
        ''' ReddDiv_P(False) makes exactly the same GetFieldlong call as the parameterless
        ''' ReddDiv_P. Only ReddDiv_P(True) changes the flag passed down.
        ''' </summary>
        Public ReadOnly Property ReddDiv_P(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag goes unchanged into the third argument, the same position where the
                ' parameterless getter hard-codes False.
                Return GetFieldlong(Me(Me.dt760_140.ReddDiv_PColumn), Me.dt760_140.ReddDiv_PColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Same shape as ReddDiv_P. The read/write form always sends False, so the overload below
        ''' is the only way to send True for this column.
        ''' </summary>
        Public Property ReddCessPart_P() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.ReddCessPart_PColumn), Me.dt760_140.ReddCessPart_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_140.ReddCessPart_PColumn), value, Me.dt760_140.ReddCessPart_PColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The overload has no setter, so writes to ReddCessPart_P always go through the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property ReddCessPart_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.ReddCessPart_PColumn), Me.dt760_140.ReddCessPart_PColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Reads and writes bind to RimbOnPrecEs_PColumn on the dt760_140 member; the property name
        ''' itself is not used to find the column.
        ''' </summary>
        Public Property RimbOnPrecEs_P() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.RimbOnPrecEs_PColumn), Me.dt760_140.RimbOnPrecEs_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_140.RimbOnPrecEs_PColumn), value, Me.dt760_140.RimbOnPrecEs_PColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passing the caller's flag straight through gives each caller a per-call choice, without
        ''' changing anything stored in the row.
        ''' </summary>
        Public ReadOnly Property RimbOnPrecEs_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.RimbOnPrecEs_PColumn), Me.dt760_140.RimbOnPrecEs_PColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' The getter, setter and overload all use ReddCompl_PColumn. Changing the column in one
        ''' place and not the others would make reads and writes disagree.
        ''' </summary>
        Public Property ReddCompl_P() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.ReddCompl_PColumn), Me.dt760_140.ReddCompl_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_140.ReddCompl_PColumn), value, Me.dt760_140.ReddCompl_PColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddCompl_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.ReddCompl_PColumn), Me.dt760_140.ReddCompl_PColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Follows the paired pattern. The setter sends no flag, so it takes no part in the
        ''' bolNegative choice that getters make.
        ''' </summary>
        Public Property PerdPerImpPrec_P() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.PerdPerImpPrec_PColumn), Me.dt760_140.PerdPerImpPrec_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_140.PerdPerImpPrec_PColumn), value, Me.dt760_140.PerdPerImpPrec_PColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdPerImpPrec_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.PerdPerImpPrec_PColumn), Me.dt760_140.PerdPerImpPrec_PColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' ACEStartLib_P uses the same three calls as the other pairs. Any difference in behaviour
        ''' from its siblings can only come from the column it targets.
        ''' </summary>
        Public Property ACEStartLib_P() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.ACEStartLib_PColumn), Me.dt760_140.ACEStartLib_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_140.ACEStartLib_PColumn), value, Me.dt760_140.ACEStartLib_PColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ACEStartLib_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.ACEStartLib_PColumn), Me.dt760_140.ACEStartLib_PColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Setter and getter use the same column, so a value set through ReddImp_P is read back
        ''' from the same cell.
        ''' </summary>
        Public Property ReddImp_P() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.ReddImp_PColumn), Me.dt760_140.ReddImp_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_140.ReddImp_PColumn), value, Me.dt760_140.ReddImp_PColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddImp_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.ReddImp_PColumn), Me.dt760_140.ReddImp_PColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' As with every pair here, the overload's only difference from the read/write getter is
        ''' the flag it passes.
        ''' </summary>
        Public Property CredImp_P() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.CredImp_PColumn), Me.dt760_140.CredImp_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_140.CredImp_PColumn), value, Me.dt760_140.CredImp_PColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CredImp_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.CredImp_PColumn), Me.dt760_140.CredImp_PColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Rit_P takes Long. With Option Strict Off, assigning a String such as "12" is converted
        ''' implicitly. A string that cannot parse as a number throws an InvalidCastException at the
        ''' assignment.
        ''' </summary>
        Public Property Rit_P() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.Rit_PColumn), Me.dt760_140.Rit_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_140.Rit_PColumn), value, Me.dt760_140.Rit_PColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Rit_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.Rit_PColumn), Me.dt760_140.Rit_PColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Acc_P follows the paired pattern on Acc_PColumn, with False hard-coded in the read/write
        ''' getter.
        ''' </summary>
        Public Property Acc_P() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.Acc_PColumn), Me.dt760_140.Acc_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_140.Acc_PColumn), value, Me.dt760_140.Acc_PColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Acc_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.Acc_PColumn), Me.dt760_140.Acc_PColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Altri_P repeats the same pattern. Its overload below passes bolNegative unchanged.
        ''' </summary>
        Public Property Altri_P() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.Altri_PColumn), Me.dt760_140.Altri_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_140.Altri_PColumn), value, Me.dt760_140.Altri_PColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Altri_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.Altri_PColumn), Me.dt760_140.Altri_PColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' EccPrecDic_P and the two Ecc properties after it share the pattern, each bound to its
        ''' own column object.
        ''' </summary>
        Public Property EccPrecDic_P() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.EccPrecDic_PColumn), Me.dt760_140.EccPrecDic_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_140.EccPrecDic_PColumn), value, Me.dt760_140.EccPrecDic_PColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EccPrecDic_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.EccPrecDic_PColumn), Me.dt760_140.EccPrecDic_PColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property EccCompF24_P() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.EccCompF24_PColumn), Me.dt760_140.EccCompF24_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_140.EccCompF24_PColumn), value, Me.dt760_140.EccCompF24_PColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EccCompF24_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.EccCompF24_PColumn), Me.dt760_140.EccCompF24_PColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' The overload for EccAttBen_P below again exposes only a getter.
        ''' </summary>
        Public Property EccAttBen_P() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.EccAttBen_PColumn), Me.dt760_140.EccAttBen_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_140.EccAttBen_PColumn), value, Me.dt760_140.EccAttBen_PColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EccAttBen_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.EccAttBen_PColumn), Me.dt760_140.EccAttBen_PColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' CredImpBen_P reads and writes CredImpBen_PColumn. Its overload passes the caller's flag.
        ''' </summary>
        Public Property CredImpBen_P() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.CredImpBen_PColumn), Me.dt760_140.CredImpBen_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_140.CredImpBen_PColumn), value, Me.dt760_140.CredImpBen_PColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CredImpBen_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.CredImpBen_PColumn), Me.dt760_140.CredImpBen_PColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' ReddEst_P follows the paired pattern. When adding a column, copy a full pair like this
        ''' one, not the single property at the end.
        ''' </summary>
        Public Property ReddEst_P() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.ReddEst_PColumn), Me.dt760_140.ReddEst_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_140.ReddEst_PColumn), value, Me.dt760_140.ReddEst_PColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddEst_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.ReddEst_PColumn), Me.dt760_140.ReddEst_PColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' EccImp_P uses the same GetFieldlong and SetField calls. Only the column differs.
        ''' </summary>
        Public Property EccImp_P() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.EccImp_PColumn), Me.dt760_140.EccImp_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_140.EccImp_PColumn), value, Me.dt760_140.EccImp_PColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EccImp_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.EccImp_PColumn), Me.dt760_140.EccImp_PColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' ReddImpEstPart_P is the last paired property.
        ''' </summary>
        Public Property ReddImpEstPart_P() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.ReddImpEstPart_PColumn), Me.dt760_140.ReddImpEstPart_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_140.ReddImpEstPart_PColumn), value, Me.dt760_140.ReddImpEstPart_PColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddImpEstPart_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.ReddImpEstPart_PColumn), Me.dt760_140.ReddImpEstPart_PColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Tot_S1_Cod01 has no Boolean overload, so its getter can only make the call with False. A
        ''' caller wanting the other flag would need an overload shaped like those above.
        ''' </summary>
        Public Property Tot_S1_Cod01() As Long
            Get
                ' This uses the same argument order as every other getter: the cell from
                ' Me(column), then ColumnName, then the flag.
                Return GetFieldlong(Me(Me.dt760_140.Tot_S1_Cod01Column), Me.dt760_140.Tot_S1_Cod01Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter matches the others, so Tot_S1_Cod01 writes reach SetField the same
                ' way as every paired column's writes.
                SetField(Me(Me.dt760_140.Tot_S1_Cod01Column), value, Me.dt760_140.Tot_S1_Cod01Column.ColumnName)
            End Set
        End Property

    End Class

#End Region

End Class
