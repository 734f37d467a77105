' Exposes typed Get/Set properties over the cells of one row of table 760_138. Each property reads
' its cell through GetFieldlong, GetFieldShort or GetFieldString and writes it through the generic
' SetField, passing both the cell value and the column name taken from dt760_138. Int64 columns
' also get a read-only overload taking bolNegative, which reads the same cell and forwards that
' flag as an extra argument to GetFieldlong. Four setters (S501Periodo, S501Perc, S502Periodo,
' S502Perc) check the value against a fixed list of codes and, on a miss, show a message box
' instead of writing.
Option Strict Off
Option Explicit On


Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_138
    Inherits DataSetBase

    Partial Public Class _760_138Row
        Inherits DataRowBase

        ''' <summary>
        ''' The parameterless form reads and writes the cell, while the overload taking bolNegative
        ''' only reads it. VB tells the two apart by their parameter lists.
        ''' </summary>
        Public Property S500Detraz() As Int64
            Get
                ' GetFieldlong receives the raw cell value from the row indexer rather than the
                ' column itself, so any conversion of the stored value to Int64 happens inside
                ' that helper.
                Return GetFieldlong(Me(dt760_138.S500DetrazColumn), dt760_138.S500DetrazColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                ' The type argument fixes the value type as Int64, so the setter passes a 64-bit
                ' value even though Option Strict Off would otherwise allow implicit conversions
                ' at the call site.
                SetField(Of Int64)(Me(dt760_138.S500DetrazColumn), value, dt760_138.S500DetrazColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload has no setter. Reading S500Detraz(True) and S500Detraz(False) differs only
        ''' in the flag handed to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property S500Detraz(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S500DetrazColumn), dt760_138.S500DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int16 columns use GetFieldShort and have no bolNegative overload. Under Option Strict
        ''' Off, assigning a wider integer such as 40000 compiles but fails at run time with an
        ''' overflow, because the value lies outside -32768..32767.
        ''' </summary>
        Public Property S500RateAnn() As Int16
            Get
                Return GetFieldShort(Me(dt760_138.S500RateAnnColumn), dt760_138.S500RateAnnColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Of Int16)(Me(dt760_138.S500RateAnnColumn), value, dt760_138.S500RateAnnColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' No range check is made, so any Int16, including 0 or a negative value, goes straight to
        ''' SetField.
        ''' </summary>
        Public Property S500RataN() As Int16
            Get
                Return GetFieldShort(Me(dt760_138.S500RataNColumn), dt760_138.S500RataNColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Of Int16)(Me(dt760_138.S500RataNColumn), value, dt760_138.S500RataNColumn.ColumnName)
            End Set
        End Property

        Public Property S500ImpRata() As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S500ImpRataColumn), dt760_138.S500ImpRataColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(dt760_138.S500ImpRataColumn), value, dt760_138.S500ImpRataColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload is a read-only companion of S500ImpRata that reads the same cell with the
        ''' extra flag.
        ''' </summary>
        Public ReadOnly Property S500ImpRata(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S500ImpRataColumn), dt760_138.S500ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Anno columns are stored as String, not as numbers. The setter passes Nothing or an
        ''' empty string through to SetField without any format check.
        ''' </summary>
        Public Property S501Anno() As String
            Get
                Return GetFieldString(Me(dt760_138.S501AnnoColumn), dt760_138.S501AnnoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_138.S501AnnoColumn), value, dt760_138.S501AnnoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter does not apply the allowed-code list, so a value already in the cell is
        ''' returned as is, even one outside the list.
        ''' </summary>
        Public Property S501Periodo() As Int16
            Get
                Return GetFieldShort(Me(dt760_138.S501PeriodoColumn), dt760_138.S501PeriodoColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' value.ToString is searched as a substring of the pipe-separated list. An Int16's
                ' text never contains a pipe, and the list holds only single digits between pipes,
                ' so only those exact digits match. For example, 5 gives "5" and is accepted, 1 is
                ' rejected, 10 gives "10", which never occurs, and -2 gives "-2", which never
                ' occurs either.
                If ("0|2|3|5|6|7").Contains(value.ToString) = False Then
                    ' A rejected value only shows a message box and then returns. No exception is
                    ' raised and the column keeps bridator previous value. A caller can detect the
                    ' rejection only by reading the property back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S501Periodo della tabella 760_138", value.ToString))
                Else
                    SetField(Of Int16)(Me(dt760_138.S501PeriodoColumn), value, dt760_138.S501PeriodoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property S501TotSpesa() As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S501TotSpesaColumn), dt760_138.S501TotSpesaColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(dt760_138.S501TotSpesaColumn), value, dt760_138.S501TotSpesaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S501TotSpesa(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S501TotSpesaColumn), dt760_138.S501TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S501SpesaMan() As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S501SpesaManColumn), dt760_138.S501SpesaManColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(dt760_138.S501SpesaManColumn), value, dt760_138.S501SpesaManColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S501SpesaMan(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S501SpesaManColumn), dt760_138.S501SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S501Perc codes (0, 2, 3, 4, 5) differ from those of S501Periodo, so 4 is accepted
        ''' here while 6 is rejected.
        ''' </summary>
        Public Property S501Perc() As Int16
            Get
                Return GetFieldShort(Me(dt760_138.S501PercColumn), dt760_138.S501PercColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' This uses the same substring test. MsgBox shows a modal dialog, so the setter
                ' does not return until the dialog is closed.
                If ("0|2|3|4|5").Contains(value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S501Perc della tabella 760_138", value.ToString))
                Else
                    SetField(Of Int16)(Me(dt760_138.S501PercColumn), value, dt760_138.S501PercColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The S501 group repeats the S500 pattern for Detraz, RateAnn, RataN and ImpRata, and also
        ''' has Anno, Periodo, TotSpesa, SpesaMan and Perc.
        ''' </summary>
        Public Property S501Detraz() As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S501DetrazColumn), dt760_138.S501DetrazColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(dt760_138.S501DetrazColumn), value, dt760_138.S501DetrazColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S501Detraz(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S501DetrazColumn), dt760_138.S501DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like the S500 counterparts, S501RateAnn and S501RataN take any Int16 without a code
        ''' check.
        ''' </summary>
        Public Property S501RateAnn() As Int16
            Get
                Return GetFieldShort(Me(dt760_138.S501RateAnnColumn), dt760_138.S501RateAnnColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Of Int16)(Me(dt760_138.S501RateAnnColumn), value, dt760_138.S501RateAnnColumn.ColumnName)
            End Set
        End Property

        Public Property S501RataN() As Int16
            Get
                Return GetFieldShort(Me(dt760_138.S501RataNColumn), dt760_138.S501RataNColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Of Int16)(Me(dt760_138.S501RataNColumn), value, dt760_138.S501RataNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The bolNegative overload below is the only read-only access to this cell besides the
        ''' plain getter.
        ''' </summary>
        Public Property S501ImpRata() As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S501ImpRataColumn), dt760_138.S501ImpRataColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(dt760_138.S501ImpRataColumn), value, dt760_138.S501ImpRataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S501ImpRata(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S501ImpRataColumn), dt760_138.S501ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This starts the S502 group, which has the same layout as the S501 group. Anno is a
        ''' String with no validation.
        ''' </summary>
        Public Property S502Anno() As String
            Get
                Return GetFieldString(Me(dt760_138.S502AnnoColumn), dt760_138.S502AnnoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_138.S502AnnoColumn), value, dt760_138.S502AnnoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored value without checking it against the list used by the
        ''' setter.
        ''' </summary>
        Public Property S502Periodo() As Int16
            Get
                Return GetFieldShort(Me(dt760_138.S502PeriodoColumn), dt760_138.S502PeriodoColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' S502Periodo accepts every digit from 0 to 7, so 1 and 4 pass here although
                ' S501Periodo rejects them.
                If ("0|1|2|3|4|5|6|7").Contains(value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S502Periodo della tabella 760_138", value.ToString))
                Else
                    SetField(Of Int16)(Me(dt760_138.S502PeriodoColumn), value, dt760_138.S502PeriodoColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an Int64 amount cell with a bolNegative read-only overload, mirroring
        ''' S501TotSpesa.
        ''' </summary>
        Public Property S502TotSpesa() As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S502TotSpesaColumn), dt760_138.S502TotSpesaColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(dt760_138.S502TotSpesaColumn), value, dt760_138.S502TotSpesaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S502TotSpesa(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S502TotSpesaColumn), dt760_138.S502TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This mirrors S501SpesaMan: there is no validation on set, and the overload reads the
        ''' same cell with the flag.
        ''' </summary>
        Public Property S502SpesaMan() As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S502SpesaManColumn), dt760_138.S502SpesaManColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(dt760_138.S502SpesaManColumn), value, dt760_138.S502SpesaManColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S502SpesaMan(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S502SpesaManColumn), dt760_138.S502SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter returns the cell unchecked. Only the setter enforces the code list.
        ''' </summary>
        Public Property S502Perc() As Int16
            Get
                Return GetFieldShort(Me(dt760_138.S502PercColumn), dt760_138.S502PercColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' S502Perc accepts 0 to 6. Unlike S502Periodo, 7 is rejected and leads to the
                ' message box instead of a write.
                If ("0|1|2|3|4|5|6").Contains(value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S502Perc della tabella 760_138", value.ToString))
                Else
                    SetField(Of Int16)(Me(dt760_138.S502PercColumn), value, dt760_138.S502PercColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' This has the same plain and bolNegative read pair as S500Detraz and S501Detraz, each
        ''' bound to its own column.
        ''' </summary>
        Public Property S502Detraz() As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S502DetrazColumn), dt760_138.S502DetrazColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(dt760_138.S502DetrazColumn), value, dt760_138.S502DetrazColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S502Detraz(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S502DetrazColumn), dt760_138.S502DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is an unchecked Int16, as in the other groups. Any value in range is written.
        ''' </summary>
        Public Property S502RateAnn() As Int16
            Get
                Return GetFieldShort(Me(dt760_138.S502RateAnnColumn), dt760_138.S502RateAnnColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Of Int16)(Me(dt760_138.S502RateAnnColumn), value, dt760_138.S502RateAnnColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S502RataN is written without checking it against S502RateAnn. No relation between the
        ''' two columns is enforced here.
        ''' </summary>
        Public Property S502RataN() As Int16
            Get
                Return GetFieldShort(Me(dt760_138.S502RataNColumn), dt760_138.S502RataNColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Of Int16)(Me(dt760_138.S502RataNColumn), value, dt760_138.S502RataNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is an Int64 amount. The overload below forwards bolNegative to GetFieldlong for the
        ''' same cell.
        ''' </summary>
        Public Property S502ImpRata() As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S502ImpRataColumn), dt760_138.S502ImpRataColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(dt760_138.S502ImpRataColumn), value, dt760_138.S502ImpRataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S502ImpRata(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S502ImpRataColumn), dt760_138.S502ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S503Anno is the last property of the row. It is a String with no validation, handled
        ''' like the earlier Anno columns.
        ''' </summary>
        Public Property S503Anno() As String
            Get
                Return GetFieldString(Me(dt760_138.S503AnnoColumn), dt760_138.S503AnnoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_138.S503AnnoColumn), value, dt760_138.S503AnnoColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
