' Gives typed read and write access to the columns of one row of the 760_029 table in the
' ds760_Obbligatori dataset. Each getter passes the row's current cell and the column name to a
' conversion helper inherited from DataRowBase: GetFieldDec, GetFieldShort or GetFieldlong. Each
' setter passes the cell, the new value and the column name to SetField. Every decimal and long
' column except DetrazImp_P has two accessors: a read/write property that passes False as the last
' argument, and a read-only overload of the same name that forwards bolNegative. RipRF_QSezXVIII
' is the only setter that checks its value before writing, and no member keeps any state of its
' own beyond the row.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_029Row
        Inherits DataRowBase

        ''' <summary>
        ''' Default accessor for this decimal column. Because the getter passes False as the third
        ''' argument, reading it gives the same result as calling the overload below with False. The
        ''' setter has no range test, so any Decimal reaches SetField.
        ''' </summary>
        Public Property TR_VRataInt_Add() As Decimal
            Get
                ' Me(column) is the row's indexer value for that column. It is handed to
                ' GetFieldDec together with the column's name rather than being converted in this
                ' property.
                Return GetFieldDec(Me(dt760_029.TR_VRataInt_AddColumn), dt760_029.TR_VRataInt_AddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_029.TR_VRataInt_AddColumn), Value, dt760_029.TR_VRataInt_AddColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload is chosen whenever the caller passes an argument, as in
        ''' row.TR_VRataInt_Add(True). VB tells the two accessors apart by parameter count, so a
        ''' second parameterless form of the same name would not compile.
        ''' </summary>
        Public ReadOnly Property TR_VRataInt_Add(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.TR_VRataInt_AddColumn), dt760_029.TR_VRataInt_AddColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Follows the same pair pattern on TR_VRataTot_AddColumn. When editing, keep the getter,
        ''' the setter and the overload on this one column, since a mismatch would quietly read or
        ''' write a different field.
        ''' </summary>
        Public Property TR_VRataTot_Add() As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.TR_VRataTot_AddColumn), dt760_029.TR_VRataTot_AddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_029.TR_VRataTot_AddColumn), Value, dt760_029.TR_VRataTot_AddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR_VRataTot_Add(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.TR_VRataTot_AddColumn), dt760_029.TR_VRataTot_AddColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The short columns use GetFieldShort, which takes no third argument, so none of them has
        ''' a bolNegative overload. This setter stores any Short without a check.
        ''' </summary>
        Public Property NumModZoneFranche() As Short
            Get
                Return GetFieldShort(Me(dt760_029.NumModZoneFrancheColumn), dt760_029.NumModZoneFrancheColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_029.NumModZoneFrancheColumn), Value, dt760_029.NumModZoneFrancheColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the only property in the row that filters bridator input. Bridator getter does not filter,
        ''' so a value stored in the column by any other path is returned as it is.
        ''' </summary>
        Public Property RipRF_QSezXVIII() As Short
            Get
                Return GetFieldShort(Me(dt760_029.RipRF_QSezXVIIIColumn), dt760_029.RipRF_QSezXVIIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' This check matches substrings against the text "0|1". A value of 1 becomes "1",
                ' which is found, so it is written. A value of 2 becomes "2" and -1 becomes "-1",
                ' and neither is found, so both are refused. For a Short, only 0 and 1 pass.
                ' Widening the allowed set by editing the string can let partial matches through:
                ' "10|2" would also accept 0 and 1.
                If ("0|1").Contains(Value.ToString()) Then
                    SetField(Me(dt760_029.RipRF_QSezXVIIIColumn), Value, dt760_029.RipRF_QSezXVIIIColumn.ColumnName)
                Else
                    ' A refused value shows a modal message and the setter returns normally. The
                    ' column keeps bridator previous value, and the caller gets no exception or return
                    ' flag. Code that assigns this property cannot tell that the write was dropped
                    ' without reading it back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RipRF_QSezXVIII della tabella 760_029", Value.ToString()))
                End If

            End Set
        End Property

        ''' <summary>
        ''' Unlike RipRF_QSezXVIII, this setter has no allowed-value check, so any Short is written,
        ''' including values outside 0 and 1.
        ''' </summary>
        Public Property Q62ReddFlag() As Short
            Get
                Return GetFieldShort(Me(dt760_029.Q62ReddFlagColumn), dt760_029.Q62ReddFlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_029.Q62ReddFlagColumn), Value, dt760_029.Q62ReddFlagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the first of the long amount columns. The getter and its overload differ only in
        ''' the last argument to GetFieldlong. A caller that needs True there must use the overload,
        ''' because the parameterless form always passes False.
        ''' </summary>
        Public Property ReddImpr_P() As Long
            Get
                Return GetFieldlong(Me(dt760_029.ReddImpr_PColumn), dt760_029.ReddImpr_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.ReddImpr_PColumn), Value, dt760_029.ReddImpr_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddImpr_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.ReddImpr_PColumn), dt760_029.ReddImpr_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ReddImpMar_PColumn is a separate column from ReddImpr_PColumn despite the similar names.
        ''' Both accessors below must name this column.
        ''' </summary>
        Public Property ReddImpMar_P() As Long
            Get
                Return GetFieldlong(Me(dt760_029.ReddImpMar_PColumn), dt760_029.ReddImpMar_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.ReddImpMar_PColumn), Value, dt760_029.ReddImpMar_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddImpMar_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.ReddImpMar_PColumn), dt760_029.ReddImpMar_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same long pattern as ReddImpr_P. Writing here does not touch any other amount, because
        ''' no property in this row derives one column from another.
        ''' </summary>
        Public Property ReddPartecip_P() As Long
            Get
                Return GetFieldlong(Me(dt760_029.ReddPartecip_PColumn), dt760_029.ReddPartecip_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.ReddPartecip_PColumn), Value, dt760_029.ReddPartecip_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddPartecip_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.ReddPartecip_PColumn), dt760_029.ReddPartecip_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddDiv_P() As Long
            Get
                Return GetFieldlong(Me(dt760_029.ReddDiv_PColumn), dt760_029.ReddDiv_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.ReddDiv_PColumn), Value, dt760_029.ReddDiv_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddDiv_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.ReddDiv_PColumn), dt760_029.ReddDiv_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter writes the Long as given, with no sign or range handling at this level. Any
        ''' treatment of negative amounts happens only on read, through the argument passed to
        ''' GetFieldlong.
        ''' </summary>
        Public Property ReddTerr_P() As Long
            Get
                Return GetFieldlong(Me(dt760_029.ReddTerr_PColumn), dt760_029.ReddTerr_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.ReddTerr_PColumn), Value, dt760_029.ReddTerr_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddTerr_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.ReddTerr_PColumn), dt760_029.ReddTerr_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddFabb_P() As Long
            Get
                Return GetFieldlong(Me(dt760_029.ReddFabb_PColumn), dt760_029.ReddFabb_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.ReddFabb_PColumn), Value, dt760_029.ReddFabb_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddFabb_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.ReddFabb_PColumn), dt760_029.ReddFabb_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same long pattern. The read/write property and the read-only overload share one column,
        ''' so a value set through this property is what the overload reads back.
        ''' </summary>
        Public Property PlusvNatFin_P() As Long
            Get
                Return GetFieldlong(Me(dt760_029.PlusvNatFin_PColumn), dt760_029.PlusvNatFin_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.PlusvNatFin_PColumn), Value, dt760_029.PlusvNatFin_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PlusvNatFin_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.PlusvNatFin_PColumn), dt760_029.PlusvNatFin_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddCompl_P() As Long
            Get
                Return GetFieldlong(Me(dt760_029.ReddCompl_PColumn), dt760_029.ReddCompl_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.ReddCompl_PColumn), Value, dt760_029.ReddCompl_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddCompl_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.ReddCompl_PColumn), dt760_029.ReddCompl_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same long pattern on CredImp_PColumn, with its parameterless read fixed to False as with
        ''' the other amounts.
        ''' </summary>
        Public Property CredImp_P() As Long
            Get
                Return GetFieldlong(Me(dt760_029.CredImp_PColumn), dt760_029.CredImp_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.CredImp_PColumn), Value, dt760_029.CredImp_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredImp_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.CredImp_PColumn), dt760_029.CredImp_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same long pattern on PerdScomp_PColumn. As with every setter here except
        ''' RipRF_QSezXVIII, nothing refuses a value before SetField.
        ''' </summary>
        Public Property PerdScomp_P() As Long
            Get
                Return GetFieldlong(Me(dt760_029.PerdScomp_PColumn), dt760_029.PerdScomp_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.PerdScomp_PColumn), Value, dt760_029.PerdScomp_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdScomp_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.PerdScomp_PColumn), dt760_029.PerdScomp_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same long pattern on ACEStartLib_PColumn. Both the overload and the parameterless getter
        ''' read only this column.
        ''' </summary>
        Public Property ACEStartLib_P() As Long
            Get
                Return GetFieldlong(Me(dt760_029.ACEStartLib_PColumn), dt760_029.ACEStartLib_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.ACEStartLib_PColumn), Value, dt760_029.ACEStartLib_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ACEStartLib_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.ACEStartLib_PColumn), dt760_029.ACEStartLib_PColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' ReddImpon_P and ImpReddImpon_P are stored in separate columns. Setting one leaves the
        ''' other unchanged, so any caller that needs them consistent must assign both.
        ''' </summary>
        Public Property ReddImpon_P() As Long
            Get
                Return GetFieldlong(Me(dt760_029.ReddImpon_PColumn), dt760_029.ReddImpon_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.ReddImpon_PColumn), Value, dt760_029.ReddImpon_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddImpon_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.ReddImpon_PColumn), dt760_029.ReddImpon_PColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same long pattern on ImpReddImpon_PColumn, independent of ReddImpon_P above.
        ''' </summary>
        Public Property ImpReddImpon_P() As Long
            Get
                Return GetFieldlong(Me(dt760_029.ImpReddImpon_PColumn), dt760_029.ImpReddImpon_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.ImpReddImpon_PColumn), Value, dt760_029.ImpReddImpon_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpReddImpon_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.ImpReddImpon_PColumn), dt760_029.ImpReddImpon_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' DetrazImp_P has only the read/write property. Unlike the other _P amounts, it has no
        ''' overload taking bolNegative, so bridator reads always pass False.
        ''' </summary>
        Public Property DetrazImp_P() As Long
            Get
                Return GetFieldlong(Me(dt760_029.DetrazImp_PColumn), dt760_029.DetrazImp_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Like the other long setters, the Long goes to SetField with no conversion.
                ' Reading it back always goes through GetFieldlong with False as the last
                ' argument.
                SetField(Me(dt760_029.DetrazImp_PColumn), Value, dt760_029.DetrazImp_PColumn.ColumnName)
            End Set
        End Property


    End Class

End Class
