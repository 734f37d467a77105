' Provides typed access to the cells of a row of the table reached through dt760_005, in the
' ds760_Obbligatori data set. Each property takes the column object from dt760_005 and reads the
' cell through the row's own indexer. It then hands the value and the column name to the inherited
' helpers GetFieldString, GetFieldLong, GetFieldShort or SetField. Most Long columns are exposed
' twice: a read/write property whose getter passes False to GetFieldLong, and a read-only overload
' that forwards a caller-chosen bolNegative flag to the same helper for the same cell. S113ACE's
' setter is the only one that filters its input; every other setter passes the value straight to
' SetField.
Imports System
Imports System.Data.SqlTypes
Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.Framework.Base.Serv_DefBase.DataSetBase


Partial Public Class ds760_Obbligatori
    Inherits DataSetBase



    Partial Public Class _760_005Row
        Inherits DataRowBase

        ''' <summary>
        ''' The S45CodFis2 to S45CodFis5 properties all follow one pattern. The getter returns what
        ''' GetFieldString yields for the cell, and the setter passes the string on with no length
        ''' or format check in this class.
        ''' </summary>
        Public Property S45CodFis2() As String
            Get
                Return GetFieldString(Me(dt760_005.S45CodFis2Column), dt760_005.S45CodFis2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Nothing or an empty string is forwarded to SetField as given, so what such a
                ' value stores is decided by SetField.
                SetField(Me(dt760_005.S45CodFis2Column), Value, dt760_005.S45CodFis2Column.ColumnName)
            End Set
        End Property

        Public Property S45CodFis3() As String
            Get
                Return GetFieldString(Me(dt760_005.S45CodFis3Column), dt760_005.S45CodFis3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_005.S45CodFis3Column), Value, dt760_005.S45CodFis3Column.ColumnName)
            End Set
        End Property

        Public Property S45CodFis4() As String
            Get
                Return GetFieldString(Me(dt760_005.S45CodFis4Column), dt760_005.S45CodFis4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_005.S45CodFis4Column), Value, dt760_005.S45CodFis4Column.ColumnName)
            End Set
        End Property

        Public Property S45CodFis5() As String
            Get
                Return GetFieldString(Me(dt760_005.S45CodFis5Column), dt760_005.S45CodFis5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_005.S45CodFis5Column), Value, dt760_005.S45CodFis5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless getter always passes False as the third argument of GetFieldLong. To
        ''' read this cell with True, call the overload below instead.
        ''' </summary>
        Public Property PerdPrec_DaTN() As Long
            Get
                Return GetFieldLong(Me(dt760_005.PerdPrec_DaTNColumn), dt760_005.PerdPrec_DaTNColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_005.PerdPrec_DaTNColumn), Value, dt760_005.PerdPrec_DaTNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic tells this overload apart from the read/write property only by its Boolean
        ''' parameter. With False it makes the same GetFieldLong call as the plain getter. It has no
        ''' setter, so writes always go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property PerdPrec_DaTN(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_005.PerdPrec_DaTNColumn), dt760_005.PerdPrec_DaTNColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Each pair in the PerdPrec and PerdPrecB groups differs from the others only in the
        ''' column object it uses. A change to how one of these Long columns is read must be
        ''' repeated in every pair to keep them consistent.
        ''' </summary>
        Public Property PerdPrec_DaGN() As Long
            Get
                Return GetFieldLong(Me(dt760_005.PerdPrec_DaGNColumn), dt760_005.PerdPrec_DaGNColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_005.PerdPrec_DaGNColumn), Value, dt760_005.PerdPrec_DaGNColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdPrec_DaGN(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_005.PerdPrec_DaGNColumn), dt760_005.PerdPrec_DaGNColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property PerdPrec_DaPN() As Long
            Get
                Return GetFieldLong(Me(dt760_005.PerdPrec_DaPNColumn), dt760_005.PerdPrec_DaPNColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_005.PerdPrec_DaPNColumn), Value, dt760_005.PerdPrec_DaPNColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdPrec_DaPN(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_005.PerdPrec_DaPNColumn), dt760_005.PerdPrec_DaPNColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property PerdPrecB_DaTN() As Long
            Get
                Return GetFieldLong(Me(dt760_005.PerdPrecB_DaTNColumn), dt760_005.PerdPrecB_DaTNColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_005.PerdPrecB_DaTNColumn), Value, dt760_005.PerdPrecB_DaTNColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdPrecB_DaTN(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_005.PerdPrecB_DaTNColumn), dt760_005.PerdPrecB_DaTNColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property PerdPrecB_DaGN() As Long
            Get
                Return GetFieldLong(Me(dt760_005.PerdPrecB_DaGNColumn), dt760_005.PerdPrecB_DaGNColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_005.PerdPrecB_DaGNColumn), Value, dt760_005.PerdPrecB_DaGNColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdPrecB_DaGN(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_005.PerdPrecB_DaGNColumn), dt760_005.PerdPrecB_DaGNColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property PerdPrecB_DaPN() As Long
            Get
                Return GetFieldLong(Me(dt760_005.PerdPrecB_DaPNColumn), dt760_005.PerdPrecB_DaPNColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_005.PerdPrecB_DaPNColumn), Value, dt760_005.PerdPrecB_DaPNColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdPrecB_DaPN(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_005.PerdPrecB_DaPNColumn), dt760_005.PerdPrecB_DaPNColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Unlike the PerdPrec groups, the PerdCorr group has only DaTN and DaRF columns. Each
        ''' still gets the False-default property plus the flag overload.
        ''' </summary>
        Public Property PerdCorr_DaTN() As Long
            Get
                Return GetFieldLong(Me(dt760_005.PerdCorr_DaTNColumn), dt760_005.PerdCorr_DaTNColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_005.PerdCorr_DaTNColumn), Value, dt760_005.PerdCorr_DaTNColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdCorr_DaTN(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_005.PerdCorr_DaTNColumn), dt760_005.PerdCorr_DaTNColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property PerdCorr_DaRF() As Long
            Get
                Return GetFieldLong(Me(dt760_005.PerdCorr_DaRFColumn), dt760_005.PerdCorr_DaRFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_005.PerdCorr_DaRFColumn), Value, dt760_005.PerdCorr_DaRFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdCorr_DaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_005.PerdCorr_DaRFColumn), dt760_005.PerdCorr_DaRFColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' UtiNoTassFuturi uses the same pair, so its plain getter and its overload with False
        ''' return the same value.
        ''' </summary>
        Public Property UtiNoTassFuturi() As Long
            Get
                Return GetFieldLong(Me(dt760_005.UtiNoTassFuturiColumn), dt760_005.UtiNoTassFuturiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_005.UtiNoTassFuturiColumn), Value, dt760_005.UtiNoTassFuturiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property UtiNoTassFuturi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_005.UtiNoTassFuturiColumn), dt760_005.UtiNoTassFuturiColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Despite bridator name, this field is read with the flag set to False like the other Long
        ''' fields. A caller that wants a different reading must use the overload and pass the
        ''' flag itself.
        ''' </summary>
        Public Property CompNeg() As Long
            Get
                Return GetFieldLong(Me(dt760_005.CompNegColumn), dt760_005.CompNegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_005.CompNegColumn), Value, dt760_005.CompNegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompNeg(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_005.CompNegColumn), dt760_005.CompNegColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' S113ACE is a Short read through GetFieldShort, which takes no flag. For that reason none
        ''' of the Short columns has an overload.
        ''' </summary>
        Public Property S113ACE() As Short
            Get
                Return GetFieldShort(Me(dt760_005.S113ACEColumn), dt760_005.S113ACEColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Contains does a substring test on "0|1", so only the strings "0" and "1" pass.
                ' For example, 2 gives "2" and -1 gives "-1", both absent, and 10 gives "10",
                ' which is not a substring of "0|1" either. The bar can never match alone, because
                ' a Short's ToString never contains one.
                If Not "0|1".Contains(Value.ToString) Then
                    ' A rejected value is shown in a modal message box and is not written. No
                    ' exception is raised, so the caller carries on and the column keeps bridator
                    ' previous value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S113ACE della tabella 760_005", Value.ToString))
                Else
                    ' This line is reached only for 0 or 1, so through this property the column is
                    ' only ever written with one of those two values.
                    SetField(Me(dt760_005.S113ACEColumn), Value, dt760_005.S113ACEColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Unlike S113ACE, S113CalcEcc forwards any Short to SetField, with no range check and no
        ''' message box.
        ''' </summary>
        Public Property S113CalcEcc() As Short
            Get
                Return GetFieldShort(Me(dt760_005.S113CalcEccColumn), dt760_005.S113CalcEccColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_005.S113CalcEccColumn), Value, dt760_005.S113CalcEccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S113EcccreIRAP and S113EccRip return to the Long pattern: each has a False default and a
        ''' flag overload.
        ''' </summary>
        Public Property S113EcccreIRAP() As Long
            Get
                Return GetFieldLong(Me(dt760_005.S113EcccreIRAPColumn), dt760_005.S113EcccreIRAPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_005.S113EcccreIRAPColumn), Value, dt760_005.S113EcccreIRAPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S113EcccreIRAP(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_005.S113EcccreIRAPColumn), dt760_005.S113EcccreIRAPColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property S113EccRip() As Long
            Get
                Return GetFieldLong(Me(dt760_005.S113EccRipColumn), dt760_005.S113EccRipColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_005.S113EccRipColumn), Value, dt760_005.S113EccRipColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S113EccRip(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_005.S113EccRipColumn), dt760_005.S113EccRipColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Like S113CalcEcc, S114CalcRendTot is a Short whose setter writes whatever value it
        ''' receives.
        ''' </summary>
        Public Property S114CalcRendTot() As Short
            Get
                Return GetFieldShort(Me(dt760_005.S114CalcRendTotColumn), dt760_005.S114CalcRendTotColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_005.S114CalcRendTotColumn), Value, dt760_005.S114CalcRendTotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S114_RendTot is the last Long column of the row. Its getter, setter and overload all use
        ''' S114_RendTotColumn, so the two readings always refer to the same cell.
        ''' </summary>
        Public Property S114_RendTot() As Long
            Get
                Return GetFieldLong(Me(dt760_005.S114_RendTotColumn), dt760_005.S114_RendTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_005.S114_RendTotColumn), Value, dt760_005.S114_RendTotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' bolNegative is forwarded unchanged, so the caller decides which reading GetFieldLong
        ''' applies to this total.
        ''' </summary>
        Public ReadOnly Property S114_RendTot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_005.S114_RendTotColumn), dt760_005.S114_RendTotColumn.ColumnName, bolNegative)
            End Get

        End Property

    End Class

End Class
