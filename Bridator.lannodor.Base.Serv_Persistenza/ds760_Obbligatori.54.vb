Imports System
Imports System.ComponentModel

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

#Region "dt760_029DataTable"

    Partial Public Class _760_029Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each figure has two accessors under one name: this read/write form, and a ReadOnly
        ''' overload that takes bolNegative. A call written with an argument binds to the overload,
        ''' so it cannot be assigned to.
        ''' </summary>
        Public Property N10DetrArt151_Ires() As Long
            Get
                ' The plain getter always passes False. It returns exactly what
                ' N10DetrArt151_Ires(False) would return. Callers that need the negative handling
                ' must use the overload with True.
                Return GetFieldlong(Me(Me.dt760_029.N10DetrArt151_IresColumn), Me.dt760_029.N10DetrArt151_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The column name is taken from the column object instead of a literal. Renaming
                ' the column in the table keeps this argument in step without editing the
                ' accessor.
                SetField(Me(Me.dt760_029.N10DetrArt151_IresColumn), value, Me.dt760_029.N10DetrArt151_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload differs from the plain getter only in the flag it forwards. The column,
        ''' the name and the helper stay the same, so both forms always read the same cell.
        ''' </summary>
        Public ReadOnly Property N10DetrArt151_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is forwarded unchanged, so any difference between the True and False
                ' results for this cell comes from GetFieldlong alone and not from code in this
                ' row class.
                Return GetFieldlong(Me(Me.dt760_029.N10DetrArt151_IresColumn), Me.dt760_029.N10DetrArt151_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This figure uses the same pair pattern. Its getter, its setter and its flagged overload
        ''' all name N10VeicElettr_IresColumn. If one of those column references were changed on its
        ''' own, a value written through the setter would be read back from a different cell.
        ''' </summary>
        Public Property N10VeicElettr_Ires() As Long
            Get
                ' Me(column) uses the DataRow indexer that takes a DataColumn, so the cell is
                ' found from the column object rather than by its name. The name is passed to the
                ' helper as a separate argument.
                Return GetFieldlong(Me(Me.dt760_029.N10VeicElettr_IresColumn), Me.dt760_029.N10VeicElettr_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField receives the current cell value, the new Long and the column name.
                ' Writes carry no negative-value flag, so the setter applies no sign handling of
                ' its own before the value reaches the helper.
                SetField(Me(Me.dt760_029.N10VeicElettr_IresColumn), value, Me.dt760_029.N10VeicElettr_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A call written as N10VeicElettr_Ires(True) binds to this overload and reads the same
        ''' cell as the parameterless getter. Only the flag passed to GetFieldlong differs.
        ''' </summary>
        Public ReadOnly Property N10VeicElettr_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N10VeicElettr_IresColumn), Me.dt760_029.N10VeicElettr_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N10OspGalliera_Ires() As Long
            Get
                ' This figure reads and writes only its own column. Nothing in this class copies
                ' it into N10_Ires or into any other field of the row.
                Return GetFieldlong(Me(Me.dt760_029.N10OspGalliera_IresColumn), Me.dt760_029.N10OspGalliera_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Assigning 0 or a negative amount goes through the same SetField call as any
                ' other value. The setter has no separate path for zero or for the sign.
                SetField(Me(Me.dt760_029.N10OspGalliera_IresColumn), value, Me.dt760_029.N10OspGalliera_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N10OspGalliera_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N10OspGalliera_IresColumn), Me.dt760_029.N10OspGalliera_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N10_Ires is stored in bridator own column. It is not computed from the N10 detail fields
        ''' above, so writing those fields leaves this value unchanged.
        ''' </summary>
        Public Property N10_Ires() As Long
            Get
                ' The total goes through the same GetFieldlong call as the detail figures.
                ' Whatever conversion the helper applies to the stored cell therefore applies to
                ' totals and details alike.
                Return GetFieldlong(Me(Me.dt760_029.N10_IresColumn), Me.dt760_029.N10_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writing the total does not spread it back over the detail columns. For example,
                ' after N10_Ires = 1000, N10DetrArt151_Ires, N10VeicElettr_Ires and
                ' N10OspGalliera_Ires each still return their earlier values.
                SetField(Me(Me.dt760_029.N10_IresColumn), value, Me.dt760_029.N10_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N10_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N10_IresColumn), Me.dt760_029.N10_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N11DaTR_Ires() As Long
            Get
                ' N11DaTR_Ires and N11RimbOneri_Ires are separate columns. Each one is read here
                ' with the flag fixed at False.
                Return GetFieldlong(Me(Me.dt760_029.N11DaTR_IresColumn), Me.dt760_029.N11DaTR_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N11DaTR_IresColumn), value, Me.dt760_029.N11DaTR_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N11DaTR_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N11DaTR_IresColumn), Me.dt760_029.N11DaTR_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N11RimbOneri_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N11RimbOneri_IresColumn), Me.dt760_029.N11RimbOneri_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Setting N11RimbOneri_Ires writes only its own cell, so N11DaTR_Ires keeps
                ' whatever it held before.
                SetField(Me(Me.dt760_029.N11RimbOneri_IresColumn), value, Me.dt760_029.N11RimbOneri_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N11RimbOneri_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N11RimbOneri_IresColumn), Me.dt760_029.N11RimbOneri_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N11_Ires is stored in bridator own column, like N10_Ires. Changes to N11DaTR_Ires or
        ''' N11RimbOneri_Ires do not update it.
        ''' </summary>
        Public Property N11_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N11_IresColumn), Me.dt760_029.N11_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The reverse also holds: after N11_Ires = 700, N11DaTR_Ires and N11RimbOneri_Ires
                ' still return their own stored values. The total is not divided between them.
                SetField(Me(Me.dt760_029.N11_IresColumn), value, Me.dt760_029.N11_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N11_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N11_IresColumn), Me.dt760_029.N11_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N12_Ires has no detail figures in this class. Its column is reached only through this
        ''' property and its flagged overload.
        ''' </summary>
        Public Property N12_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N12_IresColumn), Me.dt760_029.N12_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N12_IresColumn), value, Me.dt760_029.N12_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N12_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N12_IresColumn), Me.dt760_029.N12_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N13_IresDaCE26() As Long
            Get
                ' N13_IresDaCE26 and N13_IresAltri each map to a column of their own, so they can
                ' be read and written independently of each other.
                Return GetFieldlong(Me(Me.dt760_029.N13_IresDaCE26Column), Me.dt760_029.N13_IresDaCE26Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N13_IresDaCE26Column), value, Me.dt760_029.N13_IresDaCE26Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N13_IresDaCE26(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N13_IresDaCE26Column), Me.dt760_029.N13_IresDaCE26Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N13_IresAltri() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N13_IresAltriColumn), Me.dt760_029.N13_IresAltriColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N13_IresAltriColumn), value, Me.dt760_029.N13_IresAltriColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N13_IresAltri(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N13_IresAltriColumn), Me.dt760_029.N13_IresAltriColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N13_Ires is stored in bridator own column, apart from N13_IresDaCE26 and N13_IresAltri. Any
        ''' relation between them has to be maintained by the code that fills the row.
        ''' </summary>
        Public Property N13_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N13_IresColumn), Me.dt760_029.N13_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writing N13_Ires = 500 does not split the amount, so N13_IresDaCE26 and
                ' N13_IresAltri keep their prior values. Any agreement between the three has to
                ' come from the caller.
                SetField(Me(Me.dt760_029.N13_IresColumn), value, Me.dt760_029.N13_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N13_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N13_IresColumn), Me.dt760_029.N13_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The N14 figures follow the same two-accessor pattern. Each reads and writes only bridator own
        ''' column, so setting one never changes another.
        ''' </summary>
        Public Property N14DiCuiAbr_Ires() As Long
            Get
                ' Each getter in this block looks up its column object through dt760_029 on every
                ' call. The row keeps no cached copy of the value.
                Return GetFieldlong(Me(Me.dt760_029.N14DiCuiAbr_IresColumn), Me.dt760_029.N14DiCuiAbr_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N14DiCuiAbr_IresColumn), value, Me.dt760_029.N14DiCuiAbr_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N14DiCuiAbr_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N14DiCuiAbr_IresColumn), Me.dt760_029.N14DiCuiAbr_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This pair follows the same shape as N14DiCuiAbr_Ires. Only the column reference differs.
        ''' </summary>
        Public Property N14ArtBonus_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N14ArtBonus_IresColumn), Me.dt760_029.N14ArtBonus_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The Long is written unchanged through SetField, so a value up to the full 64-bit
                ' range reaches the helper without any narrowing in this class.
                SetField(Me(Me.dt760_029.N14ArtBonus_IresColumn), value, Me.dt760_029.N14ArtBonus_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N14ArtBonus_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N14ArtBonus_IresColumn), Me.dt760_029.N14ArtBonus_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Another N14 figure with its own column. Reading it with and without the flag always
        ''' targets the same cell.
        ''' </summary>
        Public Property N14SchoolBonus_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N14SchoolBonus_IresColumn), Me.dt760_029.N14SchoolBonus_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N14SchoolBonus_IresColumn), value, Me.dt760_029.N14SchoolBonus_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N14SchoolBonus_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N14SchoolBonus_IresColumn), Me.dt760_029.N14SchoolBonus_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This pair mirrors the preceding N14 figures. When it is copied for a new figure, all
        ''' four column references must be changed together.
        ''' </summary>
        Public Property N14SportBonus_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N14SportBonus_IresColumn), Me.dt760_029.N14SportBonus_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N14SportBonus_IresColumn), value, Me.dt760_029.N14SportBonus_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N14SportBonus_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N14SportBonus_IresColumn), Me.dt760_029.N14SportBonus_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This pair reads and writes only its own column, so setting it changes no other N14
        ''' figure.
        ''' </summary>
        Public Property N14BonificaAmb_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N14BonificaAmb_IresColumn), Me.dt760_029.N14BonificaAmb_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N14BonificaAmb_IresColumn), value, Me.dt760_029.N14BonificaAmb_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N14BonificaAmb_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N14BonificaAmb_IresColumn), Me.dt760_029.N14BonificaAmb_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter passes False, so N14AlloggiSoc_Ires and N14AlloggiSoc_Ires(False) return the
        ''' same value.
        ''' </summary>
        Public Property N14AlloggiSoc_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N14AlloggiSoc_IresColumn), Me.dt760_029.N14AlloggiSoc_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N14AlloggiSoc_IresColumn), value, Me.dt760_029.N14AlloggiSoc_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N14AlloggiSoc_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N14AlloggiSoc_IresColumn), Me.dt760_029.N14AlloggiSoc_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This property carries the Overloads keyword. The keyword allows another property with
        ''' the same name and a different parameter list to exist alongside it.
        ''' </summary>
        Public Overloads Property N14Fondazioni_Ires() As Long
            Get
                ' The flag is fixed at False here, so a read of N14Fondazioni_Ires uses the
                ' helper's default negative-value handling.
                Return GetFieldlong(Me(Me.dt760_029.N14Fondazioni_IresColumn), Me.dt760_029.N14Fondazioni_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter forwards the value, the cell and the column name in the same order as
                ' every other setter in this class.
                SetField(Me(Me.dt760_029.N14Fondazioni_IresColumn), value, Me.dt760_029.N14Fondazioni_IresColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region

End Class
