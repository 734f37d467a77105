' Extends the typed row of the ds760_140 data set with strongly typed accessors over its columns,
' almost all of them Long values plus one String. Each Long column has a read/write property and a
' read-only overload. The property's getter calls GetFieldlong with the flag False and its setter
' calls SetField. The overload takes bolNegative and forwards it unchanged to GetFieldlong. Every
' accessor reads the cell through the row's default indexer using the column object exposed by
' dt760_140, and passes that same column's ColumnName to the helper. No state is kept here beyond
' the row itself, so the accessors need no particular calling order.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_140
    Inherits DataSetBase

#Region "_760_140Row"

    Partial Public Class _760_140Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read-only form that lets the caller choose the bolNegative flag; it reads the same cell
        ''' as the other accessors of this column and hands the flag straight to GetFieldlong
        ''' without acting on it here.
        ''' </summary>
        Public ReadOnly Property PN1_E_daRF_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' The cell value and the column name both come from the same column object, so the
                ' name given to GetFieldlong always belongs to the value being read.
                Return GetFieldlong(Me(Me.dt760_140.PN1_E_daRF_IresColumn), dt760_140.PN1_E_daRF_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VB overloads this property by its parameter list: writing PN1_E_daRG_Ires picks this
        ''' read/write form, while writing PN1_E_daRG_Ires(True) picks the read-only overload below.
        ''' </summary>
        Public Property PN1_E_daRG_Ires() As Long
            Get
                ' False is fixed here, so reading the plain property gives the same result as
                ' calling the overload with False.
                Return GetFieldlong(Me(Me.dt760_140.PN1_E_daRG_IresColumn), dt760_140.PN1_E_daRG_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The new value reaches SetField as it is, with no check or conversion in this
                ' setter; anything of that kind is left to the helper.
                SetField(Me(Me.dt760_140.PN1_E_daRG_IresColumn), Value, dt760_140.PN1_E_daRG_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN1_E_daRG_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.PN1_E_daRG_IresColumn), dt760_140.PN1_E_daRG_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each column's getter, setter and overload name the same column member three times. If a
        ''' column member of dt760_140 is renamed or replaced, all three must change together, or
        ''' reads and writes would go to different cells.
        ''' </summary>
        Public Property PN1_E_daRH_Ires() As Long
            Get
                ' For instance, PN1_E_daRH_Ires and PN1_E_daRH_Ires(False) pass identical
                ' arguments to GetFieldlong, so for the same row they return the same value.
                Return GetFieldlong(Me(Me.dt760_140.PN1_E_daRH_IresColumn), dt760_140.PN1_E_daRH_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_140.PN1_E_daRH_IresColumn), Value, dt760_140.PN1_E_daRH_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN1_E_daRH_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.PN1_E_daRH_IresColumn), dt760_140.PN1_E_daRH_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _I and _II variants are read and written through different column members, each with
        ''' its own set of accessors; they share nothing beyond the common helpers.
        ''' </summary>
        Public Property PN1_E_daRL_I_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.PN1_E_daRL_I_IresColumn), dt760_140.PN1_E_daRL_I_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_140.PN1_E_daRL_I_IresColumn), Value, dt760_140.PN1_E_daRL_I_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN1_E_daRL_I_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.PN1_E_daRL_I_IresColumn), dt760_140.PN1_E_daRL_I_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PN1_E_daRL_II_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.PN1_E_daRL_II_IresColumn), dt760_140.PN1_E_daRL_II_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_140.PN1_E_daRL_II_IresColumn), Value, dt760_140.PN1_E_daRL_II_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN1_E_daRL_II_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.PN1_E_daRL_II_IresColumn), dt760_140.PN1_E_daRL_II_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Digits inside names such as this one are part of the column member name as it stands;
        ''' the code here gives them no meaning of its own.
        ''' </summary>
        Public Property PN1_E_daRT36_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.PN1_E_daRT36_IresColumn), dt760_140.PN1_E_daRT36_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_140.PN1_E_daRT36_IresColumn), Value, dt760_140.PN1_E_daRT36_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN1_E_daRT36_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.PN1_E_daRT36_IresColumn), dt760_140.PN1_E_daRT36_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PN1_E_daRT43_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.PN1_E_daRT43_IresColumn), dt760_140.PN1_E_daRT43_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_140.PN1_E_daRT43_IresColumn), Value, dt760_140.PN1_E_daRT43_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN1_E_daRT43_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.PN1_E_daRT43_IresColumn), dt760_140.PN1_E_daRT43_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PN1_E_daRHPart_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.PN1_E_daRHPart_IresColumn), dt760_140.PN1_E_daRHPart_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_140.PN1_E_daRHPart_IresColumn), Value, dt760_140.PN1_E_daRHPart_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN1_E_daRHPart_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.PN1_E_daRHPart_IresColumn), dt760_140.PN1_E_daRHPart_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PN1_E_daRN13_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.PN1_E_daRN13_IresColumn), dt760_140.PN1_E_daRN13_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_140.PN1_E_daRN13_IresColumn), Value, dt760_140.PN1_E_daRN13_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN1_E_daRN13_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.PN1_E_daRN13_IresColumn), dt760_140.PN1_E_daRN13_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PN1_E_Rimb_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.PN1_E_Rimb_IresColumn), dt760_140.PN1_E_Rimb_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_140.PN1_E_Rimb_IresColumn), Value, dt760_140.PN1_E_Rimb_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN1_E_Rimb_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.PN1_E_Rimb_IresColumn), dt760_140.PN1_E_Rimb_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PN1_E_StartUp_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.PN1_E_StartUp_IresColumn), dt760_140.PN1_E_StartUp_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_140.PN1_E_StartUp_IresColumn), Value, dt760_140.PN1_E_StartUp_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The read-only overloads never have a setter, so every write goes through the
        ''' parameterless form, which carries no flag.
        ''' </summary>
        Public ReadOnly Property PN1_E_StartUp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.PN1_E_StartUp_IresColumn), dt760_140.PN1_E_StartUp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PN1_E_ACE_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.PN1_E_ACE_IresColumn), dt760_140.PN1_E_ACE_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_140.PN1_E_ACE_IresColumn), Value, dt760_140.PN1_E_ACE_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN1_E_ACE_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.PN1_E_ACE_IresColumn), dt760_140.PN1_E_ACE_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' From here the PN2 prefix starts, but the accessors follow exactly the same read/write
        ''' and overload pattern as the PN1 ones.
        ''' </summary>
        Public Property PN2_E_daRS32_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.PN2_E_daRS32_IresColumn), dt760_140.PN2_E_daRS32_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_140.PN2_E_daRS32_IresColumn), Value, dt760_140.PN2_E_daRS32_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN2_E_daRS32_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.PN2_E_daRS32_IresColumn), dt760_140.PN2_E_daRS32_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This name ends in _I rather than _Ires like bridator neighbours. It matches bridator column name
        ''' as it stands, so renaming it means renaming the column too.
        ''' </summary>
        Public Property PN2_E_TerzoSettore_I() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.PN2_E_TerzoSettore_IColumn), dt760_140.PN2_E_TerzoSettore_IColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_140.PN2_E_TerzoSettore_IColumn), Value, dt760_140.PN2_E_TerzoSettore_IColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same TerzoSettore_I column member as the property above, so both
        ''' forms must keep pointing at one column.
        ''' </summary>
        Public ReadOnly Property PN2_E_TerzoSettore_I(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.PN2_E_TerzoSettore_IColumn), dt760_140.PN2_E_TerzoSettore_IColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike the property that follows, this one has no _Ires suffix. PN3daRSPiena and
        ''' PN3daRSPiena_Ires go through different column members of dt760_140, so they must not be
        ''' swapped when editing.
        ''' </summary>
        Public Property PN3daRSPiena() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.PN3daRSPienaColumn), dt760_140.PN3daRSPienaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_140.PN3daRSPienaColumn), Value, dt760_140.PN3daRSPienaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN3daRSPiena(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.PN3daRSPienaColumn), dt760_140.PN3daRSPienaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PN3daRSPiena_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.PN3daRSPiena_IresColumn), dt760_140.PN3daRSPiena_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_140.PN3daRSPiena_IresColumn), Value, dt760_140.PN3daRSPiena_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN3daRSPiena_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.PN3daRSPiena_IresColumn), dt760_140.PN3daRSPiena_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the only String column here. It is read with GetFieldString, which takes no
        ''' bolNegative flag, so unlike the Long columns it has no read-only overload.
        ''' </summary>
        Public Property ForzaDati() As String
            Get
                Return GetFieldString(Me(Me.dt760_140.ForzaDatiColumn), dt760_140.ForzaDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter uses the same SetField helper as the Long columns; only the type of
                ' Value differs.
                SetField(Me(Me.dt760_140.ForzaDatiColumn), Value, dt760_140.ForzaDatiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The S_ columns keep the Long pattern: the plain getter fixes the flag at False and the
        ''' overload lets the caller set it.
        ''' </summary>
        Public Property S_EccRip() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.S_EccRipColumn), dt760_140.S_EccRipColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_140.S_EccRipColumn), Value, dt760_140.S_EccRipColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing True or False here only changes the argument given to GetFieldlong; the cell and
        ''' column name read are the same either way.
        ''' </summary>
        Public ReadOnly Property S_EccRip(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.S_EccRipColumn), dt760_140.S_EccRipColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S_EccIres_c1() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.S_EccIres_c1Column), dt760_140.S_EccIres_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_140.S_EccIres_c1Column), Value, dt760_140.S_EccIres_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A new column added to dt760_140 gets typed access only once it has its own accessors
        ''' written here in this pattern, with the column member used consistently in getter, setter
        ''' and overload.
        ''' </summary>
        Public ReadOnly Property S_EccIres_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_140.S_EccIres_c1Column), dt760_140.S_EccIres_c1Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

#End Region

End Class
