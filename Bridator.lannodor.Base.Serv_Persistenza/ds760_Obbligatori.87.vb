Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

	Partial Public Class _760_032Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

	    ''' <summary>
	    ''' Each amount is a pair of members on one column: a read/write property and a read-only
	    ''' overload that takes bolNegative. When adding an amount, the getter, the setter and the
	    ''' overload must all name the same ...Column, or reads and writes will reach different
	    ''' cells.
	    ''' </summary>
	    Public Overloads Property ImpSosT() As Decimal
            Get
                ' GetFieldDec gets the raw cell and the column name. Any handling of DBNull or
                ' non-decimal content happens there, not in this row class.
                Return GetFieldDec(Me(dt760_032.ImpSosTColumn), dt760_032.ImpSosTColumn.ColumnName)
		    End Get
            Set(ByVal Value As Decimal)
                ' The current cell, the new value and the column name all go to SetField. The
                ' bolNegative overloads have no setter, so every write to an amount goes through a
                ' parameterless setter like this one.
                SetField(Me(dt760_032.ImpSosTColumn), Value, dt760_032.ImpSosTColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Reads the same cell as ImpSosT(), but passes bolNegative on to GetFieldDec, which
        ''' decides how a negative amount comes back. The parameterless getter never passes the
        ''' flag, so callers that need this handling must use this overload.
        ''' </summary>
        Public Overloads ReadOnly Property ImpSosT(ByVal bolNegative As Boolean) As Decimal
		    Get
                ' The flagged getter takes both the cell and the name from the same ImpSosTColumn
                ' object. The only difference from the plain getter above is the extra flag handed
                ' to GetFieldDec.
                Return GetFieldDec(Me(dt760_032.ImpSosTColumn), dt760_032.ImpSosTColumn.ColumnName, bolNegative)
		    End Get
        End Property
	    ''' <summary>
	    ''' ImpSosT29 has its own column in dt760_032, apart from ImpSosT and ImpSosT39. A value
	    ''' written here is not copied into either of the others by anything in this row class.
	    ''' </summary>
	    Public Overloads Property ImpSosT29() As Decimal
            Get
                ' The cell is looked up through the column object, not by a name string. The name
                ' goes to GetFieldDec only as a separate argument, so renaming a column only needs
                ' the column object to change.
                Return GetFieldDec(Me(dt760_032.ImpSosT29Column), dt760_032.ImpSosT29Column.ColumnName)
		    End Get
            Set(ByVal Value As Decimal)
                ' Each setter in this class makes one SetField call on one column. No write here
                ' ever fans out to a second cell, and no total is recalculated as a side effect.
                SetField(Me(dt760_032.ImpSosT29Column), Value, dt760_032.ImpSosT29Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Callers that want GetFieldDec's negative-amount handling for ImpSosT29 must read through
        ''' this overload. A read through the parameterless getter never passes the flag.
        ''' </summary>
        Public Overloads ReadOnly Property ImpSosT29(ByVal bolNegative As Boolean) As Decimal
		    Get
                Return GetFieldDec(Me(dt760_032.ImpSosT29Column), dt760_032.ImpSosT29Column.ColumnName, bolNegative)
		    End Get
        End Property
	    ''' <summary>
	    ''' ImpSosT39 repeats the ImpSosT pattern on a third, separate column. Three properties that
	    ''' look alike still store three independent values.
	    ''' </summary>
	    Public Overloads Property ImpSosT39() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSosT39Column), dt760_032.ImpSosT39Column.ColumnName)
		    End Get
            Set(ByVal Value As Decimal)
                ' Only this setter and the plain getter above touch the ImpSosT39 cell for
                ' writing. The flagged overload below exposes a getter alone.
                SetField(Me(dt760_032.ImpSosT39Column), Value, dt760_032.ImpSosT39Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ImpSosT39(ByVal bolNegative As Boolean) As Decimal
		    Get
                Return GetFieldDec(Me(dt760_032.ImpSosT39Column), dt760_032.ImpSosT39Column.ColumnName, bolNegative)
		    End Get
        End Property
	    ''' <summary>
	    ''' ImpSosM, ImpSosM4, ImpSosM5 and ImpSosMSezII are four independent columns. For example,
	    ''' setting ImpSosM to 100 leaves the other three at whatever they held before.
	    ''' </summary>
	    Public Overloads Property ImpSosM() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSosMColumn), dt760_032.ImpSosMColumn.ColumnName)
		    End Get
            Set(ByVal Value As Decimal)
                ' The value passed here is what SetField receives for the ImpSosM cell. Any
                ' rounding or sign change would have to come from SetField, since this setter
                ' forwards the Decimal unchanged.
                SetField(Me(dt760_032.ImpSosMColumn), Value, dt760_032.ImpSosMColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ImpSosM(ByVal bolNegative As Boolean) As Decimal
		    Get
                Return GetFieldDec(Me(dt760_032.ImpSosMColumn), dt760_032.ImpSosMColumn.ColumnName, bolNegative)
		    End Get
        End Property
	    ''' <summary>
	    ''' ImpSosM4 follows the same three-member layout. Its getter, setter and flagged reader
	    ''' must all keep pointing at ImpSosM4Column.
	    ''' </summary>
	    Public Overloads Property ImpSosM4() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSosM4Column), dt760_032.ImpSosM4Column.ColumnName)
		    End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSosM4Column), Value, dt760_032.ImpSosM4Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ImpSosM4(ByVal bolNegative As Boolean) As Decimal
		    Get
                ' Like every flagged reader in this class, this one is read-only. Code that builds
                ' a row must therefore set ImpSosM4 through the parameterless property.
                Return GetFieldDec(Me(dt760_032.ImpSosM4Column), dt760_032.ImpSosM4Column.ColumnName, bolNegative)
		    End Get
        End Property
	    ''' <summary>
	    ''' ImpSosM5 is read and written only through ImpSosM5Column. Nothing in this row derives it
	    ''' from ImpSosM or ImpSosM4.
	    ''' </summary>
	    Public Overloads Property ImpSosM5() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSosM5Column), dt760_032.ImpSosM5Column.ColumnName)
		    End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSosM5Column), Value, dt760_032.ImpSosM5Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ImpSosM5(ByVal bolNegative As Boolean) As Decimal
		    Get
                Return GetFieldDec(Me(dt760_032.ImpSosM5Column), dt760_032.ImpSosM5Column.ColumnName, bolNegative)
		    End Get
        End Property
	    ''' <summary>
	    ''' ImpSosMSezII is a separate column too, not a sum of the other ImpSosM members. A caller
	    ''' that needs such a relation has to compute and write it itself.
	    ''' </summary>
	    Public Overloads Property ImpSosMSezII() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSosMSezIIColumn), dt760_032.ImpSosMSezIIColumn.ColumnName)
		    End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSosMSezIIColumn), Value, dt760_032.ImpSosMSezIIColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ImpSosMSezII(ByVal bolNegative As Boolean) As Decimal
		    Get
                Return GetFieldDec(Me(dt760_032.ImpSosMSezIIColumn), dt760_032.ImpSosMSezIIColumn.ColumnName, bolNegative)
		    End Get
        End Property
	    ''' <summary>
	    ''' Ac1QuadroM follows the same getter/setter/flagged-reader layout as the amounts above. It
	    ''' is stored on Ac1QuadroMColumn and is independent of every other property here.
	    ''' </summary>
	    Public Overloads Property Ac1QuadroM() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.Ac1QuadroMColumn), dt760_032.Ac1QuadroMColumn.ColumnName)
		    End Get
            Set(ByVal Value As Decimal)
                ' As elsewhere, the current cell content is passed to SetField together with the
                ' new value. Whatever SetField does with the old content applies equally to this
                ' column.
                SetField(Me(dt760_032.Ac1QuadroMColumn), Value, dt760_032.Ac1QuadroMColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Ac1QuadroM(ByVal bolNegative As Boolean) As Decimal
		    Get
                Return GetFieldDec(Me(dt760_032.Ac1QuadroMColumn), dt760_032.Ac1QuadroMColumn.ColumnName, bolNegative)
		    End Get
        End Property
	    ''' <summary>
	    ''' TotAdegua is stored like any other column. Nothing in this row computes it from other
	    ''' amounts, so whoever fills the row must set it explicitly.
	    ''' </summary>
	    Public Overloads Property TotAdegua() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TotAdeguaColumn), dt760_032.TotAdeguaColumn.ColumnName)
		    End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.TotAdeguaColumn), Value, dt760_032.TotAdeguaColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotAdegua(ByVal bolNegative As Boolean) As Decimal
		    Get
                Return GetFieldDec(Me(dt760_032.TotAdeguaColumn), dt760_032.TotAdeguaColumn.ColumnName, bolNegative)
		    End Get
        End Property
	    ''' <summary>
	    ''' IvaStudi_E, IvaStudi_F and IvaStudi_G each map to their own column. Their three setters
	    ''' write only their own cell.
	    ''' </summary>
	    Public Overloads Property IvaStudi_E() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.IvaStudi_EColumn), dt760_032.IvaStudi_EColumn.ColumnName)
		    End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.IvaStudi_EColumn), Value, dt760_032.IvaStudi_EColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged read of IvaStudi_E gives GetFieldDec the same cell as the plain getter. A
        ''' mismatch between the two results can come only from how GetFieldDec treats the flag.
        ''' </summary>
        Public Overloads ReadOnly Property IvaStudi_E(ByVal bolNegative As Boolean) As Decimal
		    Get
                Return GetFieldDec(Me(dt760_032.IvaStudi_EColumn), dt760_032.IvaStudi_EColumn.ColumnName, bolNegative)
		    End Get
        End Property
	    Public Overloads Property IvaStudi_F() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.IvaStudi_FColumn), dt760_032.IvaStudi_FColumn.ColumnName)
		    End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.IvaStudi_FColumn), Value, dt760_032.IvaStudi_FColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property IvaStudi_F(ByVal bolNegative As Boolean) As Decimal
		    Get
                Return GetFieldDec(Me(dt760_032.IvaStudi_FColumn), dt760_032.IvaStudi_FColumn.ColumnName, bolNegative)
		    End Get
        End Property
	    ''' <summary>
	    ''' IvaStudi_G is the last of the three IvaStudi columns. Adding another one means repeating
	    ''' all three members with a new column object.
	    ''' </summary>
	    Public Overloads Property IvaStudi_G() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.IvaStudi_GColumn), dt760_032.IvaStudi_GColumn.ColumnName)
		    End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.IvaStudi_GColumn), Value, dt760_032.IvaStudi_GColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property IvaStudi_G(ByVal bolNegative As Boolean) As Decimal
		    Get
                Return GetFieldDec(Me(dt760_032.IvaStudi_GColumn), dt760_032.IvaStudi_GColumn.ColumnName, bolNegative)
		    End Get
        End Property
	    ''' <summary>
	    ''' Writing IvaStudi_E, IvaStudi_F or IvaStudi_G leaves TotStudi unchanged. Keeping them
	    ''' consistent is up to the caller.
	    ''' </summary>
	    Public Overloads Property TotStudi() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TotStudiColumn), dt760_032.TotStudiColumn.ColumnName)
		    End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.TotStudiColumn), Value, dt760_032.TotStudiColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotStudi(ByVal bolNegative As Boolean) As Decimal
		    Get
                Return GetFieldDec(Me(dt760_032.TotStudiColumn), dt760_032.TotStudiColumn.ColumnName, bolNegative)
		    End Get
        End Property
	    ''' <summary>
	    ''' DirCamPrinc and DirCamUniLoc are stored separately. Writing 10 to one and 5 to the other
	    ''' leaves DirCamTot at its previous value rather than 15.
	    ''' </summary>
	    Public Overloads Property DirCamPrinc() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.DirCamPrincColumn), dt760_032.DirCamPrincColumn.ColumnName)
		    End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.DirCamPrincColumn), Value, dt760_032.DirCamPrincColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property DirCamPrinc(ByVal bolNegative As Boolean) As Decimal
		    Get
                Return GetFieldDec(Me(dt760_032.DirCamPrincColumn), dt760_032.DirCamPrincColumn.ColumnName, bolNegative)
		    End Get
        End Property
	    ''' <summary>
	    ''' DirCamUniLoc has no link in this class to DirCamPrinc. Each one can be set in any order
	    ''' without affecting the other.
	    ''' </summary>
	    Public Overloads Property DirCamUniLoc() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.DirCamUniLocColumn), dt760_032.DirCamUniLocColumn.ColumnName)
		    End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.DirCamUniLocColumn), Value, dt760_032.DirCamUniLocColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property DirCamUniLoc(ByVal bolNegative As Boolean) As Decimal
		    Get
                Return GetFieldDec(Me(dt760_032.DirCamUniLocColumn), dt760_032.DirCamUniLocColumn.ColumnName, bolNegative)
		    End Get
        End Property
	    ''' <summary>
	    ''' DirCamTot is an independent column. Setting DirCamPrinc or DirCamUniLoc does not update
	    ''' it, so a changed component needs a separate write here.
	    ''' </summary>
	    Public Overloads Property DirCamTot() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.DirCamTotColumn), dt760_032.DirCamTotColumn.ColumnName)
		    End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.DirCamTotColumn), Value, dt760_032.DirCamTotColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property DirCamTot(ByVal bolNegative As Boolean) As Decimal
		    Get
                Return GetFieldDec(Me(dt760_032.DirCamTotColumn), dt760_032.DirCamTotColumn.ColumnName, bolNegative)
		    End Get
        End Property
	    ''' <summary>
	    ''' ImpostaRM is read and written only through ImpostaRMColumn. It follows the same pattern,
	    ''' with a flagged read-only overload below.
	    ''' </summary>
	    Public Overloads Property ImpostaRM() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpostaRMColumn), dt760_032.ImpostaRMColumn.ColumnName)
		    End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpostaRMColumn), Value, dt760_032.ImpostaRMColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passing True or False here changes only what GetFieldDec returns. The stored ImpostaRM
        ''' cell is not modified by a read.
        ''' </summary>
        Public Overloads ReadOnly Property ImpostaRM(ByVal bolNegative As Boolean) As Decimal
		    Get
                Return GetFieldDec(Me(dt760_032.ImpostaRMColumn), dt760_032.ImpostaRMColumn.ColumnName, bolNegative)
		    End Get
        End Property
	    ''' <summary>
	    ''' ImpostaRM_IAcc has bridator own column, separate from ImpostaRM. Writing one never changes
	    ''' the other.
	    ''' </summary>
	    Public Overloads Property ImpostaRM_IAcc() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpostaRM_IAccColumn), dt760_032.ImpostaRM_IAccColumn.ColumnName)
		    End Get
            Set(ByVal Value As Decimal)
                ' The setter writes the ImpostaRM_IAcc cell alone, via its own column object. This
                ' keeps it apart from ImpostaRM as the summary above states.
                SetField(Me(dt760_032.ImpostaRM_IAccColumn), Value, dt760_032.ImpostaRM_IAccColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ImpostaRM_IAcc(ByVal bolNegative As Boolean) As Decimal
		    Get
                ' This is the last flagged reader in the row class. Like all the others, it passes
                ' the column's own name to GetFieldDec together with the flag.
                Return GetFieldDec(Me(dt760_032.ImpostaRM_IAccColumn), dt760_032.ImpostaRM_IAccColumn.ColumnName, bolNegative)
		    End Get
        End Property
	End Class
End Class
