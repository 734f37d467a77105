' Gives typed Long access to a set of columns on the _760_027Row row type, which is nested in the
' partial data set class ds760_Obbligatori. Every column gets two properties with one name: a
' read-write one and a read-only overload that takes a Boolean flag. All reads go through the base
' helper GetFieldlong. It receives the row's current cell, looked up through the row's default
' indexer with the column object from dt760_027, along with that column's name and the flag. All
' writes go through SetField with the same cell, the new value and the column name, and nothing is
' cached in this class between calls.
Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_027Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read-write accessor for the Q62DaRF_Ires column. Its getter makes the same call as the
        ''' flagged overload below with the flag fixed to False, so reading Q62DaRF_Ires gives the
        ''' same result as reading Q62DaRF_Ires(False).
        ''' </summary>
        Public Overloads Property Q62DaRF_Ires As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62DaRF_IresColumn), Me.dt760_027.Q62DaRF_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter takes no flag, so the Boolean can only change how a value is read
                ' back and never what is handed to SetField.
                Me.SetField(Me(Me.dt760_027.Q62DaRF_IresColumn), value, Me.dt760_027.Q62DaRF_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overloads lets this read-only property share its name with the read-write one above.
        ''' Visual Basic tells them apart by parameter list, so a call with one Boolean argument
        ''' picks this getter.
        ''' </summary>
        Public Overloads ReadOnly Property Q62DaRF_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative goes to GetFieldlong unchanged, and any effect it has is decided
                ' there. Passing the flag is the only difference from the plain getter.
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62DaRF_IresColumn), Me.dt760_027.Q62DaRF_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern for Q62DaRG_Ires. The pair names Q62DaRG_IresColumn six times: twice in the
        ''' getter, twice in the setter and twice in the flagged getter. A rename must change all
        ''' six.
        ''' </summary>
        Public Overloads Property Q62DaRG_Ires As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62DaRG_IresColumn), Me.dt760_027.Q62DaRG_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.Q62DaRG_IresColumn), value, Me.dt760_027.Q62DaRG_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only flagged read of Q62DaRG_Ires. There is no setter here, so writes must use the
        ''' plain property.
        ''' </summary>
        Public Overloads ReadOnly Property Q62DaRG_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62DaRG_IresColumn), Me.dt760_027.Q62DaRG_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q62DaRH_Ires takes both the cell and the column name from one column object, so the
        ''' helper always gets a value and a name for the same column. Mixing two different columns
        ''' in one call would break that.
        ''' </summary>
        Public Overloads Property Q62DaRH_Ires As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62DaRH_IresColumn), Me.dt760_027.Q62DaRH_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.Q62DaRH_IresColumn), value, Me.dt760_027.Q62DaRH_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of Q62DaRH_Ires, passing the caller's Boolean through to GetFieldlong.
        ''' </summary>
        Public Overloads ReadOnly Property Q62DaRH_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62DaRH_IresColumn), Me.dt760_027.Q62DaRH_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q62ReddCompl_Ires returns a Long whatever the cell holds. Any conversion, or any
        ''' handling of an empty cell, is left to GetFieldlong.
        ''' </summary>
        Public Overloads Property Q62ReddCompl_Ires As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62ReddCompl_IresColumn), Me.dt760_027.Q62ReddCompl_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.Q62ReddCompl_IresColumn), value, Me.dt760_027.Q62ReddCompl_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of Q62ReddCompl_Ires. With False it gives the same result as the plain
        ''' getter above.
        ''' </summary>
        Public Overloads ReadOnly Property Q62ReddCompl_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62ReddCompl_IresColumn), Me.dt760_027.Q62ReddCompl_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q62Fondi_Ires follows the same get and set pair. The cell is read fresh from the row on
        ''' every access, so a value written through the setter is what the next read passes to
        ''' GetFieldlong.
        ''' </summary>
        Public Overloads Property Q62Fondi_Ires As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62Fondi_IresColumn), Me.dt760_027.Q62Fondi_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.Q62Fondi_IresColumn), value, Me.dt760_027.Q62Fondi_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of Q62Fondi_Ires.
        ''' </summary>
        Public Overloads ReadOnly Property Q62Fondi_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62Fondi_IresColumn), Me.dt760_027.Q62Fondi_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q62Redd_Ires accessor. Both directions go through the base class helpers and never touch
        ''' the column directly, so any checks those helpers apply hold for this field too.
        ''' </summary>
        Public Overloads Property Q62Redd_Ires As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62Redd_IresColumn), Me.dt760_027.Q62Redd_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.Q62Redd_IresColumn), value, Me.dt760_027.Q62Redd_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q62Redd_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62Redd_IresColumn), Me.dt760_027.Q62Redd_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q62StartUp_Ires is a separate column from Q62Startup2_Ires further down. Their names
        ''' differ in more than the suffix, so take care when copying either block.
        ''' </summary>
        Public Overloads Property Q62StartUp_Ires As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62StartUp_IresColumn), Me.dt760_027.Q62StartUp_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.Q62StartUp_IresColumn), value, Me.dt760_027.Q62StartUp_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q62StartUp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62StartUp_IresColumn), Me.dt760_027.Q62StartUp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q62ACE_Ires read and write, built the same way as the pairs above.
        ''' </summary>
        Public Overloads Property Q62ACE_Ires As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62ACE_IresColumn), Me.dt760_027.Q62ACE_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.Q62ACE_IresColumn), value, Me.dt760_027.Q62ACE_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q62ACE_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62ACE_IresColumn), Me.dt760_027.Q62ACE_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q62TerzoSettore_Ires accessor. Its setter passes the value straight to SetField and does
        ''' no checking here.
        ''' </summary>
        Public Overloads Property Q62TerzoSettore_Ires As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62TerzoSettore_IresColumn), Me.dt760_027.Q62TerzoSettore_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.Q62TerzoSettore_IresColumn), value, Me.dt760_027.Q62TerzoSettore_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q62TerzoSettore_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62TerzoSettore_IresColumn), Me.dt760_027.Q62TerzoSettore_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q62Imponibile_Ires accessor. As with every pair in this class, reading the plain
        ''' property is the same call as reading Q62Imponibile_Ires(False).
        ''' </summary>
        Public Overloads Property Q62Imponibile_Ires As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62Imponibile_IresColumn), Me.dt760_027.Q62Imponibile_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.Q62Imponibile_IresColumn), value, Me.dt760_027.Q62Imponibile_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q62Imponibile_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62Imponibile_IresColumn), Me.dt760_027.Q62Imponibile_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q62Imposta_Ires accessor. A new column is added by copying a whole pair and swapping the
        ''' column reference in all six places, and dt760_027 must expose a matching column property
        ''' for the code to compile.
        ''' </summary>
        Public Overloads Property Q62Imposta_Ires As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62Imposta_IresColumn), Me.dt760_027.Q62Imposta_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.Q62Imposta_IresColumn), value, Me.dt760_027.Q62Imposta_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q62Imposta_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62Imposta_IresColumn), Me.dt760_027.Q62Imposta_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q62Startup2_Ires accessor, separate from Q62StartUp_Ires above.
        ''' </summary>
        Public Overloads Property Q62Startup2_Ires As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62Startup2_IresColumn), Me.dt760_027.Q62Startup2_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.Q62Startup2_IresColumn), value, Me.dt760_027.Q62Startup2_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q62Startup2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62Startup2_IresColumn), Me.dt760_027.Q62Startup2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q62AltrDet_Ires accessor, reading and writing through the same column object as its
        ''' flagged overload.
        ''' </summary>
        Public Overloads Property Q62AltrDet_Ires As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62AltrDet_IresColumn), Me.dt760_027.Q62AltrDet_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.Q62AltrDet_IresColumn), value, Me.dt760_027.Q62AltrDet_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q62AltrDet_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62AltrDet_IresColumn), Me.dt760_027.Q62AltrDet_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q62Detraz_Ires accessor. Getter, setter and flagged getter must all name
        ''' Q62Detraz_IresColumn. Otherwise a value written here would be read back from another
        ''' column.
        ''' </summary>
        Public Overloads Property Q62Detraz_Ires As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62Detraz_IresColumn), Me.dt760_027.Q62Detraz_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.Q62Detraz_IresColumn), value, Me.dt760_027.Q62Detraz_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q62Detraz_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62Detraz_IresColumn), Me.dt760_027.Q62Detraz_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q62ImpNetta_Ires accessor, following the same get, set and flagged-get pattern.
        ''' </summary>
        Public Overloads Property Q62ImpNetta_Ires As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62ImpNetta_IresColumn), Me.dt760_027.Q62ImpNetta_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.Q62ImpNetta_IresColumn), value, Me.dt760_027.Q62ImpNetta_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q62ImpNetta_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62ImpNetta_IresColumn), Me.dt760_027.Q62ImpNetta_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q62CredImpRit_Ires accessor. As elsewhere, the column name goes to both helpers
        ''' alongside the cell.
        ''' </summary>
        Public Overloads Property Q62CredImpRit_Ires As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62CredImpRit_IresColumn), Me.dt760_027.Q62CredImpRit_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.Q62CredImpRit_IresColumn), value, Me.dt760_027.Q62CredImpRit_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q62CredImpRit_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62CredImpRit_IresColumn), Me.dt760_027.Q62CredImpRit_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q62AlloggiSoc_Ires, the last column accessor in the row class, built like the others.
        ''' </summary>
        Public Overloads Property Q62AlloggiSoc_Ires As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62AlloggiSoc_IresColumn), Me.dt760_027.Q62AlloggiSoc_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.Q62AlloggiSoc_IresColumn), value, Me.dt760_027.Q62AlloggiSoc_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of Q62AlloggiSoc_Ires, passing the caller's Boolean to GetFieldlong.
        ''' </summary>
        Public Overloads ReadOnly Property Q62AlloggiSoc_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62AlloggiSoc_IresColumn), Me.dt760_027.Q62AlloggiSoc_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
