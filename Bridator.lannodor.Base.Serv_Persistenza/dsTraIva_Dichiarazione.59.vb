' Exposes the cells of one IVA_088 row as named properties, so callers read and assign fields by
' name instead of indexing the DataRow. Each getter takes the raw cell through the row indexer,
' using the matching column object from dtIVA_088. It passes that cell and the column's name to
' GetFieldString or GetFieldShort, which produce the typed result. Each setter passes the current
' cell, the new value and the column name to SetField, so every write goes through one routine
' reached via Me. The properties keep no state of their own beyond the row's cells, and Option
' Strict Off lets implicit narrowing conversions and late binding compile throughout the file.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IVA_088Row
        Inherits DataRowBase

        ''' <summary>
        ''' Every property below follows the same pattern. The getter and setter name the same
        ''' column both in the cell lookup and in the name argument. If a block is copied and
        ''' only some of bridator four column references are renamed, the property reads one field
        ''' and writes another. The Stp values are plain strings. No set of allowed values is
        ''' enforced here, so whatever text is assigned is passed to SetField as given.
        ''' </summary>
        Public Property StpF_S2() As String
            Get
                ' The DataRow indexer returns the stored Object unchanged, which is DBNull.Value
                ' for an empty cell. Converting it to a String, including any null handling, is
                ' left entirely to GetFieldString.
                Return Me.GetFieldString(Me(dtIVA_088.StpF_S2Column), dtIVA_088.StpF_S2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The current cell content is read before the assignment and handed over with the
                ' new value, so SetField receives both the old and the new value. The cell itself
                ' changes only inside SetField, not through this indexer read.
                Me.SetField(Me(dtIVA_088.StpF_S2Column), Value, dtIVA_088.StpF_S2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Worked case: row.StpF_S6 = "1" calls SetField with the current StpF_S6 cell, "1" and
        ''' StpF_S6Column.ColumnName. No other column of the row is read or touched.
        ''' </summary>
        Public Property StpF_S6() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.StpF_S6Column), dtIVA_088.StpF_S6Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_088.StpF_S6Column), Value, dtIVA_088.StpF_S6Column.ColumnName)
            End Set
        End Property
        Public Property StpH() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.StpHColumn), dtIVA_088.StpHColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_088.StpHColumn), Value, dtIVA_088.StpHColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The column name is taken from the column object, not from the property name. Renaming
        ''' StpJ therefore leaves the stored column unchanged, and renaming the column in dtIVA_088
        ''' changes what this property reads and writes.
        ''' </summary>
        Public Property StpJ() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.StpJColumn), dtIVA_088.StpJColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_088.StpJColumn), Value, dtIVA_088.StpJColumn.ColumnName)
            End Set
        End Property
        Public Property StpK() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.StpKColumn), dtIVA_088.StpKColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_088.StpKColumn), Value, dtIVA_088.StpKColumn.ColumnName)
            End Set
        End Property
        Public Property StpL() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.StpLColumn), dtIVA_088.StpLColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_088.StpLColumn), Value, dtIVA_088.StpLColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The getter and setter are independent calls. Reading StpO right after setting it returns
        ''' whatever GetFieldString makes of the cell as SetField left it, not necessarily the exact
        ''' text assigned.
        ''' </summary>
        Public Property StpO() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.StpOColumn), dtIVA_088.StpOColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_088.StpOColumn), Value, dtIVA_088.StpOColumn.ColumnName)
            End Set
        End Property
        Public Property StpS() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.StpSColumn), dtIVA_088.StpSColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_088.StpSColumn), Value, dtIVA_088.StpSColumn.ColumnName)
            End Set
        End Property
        Public Property StpV() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.StpVColumn), dtIVA_088.StpVColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_088.StpVColumn), Value, dtIVA_088.StpVColumn.ColumnName)
            End Set
        End Property
        Public Property StpW() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.StpWColumn), dtIVA_088.StpWColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_088.StpWColumn), Value, dtIVA_088.StpWColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' StpComp breaks the short-letter naming of the Stp group but is handled exactly the same
        ''' way, through StpCompColumn.
        ''' </summary>
        Public Property StpComp() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.StpCompColumn), dtIVA_088.StpCompColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_088.StpCompColumn), Value, dtIVA_088.StpCompColumn.ColumnName)
            End Set
        End Property
        Public Property StpT() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.StpTColumn), dtIVA_088.StpTColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_088.StpTColumn), Value, dtIVA_088.StpTColumn.ColumnName)
            End Set
        End Property
        Public Property StpP() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.StpPColumn), dtIVA_088.StpPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_088.StpPColumn), Value, dtIVA_088.StpPColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' DatVarForn is typed String, so no date parsing or format check happens here. Text in any
        ''' form reaches SetField as given, and comparing or sorting these values elsewhere is a
        ''' text comparison.
        ''' </summary>
        Public Property DatVarForn() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.DatVarFornColumn), dtIVA_088.DatVarFornColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_088.DatVarFornColumn), Value, dtIVA_088.DatVarFornColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' OraVarForn is likewise plain text and is not checked against DatVarForn. The two can be
        ''' set separately and can disagree.
        ''' </summary>
        Public Property OraVarForn() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.OraVarFornColumn), dtIVA_088.OraVarFornColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_088.OraVarFornColumn), Value, dtIVA_088.OraVarFornColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The three ChkLst_VA11 properties map to three separate columns. Setting one neither
        ''' clears nor checks the other two, so keeping at most one of them marked is up to the
        ''' caller.
        ''' </summary>
        Public Property ChkLst_VA11Yes() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.ChkLst_VA11YesColumn), dtIVA_088.ChkLst_VA11YesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_088.ChkLst_VA11YesColumn), Value, dtIVA_088.ChkLst_VA11YesColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_VA11No() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.ChkLst_VA11NoColumn), dtIVA_088.ChkLst_VA11NoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_088.ChkLst_VA11NoColumn), Value, dtIVA_088.ChkLst_VA11NoColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_VA11UnNec() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.ChkLst_VA11UnNecColumn), dtIVA_088.ChkLst_VA11UnNecColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_088.ChkLst_VA11UnNecColumn), Value, dtIVA_088.ChkLst_VA11UnNecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' DatCtrl and OraCtrl are written independently, like the other paired String fields.
        ''' Nothing here fills one when the other is assigned.
        ''' </summary>
        Public Property DatCtrl() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.DatCtrlColumn), dtIVA_088.DatCtrlColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_088.DatCtrlColumn), Value, dtIVA_088.DatCtrlColumn.ColumnName)
            End Set
        End Property
        Public Property OraCtrl() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.OraCtrlColumn), dtIVA_088.OraCtrlColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_088.OraCtrlColumn), Value, dtIVA_088.OraCtrlColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' SiglaOpCtrl stores the assigned text without trimming, case change or length check in
        ''' this class.
        ''' </summary>
        Public Property SiglaOpCtrl() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.SiglaOpCtrlColumn), dtIVA_088.SiglaOpCtrlColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_088.SiglaOpCtrlColumn), Value, dtIVA_088.SiglaOpCtrlColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Data_Sta and Ora_Sta follow the same rule as the other date- and time-like String
        ''' fields: the value is stored as text and not validated here.
        ''' </summary>
        Public Property Data_Sta() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.Data_StaColumn), dtIVA_088.Data_StaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_088.Data_StaColumn), Value, dtIVA_088.Data_StaColumn.ColumnName)
            End Set
        End Property
        Public Property Ora_Sta() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.Ora_StaColumn), dtIVA_088.Ora_StaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_088.Ora_StaColumn), Value, dtIVA_088.Ora_StaColumn.ColumnName)
            End Set
        End Property
        Public Property SiglaOp_Sta() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.SiglaOp_StaColumn), dtIVA_088.SiglaOp_StaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_088.SiglaOp_StaColumn), Value, dtIVA_088.SiglaOp_StaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' SiglaOp_Sca uses the same accessor shape as SiglaOp_Sta but a different column. Mixing
        ''' up the two column objects when editing would swap which field is stored.
        ''' </summary>
        Public Property SiglaOp_Sca() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.SiglaOp_ScaColumn), dtIVA_088.SiglaOp_ScaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_088.SiglaOp_ScaColumn), Value, dtIVA_088.SiglaOp_ScaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Messaggi26 is the only numeric property in this class. It reads through GetFieldShort
        ''' and passes a Short to SetField, so values must lie between -32768 and 32767. Because
        ''' Option Strict is Off, assigning an Integer such as 40000 compiles, then fails at run
        ''' time with an OverflowException under default overflow checking.
        ''' </summary>
        Public Property Messaggi26() As Short
            Get
                ' An empty cell reaches GetFieldShort as DBNull.Value, so the Short returned for
                ' it is decided there, not here.
                Return Me.GetFieldShort(Me(dtIVA_088.Messaggi26Column), dtIVA_088.Messaggi26Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dtIVA_088.Messaggi26Column), Value, dtIVA_088.Messaggi26Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' DatVarRicTrasfYes is typed String like the ChkLst flags but is not linked to them.
        ''' Writing it changes only its own column.
        ''' </summary>
        Public Property DatVarRicTrasfYes() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.DatVarRicTrasfYesColumn), dtIVA_088.DatVarRicTrasfYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_088.DatVarRicTrasfYesColumn), Value, dtIVA_088.DatVarRicTrasfYesColumn.ColumnName)
            End Set
        End Property


    End Class


End Class
