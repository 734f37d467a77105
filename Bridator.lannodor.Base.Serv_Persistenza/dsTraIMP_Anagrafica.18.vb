' Exposes the columns of one imported record row as typed properties, each reading or writing a
' single cell of the row's dtIMP_088 table. Getters pass the raw cell value, taken through the
' DataRow indexer, to GetFieldString or GetFieldShort. Setters pass the current cell value and the
' new value to SetField, so any conversion or change handling happens in the base row class rather
' than here. The properties share no state apart from the row and its table's column objects, so
' they can be called in any order. Option Strict Off lets implicit narrowing conversions compile
' in this file.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System


Partial Public Class dsTraIMP_Anagrafica
    Inherits DataSetBase

    Partial Public Class _IMP_088Row
        Inherits DataRowBase

#Region "Nested Property"

        ''' <summary>
        ''' Each property follows the same pattern. It passes the cell value plus the column name to
        ''' the base class and keeps no state of bridator own. A new column accessor should copy this
        ''' shape exactly.
        ''' </summary>
        Public Property C_QuaRL() As String
            Get
                ' The cell is looked up by its DataColumn object rather than by a name string, and
                ' the name travels separately as the base method's last argument. On a row whose
                ' state is Deleted, the DataRow indexer throws before GetFieldString is reached.
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_QuaRLColumn), Me.dtIMP_088.C_QuaRLColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The first argument reads the cell's present value before any assignment, so
                ' SetField receives the old value, the new value and the column name together.
                ' Passing only the column here would withhold the old value from the base method.
                Me.SetField(Me(Me.dtIMP_088.C_QuaRLColumn), Value, Me.dtIMP_088.C_QuaRLColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' C_QuaRT and C_QuaRJ take the same string path as C_QuaRL, and each reads and writes only
        ''' its own column.
        ''' </summary>
        Public Property C_QuaRT() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_QuaRTColumn), Me.dtIMP_088.C_QuaRTColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.C_QuaRTColumn), Value, Me.dtIMP_088.C_QuaRTColumn.ColumnName)
            End Set
        End Property

        Public Property C_QuaRJ() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_QuaRJColumn), Me.dtIMP_088.C_QuaRJColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.C_QuaRJColumn), Value, Me.dtIMP_088.C_QuaRJColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Las..._Ord properties are independent string columns. No accessor here reads or
        ''' keeps any sibling in step, so an ordering value written to one column is never checked
        ''' against the others.
        ''' </summary>
        Public Property LasRJ_Ord() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.LasRJ_OrdColumn), Me.dtIMP_088.LasRJ_OrdColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.LasRJ_OrdColumn), Value, Me.dtIMP_088.LasRJ_OrdColumn.ColumnName)
            End Set
        End Property

        Public Property LasRU_Ord() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.LasRU_OrdColumn), Me.dtIMP_088.LasRU_OrdColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.LasRU_OrdColumn), Value, Me.dtIMP_088.LasRU_OrdColumn.ColumnName)
            End Set
        End Property

        Public Property LasCE_Ord() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.LasCE_OrdColumn), Me.dtIMP_088.LasCE_OrdColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.LasCE_OrdColumn), Value, Me.dtIMP_088.LasCE_OrdColumn.ColumnName)
            End Set
        End Property

        Public Property LasRH_Ord() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.LasRH_OrdColumn), Me.dtIMP_088.LasRH_OrdColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.LasRH_OrdColumn), Value, Me.dtIMP_088.LasRH_OrdColumn.ColumnName)
            End Set
        End Property

        Public Property LasRL_Ord() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.LasRL_OrdColumn), Me.dtIMP_088.LasRL_OrdColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.LasRL_OrdColumn), Value, Me.dtIMP_088.LasRL_OrdColumn.ColumnName)
            End Set
        End Property

        Public Property LasRT_Ord() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.LasRT_OrdColumn), Me.dtIMP_088.LasRT_OrdColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.LasRT_OrdColumn), Value, Me.dtIMP_088.LasRT_OrdColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The numeric accessors go through GetFieldShort and take a Short, so their values lie
        ''' between -32768 and 32767. A caller compiled with Option Strict Off that passes an
        ''' Integer such as 40000 gets an OverflowException during the implicit conversion, before
        ''' this setter runs. A value of 300 converts and reaches SetField as the Short 300.
        ''' </summary>
        Public Property NumS_L1() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_088.NumS_L1Column), Me.dtIMP_088.NumS_L1Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtIMP_088.NumS_L1Column), Value, Me.dtIMP_088.NumS_L1Column.ColumnName)
            End Set
        End Property

        Public Property NumS_L2() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_088.NumS_L2Column), Me.dtIMP_088.NumS_L2Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtIMP_088.NumS_L2Column), Value, Me.dtIMP_088.NumS_L2Column.ColumnName)
            End Set
        End Property

        Public Property NumS_L4() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_088.NumS_L4Column), Me.dtIMP_088.NumS_L4Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtIMP_088.NumS_L4Column), Value, Me.dtIMP_088.NumS_L4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Yes, No and UnNec columns of this checklist item are three separate strings. Setting
        ''' one leaves the other two as they are, so keeping at most one of them marked is up to the
        ''' caller.
        ''' </summary>
        Public Property ChkLst_PartYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_PartYesColumn), Me.dtIMP_088.ChkLst_PartYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.ChkLst_PartYesColumn), Value, Me.dtIMP_088.ChkLst_PartYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_PartNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_PartNoColumn), Me.dtIMP_088.ChkLst_PartNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.ChkLst_PartNoColumn), Value, Me.dtIMP_088.ChkLst_PartNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_PartUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_PartUnNecColumn), Me.dtIMP_088.ChkLst_PartUnNecColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.ChkLst_PartUnNecColumn), Value, Me.dtIMP_088.ChkLst_PartUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' StatoMessaggiRedd is a Short like the NumS_ columns and follows the same GetFieldShort
        ''' and SetField path. Its setter has the same 16-bit range limit.
        ''' </summary>
        Public Property StatoMessaggiRedd() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiReddColumn), Me.dtIMP_088.StatoMessaggiReddColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtIMP_088.StatoMessaggiReddColumn), Value, Me.dtIMP_088.StatoMessaggiReddColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This uses the same three-column layout as the ChkLst_Part group. BilChiusYes, BilChiusNo
        ''' and BilChiusUnNec are each written on their own, with no cross-check between them.
        ''' </summary>
        Public Property ChkLst_BilChiusYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_BilChiusYesColumn), Me.dtIMP_088.ChkLst_BilChiusYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.ChkLst_BilChiusYesColumn), Value, Me.dtIMP_088.ChkLst_BilChiusYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_BilChiusNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_BilChiusNoColumn), Me.dtIMP_088.ChkLst_BilChiusNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.ChkLst_BilChiusNoColumn), Value, Me.dtIMP_088.ChkLst_BilChiusNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_BilChiusUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_BilChiusUnNecColumn), Me.dtIMP_088.ChkLst_BilChiusUnNecColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.ChkLst_BilChiusUnNecColumn), Value, Me.dtIMP_088.ChkLst_BilChiusUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The closing date is a plain string. This accessor neither parses nor checks bridator format,
        ''' so any text passed in reaches SetField unchanged.
        ''' </summary>
        Public Property Var_DataBilChius() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.Var_DataBilChiusColumn), Me.dtIMP_088.Var_DataBilChiusColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.Var_DataBilChiusColumn), Value, Me.dtIMP_088.Var_DataBilChiusColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The time is kept in its own string column, apart from Var_DataBilChius, so date and time
        ''' can be updated separately. One can be set while the other keeps its earlier value.
        ''' </summary>
        Public Property Var_OraBilChius() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.Var_OraBilChiusColumn), Me.dtIMP_088.Var_OraBilChiusColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.Var_OraBilChiusColumn), Value, Me.dtIMP_088.Var_OraBilChiusColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatImpCorr, OraImpCorr and SiglaOpImpCorr are plain string columns with no coupling in
        ''' these accessors. Writing a date here fills neither the time nor the operator code, and
        ''' none of the three is formatted or checked before SetField.
        ''' </summary>
        Public Property DatImpCorr() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.DatImpCorrColumn), Me.dtIMP_088.DatImpCorrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.DatImpCorrColumn), Value, Me.dtIMP_088.DatImpCorrColumn.ColumnName)
            End Set
        End Property

        Public Property OraImpCorr() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.OraImpCorrColumn), Me.dtIMP_088.OraImpCorrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.OraImpCorrColumn), Value, Me.dtIMP_088.OraImpCorrColumn.ColumnName)
            End Set
        End Property

        Public Property SiglaOpImpCorr() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.SiglaOpImpCorrColumn), Me.dtIMP_088.SiglaOpImpCorrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.SiglaOpImpCorrColumn), Value, Me.dtIMP_088.SiglaOpImpCorrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The C_Old columns are cells separate from the C_Qua properties above. Assigning C_QuaRT,
        ''' for example, does not copy its previous value into any C_Old column, so a caller that
        ''' wants the earlier value kept must write it here itself.
        ''' </summary>
        Public Property C_OldQuaTR() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_OldQuaTRColumn), Me.dtIMP_088.C_OldQuaTRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.C_OldQuaTRColumn), Value, Me.dtIMP_088.C_OldQuaTRColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A new accessor added after this one must reference its own Column object in all four
        ''' places, two in the getter and two in the setter. A copied line left pointing at
        ''' C_OldQuaRKColumn would still compile and would read or write the wrong cell without any
        ''' error.
        ''' </summary>
        Public Property C_OldQuaRK() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_OldQuaRKColumn), Me.dtIMP_088.C_OldQuaRKColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.C_OldQuaRKColumn), Value, Me.dtIMP_088.C_OldQuaRKColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class
