' Exposes each column of the dtIVA_011 table as a Long property on _IVA_011Row, a partial piece of
' the dsTraIva_Dichiarazione data set. Every getter reads the raw cell through the DataRow
' indexer, keyed by the column object. It passes that cell, the column name and a Boolean flag to
' the inherited GetFieldlong. Every setter passes the raw cell, the new value and the column name
' to the inherited SetField. Each column gets a read-write property that passes False as the flag
' and a read-only overload that forwards the caller's bolNegative. The row keeps no state of its
' own beyond its DataRow cells.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    '''<summary>
    ''' This class represents the strongly named DataRow class.
    '''</summary>
    Partial Public Class _IVA_011Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Seventeen columns follow this shape: four Ac3_, nine Med_ and four S_c1 fields. Each
        ''' property touches only its own column object on dtIVA_011, so renaming or removing a
        ''' column in the table breaks only the matching pair of properties here.
        ''' </summary>
        Public Property Ac3_Ricavi() As Long
            Get
                ' Both the current cell contents and the column name go to GetFieldlong. This
                ' class does no conversion, null handling or validation of bridator own, so those rules
                ' live entirely in the base row.
                Return MyBase.GetFieldlong(Me.Item(Me.dtIVA_011.Ac3_RicaviColumn), Me.dtIVA_011.Ac3_RicaviColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Me.Item is evaluated before SetField is called, so the old cell value is read
                ' first. On a deleted row, the DataRow indexer throws before any write is
                ' attempted.
                MyBase.SetField(Me.Item(Me.dtIVA_011.Ac3_RicaviColumn), Value, Me.dtIVA_011.Ac3_RicaviColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is the only way for a caller to choose the flag, for example
        ''' row.Ac3_Ricavi(True). The plain Ac3_Ricavi getter is the same call with False. It has no
        ''' setter, so writes always go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property Ac3_Ricavi(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIVA_011.Ac3_RicaviColumn), Me.dtIVA_011.Ac3_RicaviColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The cell is looked up by the DataColumn object rather than by its name string. The name
        ''' is still passed separately because GetFieldlong and SetField take it as their own
        ''' argument.
        ''' </summary>
        Public Property Ac3_IncRim() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIVA_011.Ac3_IncRimColumn), Me.dtIVA_011.Ac3_IncRimColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dtIVA_011.Ac3_IncRimColumn), Value, Me.dtIVA_011.Ac3_IncRimColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' With bolNegative set to False, this returns exactly what the parameterless Ac3_IncRim
        ''' getter returns, because both lines make the same GetFieldlong call.
        ''' </summary>
        Public ReadOnly Property Ac3_IncRim(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIVA_011.Ac3_IncRimColumn), Me.dtIVA_011.Ac3_IncRimColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Holds no cached copy. Each read goes back to the row cell, so a value changed through
        ''' the untyped indexer or another reference to this row is seen on the next get.
        ''' </summary>
        Public Property Ac3_Prov() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIVA_011.Ac3_ProvColumn), Me.dtIVA_011.Ac3_ProvColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dtIVA_011.Ac3_ProvColumn), Value, Me.dtIVA_011.Ac3_ProvColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag goes through unchanged. Whatever effect it has on the returned Long is decided
        ''' in GetFieldlong, not here.
        ''' </summary>
        Public ReadOnly Property Ac3_Prov(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIVA_011.Ac3_ProvColumn), Me.dtIVA_011.Ac3_ProvColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The setter accepts any Long. No range or sign check happens in this property, so limits
        ''' on Ac3_Comuni must be enforced by SetField or by the caller.
        ''' </summary>
        Public Property Ac3_Comuni() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIVA_011.Ac3_ComuniColumn), Me.dtIVA_011.Ac3_ComuniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dtIVA_011.Ac3_ComuniColumn), Value, Me.dtIVA_011.Ac3_ComuniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is a VB parameterized property overloading the parameterless one by its argument
        ''' list. Both names must stay identical for the overload to hold.
        ''' </summary>
        Public ReadOnly Property Ac3_Comuni(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIVA_011.Ac3_ComuniColumn), Me.dtIVA_011.Ac3_ComuniColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Med_ fields repeat the Ac3_ pattern exactly. Adding a field here means a read-write
        ''' property with False as bridator flag, plus a read-only overload passing bolNegative through,
        ''' both bound to one column of the table.
        ''' </summary>
        Public Property Med_Beni() As Long
            Get
                ' The getter's third argument is hard-wired to False, unlike the overload below,
                ' which takes it from the caller.
                Return MyBase.GetFieldlong(Me.Item(Me.dtIVA_011.Med_BeniColumn), Me.dtIVA_011.Med_BeniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dtIVA_011.Med_BeniColumn), Value, Me.dtIVA_011.Med_BeniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The same column object appears twice in the call: once to fetch the cell through Me.Item
        ''' and once for its ColumnName. Both must name Med_BeniColumn or the value and the reported
        ''' name will disagree.
        ''' </summary>
        Public ReadOnly Property Med_Beni(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIVA_011.Med_BeniColumn), Me.dtIVA_011.Med_BeniColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The column objects for Med_ImmA10, Med_ImmAb and Med_Imm are separate, so none of these
        ''' properties derives bridator value from another. Any relation among them must be kept by the
        ''' code that sets them.
        ''' </summary>
        Public Property Med_ImmA10() As Long
            Get
                ' The digits in the name are part of the column identifier. The property and
                ' Med_ImmA10Column must keep the same spelling.
                Return MyBase.GetFieldlong(Me.Item(Me.dtIVA_011.Med_ImmA10Column), Me.dtIVA_011.Med_ImmA10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dtIVA_011.Med_ImmA10Column), Value, Me.dtIVA_011.Med_ImmA10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same cell as Med_ImmA10, so calling both with False gives one
        ''' result from two calls.
        ''' </summary>
        Public ReadOnly Property Med_ImmA10(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIVA_011.Med_ImmA10Column), Me.dtIVA_011.Med_ImmA10Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Writing here changes only Med_ImmAbColumn. Med_Imm and Med_ImmA10 are left as they were,
        ''' whatever their previous values.
        ''' </summary>
        Public Property Med_ImmAb() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIVA_011.Med_ImmAbColumn), Me.dtIVA_011.Med_ImmAbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dtIVA_011.Med_ImmAbColumn), Value, Me.dtIVA_011.Med_ImmAbColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is read-only and forwards bolNegative directly to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property Med_ImmAb(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIVA_011.Med_ImmAbColumn), Me.dtIVA_011.Med_ImmAbColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Med_Imm is stored in its own column. Setting Med_ImmA10 and Med_ImmAb to, say, 300 and
        ''' 200 does not make this getter return 500 unless 500 is also written here.
        ''' </summary>
        Public Property Med_Imm() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIVA_011.Med_ImmColumn), Me.dtIVA_011.Med_ImmColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dtIVA_011.Med_ImmColumn), Value, Me.dtIVA_011.Med_ImmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload has the same flag pass-through as the other read-only overloads. Only the
        ''' column differs.
        ''' </summary>
        Public ReadOnly Property Med_Imm(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIVA_011.Med_ImmColumn), Me.dtIVA_011.Med_ImmColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The setter stores into Med_AltreColumn through the base SetField, with the current cell
        ''' supplied as the first argument.
        ''' </summary>
        Public Property Med_Altre() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIVA_011.Med_AltreColumn), Me.dtIVA_011.Med_AltreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dtIVA_011.Med_AltreColumn), Value, Me.dtIVA_011.Med_AltreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads Med_AltreColumn with the caller's flag and offers no way to write.
        ''' </summary>
        Public ReadOnly Property Med_Altre(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIVA_011.Med_AltreColumn), Me.dtIVA_011.Med_AltreColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Med_Ricavi and Ac3_Ricavi are bound to different columns. Changing one leaves the other
        ''' untouched.
        ''' </summary>
        Public Property Med_Ricavi() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIVA_011.Med_RicaviColumn), Me.dtIVA_011.Med_RicaviColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dtIVA_011.Med_RicaviColumn), Value, Me.dtIVA_011.Med_RicaviColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the same pattern as Ac3_Ricavi(bolNegative), but it reads Med_RicaviColumn.
        ''' </summary>
        Public ReadOnly Property Med_Ricavi(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIVA_011.Med_RicaviColumn), Me.dtIVA_011.Med_RicaviColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The getter always passes False, so callers that need the other flag behaviour must use
        ''' the overload.
        ''' </summary>
        Public Property Med_IncRim() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIVA_011.Med_IncRimColumn), Me.dtIVA_011.Med_IncRimColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dtIVA_011.Med_IncRimColumn), Value, Me.dtIVA_011.Med_IncRimColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads Med_IncRimColumn and never writes to it.
        ''' </summary>
        Public ReadOnly Property Med_IncRim(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIVA_011.Med_IncRimColumn), Me.dtIVA_011.Med_IncRimColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Med_Prov and Ac3_Prov use separate columns of dtIVA_011.
        ''' </summary>
        Public Property Med_Prov() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIVA_011.Med_ProvColumn), Me.dtIVA_011.Med_ProvColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dtIVA_011.Med_ProvColumn), Value, Me.dtIVA_011.Med_ProvColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload forwards bolNegative for Med_ProvColumn.
        ''' </summary>
        Public ReadOnly Property Med_Prov(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIVA_011.Med_ProvColumn), Me.dtIVA_011.Med_ProvColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is the last Med_ field. It follows the same read-write shape as the others.
        ''' </summary>
        Public Property Med_Comuni() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIVA_011.Med_ComuniColumn), Me.dtIVA_011.Med_ComuniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dtIVA_011.Med_ComuniColumn), Value, Me.dtIVA_011.Med_ComuniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads Med_ComuniColumn with the caller-chosen flag.
        ''' </summary>
        Public ReadOnly Property Med_Comuni(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIVA_011.Med_ComuniColumn), Me.dtIVA_011.Med_ComuniColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S1_c1 to S4_c1 group starts here and keeps the same getter and setter shape as the
        ''' Ac3_ and Med_ fields. Only the column object changes from one property to the next.
        ''' </summary>
        Public Property S1_c1() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIVA_011.S1_c1Column), Me.dtIVA_011.S1_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dtIVA_011.S1_c1Column), Value, Me.dtIVA_011.S1_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads S1_c1Column, passing bolNegative through.
        ''' </summary>
        Public ReadOnly Property S1_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIVA_011.S1_c1Column), Me.dtIVA_011.S1_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The setter writes only S2_c1Column. No other S_c1 column is updated with it.
        ''' </summary>
        Public Property S2_c1() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIVA_011.S2_c1Column), Me.dtIVA_011.S2_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dtIVA_011.S2_c1Column), Value, Me.dtIVA_011.S2_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads S2_c1Column with the caller's flag.
        ''' </summary>
        Public ReadOnly Property S2_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIVA_011.S2_c1Column), Me.dtIVA_011.S2_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The getter passes False to GetFieldlong for S3_c1Column.
        ''' </summary>
        Public Property S3_c1() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIVA_011.S3_c1Column), Me.dtIVA_011.S3_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dtIVA_011.S3_c1Column), Value, Me.dtIVA_011.S3_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads S3_c1Column, forwarding bolNegative.
        ''' </summary>
        Public ReadOnly Property S3_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIVA_011.S3_c1Column), Me.dtIVA_011.S3_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S4_c1 is the last column exposed by this part of the row class.
        ''' </summary>
        Public Property S4_c1() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIVA_011.S4_c1Column), Me.dtIVA_011.S4_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dtIVA_011.S4_c1Column), Value, Me.dtIVA_011.S4_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads S4_c1Column with the caller's flag and ends the list of typed
        ''' accessors in this part.
        ''' </summary>
        Public ReadOnly Property S4_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIVA_011.S4_c1Column), Me.dtIVA_011.S4_c1Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
