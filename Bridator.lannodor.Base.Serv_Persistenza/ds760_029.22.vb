' Gives the _760_029Row row type of the ds760_029 data set a series of Int64 accessors, each bound
' to one column of the dt760_029 table. Every read hands the inherited GetFieldlong helper the raw
' cell value, fetched through the DataRow indexer, together with that column's name. Every write
' hands SetField the same column, the new value and the name. Most columns get a pair: a
' read-write property that always passes False as bolNegative, and a read-only overload that takes
' that flag from the caller. No accessor reads or writes any column but its own, so no value here
' is derived from another.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_029
    Inherits DataSetBase

#Region " _760_029Row "
    Partial Public Class _760_029Row
        Inherits DataRowBase

        ''' <summary>
        ''' For this column only the read-only, flag-taking form is defined, so N8ADiCui_Ires cannot
        ''' be assigned through this row class. The caller's bolNegative goes to GetFieldlong
        ''' unchanged, and that helper alone decides what the flag does to the stored value.
        ''' </summary>
        Public ReadOnly Property N8ADiCui_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                ' Me(column) indexes the row by the DataColumn object itself rather than by a
                ' string. The column name travels as a separate argument next to the cell value.
                Return GetFieldlong(Me(dt760_029.N8ADiCui_IresColumn), dt760_029.N8ADiCui_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is the plain accessor for the column, and it is the form to use for ordinary reads
        ''' and writes.
        ''' </summary>
        Public Property N8A_Ires() As Int64
            Get
                ' The fixed False makes this getter return the same value as N8A_Ires(False). To
                ' get any other treatment of the value from GetFieldlong, a caller has to use the
                ' overload that takes the flag.
                Return GetFieldlong(Me(dt760_029.N8A_IresColumn), dt760_029.N8A_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The value is stored through SetField rather than by assigning the indexer
                ' directly, so every store to this column goes through one inherited routine. A
                ' change to how values are written has to be made there and not in this property.
                SetField(Me(dt760_029.N8A_IresColumn), value, dt760_029.N8A_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload has no setter, and the flag is the only difference from the property
        ''' above. For the same cell, N8A_Ires and N8A_Ires(False) yield the same number.
        ''' </summary>
        Public ReadOnly Property N8A_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_029.N8A_IresColumn), dt760_029.N8A_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Built the same way as N8A_Ires: the parameterless form reads with False and writes
        ''' through SetField, and the overload below forwards the caller's flag.
        ''' </summary>
        Public Property N9_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_029.N9_IresColumn), dt760_029.N9_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_029.N9_IresColumn), value, dt760_029.N9_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N9_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_029.N9_IresColumn), dt760_029.N9_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The five N10 detail columns that follow are independent of one another. Setting one does
        ''' not touch the others or N10_Ires.
        ''' </summary>
        Public Property N10Startup_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_029.N10Startup_IresColumn), dt760_029.N10Startup_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_029.N10Startup_IresColumn), value, dt760_029.N10Startup_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N10Startup_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_029.N10Startup_IresColumn), dt760_029.N10Startup_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same getter and setter pattern as N10Startup_Ires, bound to its own column.
        ''' </summary>
        Public Property N10ErogLib_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_029.N10ErogLib_IresColumn), dt760_029.N10ErogLib_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_029.N10ErogLib_IresColumn), value, dt760_029.N10ErogLib_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N10ErogLib_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_029.N10ErogLib_IresColumn), dt760_029.N10ErogLib_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each call looks up the column object through dt760_029 at the time of the call, so
        ''' renaming a column means updating every reference in both the getter and the setter.
        ''' </summary>
        Public Property N10DetrArt151_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_029.N10DetrArt151_IresColumn), dt760_029.N10DetrArt151_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_029.N10DetrArt151_IresColumn), value, dt760_029.N10DetrArt151_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N10DetrArt151_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_029.N10DetrArt151_IresColumn), dt760_029.N10DetrArt151_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' If a column's data type is changed in the table, both GetFieldlong and SetField must
        ''' still accept an Int64 for this property to keep working.
        ''' </summary>
        Public Property N10VeicElettr_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_029.N10VeicElettr_IresColumn), dt760_029.N10VeicElettr_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_029.N10VeicElettr_IresColumn), value, dt760_029.N10VeicElettr_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N10VeicElettr_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_029.N10VeicElettr_IresColumn), dt760_029.N10VeicElettr_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Last of the N10 detail columns before the N10_Ires column itself.
        ''' </summary>
        Public Property N10OspGalliera_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_029.N10OspGalliera_IresColumn), dt760_029.N10OspGalliera_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_029.N10OspGalliera_IresColumn), value, dt760_029.N10OspGalliera_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N10OspGalliera_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_029.N10OspGalliera_IresColumn), dt760_029.N10OspGalliera_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N10_Ires is read and written as its own column. Reading it does not add up
        ''' N10Startup_Ires, N10ErogLib_Ires, N10DetrArt151_Ires, N10VeicElettr_Ires or
        ''' N10OspGalliera_Ires, so callers that need it to match them must assign it themselves.
        ''' </summary>
        Public Property N10_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_029.N10_IresColumn), dt760_029.N10_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_029.N10_IresColumn), value, dt760_029.N10_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N10_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_029.N10_IresColumn), dt760_029.N10_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The first of the two N11 detail columns. It is stored separately from N11_Ires.
        ''' </summary>
        Public Property N11DaTR_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_029.N11DaTR_IresColumn), dt760_029.N11DaTR_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_029.N11DaTR_IresColumn), value, dt760_029.N11DaTR_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N11DaTR_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_029.N11DaTR_IresColumn), dt760_029.N11DaTR_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The second N11 detail column. Writing it leaves N11_Ires unchanged.
        ''' </summary>
        Public Property N11RimbOneri_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_029.N11RimbOneri_IresColumn), dt760_029.N11RimbOneri_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_029.N11RimbOneri_IresColumn), value, dt760_029.N11RimbOneri_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N11RimbOneri_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_029.N11RimbOneri_IresColumn), dt760_029.N11RimbOneri_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' As with N10_Ires, this class does not derive N11_Ires from the N11 fields. Bridator value
        ''' is whatever was last assigned to the column.
        ''' </summary>
        Public Property N11_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_029.N11_IresColumn), dt760_029.N11_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_029.N11_IresColumn), value, dt760_029.N11_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N11_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_029.N11_IresColumn), dt760_029.N11_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N12_Ires has no detail columns in this class and follows the same read-with-False and
        ''' write-through-SetField pattern.
        ''' </summary>
        Public Property N12_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_029.N12_IresColumn), dt760_029.N12_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_029.N12_IresColumn), value, dt760_029.N12_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N12_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_029.N12_IresColumn), dt760_029.N12_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' One of the two N13 parts. Its value is kept apart from N13_IresAltri and from the
        ''' N13_Ires column.
        ''' </summary>
        Public Property N13_IresDaCE26() As Int64
            Get
                Return GetFieldlong(Me(dt760_029.N13_IresDaCE26Column), dt760_029.N13_IresDaCE26Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_029.N13_IresDaCE26Column), value, dt760_029.N13_IresDaCE26Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N13_IresDaCE26(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_029.N13_IresDaCE26Column), dt760_029.N13_IresDaCE26Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The other N13 part. Setting it has no effect on N13_Ires.
        ''' </summary>
        Public Property N13_IresAltri() As Int64
            Get
                Return GetFieldlong(Me(dt760_029.N13_IresAltriColumn), dt760_029.N13_IresAltriColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_029.N13_IresAltriColumn), value, dt760_029.N13_IresAltriColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N13_IresAltri(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_029.N13_IresAltriColumn), dt760_029.N13_IresAltriColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N13_Ires is bridator own column, separate from N13_IresDaCE26 and N13_IresAltri. No code
        ''' here adds those two into it, so each of the three must be set explicitly.
        ''' </summary>
        Public Property N13_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_029.N13_IresColumn), dt760_029.N13_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_029.N13_IresColumn), value, dt760_029.N13_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N13_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_029.N13_IresColumn), dt760_029.N13_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each of the three N14 properties that follow maps to exactly one column, and none of
        ''' them is read or written by another accessor in this class.
        ''' </summary>
        Public Property N14DiCuiAbr_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_029.N14DiCuiAbr_IresColumn), dt760_029.N14DiCuiAbr_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_029.N14DiCuiAbr_IresColumn), value, dt760_029.N14DiCuiAbr_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N14DiCuiAbr_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_029.N14DiCuiAbr_IresColumn), dt760_029.N14DiCuiAbr_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pair as the other N14 columns: a read-write property with a fixed False flag and a
        ''' read-only overload.
        ''' </summary>
        Public Property N14ArtBonus_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_029.N14ArtBonus_IresColumn), dt760_029.N14ArtBonus_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_029.N14ArtBonus_IresColumn), value, dt760_029.N14ArtBonus_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N14ArtBonus_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_029.N14ArtBonus_IresColumn), dt760_029.N14ArtBonus_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The last column accessor of the row. A new column would follow the same two-member
        ''' pattern, with the column object and its ColumnName both taken from dt760_029.
        ''' </summary>
        Public Property N14SchoolBonus_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_029.N14SchoolBonus_IresColumn), dt760_029.N14SchoolBonus_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_029.N14SchoolBonus_IresColumn), value, dt760_029.N14SchoolBonus_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N14SchoolBonus_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                ' As in every other overload in this class, the flag is passed straight through
                ' and the result of GetFieldlong is returned unchanged.
                Return GetFieldlong(Me(dt760_029.N14SchoolBonus_IresColumn), dt760_029.N14SchoolBonus_IresColumn.ColumnName, bolNegative)
            End Get
        End Property


    End Class
#End Region

End Class
