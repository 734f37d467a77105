' Extends the typed row of ds760_049 with one property per column: each one reads through a
' DataRowBase helper (GetFieldString, GetFieldShort, GetFieldlong or GetFieldDec) and writes
' through SetField, passing both the column taken from dt760_049 and its name. Long and Decimal
' columns also get a read-only overload whose Boolean is forwarded to the read helper, while their
' plain getter passes False. Four Short columns check the value against a fixed pipe-separated
' list before writing. When the value is absent from the list, they show a modal message box
' instead of storing it.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.lannodor.Base.Serv_Persistenza.CommonConst


Partial Public Class ds760_049
    Inherits DataSetBase

    Partial Public Class _760_049Row
        Inherits DataRowBase

        ''' <summary>
        ''' The getter hands GetFieldString the raw value obtained through Item plus the column
        ''' name. Converting that value, including a missing one, is left to the helper, so the
        ''' property does no checks of its own.
        ''' </summary>
        Public Property CodCar() As String
            Get
                Return GetFieldString(Me.Item(dt760_049.CodCarColumn), dt760_049.CodCarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The write goes through SetField unconditionally, so the string reaches the
                ' helper exactly as the caller passed it.
                SetField(Me.Item(dt760_049.CodCarColumn), Value, dt760_049.CodCarColumn.ColumnName)
            End Set
        End Property
        Public Property CodForGiu() As String
            Get
                Return GetFieldString(Me.Item(dt760_049.CodForGiuColumn), dt760_049.CodForGiuColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_049.CodForGiuColumn), Value, dt760_049.CodForGiuColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This column is read as Short, and its setter is the first of four that filter values
        ''' before storing.
        ''' </summary>
        Public Property DimImpresa() As Short
            Get
                Return GetFieldShort(Me.Item(dt760_049.DimImpresaColumn), dt760_049.DimImpresaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)

                ' Allowed values are checked by substring search on the pipe-separated list, not
                ' by splitting it. This holds only while no unlisted number appears as a run of
                ' digits inside the list. For example, 5 passes and 6 fails, and a negative value
                ' fails because of bridator "-" sign.
                If Not "0|1|2|3|4|5".Contains(Value.ToString) Then
                    ' A rejected value is not written. The column keeps bridator previous content, no
                    ' exception is raised, and the caller carries on after the modal message box
                    ' closes.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna DimImpresa della tabella 760_049", Value.ToString))
                Else
                    ' This line is reached only when the text of Value occurs in the list. So a
                    ' DimImpresa written through this property lies between 0 and 5.
                    SetField(Me.Item(dt760_049.DimImpresaColumn), Value, dt760_049.DimImpresaColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property CodAtt() As String
            Get
                Return GetFieldString(Me.Item(dt760_049.CodAttColumn), dt760_049.CodAttColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_049.CodAttColumn), Value, dt760_049.CodAttColumn.ColumnName)
            End Set
        End Property
        Public Property Settore() As Short
            Get
                Return GetFieldShort(Me.Item(dt760_049.SettoreColumn), dt760_049.SettoreColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)

                ' The list is the same six values as DimImpresa but kept as a separate literal, so
                ' changing the allowed Settore values means editing this string alone. For
                ' example, 4 is stored, while 6 and -2 are rejected.
                If Not "0|1|2|3|4|5".Contains(Value.ToString) Then
                    ' On rejection the message quotes the value and names the column and table.
                    ' The setter then returns with the old content still in place.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Settore della tabella 760_049", Value.ToString))
                Else
                    SetField(Me.Item(dt760_049.SettoreColumn), Value, dt760_049.SettoreColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property TipoSIEG() As Short
            Get
                Return GetFieldShort(Me.Item(dt760_049.TipoSIEGColumn), dt760_049.TipoSIEGColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)

                ' Runs of two digits are present here. 12 becomes "12" and is found in
                ' "|11|12|13". 14 becomes "14" and is not found, and 1 matches bridator own entry.
                ' Appending a value such as 123 would also admit 23, because "23" is a substring
                ' of "123".
                If Not "0|1|2|3|4|5|6|7|8|9|10|11|12|13".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSIEG della tabella 760_049", Value.ToString))
                Else
                    ' Any Short from 0 to 13 gets here and no other value does. Every digit run in
                    ' the list, and every digit inside those runs, is itself an entry.
                    SetField(Me.Item(dt760_049.TipoSIEGColumn), Value, dt760_049.TipoSIEGColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Importo and its Boolean overload read the same column. Only this parameterless form has
        ''' a setter, so a write never depends on the flag.
        ''' </summary>
        Public Property Importo() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_049.ImportoColumn), dt760_049.ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_049.ImportoColumn), Value, dt760_049.ImportoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The caller's flag goes straight to GetFieldlong, so Importo(False) returns the same as
        ''' the plain Importo getter.
        ''' </summary>
        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_049.ImportoColumn), dt760_049.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Date columns are exposed as plain strings, so no parsing or format check happens here.
        ''' DataIni and DataFin are not compared with each other before either is stored.
        ''' </summary>
        Public Property DataIni() As String
            Get
                Return GetFieldString(Me.Item(dt760_049.DataIniColumn), dt760_049.DataIniColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_049.DataIniColumn), Value, dt760_049.DataIniColumn.ColumnName)
            End Set
        End Property
        Public Property DataFin() As String
            Get
                Return GetFieldString(Me.Item(dt760_049.DataFinColumn), dt760_049.DataFinColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_049.DataFinColumn), Value, dt760_049.DataFinColumn.ColumnName)
            End Set
        End Property
        Public Property CodRegProg() As String
            Get
                Return GetFieldString(Me.Item(dt760_049.CodRegProgColumn), dt760_049.CodRegProgColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_049.CodRegProgColumn), Value, dt760_049.CodRegProgColumn.ColumnName)
            End Set
        End Property
        Public Property CodCom() As String
            Get
                Return GetFieldString(Me.Item(dt760_049.CodComColumn), dt760_049.CodComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_049.CodComColumn), Value, dt760_049.CodComColumn.ColumnName)
            End Set
        End Property
        Public Property TipologiaCosti() As Short
            Get
                Return GetFieldShort(Me.Item(dt760_049.TipologiaCostiColumn), dt760_049.TipologiaCostiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)

                ' The list has a gap between 20 and 31. For example, 21 to 30 give no match and
                ' are rejected, 31 matches "|31", and 3 matches bridator own entry rather than the "3"
                ' inside "31".
                If Not "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|31".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipologiaCosti della tabella 760_049", Value.ToString))
                Else
                    ' Each digit run in this list, and each digit within it, is also an entry. So
                    ' a TipologiaCosti written through this property is always one of the 22
                    ' listed codes.
                    SetField(Me.Item(dt760_049.TipologiaCostiColumn), Value, dt760_049.TipologiaCostiColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' CostiAgev follows the Importo pattern: the settable form reads with False and writes
        ''' through SetField.
        ''' </summary>
        Public Property CostiAgev() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_049.CostiAgevColumn), dt760_049.CostiAgevColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_049.CostiAgevColumn), Value, dt760_049.CostiAgevColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload exists only to pass a caller-chosen flag to GetFieldlong, and it
        ''' cannot be assigned.
        ''' </summary>
        Public ReadOnly Property CostiAgev(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_049.CostiAgevColumn), dt760_049.CostiAgevColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The property is typed Decimal rather than Long, so it does not itself narrow fractional
        ''' values to an integer on either read or write.
        ''' </summary>
        Public Property IntAiuto() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_049.IntAiutoColumn), dt760_049.IntAiutoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(dt760_049.IntAiutoColumn), Value, dt760_049.IntAiutoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The overload forwards bolNegative to GetFieldDec, just as the Long overloads do for
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property IntAiuto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_049.IntAiutoColumn), dt760_049.IntAiutoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Like Importo, this setter applies no range check of its own before calling SetField.
        ''' </summary>
        Public Property ImpAiutoSpet() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_049.ImpAiutoSpetColumn), dt760_049.ImpAiutoSpetColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_049.ImpAiutoSpetColumn), Value, dt760_049.ImpAiutoSpetColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpAiutoSpet(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_049.ImpAiutoSpetColumn), dt760_049.ImpAiutoSpetColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ParIva1 to ParIva6 map to six separate columns with identical accessors. No property
        ''' checks that the six values differ or follow any format.
        ''' </summary>
        Public Property ParIva1() As String
            Get
                Return GetFieldString(Me.Item(dt760_049.ParIva1Column), dt760_049.ParIva1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_049.ParIva1Column), Value, dt760_049.ParIva1Column.ColumnName)
            End Set
        End Property
        Public Property ParIva2() As String
            Get
                Return GetFieldString(Me.Item(dt760_049.ParIva2Column), dt760_049.ParIva2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_049.ParIva2Column), Value, dt760_049.ParIva2Column.ColumnName)
            End Set
        End Property
        Public Property ParIva3() As String
            Get
                Return GetFieldString(Me.Item(dt760_049.ParIva3Column), dt760_049.ParIva3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_049.ParIva3Column), Value, dt760_049.ParIva3Column.ColumnName)
            End Set
        End Property
        Public Property ParIva4() As String
            Get
                Return GetFieldString(Me.Item(dt760_049.ParIva4Column), dt760_049.ParIva4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_049.ParIva4Column), Value, dt760_049.ParIva4Column.ColumnName)
            End Set
        End Property
        Public Property ParIva5() As String
            Get
                Return GetFieldString(Me.Item(dt760_049.ParIva5Column), dt760_049.ParIva5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_049.ParIva5Column), Value, dt760_049.ParIva5Column.ColumnName)
            End Set
        End Property
        Public Property ParIva6() As String
            Get
                Return GetFieldString(Me.Item(dt760_049.ParIva6Column), dt760_049.ParIva6Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_049.ParIva6Column), Value, dt760_049.ParIva6Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This column is typed Long, and its setter has no validation in this class. So zero or
        ''' negative values are passed to SetField as given.
        ''' </summary>
        Public Property NumRighi1UltUnica() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_049.NumRighi1UltUnicaColumn), dt760_049.NumRighi1UltUnicaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_049.NumRighi1UltUnicaColumn), Value, dt760_049.NumRighi1UltUnicaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NumRighi1UltUnica(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_049.NumRighi1UltUnicaColumn), dt760_049.NumRighi1UltUnicaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This column is held as a String, unlike the numeric ImpCampione columns below, so any
        ''' text is passed on without conversion.
        ''' </summary>
        Public Property AliCampione() As String
            Get
                Return GetFieldString(Me.Item(dt760_049.AliCampioneColumn), dt760_049.AliCampioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_049.AliCampioneColumn), Value, dt760_049.AliCampioneColumn.ColumnName)
            End Set
        End Property
        Public Property ImpCampione() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_049.ImpCampioneColumn), dt760_049.ImpCampioneColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_049.ImpCampioneColumn), Value, dt760_049.ImpCampioneColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpCampione(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_049.ImpCampioneColumn), dt760_049.ImpCampioneColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ImpCampioneUlt repeats the ImpCampione pattern on its own column. The two values are
        ''' read and written independently, with nothing here keeping them consistent.
        ''' </summary>
        Public Property ImpCampioneUlt() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_049.ImpCampioneUltColumn), dt760_049.ImpCampioneUltColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_049.ImpCampioneUltColumn), Value, dt760_049.ImpCampioneUltColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with the other overloads, only reading is possible here, and the flag changes nothing
        ''' about what is stored.
        ''' </summary>
        Public ReadOnly Property ImpCampioneUlt(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_049.ImpCampioneUltColumn), dt760_049.ImpCampioneUltColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class
End Class
