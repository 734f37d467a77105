' Gives typed access to the columns of one dtBIL_005 row, as part of the nested _BIL_005Row class.
' Every getter reads its cell through Me(column) and hands the raw value, with the column name, to
' the base helper that matches the property type: GetFieldlong, GetFieldDec or GetFieldShort.
' Writes go through the generic SetField with the same column name. Most columns come in pairs: a
' read/write property that passes False as the flag, and a read-only overload that forwards the
' caller's bolNegative.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data
Imports System.Data.SqlClient

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_005Row
        Inherits DataRowBase

#Region " RicaVend_Consu "
        ''' <summary>
        ''' Only the flagged read-only form is declared in this region, so callers pass the flag
        ''' explicitly, as in RicaVend_Consu(False), and nothing here assigns this column.
        ''' </summary>
        Public ReadOnly Property RicaVend_Consu(ByVal bolNegative As Boolean) As Long
            Get
                ' The column object both indexes the row and supplies the name given to the
                ' helper, so the value and the name the helper receives always belong to the same
                ' column.
                Return GetFieldlong(Me(dtBIL_005.RicaVend_ConsuColumn), dtBIL_005.RicaVend_ConsuColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " Prevale_Consu "
        ''' <summary>
        ''' Getter and setter work on Decimal. Because Option Strict is Off, a Long or Double
        ''' assigned here is converted implicitly with no compile error.
        ''' </summary>
        Public Property Prevale_Consu() As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_005.Prevale_ConsuColumn), dtBIL_005.Prevale_ConsuColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The current cell contents, the new value and the column name are handed to
                ' SetField(Of Decimal); whatever writing or checking happens is inside that base
                ' method.
                Me.SetField(Of Decimal)(Me(dtBIL_005.Prevale_ConsuColumn), Value, dtBIL_005.Prevale_ConsuColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Prevale_Consu(False) makes exactly the same GetFieldDec call as the parameterless getter
        ''' above, so the two return the same value; only True changes the call.
        ''' </summary>
        Public ReadOnly Property Prevale_Consu(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_005.Prevale_ConsuColumn), dtBIL_005.Prevale_ConsuColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " CostoSoci_Lavo "
        ''' <summary>
        ''' The labour amounts are Long, while the Prevale fields are Decimal; keep that split when
        ''' adding columns, since each getter uses the helper for bridator own type.
        ''' </summary>
        Public Property CostoSoci_Lavo() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CostoSoci_LavoColumn), dtBIL_005.CostoSoci_LavoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Because Option Strict is Off, a Decimal assigned here is converted to Long
                ' silently, rounding halves to the nearest even integer: 2.5 becomes 2 and 3.5
                ' becomes 4, so any fraction is gone before SetField sees it.
                Me.SetField(Of Long)(Me(dtBIL_005.CostoSoci_LavoColumn), Value, dtBIL_005.CostoSoci_LavoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload resolution picks this form whenever a Boolean argument is given;
        ''' CostoSoci_Lavo(True) = x does not compile, because this overload has no setter.
        ''' </summary>
        Public ReadOnly Property CostoSoci_Lavo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CostoSoci_LavoColumn), dtBIL_005.CostoSoci_LavoColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " OneriSoc_Lavo "
        ''' <summary>
        ''' Follows the Long column pattern: GetFieldlong on read and SetField(Of Long) on write,
        ''' both receiving OneriSoc_LavoColumn.ColumnName alongside the cell.
        ''' </summary>
        Public Property OneriSoc_Lavo() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.OneriSoc_LavoColumn), dtBIL_005.OneriSoc_LavoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dtBIL_005.OneriSoc_LavoColumn), Value, dtBIL_005.OneriSoc_LavoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property OneriSoc_Lavo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.OneriSoc_LavoColumn), dtBIL_005.OneriSoc_LavoColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " AltriCosti_Lavo "
        ''' <summary>
        ''' When copying a region like this for a new column, all four dtBIL_005 references must be
        ''' renamed. A leftover reference would silently read or write a neighbouring column.
        ''' </summary>
        Public Property AltriCosti_Lavo() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.AltriCosti_LavoColumn), dtBIL_005.AltriCosti_LavoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dtBIL_005.AltriCosti_LavoColumn), Value, dtBIL_005.AltriCosti_LavoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltriCosti_Lavo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.AltriCosti_LavoColumn), dtBIL_005.AltriCosti_LavoColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " Prevale_Lavo "
        ''' <summary>
        ''' Decimal like the other Prevale columns, so GetFieldDec and SetField(Of Decimal) keep the
        ''' type the same between read and write.
        ''' </summary>
        Public Property Prevale_Lavo() As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_005.Prevale_LavoColumn), dtBIL_005.Prevale_LavoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Of Decimal)(Me(dtBIL_005.Prevale_LavoColumn), Value, dtBIL_005.Prevale_LavoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Prevale_Lavo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_005.Prevale_LavoColumn), dtBIL_005.Prevale_LavoColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " CostoMate_Confe "
        ''' <summary>
        ''' Long column read and written through the same base helpers as the labour amounts. The
        ''' parameterless getter fixes the flag at False.
        ''' </summary>
        Public Property CostoMate_Confe() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CostoMate_ConfeColumn), dtBIL_005.CostoMate_ConfeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dtBIL_005.CostoMate_ConfeColumn), Value, dtBIL_005.CostoMate_ConfeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CostoMate_Confe(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CostoMate_ConfeColumn), dtBIL_005.CostoMate_ConfeColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " CostoPri_Confe "
        Public Property CostoPri_Confe() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CostoPri_ConfeColumn), dtBIL_005.CostoPri_ConfeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dtBIL_005.CostoPri_ConfeColumn), Value, dtBIL_005.CostoPri_ConfeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CostoPri_Confe(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CostoPri_ConfeColumn), dtBIL_005.CostoPri_ConfeColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " Prevale_Confe "
        ''' <summary>
        ''' Only this parameterless form can be assigned. Reads that need the flag use the overload
        ''' that follows.
        ''' </summary>
        Public Property Prevale_Confe() As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_005.Prevale_ConfeColumn), dtBIL_005.Prevale_ConfeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Of Decimal)(Me(dtBIL_005.Prevale_ConfeColumn), Value, dtBIL_005.Prevale_ConfeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Prevale_Confe(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_005.Prevale_ConfeColumn), dtBIL_005.Prevale_ConfeColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " Stampa_Agri "
        ''' <summary>
        ''' Stampa_Agri is a Short with no flagged overload: GetFieldShort takes only the cell and
        ''' the column name, so there is no bolNegative to forward.
        ''' </summary>
        Public Property Stampa_Agri() As Short
            Get
                Return GetFieldShort(Me(dtBIL_005.Stampa_AgriColumn), dtBIL_005.Stampa_AgriColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Values outside -32768 to 32767 never reach SetField. With Option Strict Off,
                ' assigning a Long such as 40000 raises an OverflowException during the implicit
                ' conversion.
                Me.SetField(Of Short)(Me(dtBIL_005.Stampa_AgriColumn), Value, dtBIL_005.Stampa_AgriColumn.ColumnName)
            End Set
        End Property
#End Region

#Region " QuaConf_Agri "
        Public Property QuaConf_Agri() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.QuaConf_AgriColumn), dtBIL_005.QuaConf_AgriColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dtBIL_005.QuaConf_AgriColumn), Value, dtBIL_005.QuaConf_AgriColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuaConf_Agri(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.QuaConf_AgriColumn), dtBIL_005.QuaConf_AgriColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " QuaTota_Agri "
        Public Property QuaTota_Agri() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.QuaTota_AgriColumn), dtBIL_005.QuaTota_AgriColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dtBIL_005.QuaTota_AgriColumn), Value, dtBIL_005.QuaTota_AgriColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuaTota_Agri(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.QuaTota_AgriColumn), dtBIL_005.QuaTota_AgriColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " PrevaleQua_Agri "
        ''' <summary>
        ''' PrevaleQua_Agri is stored, not derived. Nothing in this class computes it from
        ''' QuaConf_Agri or QuaTota_Agri, so it changes only when it is assigned.
        ''' </summary>
        Public Property PrevaleQua_Agri() As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_005.PrevaleQua_AgriColumn), dtBIL_005.PrevaleQua_AgriColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Of Decimal)(Me(dtBIL_005.PrevaleQua_AgriColumn), Value, dtBIL_005.PrevaleQua_AgriColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PrevaleQua_Agri(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_005.PrevaleQua_AgriColumn), dtBIL_005.PrevaleQua_AgriColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " ValConf_Agri "
        Public Property ValConf_Agri() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.ValConf_AgriColumn), dtBIL_005.ValConf_AgriColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dtBIL_005.ValConf_AgriColumn), Value, dtBIL_005.ValConf_AgriColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ValConf_Agri(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.ValConf_AgriColumn), dtBIL_005.ValConf_AgriColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " ValTota_Agri "
        Public Property ValTota_Agri() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.ValTota_AgriColumn), dtBIL_005.ValTota_AgriColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dtBIL_005.ValTota_AgriColumn), Value, dtBIL_005.ValTota_AgriColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ValTota_Agri(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.ValTota_AgriColumn), dtBIL_005.ValTota_AgriColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " PrevaleVal_Agri "
        ''' <summary>
        ''' Like PrevaleQua_Agri, this cell is independent of ValConf_Agri and ValTota_Agri.
        ''' Updating those two leaves it untouched.
        ''' </summary>
        Public Property PrevaleVal_Agri() As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_005.PrevaleVal_AgriColumn), dtBIL_005.PrevaleVal_AgriColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Of Decimal)(Me(dtBIL_005.PrevaleVal_AgriColumn), Value, dtBIL_005.PrevaleVal_AgriColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PrevaleVal_Agri(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_005.PrevaleVal_AgriColumn), dtBIL_005.PrevaleVal_AgriColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " CostoSoci_Servi "
        ''' <summary>
        ''' Long column with both the read/write and the flagged read-only form, matching the other
        ''' cost columns.
        ''' </summary>
        Public Property CostoSoci_Servi() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CostoSoci_ServiColumn), dtBIL_005.CostoSoci_ServiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dtBIL_005.CostoSoci_ServiColumn), Value, dtBIL_005.CostoSoci_ServiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CostoSoci_Servi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CostoSoci_ServiColumn), dtBIL_005.CostoSoci_ServiColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " CostoSer_Servi "
        ''' <summary>
        ''' CostoSer_Servi has only the read/write form in this region, so a flagged read such as
        ''' CostoSer_Servi(True) does not resolve to anything declared here.
        ''' </summary>
        Public Property CostoSer_Servi() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.CostoSer_ServiColumn), dtBIL_005.CostoSer_ServiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Same SetField(Of Long) call shape as every other Long setter in the row class:
                ' cell, new value, then column name.
                Me.SetField(Of Long)(Me(dtBIL_005.CostoSer_ServiColumn), Value, dtBIL_005.CostoSer_ServiColumn.ColumnName)
            End Set
        End Property
#End Region

    End Class ' _BIL_005Row

End Class
