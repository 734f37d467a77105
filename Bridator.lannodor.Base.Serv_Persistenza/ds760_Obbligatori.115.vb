' Gives each row of the 760_034 table typed Decimal properties, one or two per amount column, each
' a thin wrapper over the base row's GetFieldDec and SetField helpers. Every getter takes a column
' object from the row's dt760_034 member, reads that column's cell through the Me(column) indexer,
' and hands the cell, the column's name and a Boolean flag to GetFieldDec. Every setter hands the
' cell, the new Decimal and the same name to SetField. No property keeps state of its own, so
' reads and writes can come in any order, and all conversion and sign handling rests in the two
' helpers.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase
    
    Partial Public Class _760_034Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' From here on every amount follows one pattern: a read/write property that passes False,
        ''' plus a read-only overload that forwards the caller's flag. A new column needs both, and
        ''' the column object and bridator ColumnName must come from the same Column member so the value
        ''' and the name handed to the helper stay paired.
        ''' </summary>
        Public Property I_IvaStudi_E() As Decimal
            Get
                ' The parameterless getter fixes the flag at False, so I_IvaStudi_E and
                ' I_IvaStudi_E(False) return the same value. Each call evaluates
                ' dt760_034.I_IvaStudi_EColumn twice, once to fetch the cell and once to fetch its
                ' name.
                Return Me.GetFieldDec(Me(Me.dt760_034.I_IvaStudi_EColumn), dt760_034.I_IvaStudi_EColumn.ColumnName, False)
            End Get
            Set
                ' VB's implicit value parameter carries the assigned Decimal, so row.I_IvaStudi_E
                ' = 12.5D becomes SetField(current cell, 12.5, the column's name). The row is not
                ' written directly here, so any change to the cell happens inside SetField.
                Me.SetField(Me(Me.dt760_034.I_IvaStudi_EColumn), value, dt760_034.I_IvaStudi_EColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VB picks this read-only overload over the read/write property by bridator single argument, so
        ''' an expression like I_IvaStudi_E(True) can never be assigned to. The flag reaches
        ''' GetFieldDec unchanged.
        ''' </summary>
        Public ReadOnly Property I_IvaStudi_E(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_IvaStudi_EColumn), dt760_034.I_IvaStudi_EColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same read/write shape as I_IvaStudi_E, bound to I_IvaStudi_FColumn. Copying a block for
        ''' a new column means changing all six column references, or the value and the name would
        ''' describe different columns.
        ''' </summary>
        Public Property I_IvaStudi_F() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_IvaStudi_FColumn), dt760_034.I_IvaStudi_FColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_IvaStudi_FColumn), value, dt760_034.I_IvaStudi_FColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_IvaStudi_F(ByVal bolNegative As Boolean) As Decimal
            Get
                ' I_IvaStudi_F(True) differs from I_IvaStudi_F() only in the third argument
                ' GetFieldDec receives; the cell and the name are the same.
                Return Me.GetFieldDec(Me(Me.dt760_034.I_IvaStudi_FColumn), dt760_034.I_IvaStudi_FColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_IvaStudi_G() As Decimal
            Get
                ' Reads I_IvaStudi_GColumn with the flag fixed at False, exactly like the E and F
                ' amounts above.
                Return Me.GetFieldDec(Me(Me.dt760_034.I_IvaStudi_GColumn), dt760_034.I_IvaStudi_GColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_IvaStudi_GColumn), value, dt760_034.I_IvaStudi_GColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_IvaStudi_G(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_IvaStudi_GColumn), dt760_034.I_IvaStudi_GColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Each setter touches only its own column, so writing I_IvaStudi_E, _F or _G passes
        ''' nothing to I_TotStudiColumn. This total changes only when it is assigned through its own
        ''' setter.
        ''' </summary>
        Public Property I_TotStudi() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_TotStudiColumn), dt760_034.I_TotStudiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_TotStudiColumn), value, dt760_034.I_TotStudiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_TotStudi(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Flagged read of the studies total; the flag passes straight through, so True or
                ' False here gives the same result as the same flag on any other amount's overload
                ' for that stored value.
                Return Me.GetFieldDec(Me(Me.dt760_034.I_TotStudiColumn), dt760_034.I_TotStudiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_DirCamPrinc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_DirCamPrincColumn), dt760_034.I_DirCamPrincColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_DirCamPrincColumn), value, dt760_034.I_DirCamPrincColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_DirCamPrinc(ByVal bolNegative As Boolean) As Decimal
            Get
                ' I_DirCamPrinc(True) and I_DirCamPrinc() read the same cell and name; only the
                ' Boolean handed to GetFieldDec changes.
                Return Me.GetFieldDec(Me(Me.dt760_034.I_DirCamPrincColumn), dt760_034.I_DirCamPrincColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_DirCamUniLoc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_DirCamUniLocColumn), dt760_034.I_DirCamUniLocColumn.ColumnName, False)
            End Get
            Set
                ' The local-unit amount is written on its own column and feeds no other property;
                ' the I_DirCamTot summary below depends on this.
                Me.SetField(Me(Me.dt760_034.I_DirCamUniLocColumn), value, dt760_034.I_DirCamUniLocColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_DirCamUniLoc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_DirCamUniLocColumn), dt760_034.I_DirCamUniLocColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This total is stored as bridator own column. Writing the principal or local-unit fee above
        ''' does not change it, and the shown code never recomputes it.
        ''' </summary>
        Public Property I_DirCamTot() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_DirCamTotColumn), dt760_034.I_DirCamTotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_DirCamTotColumn), value, dt760_034.I_DirCamTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_DirCamTot(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Passing the flag here, for example I_DirCamTot(True), affects only how
                ' GetFieldDec treats the stored total, not the principal or local-unit cells.
                Return Me.GetFieldDec(Me(Me.dt760_034.I_DirCamTotColumn), dt760_034.I_DirCamTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_ImpostaRM() As Decimal
            Get
                ' Me.dt760_034 in the indexer and the bare dt760_034 used for the name resolve to
                ' the same member, so both arguments still describe one column.
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpostaRMColumn), dt760_034.I_ImpostaRMColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_ImpostaRMColumn), value, dt760_034.I_ImpostaRMColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_ImpostaRM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpostaRMColumn), dt760_034.I_ImpostaRMColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_ImpostaRM_IAcc() As Decimal
            Get
                ' The I_ImpostaRM_IAcc column is separate from I_ImpostaRMColumn; the two
                ' properties never read or write each other's cell.
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpostaRM_IAccColumn), dt760_034.I_ImpostaRM_IAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_ImpostaRM_IAccColumn), value, dt760_034.I_ImpostaRM_IAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_ImpostaRM_IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpostaRM_IAccColumn), dt760_034.I_ImpostaRM_IAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_TotSal() As Decimal
            Get
                ' I_TotSal is stored like every other amount; its getter passes only its own
                ' column's cell and name, so it reflects whatever was last set on that column.
                Return Me.GetFieldDec(Me(Me.dt760_034.I_TotSalColumn), dt760_034.I_TotSalColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_TotSalColumn), value, dt760_034.I_TotSalColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_TotSal(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_TotSalColumn), dt760_034.I_TotSalColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_Ac2Irpeg() As Decimal
            Get
                ' The I_Ac2 group from here through I_Ac2AddIres covers seven columns, each with
                ' one read/write property and one flagged read-only overload, fourteen properties
                ' in all.
                Return Me.GetFieldDec(Me(Me.dt760_034.I_Ac2IrpegColumn), dt760_034.I_Ac2IrpegColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_Ac2IrpegColumn), value, dt760_034.I_Ac2IrpegColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_Ac2Irpeg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_Ac2IrpegColumn), dt760_034.I_Ac2IrpegColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_Ac2Irap() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_Ac2IrapColumn), dt760_034.I_Ac2IrapColumn.ColumnName, False)
            End Get
            Set
                ' Option Strict Off lets the Object cell and the Decimal value be passed to
                ' SetField without explicit conversions. Switching Strict on could require casts,
                ' depending on the parameter types SetField declares.
                Me.SetField(Me(Me.dt760_034.I_Ac2IrapColumn), value, dt760_034.I_Ac2IrapColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_Ac2Irap(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_Ac2IrapColumn), dt760_034.I_Ac2IrapColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_Ac2QuadroM() As Decimal
            Get
                ' Reads I_Ac2QuadroMColumn with False, so row.I_Ac2QuadroM and
                ' row.I_Ac2QuadroM(False) always agree.
                Return Me.GetFieldDec(Me(Me.dt760_034.I_Ac2QuadroMColumn), dt760_034.I_Ac2QuadroMColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_Ac2QuadroMColumn), value, dt760_034.I_Ac2QuadroMColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_Ac2QuadroM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_Ac2QuadroMColumn), dt760_034.I_Ac2QuadroMColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_Ac2Q48() As Decimal
            Get
                ' The Q48 and Q49 amounts use distinct column members, so a slip that names
                ' I_Ac2Q48Column in a Q49 block would read or write the wrong cell without a
                ' compile error.
                Return Me.GetFieldDec(Me(Me.dt760_034.I_Ac2Q48Column), dt760_034.I_Ac2Q48Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_Ac2Q48Column), value, dt760_034.I_Ac2Q48Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_Ac2Q48(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_Ac2Q48Column), dt760_034.I_Ac2Q48Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_Ac2Q49() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_Ac2Q49Column), dt760_034.I_Ac2Q49Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_Ac2Q49Column), value, dt760_034.I_Ac2Q49Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_Ac2Q49(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flag form for Q49 has no setter, so an expression like I_Ac2Q49(True) = x
                ' does not compile; assignment has to go through I_Ac2Q49 without arguments.
                Return Me.GetFieldDec(Me(Me.dt760_034.I_Ac2Q49Column), dt760_034.I_Ac2Q49Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_Ac2MaggIres() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_Ac2MaggIresColumn), dt760_034.I_Ac2MaggIresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_Ac2MaggIresColumn), value, dt760_034.I_Ac2MaggIresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_Ac2MaggIres(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Flagged read of I_Ac2MaggIres; as elsewhere, the column and the name come from
                ' the same member so the helper sees a matching pair.
                Return Me.GetFieldDec(Me(Me.dt760_034.I_Ac2MaggIresColumn), dt760_034.I_Ac2MaggIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_Ac2AddIres() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_Ac2AddIresColumn), dt760_034.I_Ac2AddIresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_Ac2AddIresColumn), value, dt760_034.I_Ac2AddIresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_Ac2AddIres(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_Ac2AddIresColumn), dt760_034.I_Ac2AddIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_TotAccII() As Decimal
            Get
                ' In this file the only getter for I_TotAccII passes False as the flag.
                Return Me.GetFieldDec(Me(Me.dt760_034.I_TotAccIIColumn), dt760_034.I_TotAccIIColumn.ColumnName, False)
            End Get
            Set
                ' Writes only I_TotAccIIColumn. The setters of the seven I_Ac2 amounts above never
                ' pass this column, so the total changes only when it is assigned here.
                Me.SetField(Me(Me.dt760_034.I_TotAccIIColumn), value, dt760_034.I_TotAccIIColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
