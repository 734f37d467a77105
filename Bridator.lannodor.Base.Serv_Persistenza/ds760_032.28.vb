' Extends the typed row of ds760_032 with Decimal accessors, one set per column of the dt760_032
' table, all reading and writing through helpers inherited from DataRowBase. Every read passes
' three things to GetFieldDec: the raw cell value fetched with the DataRow indexer Me(column),
' that column's ColumnName, and a Boolean flag. Most columns come as two overloads: a
' parameterless read/write property that fixes the flag to False, and a read-only one that
' forwards the caller's bolNegative unchanged. Writes hand SetField the current cell, the new
' Decimal and the column name, and nothing in these accessors converts or checks the value itself.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_032
    Inherits DataSetBase
    

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_032Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' In this class body TotAccIIP has only this flagged, read-only form, so each caller must
        ''' choose bolNegative at every read and cannot assign through this property. The flag
        ''' reaches GetFieldDec untouched, and what it changes is decided there.
        ''' </summary>
        Public ReadOnly Property TotAccIIP(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Me(column) uses the DataRow indexer, so GetFieldDec receives the raw Object
                ' stored in the cell (DBNull.Value when the cell is null) and returns the Decimal
                ' result.
                Return GetFieldDec(Me(Me.dt760_032.TotAccIIPColumn), Me.dt760_032.TotAccIIPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Plain half of a pair. Bridator getter is the same call as the overload below with bolNegative
        ''' fixed to False, so both halves must name the same column. The setter exists only on this
        ''' parameterless form, so writes go through TotCreDimIIP = value and never through
        ''' TotCreDimIIP(flag).
        ''' </summary>
        Public Property TotCreDimIIP() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TotCreDimIIPColumn), Me.dt760_032.TotCreDimIIPColumn.ColumnName, False)
            End Get
            Set
                ' The setter fetches the current cell through the indexer before calling SetField,
                ' so the column object must belong to this row's table, or the indexer throws
                ' before anything is written.
                Me.SetField(Me(Me.dt760_032.TotCreDimIIPColumn), value, Me.dt760_032.TotCreDimIIPColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' TotCreDimIIP(False) returns what the parameterless getter returns, because both pass
        ''' False with the same column; only TotCreDimIIP(True) can give a different reading.
        ''' </summary>
        Public ReadOnly Property TotCreDimIIP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TotCreDimIIPColumn), Me.dt760_032.TotCreDimIIPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Each column name appears four times across bridator pair: in both getters, the setter and the
        ''' ColumnName argument. A copy edit that changes only some of them leaves reads and writes
        ''' on different columns without any compile error.
        ''' </summary>
        Public Property TotVersIIP() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TotVersIIPColumn), Me.dt760_032.TotVersIIPColumn.ColumnName, False)
            End Get
            Set
                ' No value is filtered here, so assigning row.TotVersIIP = 0D still goes through
                ' SetField with the column name, like any other amount.
                Me.SetField(Me(Me.dt760_032.TotVersIIPColumn), value, Me.dt760_032.TotVersIIPColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotVersIIP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TotVersIIPColumn), Me.dt760_032.TotVersIIPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This column is distinct from the TotVersIIP and TotVersID columns even though all three
        ''' names share the TotVers stem; each accessor is bound to its column only by the dt760_032
        ''' member it names.
        ''' </summary>
        Public Property TotVersP() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TotVersPColumn), Me.dt760_032.TotVersPColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TotVersPColumn), value, Me.dt760_032.TotVersPColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotVersP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TotVersPColumn), Me.dt760_032.TotVersPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The parameterless getter never lets a caller pass True, so code that needs the flagged
        ''' reading of this column must call SalIrpegD(True) explicitly.
        ''' </summary>
        Public Property SalIrpegD() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.SalIrpegDColumn), Me.dt760_032.SalIrpegDColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.SalIrpegDColumn), value, Me.dt760_032.SalIrpegDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SalIrpegD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.SalIrpegDColumn), Me.dt760_032.SalIrpegDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SalIrapD() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.SalIrapDColumn), Me.dt760_032.SalIrapDColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.SalIrapDColumn), value, Me.dt760_032.SalIrapDColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VB picks this overload from the Boolean argument in SalIrapD(flag), so a read with an
        ''' argument always lands on this read-only form.
        ''' </summary>
        Public ReadOnly Property SalIrapD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.SalIrapDColumn), Me.dt760_032.SalIrapDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Each read fetches the cell afresh through the indexer and nothing is cached in the row
        ''' object, so a value written by any other path shows up on the next read.
        ''' </summary>
        Public Property Ac1IrpegD() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.Ac1IrpegDColumn), Me.dt760_032.Ac1IrpegDColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Ac1IrpegDColumn), value, Me.dt760_032.Ac1IrpegDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac1IrpegD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.Ac1IrpegDColumn), Me.dt760_032.Ac1IrpegDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Ac1IrapD and the Ac2 pairs below address separate columns, so writing one of them never
        ''' touches the others.
        ''' </summary>
        Public Property Ac1IrapD() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.Ac1IrapDColumn), Me.dt760_032.Ac1IrapDColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Ac1IrapDColumn), value, Me.dt760_032.Ac1IrapDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac1IrapD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.Ac1IrapDColumn), Me.dt760_032.Ac1IrapDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' ImpSosQ62SaldoD and ImpSosQ62IAccD share a prefix but address two columns; each getter
        ''' passes the matching ColumnName, so GetFieldDec receives both the value and the name of
        ''' the column it came from.
        ''' </summary>
        Public Property ImpSosQ62SaldoD() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSosQ62SaldoDColumn), Me.dt760_032.ImpSosQ62SaldoDColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSosQ62SaldoDColumn), value, Me.dt760_032.ImpSosQ62SaldoDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ62SaldoD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSosQ62SaldoDColumn), Me.dt760_032.ImpSosQ62SaldoDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ62IAccD() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSosQ62IAccDColumn), Me.dt760_032.ImpSosQ62IAccDColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSosQ62IAccDColumn), value, Me.dt760_032.ImpSosQ62IAccDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ62IAccD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.ImpSosQ62IAccDColumn), Me.dt760_032.ImpSosQ62IAccDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' TotStudiD follows the same shape: the read/write form reads with the flag fixed to
        ''' False, and the overload below reads with the caller's flag.
        ''' </summary>
        Public Property TotStudiD() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TotStudiDColumn), Me.dt760_032.TotStudiDColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TotStudiDColumn), value, Me.dt760_032.TotStudiDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotStudiD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TotStudiDColumn), Me.dt760_032.TotStudiDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltreImpIAccD() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.AltreImpIAccDColumn), Me.dt760_032.AltreImpIAccDColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.AltreImpIAccDColumn), value, Me.dt760_032.AltreImpIAccDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltreImpIAccD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.AltreImpIAccDColumn), Me.dt760_032.AltreImpIAccDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' TotSalD has its own column, and nothing in these accessors recomputes it, so setting
        ''' SalIrpegD or SalIrapD leaves TotSalD as it was unless a caller writes it too.
        ''' </summary>
        Public Property TotSalD() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TotSalDColumn), Me.dt760_032.TotSalDColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TotSalDColumn), value, Me.dt760_032.TotSalDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotSalD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TotSalDColumn), Me.dt760_032.TotSalDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The ID pairs mirror TotCreDimIIP and TotVersIIP near the top column for column, yet each
        ''' keeps its own column, so writing TotCreDimID leaves TotCreDimIIP unchanged.
        ''' </summary>
        Public Property TotCreDimID() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TotCreDimIDColumn), Me.dt760_032.TotCreDimIDColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TotCreDimIDColumn), value, Me.dt760_032.TotCreDimIDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCreDimID(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TotCreDimIDColumn), Me.dt760_032.TotCreDimIDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotVersID() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TotVersIDColumn), Me.dt760_032.TotVersIDColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TotVersIDColumn), value, Me.dt760_032.TotVersIDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotVersID(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TotVersIDColumn), Me.dt760_032.TotVersIDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Ac2IrpegD is read and written exactly like Ac1IrpegD; only the column reference differs,
        ''' so mixing up the two names moves values between the two columns.
        ''' </summary>
        Public Property Ac2IrpegD() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.Ac2IrpegDColumn), Me.dt760_032.Ac2IrpegDColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Ac2IrpegDColumn), value, Me.dt760_032.Ac2IrpegDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac2IrpegD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.Ac2IrpegDColumn), Me.dt760_032.Ac2IrpegDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ac2IrapD() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.Ac2IrapDColumn), Me.dt760_032.Ac2IrapDColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Ac2IrapDColumn), value, Me.dt760_032.Ac2IrapDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac2IrapD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.Ac2IrapDColumn), Me.dt760_032.Ac2IrapDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Ac2MaggIresD has no Ac1 counterpart among these properties, and it keeps the same
        ''' pattern: a read/write form with the flag at False and a flagged read-only overload.
        ''' </summary>
        Public Property Ac2MaggIresD() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.Ac2MaggIresDColumn), Me.dt760_032.Ac2MaggIresDColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Ac2MaggIresDColumn), value, Me.dt760_032.Ac2MaggIresDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac2MaggIresD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.Ac2MaggIresDColumn), Me.dt760_032.Ac2MaggIresDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' A new decimal column added to this row follows the same pair, and it relies on dt760_032
        ''' exposing a matching Column member that the getter, the setter and the ColumnName
        ''' argument all use.
        ''' </summary>
        Public Property AltreImpIIAccD() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.AltreImpIIAccDColumn), Me.dt760_032.AltreImpIIAccDColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.AltreImpIIAccDColumn), value, Me.dt760_032.AltreImpIIAccDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltreImpIIAccD(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Like every other flagged overload here, this one only reads, passing bolNegative
                ' straight through to GetFieldDec together with the cell value and column name.
                Return GetFieldDec(Me(Me.dt760_032.AltreImpIIAccDColumn), Me.dt760_032.AltreImpIIAccDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
