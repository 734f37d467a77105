' Gives one row of the 760_029 table typed access to its columns: each numeric column gets a
' read/write Long property and a read-only overload that takes a Boolean flag, while one Short
' column accepts only selected values. Every read and write goes through the base-row helpers
' GetFieldlong, GetFieldShort and SetField, keyed by the column name taken from the dt760_029
' column objects, so the members here keep no fields of their own. The partial declarations let
' these members sit beside other partial parts of the same dataset and row classes. Option Strict
' Off lets late binding and implicit narrowing conversions compile in this file.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_029Row
        Inherits DataRowBase

        ''' <summary>
        ''' Parameterless half of an overloaded pair; Visual Basic tells the two apart by argument
        ''' list, so Q47AIntPassDed and Q47AIntPassDed(True) resolve to different members. Every
        ''' Long column below repeats this same pair.
        ''' </summary>
        Public Property Q47AIntPassDed() As Long
            Get
                ' Looks the value up by column name alone; how a missing or null cell comes back
                ' as a Long is decided inside GetFieldlong, not here.
                Return GetFieldlong(dt760_029.Q47AIntPassDedColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' Writes through the base helper rather than the DataRow indexer, so whatever
                ' handling SetField applies is shared by every setter in this row.
                SetField(value, dt760_029.Q47AIntPassDedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload has no setter, so a value can only be written through the parameterless
        ''' property.
        ''' </summary>
        Public ReadOnly Property Q47AIntPassDed(ByVal bolNegative As Boolean) As Long
            Get
                ' Unlike the plain getter, this passes the raw cell value read through the row's
                ' column indexer together with the column name and the flag; what bolNegative
                ' changes in the result is left to GetFieldlong.
                Return GetFieldlong(Me(dt760_029.Q47AIntPassDedColumn), dt760_029.Q47AIntPassDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q47AEccedenza() As Long
            Get
                ' The column name comes from the table's column object rather than a string
                ' literal, so the key always matches the name the schema gives the column.
                Return GetFieldlong(dt760_029.Q47AEccedenzaColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(value, dt760_029.Q47AEccedenzaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q47AEccedenza(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q47AEccedenzaColumn), dt760_029.Q47AEccedenzaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q62ReddRF() As Long
            Get
                Return GetFieldlong(dt760_029.Q62ReddRFColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(value, dt760_029.Q62ReddRFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62ReddRF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62ReddRFColumn), dt760_029.Q62ReddRFColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q62Fondi() As Long
            Get
                Return GetFieldlong(dt760_029.Q62FondiColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(value, dt760_029.Q62FondiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62Fondi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62FondiColumn), dt760_029.Q62FondiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q62daRS175c1 and Q62daRS175c2 map to two separate columns of the same type, so swapping
        ''' one for the other still compiles and only shows up as a wrong value.
        ''' </summary>
        Public Property Q62daRS175c1() As Long
            Get
                Return GetFieldlong(dt760_029.Q62daRS175c1Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(value, dt760_029.Q62daRS175c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62daRS175c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62daRS175c1Column), dt760_029.Q62daRS175c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q62daRS175c2() As Long
            Get
                Return GetFieldlong(dt760_029.Q62daRS175c2Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(value, dt760_029.Q62daRS175c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62daRS175c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62daRS175c2Column), dt760_029.Q62daRS175c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q62Redd reads its own column object, distinct from the Q62ReddRF column above even
        ''' though the names share a prefix.
        ''' </summary>
        Public Property Q62Redd() As Long
            Get
                Return GetFieldlong(dt760_029.Q62ReddColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(value, dt760_029.Q62ReddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62ReddColumn), dt760_029.Q62ReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q62ImpEst() As Long
            Get
                Return GetFieldlong(dt760_029.Q62ImpEstColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(value, dt760_029.Q62ImpEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62ImpEst(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62ImpEstColumn), dt760_029.Q62ImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q62Totale() As Long
            Get
                Return GetFieldlong(dt760_029.Q62TotaleColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(value, dt760_029.Q62TotaleColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62Totale(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62TotaleColumn), dt760_029.Q62TotaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This property is typed Short and has no bolNegative overload, unlike the Long
        ''' properties; its setter is the only one in this file that filters what it stores.
        ''' </summary>
        Public Property Q62Rip() As Short
            Get
                ' The getter applies no range check of its own, so the accepted-value rule is
                ' enforced only on writes made through this property.
                Return GetFieldShort(dt760_029.Q62RipColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Only 0 and 1 pass this test. It is a substring check against "0|1", and no other
                ' Short value's text occurs in it: "10", "-1" and "2" all fail. Any value added to
                ' this string must be checked the same way so that bridator text does not match other
                ' numbers.
                If "0|1".Contains(value.ToString) Then
                    ' Example: setting Q62Rip to 1 gives the text "1", which is found in "0|1", so
                    ' the value reaches SetField and is stored.
                    SetField(value, dt760_029.Q62RipColumn.ColumnName)
                Else
                    ' On rejection no exception is raised and the column keeps its previous value,
                    ' so a caller cannot tell from the assignment alone whether it took effect.
                    ' The message box is modal and waits until dismissed. Example: setting 2 shows
                    ' the message with 2 in it and leaves the row unchanged.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Q62Rip della tabella 760_029", value.ToString))
                End If
            End Set
        End Property

        ''' <summary>
        ''' Q62PerdLim and Q62PerdPiena are separate columns that follow the same read/write plus
        ''' flagged read-only pattern.
        ''' </summary>
        Public Property Q62PerdLim() As Long
            Get
                Return GetFieldlong(dt760_029.Q62PerdLimColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(value, dt760_029.Q62PerdLimColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62PerdLim(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62PerdLimColumn), dt760_029.Q62PerdLimColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q62PerdPiena() As Long
            Get
                Return GetFieldlong(dt760_029.Q62PerdPienaColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(value, dt760_029.Q62PerdPienaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62PerdPiena(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62PerdPienaColumn), dt760_029.Q62PerdPienaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q62StartUp and Q62Startup2 differ by more than letter case, so they are distinct members
        ''' bound to distinct columns; Visual Basic names ignore case, so two names differing only
        ''' in case would clash.
        ''' </summary>
        Public Property Q62StartUp() As Long
            Get
                Return GetFieldlong(dt760_029.Q62StartUpColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(value, dt760_029.Q62StartUpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62StartUp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62StartUpColumn), dt760_029.Q62StartUpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q62ACE() As Long
            Get
                Return GetFieldlong(dt760_029.Q62ACEColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(value, dt760_029.Q62ACEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62ACE(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62ACEColumn), dt760_029.Q62ACEColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like its neighbours, this property carries no validation: any Long is handed to SetField
        ''' as given.
        ''' </summary>
        Public Property Q62TerzoSettore() As Long
            Get
                Return GetFieldlong(dt760_029.Q62TerzoSettoreColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(value, dt760_029.Q62TerzoSettoreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62TerzoSettore(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62TerzoSettoreColumn), dt760_029.Q62TerzoSettoreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q62Imponibile and Q62Imposta are stored independently; neither setter derives or updates
        ''' the other, so a caller that changes one must set the other itself.
        ''' </summary>
        Public Property Q62Imponibile() As Long
            Get
                Return GetFieldlong(dt760_029.Q62ImponibileColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(value, dt760_029.Q62ImponibileColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62Imponibile(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62ImponibileColumn), dt760_029.Q62ImponibileColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q62Imposta() As Long
            Get
                Return GetFieldlong(dt760_029.Q62ImpostaColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(value, dt760_029.Q62ImpostaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62Imposta(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62ImpostaColumn), dt760_029.Q62ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q62Startup2() As Long
            Get
                Return GetFieldlong(dt760_029.Q62Startup2Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(value, dt760_029.Q62Startup2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the last flagged overload in the row; like the others it only reads, so no value
        ''' passes through it into the table.
        ''' </summary>
        Public ReadOnly Property Q62Startup2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62Startup2Column), dt760_029.Q62Startup2Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
