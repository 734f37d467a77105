' Gives each row of table 760_122 one typed property per column, so callers read and write cells
' by property name instead of by column object. Every getter fetches the cell with Me(column) and
' passes it, with that column's name, to GetFieldShort or GetFieldlong. Every setter passes the
' new value the same way to SetField. All column objects come from dt760_122, so the properties
' here must stay in step with that table's columns. Each Long column also has a read-only overload
' taking bolNegative, and its plain getter is that overload called with False.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_122
    Inherits DataSetBase


#Region "Costanti di tabella e colonne"
    Partial Class _760_122Row
        Inherits DataRowBase


#Region "Colonna TN3Con"

        ''' <summary>
        ''' TN3Con is the only Short column and the only one whose setter checks its value before
        ''' storing it; the accepted values 0 and 1 are the ones the rejection message calls the
        ''' combo's allowed values.
        ''' </summary>
        Public Property TN3Con() As Short
            '---------------------------------------------------------------------------
            Get
                ' Reads through GetFieldShort rather than GetFieldlong, and there is no
                ' bolNegative overload for this column, unlike every Long column below.
                Return GetFieldShort(Me(dt760_122.TN3ConColumn), dt760_122.TN3ConColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The test is a substring search in "0|1", not a numeric comparison: 0 becomes "0"
                ' and 1 becomes "1", and both are found. 2 becomes "2", -1 becomes "-1" and 10
                ' becomes "10", and none of these is found. Short.ToString never produces "|", so
                ' only 0 and 1 get through.
                If "0|1".Contains(Value.ToString()) Then
                    SetField(Me(dt760_122.TN3ConColumn), Value, dt760_122.TN3ConColumn.ColumnName)
                Else
                    ' A rejected value is not written and no exception is raised: the row keeps
                    ' its previous TN3Con and the caller carries on once the message box is
                    ' closed. Code that must know about the rejection has to check the value
                    ' before assigning it.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TN3Con della tabella 760_122", Value.ToString()))
                End If
            End Set
        End Property

#End Region

#Region "Colonna TN3_PerdLim"

        ''' <summary>
        ''' Read/write accessor whose getter makes the same call as TN3_PerdLim(False), so the two
        ''' overloads always agree when bolNegative is False.
        ''' </summary>
        Public Property TN3_PerdLim() As Long
            '---------------------------------------------------------------------------
            Get
                ' The third argument is fixed to False here; only the parameterised overload lets
                ' a caller pass True.
                Return GetFieldlong(Me(dt760_122.TN3_PerdLimColumn), dt760_122.TN3_PerdLimColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Unlike TN3Con, the value goes to SetField unchecked, so negatives and zero are
                ' stored as given.
                SetField(Me(dt760_122.TN3_PerdLimColumn), Value, dt760_122.TN3_PerdLimColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB allows properties to be overloaded by parameter list. This overload is read-only, so
        ''' an assignment such as row.TN3_PerdLim = x always binds to the parameterless property
        ''' above.
        ''' </summary>
        Public ReadOnly Property TN3_PerdLim(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------
            Get
                ' bolNegative is forwarded unchanged, and whatever it changes happens inside
                ' GetFieldlong; this accessor adds no logic of its own.
                Return GetFieldlong(Me(dt760_122.TN3_PerdLimColumn), dt760_122.TN3_PerdLimColumn.ColumnName, bolNegative)
            End Get

        End Property

#End Region

#Region "Colonna TN3_PerdPiena"

        ''' <summary>
        ''' Same read/write plus read-only pair as TN3_PerdLim, bound to TN3_PerdPienaColumn. When
        ''' copying a pair for a new column, all three column references must be changed, because a
        ''' leftover one would silently read or write another cell.
        ''' </summary>
        Public Property TN3_PerdPiena() As Long
            '---------------------------------------------------------------------------
            Get
                ' The column name passed to GetFieldlong is taken from the same column object as
                ' the cell, so the two cannot drift apart if the table renames the column.
                Return GetFieldlong(Me(dt760_122.TN3_PerdPienaColumn), dt760_122.TN3_PerdPienaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_122.TN3_PerdPienaColumn), Value, dt760_122.TN3_PerdPienaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overloads of one property share a name, so this read-only form and the read/write form
        ''' above must both be kept when renaming.
        ''' </summary>
        Public ReadOnly Property TN3_PerdPiena(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------
            Get
                Return GetFieldlong(Me(dt760_122.TN3_PerdPienaColumn), dt760_122.TN3_PerdPienaColumn.ColumnName, bolNegative)
            End Get

        End Property

#End Region

#Region "Colonna TN3_Ricevuta"

        ''' <summary>
        ''' Receipt column accessor; the getter and setter refer to TN3_RicevutaColumn only, with no
        ''' cross-check against the other TN3 columns.
        ''' </summary>
        Public Property TN3_Ricevuta() As Long
            '---------------------------------------------------------------------------
            Get
                Return GetFieldlong(Me(dt760_122.TN3_RicevutaColumn), dt760_122.TN3_RicevutaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_122.TN3_RicevutaColumn), Value, dt760_122.TN3_RicevutaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing True or False here is the only way the result can differ from the plain
        ''' TN3_Ricevuta getter.
        ''' </summary>
        Public ReadOnly Property TN3_Ricevuta(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------
            Get
                Return GetFieldlong(Me(dt760_122.TN3_RicevutaColumn), dt760_122.TN3_RicevutaColumn.ColumnName, bolNegative)
            End Get

        End Property

#End Region

#Region "Colonna TN3"

        ''' <summary>
        ''' TN3 is stored in its own column: nothing here adds up TN3_PerdLim, TN3_PerdPiena or
        ''' TN3_Ricevuta into it, so whoever sets those must also set TN3.
        ''' </summary>
        Public Property TN3() As Long
            '---------------------------------------------------------------------------
            Get
                Return GetFieldlong(Me(dt760_122.TN3Column), dt760_122.TN3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes only TN3Column; the detail columns above are left as they were.
                SetField(Me(dt760_122.TN3Column), Value, dt760_122.TN3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TN3(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------
            Get
                Return GetFieldlong(Me(dt760_122.TN3Column), dt760_122.TN3Column.ColumnName, bolNegative)
            End Get

        End Property

#End Region

#Region "Colonna TN4RedMin"

        ''' <summary>
        ''' First of the TN4 detail columns; like the TN3 ones, it accepts any Long without range
        ''' checks.
        ''' </summary>
        Public Property TN4RedMin() As Long
            '---------------------------------------------------------------------------
            Get
                Return GetFieldlong(Me(dt760_122.TN4RedMinColumn), dt760_122.TN4RedMinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_122.TN4RedMinColumn), Value, dt760_122.TN4RedMinColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only; with bolNegative False it returns the same value as the TN4RedMin getter.
        ''' </summary>
        Public ReadOnly Property TN4RedMin(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------
            Get
                Return GetFieldlong(Me(dt760_122.TN4RedMinColumn), dt760_122.TN4RedMinColumn.ColumnName, bolNegative)
            End Get

        End Property

#End Region

#Region "Colonna TN4Redd"

        ''' <summary>
        ''' Getter and setter both use TN4ReddColumn and its name, following the same call pattern
        ''' as every Long column in the row.
        ''' </summary>
        Public Property TN4Redd() As Long
            '---------------------------------------------------------------------------
            Get
                Return GetFieldlong(Me(dt760_122.TN4ReddColumn), dt760_122.TN4ReddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_122.TN4ReddColumn), Value, dt760_122.TN4ReddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TN4Redd(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------
            Get
                Return GetFieldlong(Me(dt760_122.TN4ReddColumn), dt760_122.TN4ReddColumn.ColumnName, bolNegative)
            End Get

        End Property

#End Region

#Region "Colonna TN4StartUp"

        ''' <summary>
        ''' Start-up column accessor; SetField receives the value unchanged.
        ''' </summary>
        Public Property TN4StartUp() As Long
            '---------------------------------------------------------------------------
            Get
                Return GetFieldlong(Me(dt760_122.TN4StartUpColumn), dt760_122.TN4StartUpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_122.TN4StartUpColumn), Value, dt760_122.TN4StartUpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative to GetFieldlong for TN4StartUpColumn with no further handling.
        ''' </summary>
        Public ReadOnly Property TN4StartUp(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------
            Get
                Return GetFieldlong(Me(dt760_122.TN4StartUpColumn), dt760_122.TN4StartUpColumn.ColumnName, bolNegative)
            End Get

        End Property

#End Region

#Region "Colonna TN4ACE"

        ''' <summary>
        ''' TN4ACE follows the same pair pattern, so code reading it can choose between the default
        ''' getter and the bolNegative overload.
        ''' </summary>
        Public Property TN4ACE() As Long
            '---------------------------------------------------------------------------
            Get
                Return GetFieldlong(Me(dt760_122.TN4ACEColumn), dt760_122.TN4ACEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_122.TN4ACEColumn), Value, dt760_122.TN4ACEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TN4ACE(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------
            Get
                Return GetFieldlong(Me(dt760_122.TN4ACEColumn), dt760_122.TN4ACEColumn.ColumnName, bolNegative)
            End Get

        End Property

#End Region

#Region "Colonna TN4TerzoSettore"

        ''' <summary>
        ''' Third-sector column accessor; no validation is applied on set, unlike TN3Con.
        ''' </summary>
        Public Property TN4TerzoSettore() As Long
            '---------------------------------------------------------------------------
            Get
                Return GetFieldlong(Me(dt760_122.TN4TerzoSettoreColumn), dt760_122.TN4TerzoSettoreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_122.TN4TerzoSettoreColumn), Value, dt760_122.TN4TerzoSettoreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only counterpart of TN4TerzoSettore; assignments always go through the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property TN4TerzoSettore(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------
            Get
                Return GetFieldlong(Me(dt760_122.TN4TerzoSettoreColumn), dt760_122.TN4TerzoSettoreColumn.ColumnName, bolNegative)
            End Get

        End Property

#End Region

#Region "Colonna TN4"

        ''' <summary>
        ''' TN4 is read and written on its own column; TN4RedMin, TN4Redd, TN4StartUp, TN4ACE and
        ''' TN4TerzoSettore are not combined into it here, so keeping them consistent is up to the
        ''' caller.
        ''' </summary>
        Public Property TN4() As Long
            '---------------------------------------------------------------------------
            Get
                Return GetFieldlong(Me(dt760_122.TN4Column), dt760_122.TN4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Setting TN4 does not touch any TN4 detail column.
                SetField(Me(dt760_122.TN4Column), Value, dt760_122.TN4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TN4(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------
            Get
                Return GetFieldlong(Me(dt760_122.TN4Column), dt760_122.TN4Column.ColumnName, bolNegative)
            End Get

        End Property

#End Region

#Region "Colonna TN5DaRX1"

        ''' <summary>
        ''' First of the TN5 detail columns, bound to TN5DaRX1Column for both reading and writing.
        ''' </summary>
        Public Property TN5DaRX1() As Long
            '---------------------------------------------------------------------------
            Get
                Return GetFieldlong(Me(dt760_122.TN5DaRX1Column), dt760_122.TN5DaRX1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_122.TN5DaRX1Column), Value, dt760_122.TN5DaRX1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' With bolNegative False this matches the TN5DaRX1 getter; any other behaviour comes from
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property TN5DaRX1(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------
            Get
                Return GetFieldlong(Me(dt760_122.TN5DaRX1Column), dt760_122.TN5DaRX1Column.ColumnName, bolNegative)
            End Get

        End Property

#End Region

#Region "Colonna TN5EccIresCNM"

        ''' <summary>
        ''' Accessor for TN5EccIresCNMColumn; any Long is stored as given.
        ''' </summary>
        Public Property TN5EccIresCNM() As Long
            '---------------------------------------------------------------------------
            Get
                Return GetFieldlong(Me(dt760_122.TN5EccIresCNMColumn), dt760_122.TN5EccIresCNMColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_122.TN5EccIresCNMColumn), Value, dt760_122.TN5EccIresCNMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TN5EccIresCNM(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------
            Get
                Return GetFieldlong(Me(dt760_122.TN5EccIresCNMColumn), dt760_122.TN5EccIresCNMColumn.ColumnName, bolNegative)
            End Get

        End Property

#End Region

#Region "Colonna TN5DaRV"

        ''' <summary>
        ''' Getter and setter use TN5DaRVColumn only.
        ''' </summary>
        Public Property TN5DaRV() As Long
            '---------------------------------------------------------------------------
            Get
                Return GetFieldlong(Me(dt760_122.TN5DaRVColumn), dt760_122.TN5DaRVColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_122.TN5DaRVColumn), Value, dt760_122.TN5DaRVColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TN5DaRV(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------
            Get
                Return GetFieldlong(Me(dt760_122.TN5DaRVColumn), dt760_122.TN5DaRVColumn.ColumnName, bolNegative)
            End Get

        End Property

#End Region

#Region "Colonna TN5DaRF"

        ''' <summary>
        ''' Same pair pattern, bound to TN5DaRFColumn; the read-only overload below is the only way
        ''' to pass True.
        ''' </summary>
        Public Property TN5DaRF() As Long
            '---------------------------------------------------------------------------
            Get
                Return GetFieldlong(Me(dt760_122.TN5DaRFColumn), dt760_122.TN5DaRFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_122.TN5DaRFColumn), Value, dt760_122.TN5DaRFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TN5DaRF(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------
            Get
                Return GetFieldlong(Me(dt760_122.TN5DaRFColumn), dt760_122.TN5DaRFColumn.ColumnName, bolNegative)
            End Get

        End Property

#End Region

#Region "Colonna TN5"

        ''' <summary>
        ''' TN5 is not derived from the TN5Da* or TN5EccIresCNM columns in this class. Each is set
        ''' on bridator own.
        ''' </summary>
        Public Property TN5() As Long
            '---------------------------------------------------------------------------
            Get
                ' The default getter always passes False, matching the other Long columns.
                Return GetFieldlong(Me(dt760_122.TN5Column), dt760_122.TN5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_122.TN5Column), Value, dt760_122.TN5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of TN5; bolNegative is forwarded to GetFieldlong unchanged.
        ''' </summary>
        Public ReadOnly Property TN5(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------
            Get
                Return GetFieldlong(Me(dt760_122.TN5Column), dt760_122.TN5Column.ColumnName, bolNegative)
            End Get

        End Property

#End Region

#Region "Colonna TN6"

        ''' <summary>
        ''' TN6 has no detail columns in this row; it is read and written directly like the others.
        ''' </summary>
        Public Property TN6() As Long
            '---------------------------------------------------------------------------
            Get
                Return GetFieldlong(Me(dt760_122.TN6Column), dt760_122.TN6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_122.TN6Column), Value, dt760_122.TN6Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Returns the same as the TN6 getter whenever bolNegative is False.
        ''' </summary>
        Public ReadOnly Property TN6(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------
            Get
                Return GetFieldlong(Me(dt760_122.TN6Column), dt760_122.TN6Column.ColumnName, bolNegative)
            End Get

        End Property

#End Region

#Region "Colonna TN7"

        ''' <summary>
        ''' TN7 accessor; SetField receives the value without checks.
        ''' </summary>
        Public Property TN7() As Long
            '---------------------------------------------------------------------------
            Get
                Return GetFieldlong(Me(dt760_122.TN7Column), dt760_122.TN7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_122.TN7Column), Value, dt760_122.TN7Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload; assignment to TN7 always binds to the parameterless form.
        ''' </summary>
        Public ReadOnly Property TN7(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------
            Get
                Return GetFieldlong(Me(dt760_122.TN7Column), dt760_122.TN7Column.ColumnName, bolNegative)
            End Get

        End Property

#End Region

#Region "Colonna TN8"

        ''' <summary>
        ''' Last column accessor of the row. Any new column added to the table needs bridator own pair
        ''' here, because nothing in this class enumerates columns generically.
        ''' </summary>
        Public Property TN8() As Long
            '---------------------------------------------------------------------------
            Get
                ' Default getter, the same as TN8(False).
                Return GetFieldlong(Me(dt760_122.TN8Column), dt760_122.TN8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_122.TN8Column), Value, dt760_122.TN8Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only form of TN8; bolNegative goes to GetFieldlong unchanged, like every other Long
        ''' column's overload.
        ''' </summary>
        Public ReadOnly Property TN8(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------
            Get
                Return GetFieldlong(Me(dt760_122.TN8Column), dt760_122.TN8Column.ColumnName, bolNegative)
            End Get

        End Property

#End Region

    End Class


#End Region

End Class
