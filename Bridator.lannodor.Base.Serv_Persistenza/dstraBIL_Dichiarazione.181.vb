' Exposes the cells of one row of the _BIL_301 table as typed properties that hold no logic of
' their own and delegate to helpers on the base row class. Every getter follows the same path: it
' looks up the column object on dtBIL_301, reads the cell through the DataRow indexer, and hands
' that value plus the column's name to GetFieldString or GetFieldlong. Every setter passes the
' cell's current value, the new value and the column name to SetField, so each write begins with a
' read of the row. No property here reads or writes any column but its own, so they can be set in
' any order. All properties are strings except ID_Posizione, a Long that also has a read-only
' overload taking a flag.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

   Partial Public Class _BIL_301Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The liquidator signature slots are numbered 01 to 05, while the co-liquidator fields
        ''' below use 1 to 3. Each property is tied to the column of the same name on the table, so
        ''' a new slot needs bridator column and bridator property added together.
        ''' </summary>
        Public Property FirmaPDFLiqui01 As String
            Get
                ' The DataRow indexer reads the current version of the cell, so on a row already
                ' marked Deleted this read throws before the helper runs. The column name is
                ' passed with the value so the helper can link bridator handling to this field.
                Return Me.GetFieldString(Me(Me.dtBIL_301.FirmaPDFLiqui01Column), Me.dtBIL_301.FirmaPDFLiqui01Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter reads the cell through the indexer before writing and hands that old
                ' value to SetField next to the new one, so a Deleted row fails on writes just as
                ' it does on reads. The column is looked up twice per call, once for the cell and
                ' once for its name.
                Me.SetField(Me(Me.dtBIL_301.FirmaPDFLiqui01Column), Value, Me.dtBIL_301.FirmaPDFLiqui01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Slots 02 to 05 repeat the 01 pattern and differ only in the column they point at.
        ''' </summary>
        Public Property FirmaPDFLiqui02 As String
            Get
                ' When copying a slot, change both the Column reference and the ColumnName
                ' argument together; a mismatch would read one column while passing another
                ' column's name to the helper.
                Return Me.GetFieldString(Me(Me.dtBIL_301.FirmaPDFLiqui02Column), Me.dtBIL_301.FirmaPDFLiqui02Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.FirmaPDFLiqui02Column), Value, Me.dtBIL_301.FirmaPDFLiqui02Column.ColumnName)
            End Set
        End Property

        Public Property FirmaPDFLiqui03 As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.FirmaPDFLiqui03Column), Me.dtBIL_301.FirmaPDFLiqui03Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.FirmaPDFLiqui03Column), Value, Me.dtBIL_301.FirmaPDFLiqui03Column.ColumnName)
            End Set
        End Property

        Public Property FirmaPDFLiqui04 As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.FirmaPDFLiqui04Column), Me.dtBIL_301.FirmaPDFLiqui04Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.FirmaPDFLiqui04Column), Value, Me.dtBIL_301.FirmaPDFLiqui04Column.ColumnName)
            End Set
        End Property

        Public Property FirmaPDFLiqui05 As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.FirmaPDFLiqui05Column), Me.dtBIL_301.FirmaPDFLiqui05Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' On a slot past the last one a row uses, the setter still writes its own column
                ' and leaves the other slots untouched.
                Me.SetField(Me(Me.dtBIL_301.FirmaPDFLiqui05Column), Value, Me.dtBIL_301.FirmaPDFLiqui05Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The three DichConf properties share the string pattern, and each is read and written on
        ''' its own column with no link between them.
        ''' </summary>
        Public Property DichConfVANPag As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.DichConfVANPagColumn), Me.dtBIL_301.DichConfVANPagColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.DichConfVANPagColumn), Value, Me.dtBIL_301.DichConfVANPagColumn.ColumnName)
            End Set
        End Property

        Public Property DichConfXXNPag As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.DichConfXXNPagColumn), Me.dtBIL_301.DichConfXXNPagColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.DichConfXXNPagColumn), Value, Me.dtBIL_301.DichConfXXNPagColumn.ColumnName)
            End Set
        End Property

        Public Property DichConfAANPag As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.DichConfAANPagColumn), Me.dtBIL_301.DichConfAANPagColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.DichConfAANPagColumn), Value, Me.dtBIL_301.DichConfAANPagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The change date is kept as text. Nothing here parses or checks bridator format, so any string
        ''' that is set is stored as it is.
        ''' </summary>
        Public Property Var_Data As String
            Get
                ' Since the getter goes through GetFieldString like the other text fields,
                ' whatever that helper returns for an empty cell is what callers see here as well.
                Return Me.GetFieldString(Me(Me.dtBIL_301.Var_DataColumn), Me.dtBIL_301.Var_DataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.Var_DataColumn), Value, Me.dtBIL_301.Var_DataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Var_Ora is text like Var_Data, and setting one never touches the other, so nothing here
        ''' checks that the two describe the same moment.
        ''' </summary>
        Public Property Var_Ora As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.Var_OraColumn), Me.dtBIL_301.Var_OraColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.Var_OraColumn), Value, Me.dtBIL_301.Var_OraColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Var_SiglaOp is written independently of Var_Data and Var_Ora; a caller that wants all
        ''' three to match must set each one.
        ''' </summary>
        Public Property Var_SiglaOp As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.Var_SiglaOpColumn), Me.dtBIL_301.Var_SiglaOpColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.Var_SiglaOpColumn), Value, Me.dtBIL_301.Var_SiglaOpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ID_Posizione is the only Long property in this class, so it reads through GetFieldlong
        ''' rather than GetFieldString.
        ''' </summary>
        Public Property ID_Posizione As Long
            Get
                ' The plain getter always passes False as the third argument, so reading
                ' ID_Posizione returns the same value as ID_Posizione(False).
                Return Me.GetFieldlong(Me(Me.dtBIL_301.ID_PosizioneColumn), Me.dtBIL_301.ID_PosizioneColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The flag exists only on the read side, so the Long value goes straight to
                ' SetField and the overload below offers no way to write.
                Me.SetField(Me(Me.dtBIL_301.ID_PosizioneColumn), Value, Me.dtBIL_301.ID_PosizioneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB allows a property to take arguments, so this overload lets each read choose the flag:
        ''' row.ID_Posizione(True) hands True to GetFieldlong, where the plain form hands False.
        ''' Because it is ReadOnly, assigning through it does not compile.
        ''' </summary>
        Public ReadOnly Property ID_Posizione(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_301.ID_PosizioneColumn), Me.dtBIL_301.ID_PosizioneColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' ProfCodAnaInt follows the plain string pattern and stands alone among these fields, with
        ''' no partner column.
        ''' </summary>
        Public Property ProfCodAnaInt As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.ProfCodAnaIntColumn), Me.dtBIL_301.ProfCodAnaIntColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.ProfCodAnaIntColumn), Value, Me.dtBIL_301.ProfCodAnaIntColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatNasAmm, CodComAmm and ComAmm form a triplet of separate columns, each set on its own.
        ''' </summary>
        Public Property DatNasAmm As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.DatNasAmmColumn), Me.dtBIL_301.DatNasAmmColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.DatNasAmmColumn), Value, Me.dtBIL_301.DatNasAmmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodComAmm and ComAmm are stored independently; changing one leaves the other as it was,
        ''' so no code here keeps the pair consistent.
        ''' </summary>
        Public Property CodComAmm As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.CodComAmmColumn), Me.dtBIL_301.CodComAmmColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.CodComAmmColumn), Value, Me.dtBIL_301.CodComAmmColumn.ColumnName)
            End Set
        End Property

        Public Property ComAmm As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.ComAmmColumn), Me.dtBIL_301.ComAmmColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.ComAmmColumn), Value, Me.dtBIL_301.ComAmmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Liq triplet mirrors the Amm triplet field for field, each on its own column.
        ''' </summary>
        Public Property DatNasLiq As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.DatNasLiqColumn), Me.dtBIL_301.DatNasLiqColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.DatNasLiqColumn), Value, Me.dtBIL_301.DatNasLiqColumn.ColumnName)
            End Set
        End Property

        Public Property CodComLiq As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.CodComLiqColumn), Me.dtBIL_301.CodComLiqColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' As with the Amm pair, CodComLiq and ComLiq are written separately and never
                ' update each other.
                Me.SetField(Me(Me.dtBIL_301.CodComLiqColumn), Value, Me.dtBIL_301.CodComLiqColumn.ColumnName)
            End Set
        End Property

        Public Property ComLiq As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.ComLiqColumn), Me.dtBIL_301.ComLiqColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.ComLiqColumn), Value, Me.dtBIL_301.ComLiqColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each numbered ColleLiqui slot uses the same DatNas, CodCom, Com naming with the slot
        ''' number at the end, and the number has to match across the property name, the Column
        ''' reference and the ColumnName argument.
        ''' </summary>
        Public Property DatNasColleLiqui1 As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.DatNasColleLiqui1Column), Me.dtBIL_301.DatNasColleLiqui1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.DatNasColleLiqui1Column), Value, Me.dtBIL_301.DatNasColleLiqui1Column.ColumnName)
            End Set
        End Property

        Public Property CodComColleLiqui1 As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.CodComColleLiqui1Column), Me.dtBIL_301.CodComColleLiqui1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.CodComColleLiqui1Column), Value, Me.dtBIL_301.CodComColleLiqui1Column.ColumnName)
            End Set
        End Property

        Public Property ComColleLiqui1 As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.ComColleLiqui1Column), Me.dtBIL_301.ComColleLiqui1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.ComColleLiqui1Column), Value, Me.dtBIL_301.ComColleLiqui1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Slot 2 repeats the slot 1 triplet with 2 in place of 1 throughout.
        ''' </summary>
        Public Property DatNasColleLiqui2 As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.DatNasColleLiqui2Column), Me.dtBIL_301.DatNasColleLiqui2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.DatNasColleLiqui2Column), Value, Me.dtBIL_301.DatNasColleLiqui2Column.ColumnName)
            End Set
        End Property

        Public Property CodComColleLiqui2 As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.CodComColleLiqui2Column), Me.dtBIL_301.CodComColleLiqui2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.CodComColleLiqui2Column), Value, Me.dtBIL_301.CodComColleLiqui2Column.ColumnName)
            End Set
        End Property

        Public Property ComColleLiqui2 As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.ComColleLiqui2Column), Me.dtBIL_301.ComColleLiqui2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.ComColleLiqui2Column), Value, Me.dtBIL_301.ComColleLiqui2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Among these properties, slot 3 has only its DatNas field. It follows the same string
        ''' pattern, reading and writing just the DatNasColleLiqui3 column.
        ''' </summary>
        Public Property DatNasColleLiqui3 As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.DatNasColleLiqui3Column), Me.dtBIL_301.DatNasColleLiqui3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.DatNasColleLiqui3Column), Value, Me.dtBIL_301.DatNasColleLiqui3Column.ColumnName)
            End Set
        End Property

    End Class

End Class
