' Exposes typed accessors for the cells of a 760_063 data row, so callers read and write the row
' through named properties rather than the DataRow indexer. Each accessor pulls the raw cell
' through Me(column) and passes it, with the column name, to a GetField* helper chosen by type
' (long, Short or String); writes go through SetField. Most Int64 columns come as a pair: a
' read/write property and a read-only overload taking bolNegative, which is forwarded to
' GetFieldlong. The Quadro, TipoNorma, Estensione and Comma_Est setters check the value against a
' fixed list before writing. Their getters do no such check.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_063
    Inherits DataSetBase

    Partial Public Class _760_063Row
        Inherits DataRowBase

#Region "Campi"

        ''' <summary>
        ''' Read-only overload that forwards the caller's bolNegative flag to GetFieldlong
        ''' unchanged. It has no setter, so this column cannot be written through this overload.
        ''' </summary>
        Public ReadOnly Property S290PerPrec2(bolNegative As Boolean) As Int64
            Get
                ' Me(column) reads the cell through the DataRow indexer, so a null cell reaches
                ' GetFieldlong as DBNull.Value. How that is turned into an Int64 is left to
                ' GetFieldlong.
                Return GetFieldlong(Me(dt760_063.S290PerPrec2Column), dt760_063.S290PerPrec2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The parameterless getter always passes False as the last argument. Reading S290PerPrec1
        ''' therefore gives the same result as S290PerPrec1(False).
        ''' </summary>
        Public Property S290PerPrec1() As Int64
            Get
                Return GetFieldlong(Me(dt760_063.S290PerPrec1Column), dt760_063.S290PerPrec1Column.ColumnName, False)
            End Get
            Set(Value As Int64)

                ' SetField receives the cell's current content as its first argument, together
                ' with the new value and the column name. Any comparison or change tracking
                ' between the two happens inside SetField, not here.
                SetField(Me(dt760_063.S290PerPrec1Column), Value, dt760_063.S290PerPrec1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload of the property above. It shares the same column and differs only in letting
        ''' the caller choose the flag passed to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property S290PerPrec1(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_063.S290PerPrec1Column), dt760_063.S290PerPrec1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S290PerPres() As Int64
            Get
                Return GetFieldlong(Me(dt760_063.S290PerPresColumn), dt760_063.S290PerPresColumn.ColumnName, False)
            End Get
            Set(Value As Int64)

                SetField(Me(dt760_063.S290PerPresColumn), Value, dt760_063.S290PerPresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S290PerPres(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_063.S290PerPresColumn), dt760_063.S290PerPresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _Trust columns repeat the same getter/setter/overload pattern on their own columns.
        ''' Writing S290PerPrec4_Trust does not affect any other column.
        ''' </summary>
        Public Property S290PerPrec4_Trust() As Int64
            Get
                Return GetFieldlong(Me(dt760_063.S290PerPrec4_TrustColumn), dt760_063.S290PerPrec4_TrustColumn.ColumnName, False)
            End Get
            Set(Value As Int64)

                SetField(Me(dt760_063.S290PerPrec4_TrustColumn), Value, dt760_063.S290PerPrec4_TrustColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S290PerPrec4_Trust(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_063.S290PerPrec4_TrustColumn), dt760_063.S290PerPrec4_TrustColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S290PerPrec3_Trust() As Int64
            Get
                Return GetFieldlong(Me(dt760_063.S290PerPrec3_TrustColumn), dt760_063.S290PerPrec3_TrustColumn.ColumnName, False)
            End Get
            Set(Value As Int64)

                SetField(Me(dt760_063.S290PerPrec3_TrustColumn), Value, dt760_063.S290PerPrec3_TrustColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S290PerPrec3_Trust(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_063.S290PerPrec3_TrustColumn), dt760_063.S290PerPrec3_TrustColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S290PerPrec2_Trust() As Int64
            Get
                Return GetFieldlong(Me(dt760_063.S290PerPrec2_TrustColumn), dt760_063.S290PerPrec2_TrustColumn.ColumnName, False)
            End Get
            Set(Value As Int64)

                SetField(Me(dt760_063.S290PerPrec2_TrustColumn), Value, dt760_063.S290PerPrec2_TrustColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S290PerPrec2_Trust(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_063.S290PerPrec2_TrustColumn), dt760_063.S290PerPrec2_TrustColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S290PerPrec1_Trust() As Int64
            Get
                Return GetFieldlong(Me(dt760_063.S290PerPrec1_TrustColumn), dt760_063.S290PerPrec1_TrustColumn.ColumnName, False)
            End Get
            Set(Value As Int64)

                SetField(Me(dt760_063.S290PerPrec1_TrustColumn), Value, dt760_063.S290PerPrec1_TrustColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S290PerPrec1_Trust(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_063.S290PerPrec1_TrustColumn), dt760_063.S290PerPrec1_TrustColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S290PerPres_Trust() As Int64
            Get
                Return GetFieldlong(Me(dt760_063.S290PerPres_TrustColumn), dt760_063.S290PerPres_TrustColumn.ColumnName, False)
            End Get
            Set(Value As Int64)

                SetField(Me(dt760_063.S290PerPres_TrustColumn), Value, dt760_063.S290PerPres_TrustColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S290PerPres_Trust(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_063.S290PerPres_TrustColumn), dt760_063.S290PerPres_TrustColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S292 group follows the same pattern as the S290 group, one read/write property and
        ''' one bolNegative overload per column.
        ''' </summary>
        Public Property S292PerPrec4() As Int64
            Get
                Return GetFieldlong(Me(dt760_063.S292PerPrec4Column), dt760_063.S292PerPrec4Column.ColumnName, False)
            End Get
            Set(Value As Int64)

                SetField(Me(dt760_063.S292PerPrec4Column), Value, dt760_063.S292PerPrec4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S292PerPrec4(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_063.S292PerPrec4Column), dt760_063.S292PerPrec4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S292PerPrec3() As Int64
            Get
                Return GetFieldlong(Me(dt760_063.S292PerPrec3Column), dt760_063.S292PerPrec3Column.ColumnName, False)
            End Get
            Set(Value As Int64)

                SetField(Me(dt760_063.S292PerPrec3Column), Value, dt760_063.S292PerPrec3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S292PerPrec3(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_063.S292PerPrec3Column), dt760_063.S292PerPrec3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S292PerPrec2() As Int64
            Get
                Return GetFieldlong(Me(dt760_063.S292PerPrec2Column), dt760_063.S292PerPrec2Column.ColumnName, False)
            End Get
            Set(Value As Int64)

                SetField(Me(dt760_063.S292PerPrec2Column), Value, dt760_063.S292PerPrec2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S292PerPrec2(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_063.S292PerPrec2Column), dt760_063.S292PerPrec2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S292PerPrec1() As Int64
            Get
                Return GetFieldlong(Me(dt760_063.S292PerPrec1Column), dt760_063.S292PerPrec1Column.ColumnName, False)
            End Get
            Set(Value As Int64)

                SetField(Me(dt760_063.S292PerPrec1Column), Value, dt760_063.S292PerPrec1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S292PerPrec1(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_063.S292PerPrec1Column), dt760_063.S292PerPrec1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short column read through GetFieldShort. Unlike Quadro below, the setter writes any
        ''' Short without checking it against a list.
        ''' </summary>
        Public Property NumModRS401() As Short
            Get
                Return GetFieldShort(Me(dt760_063.NumModRS401Column), dt760_063.NumModRS401Column.ColumnName)
            End Get
            Set(Value As Short)

                SetField(Me(dt760_063.NumModRS401Column), Value, dt760_063.NumModRS401Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String column with no validation on either side. Whatever GetFieldString and SetField
        ''' accept is stored as given.
        ''' </summary>
        Public Property CodAiuto() As String
            Get
                Return GetFieldString(Me(dt760_063.CodAiutoColumn), dt760_063.CodAiutoColumn.ColumnName)
            End Get
            Set(Value As String)

                SetField(Me(dt760_063.CodAiutoColumn), Value, dt760_063.CodAiutoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Combo-backed column. Only the setter is restricted. A value already in the row outside
        ''' 0–25, for example one loaded from storage, is still returned by the getter as is.
        ''' </summary>
        Public Property Quadro() As Short
            Get
                Return GetFieldShort(Me(dt760_063.QuadroColumn), dt760_063.QuadroColumn.ColumnName)
            End Get
            Set(Value As Short)
                ' Membership is tested by joining the allowed codes with "|" and searching the
                ' result for Value.ToString as a substring. Example: Value 7 gives "7", which is
                ' found, so the Else branch writes it. Value 26 gives "26", which does not occur,
                ' so the message is shown instead.
                If Not ("0" + "|" + "1" + "|" + "2" + "|" + "3" + "|" + "4" + "|" + "5" + "|" + "6" + "|" + "7" + "|" +
                        "8" + "|" + "9" + "|" + "10" + "|" + "11" + "|" + "12" + "|" + "13" + "|" + "14" + "|" + "15" +
                        "|" + "16" + "|" + "17" + "|" + "18" + "|" + "19" + "|" + "20" + "|" + "21" + "|" + "22" + "|" +
                        "23" + "|" + "24" + "|" + "25").Contains(Value.ToString) Then
                    ' A refused value only raises a message box. No exception is thrown and the
                    ' column keeps bridator previous content, so a caller cannot detect the rejection
                    ' from the setter.
                    MsgBox(String.Format(
                               "Il valore {0} non e' un valore ammesso nel combo associato alla colonna Quadro della tabella 760_063",
                               Value.ToString))
                Else

                    ' The write happens only in this branch. A rejected value leaves the row
                    ' untouched, and SetField is never called for it.
                    SetField(Me(dt760_063.QuadroColumn), Value, dt760_063.QuadroColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same validate-then-write pattern as Quadro, but with a shorter, non-contiguous list of
        ''' allowed codes.
        ''' </summary>
        Public Property TipoNorma() As Short
            Get
                Return GetFieldShort(Me(dt760_063.TipoNormaColumn), dt760_063.TipoNormaColumn.ColumnName)
            End Get
            Set(Value As Short)
                ' Allowed codes are 0, 1, 2, 3 and 5. Example: Value 4 gives "4", which is absent
                ' from "0|1|2|3|5", so the message box is raised and the column is not written.
                If Not ("0" + "|" + "1" + "|" + "2" + "|" + "3" + "|" + "5").Contains(Value.ToString) Then
                    ' MsgBox shows a modal dialog. The setter does not return until the user
                    ' dismisses it, so a caller assigning many rows in a loop waits on each
                    ' rejection.
                    MsgBox(String.Format(
                               "Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoNorma della tabella 760_063",
                               Value.ToString))
                Else

                    SetField(Me(dt760_063.TipoNormaColumn), Value, dt760_063.TipoNormaColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Anno is held as a String, and the setter applies no format or range check before
        ''' SetField.
        ''' </summary>
        Public Property Anno() As String
            Get
                Return GetFieldString(Me(dt760_063.AnnoColumn), dt760_063.AnnoColumn.ColumnName)
            End Get
            Set(Value As String)

                SetField(Me(dt760_063.AnnoColumn), Value, dt760_063.AnnoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Free-text String column, read and written with no checks, like Anno and Articolo.
        ''' </summary>
        Public Property Numero() As String
            Get
                Return GetFieldString(Me(dt760_063.NumeroColumn), dt760_063.NumeroColumn.ColumnName)
            End Get
            Set(Value As String)

                SetField(Me(dt760_063.NumeroColumn), Value, dt760_063.NumeroColumn.ColumnName)
            End Set
        End Property

        Public Property Articolo() As String
            Get
                Return GetFieldString(Me(dt760_063.ArticoloColumn), dt760_063.ArticoloColumn.ColumnName)
            End Get
            Set(Value As String)

                SetField(Me(dt760_063.ArticoloColumn), Value, dt760_063.ArticoloColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Accepts codes 0 through 31, a wider range than Quadro's 0–25.
        ''' </summary>
        Public Property Estensione() As Short
            Get
                Return GetFieldShort(Me(dt760_063.EstensioneColumn), dt760_063.EstensioneColumn.ColumnName)
            End Get
            Set(Value As Short)
                ' Same substring test as Quadro, over the list 0–31. Example: 31 is found and
                ' written. 32 gives "32", which does not occur, so the message box appears and the
                ' row keeps its value.
                If Not ("0" + "|" + "1" + "|" + "2" + "|" + "3" + "|" + "4" + "|" + "5" + "|" + "6" + "|" + "7" + "|" +
                        "8" + "|" + "9" + "|" + "10" + "|" + "11" + "|" + "12" + "|" + "13" + "|" + "14" + "|" + "15" +
                        "|" + "16" + "|" + "17" + "|" + "18" + "|" + "19" + "|" + "20" + "|" + "21" + "|" + "22" + "|" +
                        "23" + "|" + "24" + "|" + "25" + "|" + "26" + "|" + "27" + "|" + "28" + "|" + "29" + "|" + "30" +
                        "|" + "31").Contains(Value.ToString) Then
                    MsgBox(String.Format(
                               "Il valore {0} non e' un valore ammesso nel combo associato alla colonna Estensione della tabella 760_063",
                               Value.ToString))
                Else

                    SetField(Me(dt760_063.EstensioneColumn), Value, dt760_063.EstensioneColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' String column with no validation. It is stored separately from the Short column
        ''' Comma_Est.
        ''' </summary>
        Public Property Comma_Num() As String
            Get
                Return GetFieldString(Me(dt760_063.Comma_NumColumn), dt760_063.Comma_NumColumn.ColumnName)
            End Get
            Set(Value As String)

                SetField(Me(dt760_063.Comma_NumColumn), Value, dt760_063.Comma_NumColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Uses the same 0–31 list as Estensione, but the list is written out again here. Changing
        ''' the allowed codes for one column does not change them for the other.
        ''' </summary>
        Public Property Comma_Est() As Short
            Get
                Return GetFieldShort(Me(dt760_063.Comma_EstColumn), dt760_063.Comma_EstColumn.ColumnName)
            End Get
            Set(Value As Short)
                ' Identical check to Estensione's. A value such as 12 passes, while 40 gives "40",
                ' which is not in the joined list, and is refused.
                If Not ("0" + "|" + "1" + "|" + "2" + "|" + "3" + "|" + "4" + "|" + "5" + "|" + "6" + "|" + "7" + "|" +
                        "8" + "|" + "9" + "|" + "10" + "|" + "11" + "|" + "12" + "|" + "13" + "|" + "14" + "|" + "15" +
                        "|" + "16" + "|" + "17" + "|" + "18" + "|" + "19" + "|" + "20" + "|" + "21" + "|" + "22" + "|" +
                        "23" + "|" + "24" + "|" + "25" + "|" + "26" + "|" + "27" + "|" + "28" + "|" + "29" + "|" + "30" +
                        "|" + "31").Contains(Value.ToString) Then
                    MsgBox(String.Format(
                               "Il valore {0} non e' un valore ammesso nel combo associato alla colonna Comma_Est della tabella 760_063",
                               Value.ToString))
                Else

                    ' Reached only after the value passes the check. A refused Comma_Est never
                    ' reaches SetField, so nothing downstream sees the attempted change.
                    SetField(Me(dt760_063.Comma_EstColumn), Value, dt760_063.Comma_EstColumn.ColumnName)
                End If
            End Set
        End Property

#End Region

    End Class

End Class
