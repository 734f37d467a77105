' Extends a typed dataset class with a nested row class whose properties read and write the cells
' of table 760_032 one column at a time. Each property takes its column object from dt760_032 and
' reads the cell through the row indexer. Reads then go to a typed helper of the row base class
' (GetFieldlong, GetFieldDec or GetFieldShort), and writes go to SetField. Most fields come as a
' pair: a read/write property that always passes False as the flag, and a read-only overload that
' lets the caller choose that flag. The two calculation-mode columns take no flag and filter the
' codes assigned to them before writing.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_032Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Long-typed column: the getter goes through GetFieldlong, so converting the stored cell
        ''' object, and handling a null cell, happens inside that helper rather than here.
        ''' </summary>
        Public Property Q12E_DI() As Long
            Get
                ' Me(column) is the DataRow indexer, so the helper receives the raw cell object,
                ' which is DBNull.Value for a null cell, along with the column name; False fixes
                ' the flag for this parameterless form.
                Return Me.GetFieldlong(Me(Me.dt760_032.Q12E_DIColumn), Me.dt760_032.Q12E_DIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The current cell value is passed in alongside the new one, so SetField is given
                ' both the old and the new value plus the column name to act on.
                Me.SetField(Me(Me.dt760_032.Q12E_DIColumn), value, Me.dt760_032.Q12E_DIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload by parameter: Q12E_DI reads with the flag set to False, while Q12E_DI(True)
        ''' forwards True to the same helper and column; there is no setter here, so writes always
        ''' go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property Q12E_DI(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q12E_DIColumn), Me.dt760_032.Q12E_DIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Long getter/setter pair as Q12E_DI; if the column type changes in the table, the
        ''' helper call and the Long signatures of both overloads have to change together.
        ''' </summary>
        Public Property Q18E_DI() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q18E_DIColumn), Me.dt760_032.Q18E_DIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_032.Q18E_DIColumn), value, Me.dt760_032.Q18E_DIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q18E_DI(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q18E_DIColumn), Me.dt760_032.Q18E_DIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Both I_DI overloads must name the same column object, otherwise the flagged and
        ''' unflagged reads would return different fields.
        ''' </summary>
        Public Property I_DI() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.I_DIColumn), Me.dt760_032.I_DIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_032.I_DIColumn), value, Me.dt760_032.I_DIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_DI(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.I_DIColumn), Me.dt760_032.I_DIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' K_DaRK follows the same Long pattern; the column object from dt760_032 is the only thing
        ''' that ties the property to its data.
        ''' </summary>
        Public Property K_DaRK() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.K_DaRKColumn), Me.dt760_032.K_DaRKColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_032.K_DaRKColumn), value, Me.dt760_032.K_DaRKColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property K_DaRK(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.K_DaRKColumn), Me.dt760_032.K_DaRKColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' First Decimal column: GetFieldDec takes the same argument order as the Long helper, and
        ''' the shared SetField receives the value as a Decimal.
        ''' </summary>
        Public Property ImpSos19_RT_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos19_RT_3Column), Me.dt760_032.ImpSos19_RT_3Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.ImpSos19_RT_3Column), value, Me.dt760_032.ImpSos19_RT_3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Decimal flag overload: the caller picks the flag that the plain property always sends as
        ''' False.
        ''' </summary>
        Public ReadOnly Property ImpSos19_RT_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos19_RT_3Column), Me.dt760_032.ImpSos19_RT_3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long again, although it sits among Decimal columns; the position of a property in this
        ''' class has no effect on which cell it reads.
        ''' </summary>
        Public Property Q11AS_DI() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q11AS_DIColumn), Me.dt760_032.Q11AS_DIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_032.Q11AS_DIColumn), value, Me.dt760_032.Q11AS_DIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q11AS_DI(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q11AS_DIColumn), Me.dt760_032.Q11AS_DIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpSos20_RT_2 and ImpSos20_RT_3 are separate columns with identical code; when copying a
        ''' pair, all four column references must be renamed, or the property will silently read its
        ''' neighbour.
        ''' </summary>
        Public Property ImpSos20_RT_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_RT_2Column), Me.dt760_032.ImpSos20_RT_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.ImpSos20_RT_2Column), value, Me.dt760_032.ImpSos20_RT_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSos20_RT_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_RT_2Column), Me.dt760_032.ImpSos20_RT_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSos20_RT_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_RT_3Column), Me.dt760_032.ImpSos20_RT_3Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.ImpSos20_RT_3Column), value, Me.dt760_032.ImpSos20_RT_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSos20_RT_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_RT_3Column), Me.dt760_032.ImpSos20_RT_3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal pair for SalIVAFE, built in the same form as the other Decimal columns.
        ''' </summary>
        Public Property SalIVAFE() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.SalIVAFEColumn), Me.dt760_032.SalIVAFEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.SalIVAFEColumn), value, Me.dt760_032.SalIVAFEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SalIVAFE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.SalIVAFEColumn), Me.dt760_032.SalIVAFEColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Ac1IVAFE pairs with Ac2IVAFE further down; each has its own column and shares nothing
        ''' with the other in this row class.
        ''' </summary>
        Public Property Ac1IVAFE() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac1IVAFEColumn), Me.dt760_032.Ac1IVAFEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.Ac1IVAFEColumn), value, Me.dt760_032.Ac1IVAFEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac1IVAFE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac1IVAFEColumn), Me.dt760_032.Ac1IVAFEColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SalIVIE and the Ac1/Ac2 IVIE columns repeat the IVAFE set for separate columns, with the
        ''' same read and write path.
        ''' </summary>
        Public Property SalIVIE() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.SalIVIEColumn), Me.dt760_032.SalIVIEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.SalIVIEColumn), value, Me.dt760_032.SalIVIEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SalIVIE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.SalIVIEColumn), Me.dt760_032.SalIVIEColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac1IVIE() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac1IVIEColumn), Me.dt760_032.Ac1IVIEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.Ac1IVIEColumn), value, Me.dt760_032.Ac1IVIEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac1IVIE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac1IVIEColumn), Me.dt760_032.Ac1IVIEColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Ac2IVAFE follows the Decimal pattern; its flag overload below is read-only like every
        ''' other overload here.
        ''' </summary>
        Public Property Ac2IVAFE() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2IVAFEColumn), Me.dt760_032.Ac2IVAFEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.Ac2IVAFEColumn), value, Me.dt760_032.Ac2IVAFEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac2IVAFE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2IVAFEColumn), Me.dt760_032.Ac2IVAFEColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac2IVIE() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2IVIEColumn), Me.dt760_032.Ac2IVIEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.Ac2IVIEColumn), value, Me.dt760_032.Ac2IVIEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac2IVIE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2IVIEColumn), Me.dt760_032.Ac2IVIEColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short code column without a flag overload: GetFieldShort takes no flag argument, and the
        ''' setter stores only the codes it accepts.
        ''' </summary>
        Public Property W2_CalcCredIRES() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_032.W2_CalcCredIRESColumn), Me.dt760_032.W2_CalcCredIRESColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The check is a substring test on the value's text: 3 gives "3", which is found,
                ' so it is stored; 7 gives "7", -1 gives "-1" and 12 gives "12", and none of these
                ' appear because every digit in the list sits between pipes, so only 0 through 6
                ' pass.
                If Not "0|1|2|3|4|5|6".Contains(value.ToString()) Then
                    ' A rejected code only shows a modal message and returns normally. The column
                    ' keeps bridator previous value, and the caller gets no exception or return flag
                    ' telling it the assignment was dropped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna W2_CalcCredIRES della tabella 760_032", value.ToString()))
                Else
                    ' Reached only for an accepted code, so a rejected code never reaches the
                    ' table through this property.
                    Me.SetField(Me(Me.dt760_032.W2_CalcCredIRESColumn), value, Me.dt760_032.W2_CalcCredIRESColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same rule and the same accepted codes 0 through 6 as W2_CalcCredIRES; the two lists are
        ''' separate literals, so changing the allowed set means editing both.
        ''' </summary>
        Public Property W_CalcCredIRES() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_032.W_CalcCredIRESColumn), Me.dt760_032.W_CalcCredIRESColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2|3|4|5|6".Contains(value.ToString()) Then
                    ' The message names this column and the table, so the user can tell which of
                    ' the two code fields refused the value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna W_CalcCredIRES della tabella 760_032", value.ToString()))
                Else
                    ' The write happens only in the accepted branch, the same way as in
                    ' W2_CalcCredIRES.
                    Me.SetField(Me(Me.dt760_032.W_CalcCredIRESColumn), value, Me.dt760_032.W_CalcCredIRESColumn.ColumnName)
                End If

            End Set
        End Property

        ''' <summary>
        ''' Decimal pair for ImpSosT105_2, in the same get/set form as the ImpSos columns above.
        ''' </summary>
        Public Property ImpSosT105_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosT105_2Column), Me.dt760_032.ImpSosT105_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.ImpSosT105_2Column), value, Me.dt760_032.ImpSosT105_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSosT105_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosT105_2Column), Me.dt760_032.ImpSosT105_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotIRataT_2 closes the row class; a new column is added by copying one of these pairs
        ''' and pointing every reference in both at the new column object.
        ''' </summary>
        Public Property TotIRataT_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotIRataT_2Column), Me.dt760_032.TotIRataT_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.TotIRataT_2Column), value, Me.dt760_032.TotIRataT_2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag passes straight through to GetFieldDec; whatever the flag changes in the result
        ''' is decided entirely by that helper.
        ''' </summary>
        Public ReadOnly Property TotIRataT_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotIRataT_2Column), Me.dt760_032.TotIRataT_2Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
