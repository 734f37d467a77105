' Gives typed access to the cells of one row of the 760_289 table, reading Long columns through
' the base GetFieldlong, String columns through GetFieldString, and writing both through SetField.
' Every getter and setter goes the same way: it takes the cell with the DataRow indexer Me(column)
' and passes it, with that column's name, to a base-class helper. The row keeps no state of its
' own; all values live in the DataRow cells. Most Long columns come as a pair of a read/write
' property and a read-only overload taking bolNegative. The parameterless getter passes False, so
' NE21_Cred returns the same as NE21_Cred(False). The three NE22 text columns have only the
' read/write form.
Partial Public Class ds760_289
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_289Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property NE19_ImpNazResc9(ByVal bolNegative As Boolean) As Long
            Get
                ' Read-only overload: bolNegative goes to GetFieldlong unchanged, so sign handling
                ' is decided there and nowhere in this row. Me(column) is the ADO.NET indexer by
                ' DataColumn, so a null cell reaches GetFieldlong as DBNull.Value. The column name
                ' is taken from the same column object, so the value and bridator name cannot drift
                ' apart.
                Return MyBase.GetFieldlong(Me(Me.dt760_289.NE19_ImpNazResc9Column), Me.dt760_289.NE19_ImpNazResc9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Plain read/write form of the NE20_ImpEstResc2 column. VB lets it share its name with the
        ''' read-only overload below because the two differ only in their parameter list.
        ''' </summary>
        Public Property NE20_ImpEstResc2() As Long
            Get
                ' Passes False as the sign flag, so NE20_ImpEstResc2 and NE20_ImpEstResc2(False)
                ' return the same value: both give GetFieldlong the same cell, the same name and
                ' the same flag.
                Return MyBase.GetFieldlong(Me(Me.dt760_289.NE20_ImpEstResc2Column), Me.dt760_289.NE20_ImpEstResc2Column.ColumnName, False)
            End Get
            Set
                ' The Long the caller assigns goes to SetField with the cell and the column name.
                ' Conversion, null handling and change tracking on write belong to the base class,
                ' not to this row. No sign flag reaches the write path, because only reads take
                ' bolNegative.
                MyBase.SetField(Me(Me.dt760_289.NE20_ImpEstResc2Column), value, Me.dt760_289.NE20_ImpEstResc2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload has no setter, so it can only be read. Assignments must go through the
        ''' parameterless NE20_ImpEstResc2.
        ''' </summary>
        Public ReadOnly Property NE20_ImpEstResc2(ByVal bolNegative As Boolean) As Long
            Get
                ' A caller that passes True gets whatever GetFieldlong returns for True on this
                ' cell. The stored value does not change; the flag affects only this read.
                Return MyBase.GetFieldlong(Me(Me.dt760_289.NE20_ImpEstResc2Column), Me.dt760_289.NE20_ImpEstResc2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' NE20_ImpEstResc3 through NE20_ImpEstResc9 repeat the same pairing. Each pair is bound to
        ''' bridator own column, so a copied block must have every column reference changed together.
        ''' </summary>
        Public Property NE20_ImpEstResc3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_289.NE20_ImpEstResc3Column), Me.dt760_289.NE20_ImpEstResc3Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_289.NE20_ImpEstResc3Column), value, Me.dt760_289.NE20_ImpEstResc3Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same read-only overload as for NE20_ImpEstResc2; only the column object differs.
        ''' </summary>
        Public ReadOnly Property NE20_ImpEstResc3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_289.NE20_ImpEstResc3Column), Me.dt760_289.NE20_ImpEstResc3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' For NE20_ImpEstResc4, as for the rest of the run, a getter call with no argument is the
        ''' False case of its overload.
        ''' </summary>
        Public Property NE20_ImpEstResc4() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_289.NE20_ImpEstResc4Column), Me.dt760_289.NE20_ImpEstResc4Column.ColumnName, False)
            End Get
            Set
                ' Writes the NE20_ImpEstResc4 cell only; setting one NE20 column never touches
                ' another, since each setter names its own column.
                MyBase.SetField(Me(Me.dt760_289.NE20_ImpEstResc4Column), value, Me.dt760_289.NE20_ImpEstResc4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE20_ImpEstResc4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_289.NE20_ImpEstResc4Column), Me.dt760_289.NE20_ImpEstResc4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE20_ImpEstResc5() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_289.NE20_ImpEstResc5Column), Me.dt760_289.NE20_ImpEstResc5Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_289.NE20_ImpEstResc5Column), value, Me.dt760_289.NE20_ImpEstResc5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE20_ImpEstResc5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_289.NE20_ImpEstResc5Column), Me.dt760_289.NE20_ImpEstResc5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The NE20_ImpEstResc6 pair keeps the same shape: the getter passes False, the setter
        ''' forwards value, and the overload forwards bolNegative.
        ''' </summary>
        Public Property NE20_ImpEstResc6() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_289.NE20_ImpEstResc6Column), Me.dt760_289.NE20_ImpEstResc6Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_289.NE20_ImpEstResc6Column), value, Me.dt760_289.NE20_ImpEstResc6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE20_ImpEstResc6(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_289.NE20_ImpEstResc6Column), Me.dt760_289.NE20_ImpEstResc6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE20_ImpEstResc7() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_289.NE20_ImpEstResc7Column), Me.dt760_289.NE20_ImpEstResc7Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_289.NE20_ImpEstResc7Column), value, Me.dt760_289.NE20_ImpEstResc7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE20_ImpEstResc7(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_289.NE20_ImpEstResc7Column), Me.dt760_289.NE20_ImpEstResc7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' NE20_ImpEstResc8 is handled like its neighbours. Renaming the column object here means
        ''' changing all five references in the pair together.
        ''' </summary>
        Public Property NE20_ImpEstResc8() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_289.NE20_ImpEstResc8Column), Me.dt760_289.NE20_ImpEstResc8Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_289.NE20_ImpEstResc8Column), value, Me.dt760_289.NE20_ImpEstResc8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE20_ImpEstResc8(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_289.NE20_ImpEstResc8Column), Me.dt760_289.NE20_ImpEstResc8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' NE20_ImpEstResc9 ends the NE20 run; as in the others, the read/write form and the
        ''' overload read the same cell.
        ''' </summary>
        Public Property NE20_ImpEstResc9() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_289.NE20_ImpEstResc9Column), Me.dt760_289.NE20_ImpEstResc9Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_289.NE20_ImpEstResc9Column), value, Me.dt760_289.NE20_ImpEstResc9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE20_ImpEstResc9(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_289.NE20_ImpEstResc9Column), Me.dt760_289.NE20_ImpEstResc9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' NE21_TotNaz is a stored column that callers read and write directly. Nothing in this
        ''' class computes it from the NE20 amounts or any other column, so keeping a total in step
        ''' with its parts is the caller's job.
        ''' </summary>
        Public Property NE21_TotNaz() As Long
            Get
                ' Passing False here makes NE21_TotNaz equal to NE21_TotNaz(False) on every read.
                Return MyBase.GetFieldlong(Me(Me.dt760_289.NE21_TotNazColumn), Me.dt760_289.NE21_TotNazColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_289.NE21_TotNazColumn), value, Me.dt760_289.NE21_TotNazColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only NE21_TotNaz form for callers that need to pass the sign flag. Any handling
        ''' that flag triggers happens inside GetFieldlong.
        ''' </summary>
        Public ReadOnly Property NE21_TotNaz(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_289.NE21_TotNazColumn), Me.dt760_289.NE21_TotNazColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' NE21_TotEst is stored on its own, like NE21_TotNaz, and has no link in code to the
        ''' NE20_ImpEstResc columns.
        ''' </summary>
        Public Property NE21_TotEst() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_289.NE21_TotEstColumn), Me.dt760_289.NE21_TotEstColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_289.NE21_TotEstColumn), value, Me.dt760_289.NE21_TotEstColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE21_TotEst(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_289.NE21_TotEstColumn), Me.dt760_289.NE21_TotEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The NE21_Cred pair follows the same Long pattern, with its own column for both read and
        ''' write.
        ''' </summary>
        Public Property NE21_Cred() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_289.NE21_CredColumn), Me.dt760_289.NE21_CredColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_289.NE21_CredColumn), value, Me.dt760_289.NE21_CredColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE21_Cred(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_289.NE21_CredColumn), Me.dt760_289.NE21_CredColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' NE21_ValRif is read and written like the other NE21 amounts; no check ties its value to
        ''' theirs here.
        ''' </summary>
        Public Property NE21_ValRif() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_289.NE21_ValRifColumn), Me.dt760_289.NE21_ValRifColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_289.NE21_ValRifColumn), value, Me.dt760_289.NE21_ValRifColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE21_ValRif(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_289.NE21_ValRifColumn), Me.dt760_289.NE21_ValRifColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' NE21_QuoImpBranch is the last Long pair before the text columns.
        ''' </summary>
        Public Property NE21_QuoImpBranch() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_289.NE21_QuoImpBranchColumn), Me.dt760_289.NE21_QuoImpBranchColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_289.NE21_QuoImpBranchColumn), value, Me.dt760_289.NE21_QuoImpBranchColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE21_QuoImpBranch(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_289.NE21_QuoImpBranchColumn), Me.dt760_289.NE21_QuoImpBranchColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The first of three String columns. They are read through GetFieldString, which takes no
        ''' sign flag, so there is no read-only overload.
        ''' </summary>
        Public Property NE22_CodEst() As String
            Get
                ' A null cell reaches GetFieldString as DBNull.Value through the indexer. Which
                ' string is returned in that case is decided in the base class.
                Return MyBase.GetFieldString(Me(Me.dt760_289.NE22_CodEstColumn), Me.dt760_289.NE22_CodEstColumn.ColumnName)
            End Get
            Set
                ' The write matches the Long columns: the same SetField call, with a String value.
                MyBase.SetField(Me(Me.dt760_289.NE22_CodEstColumn), value, Me.dt760_289.NE22_CodEstColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' NE22_Art168ter has the same text-column shape as NE22_CodEst: one read/write property
        ''' and no overload.
        ''' </summary>
        Public Property NE22_Art168ter() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_289.NE22_Art168terColumn), Me.dt760_289.NE22_Art168terColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_289.NE22_Art168terColumn), value, Me.dt760_289.NE22_Art168terColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' NE22_CasiPar is the last text column; like the other two, its reads and writes go only
        ''' through the base helpers.
        ''' </summary>
        Public Property NE22_CasiPar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_289.NE22_CasiParColumn), Me.dt760_289.NE22_CasiParColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_289.NE22_CasiParColumn), value, Me.dt760_289.NE22_CasiParColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' NE23_EccImpNazc1 to NE23_EccImpNazc3 return to the Long pattern: a read/write property
        ''' whose getter passes False, plus a read-only bolNegative overload.
        ''' </summary>
        Public Property NE23_EccImpNazc1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_289.NE23_EccImpNazc1Column), Me.dt760_289.NE23_EccImpNazc1Column.ColumnName, False)
            End Get
            Set
                ' Writes only the NE23_EccImpNazc1 cell; nothing in this class sets c2 or c3 from
                ' it.
                MyBase.SetField(Me(Me.dt760_289.NE23_EccImpNazc1Column), value, Me.dt760_289.NE23_EccImpNazc1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only overload that passes the caller's flag straight to GetFieldlong for the
        ''' NE23_EccImpNazc1 cell.
        ''' </summary>
        Public ReadOnly Property NE23_EccImpNazc1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_289.NE23_EccImpNazc1Column), Me.dt760_289.NE23_EccImpNazc1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' NE23_EccImpNazc2 keeps the pairing; with no argument, the getter gives the same result
        ''' as NE23_EccImpNazc2(False).
        ''' </summary>
        Public Property NE23_EccImpNazc2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_289.NE23_EccImpNazc2Column), Me.dt760_289.NE23_EccImpNazc2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_289.NE23_EccImpNazc2Column), value, Me.dt760_289.NE23_EccImpNazc2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE23_EccImpNazc2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_289.NE23_EccImpNazc2Column), Me.dt760_289.NE23_EccImpNazc2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' NE23_EccImpNazc3 is the last read/write Long property in the class and is built like the
        ''' others.
        ''' </summary>
        Public Property NE23_EccImpNazc3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_289.NE23_EccImpNazc3Column), Me.dt760_289.NE23_EccImpNazc3Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_289.NE23_EccImpNazc3Column), value, Me.dt760_289.NE23_EccImpNazc3Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The closing overload reads the same NE23_EccImpNazc3 cell as the property above; only
        ''' the flag passed to GetFieldlong differs.
        ''' </summary>
        Public ReadOnly Property NE23_EccImpNazc3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_289.NE23_EccImpNazc3Column), Me.dt760_289.NE23_EccImpNazc3Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
