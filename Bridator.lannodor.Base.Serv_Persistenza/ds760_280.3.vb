Partial Public Class ds760_280
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_280Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        ''' <summary>
        ''' Each amount follows the same pattern: the getter passes bolNegative to GetField, and the
        ''' setter ignores it. Writing RimFinAggFisso(True) = 5 stores exactly what RimFinAggFisso =
        ''' 5 stores. A new amount column should copy this shape so reads and writes stay consistent
        ''' with the rest of the row.
        ''' </summary>
        Public Property RimFinAggFisso(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' The column name comes from the column object, not a literal, so the name handed
                ' to GetField always matches the cell being read.
                Return GetField(Me(dt760_280.RimFinAggFissoColumn), dt760_280.RimFinAggFissoColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                ' bolNegative is not forwarded here, so any sign handling affects reads only. The
                ' same holds for every setter below.
                SetField(Me(dt760_280.RimFinAggFissoColumn), Value, dt760_280.RimFinAggFissoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This total is bridator own column. Nothing in this row derives it from RimFinAggFisso, and
        ''' setting one never changes the other, so callers keep the pair in step themselves.
        ''' </summary>
        Public Property RimFinAggFissoTot(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' Reading the total forwards bolNegative exactly as the base amount does, so
                ' RimFinAggFissoTot(True) and RimFinAggFissoTot(False) read the same cell, and
                ' only GetField decides whether the flag changes the returned number.
                Return GetField(Me(dt760_280.RimFinAggFissoTotColumn), dt760_280.RimFinAggFissoTotColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                ' Only RimFinAggFissoTotColumn is written here. For example, after RimFinAggFisso
                ' = 300, this total still returns its previous value until a caller assigns it
                ' too.
                SetField(Me(dt760_280.RimFinAggFissoTotColumn), Value, dt760_280.RimFinAggFissoTotColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Amounts are typed Long, so every value in these properties is a whole number, and zero
        ''' and negative values pass through the property code without any check.
        ''' </summary>
        Public Property CostiAggFisso(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' Me(column) is the DataRow indexer, so GetField receives the raw cell as an
                ' Object. That value can be DBNull for a cell never written, and turning it into a
                ' Long is left to GetField.
                Return GetField(Me(dt760_280.CostiAggFissoColumn), dt760_280.CostiAggFissoColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                ' The current cell value is passed ahead of the new one, so SetField receives both
                ' the old and the new contents, plus the column name, on every write.
                SetField(Me(dt760_280.CostiAggFissoColumn), Value, dt760_280.CostiAggFissoColumn.ColumnName)
            End Set
        End Property
        Public Property CostiMatPrime(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' The flag is an optional property argument. Callers can write row.CostiMatPrime
                ' to use False, or row.CostiMatPrime(True) to pass True, and both forms address
                ' the same column.
                Return GetField(Me(dt760_280.CostiMatPrimeColumn), dt760_280.CostiMatPrimeColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_280.CostiMatPrimeColumn), Value, dt760_280.CostiMatPrimeColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is a separate stored total, like RimFinAggFissoTot. Changing CostiMatPrime does not
        ''' update it.
        ''' </summary>
        Public Property CostiMatPrimeTot(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' This getter looks only at its own column. The returned figure is not summed from
                ' CostiMatPrime or from any other cost property in this row.
                Return GetField(Me(dt760_280.CostiMatPrimeTotColumn), dt760_280.CostiMatPrimeTotColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                ' For example, setting CostiMatPrime to 800 and then to 900 leaves
                ' CostiMatPrimeTot unchanged both times. Code that keeps totals must write this
                ' property after each change to the base amount.
                SetField(Me(dt760_280.CostiMatPrimeTotColumn), Value, dt760_280.CostiMatPrimeTotColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' From here on, each property reads and writes exactly one column, and none of the
        ''' properties above reads or writes that column.
        ''' </summary>
        Public Property AltriCompPosImp(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetField(Me(dt760_280.AltriCompPosImpColumn), dt760_280.AltriCompPosImpColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_280.AltriCompPosImpColumn), Value, dt760_280.AltriCompPosImpColumn.ColumnName)
            End Set
        End Property
        Public Property CostiProdServ(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' The column object comes from dt760_280, so a row always reads the columns of
                ' that table by object reference rather than by position.
                Return GetField(Me(dt760_280.CostiProdServColumn), dt760_280.CostiProdServColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_280.CostiProdServColumn), Value, dt760_280.CostiProdServColumn.ColumnName)
            End Set
        End Property
        Public Property AltriCostiServ(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetField(Me(dt760_280.AltriCostiServColumn), dt760_280.AltriCostiServColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_280.AltriCostiServColumn), Value, dt760_280.AltriCostiServColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' LeasingBeniMob and GodBMobNoFin are stored independently. Any combined figure across
        ''' these two columns has to be added up by the caller, because neither property touches the
        ''' other's cell.
        ''' </summary>
        Public Property LeasingBeniMob(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetField(Me(dt760_280.LeasingBeniMobColumn), dt760_280.LeasingBeniMobColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_280.LeasingBeniMobColumn), Value, dt760_280.LeasingBeniMobColumn.ColumnName)
            End Set
        End Property
        Public Property GodBMobNoFin(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetField(Me(dt760_280.GodBMobNoFinColumn), dt760_280.GodBMobNoFinColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_280.GodBMobNoFinColumn), Value, dt760_280.GodBMobNoFinColumn.ColumnName)
            End Set
        End Property
        Public Property AltriCostiGodBeni(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' As with every getter here, the result depends only on this cell and the flag.
                ' Reading it has no effect on other columns of the row.
                Return GetField(Me(dt760_280.AltriCostiGodBeniColumn), dt760_280.AltriCostiGodBeniColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_280.AltriCostiGodBeniColumn), Value, dt760_280.AltriCostiGodBeniColumn.ColumnName)
            End Set
        End Property
        Public Property AltreSpProfEst(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetField(Me(dt760_280.AltreSpProfEstColumn), dt760_280.AltreSpProfEstColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_280.AltreSpProfEstColumn), Value, dt760_280.AltreSpProfEstColumn.ColumnName)
            End Set
        End Property
        Public Property AltreSpCoCoCo(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetField(Me(dt760_280.AltreSpCoCoCoColumn), dt760_280.AltreSpCoCoCoColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_280.AltreSpCoCoCoColumn), Value, dt760_280.AltreSpCoCoCoColumn.ColumnName)
            End Set
        End Property
        Public Property AltreSpLavDip(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetField(Me(dt760_280.AltreSpLavDipColumn), dt760_280.AltreSpLavDipColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_280.AltreSpLavDipColumn), Value, dt760_280.AltreSpLavDipColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This property applies no range check. Any Long, including zero or a negative number, is
        ''' handed to SetField exactly as given.
        ''' </summary>
        Public Property SpBeni516Euro(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetField(Me(dt760_280.SpBeni516EuroColumn), dt760_280.SpBeni516EuroColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_280.SpBeni516EuroColumn), Value, dt760_280.SpBeni516EuroColumn.ColumnName)
            End Set
        End Property
        Public Property AmmBeniStrum(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetField(Me(dt760_280.AmmBeniStrumColumn), dt760_280.AmmBeniStrumColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                ' Because the setter forwards only Value, a call like AmmBeniStrum(True) = 50
                ' writes 50, not a negated amount.
                SetField(Me(dt760_280.AmmBeniStrumColumn), Value, dt760_280.AmmBeniStrumColumn.ColumnName)
            End Set
        End Property
        Public Property AltreQuoteAmm(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetField(Me(dt760_280.AltreQuoteAmmColumn), dt760_280.AltreQuoteAmmColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_280.AltreQuoteAmmColumn), Value, dt760_280.AltreQuoteAmmColumn.ColumnName)
            End Set
        End Property
        Public Property Accantonamenti(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' The getter and setter name the same column object twice, once for the cell and
                ' once for its name. A copied property needs both references renamed together, or
                ' the name sent to GetField would describe a different cell.
                Return GetField(Me(dt760_280.AccantonamentiColumn), dt760_280.AccantonamentiColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_280.AccantonamentiColumn), Value, dt760_280.AccantonamentiColumn.ColumnName)
            End Set
        End Property
        Public Property AbRivisteGiornali(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetField(Me(dt760_280.AbRivisteGiornaliColumn), dt760_280.AbRivisteGiornaliColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                ' As the last amount in the row, this shows the full pattern a new column needs: a
                ' cell reference through dt760_280, the ColumnName from the same column object,
                ' and the flag used on reads only.
                SetField(Me(dt760_280.AbRivisteGiornaliColumn), Value, dt760_280.AbRivisteGiornaliColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
