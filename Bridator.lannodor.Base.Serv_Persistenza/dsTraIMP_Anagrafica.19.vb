' Typed properties for the rows of table IMP_088 in the dsTraIMP_Anagrafica data set, each reading
' or writing exactly one column. Every getter takes the cell from Me.Item and the column's name
' and hands both to a base-row helper, GetFieldShort or GetFieldString. Every setter hands the
' current cell, the new value and the name to SetField, so conversion and storage rules live in
' DataRowBase rather than here. All column objects come from dtIMP_088, so every property depends
' on it. Only the ConsideraVersato setter adds its own rule, refusing any value other than 0 or 1
' before SetField is reached.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Anagrafica
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _IMP_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The sixteen StatoMessaggi properties, from here down to StatoMessaggiACE, share one
        ''' shape and differ only in the column they address. A new one should copy this pattern and
        ''' point both the Me.Item lookup and the ColumnName argument at the same column.
        ''' </summary>
        Public Property StatoMessaggiUTP() As Short
            Get
                ' Me.Item returns the cell as an untyped Object. Turning it into a Short, and
                ' whatever happens when the cell holds DBNull, is left entirely to GetFieldShort;
                ' the column name is passed alongside the value.
                Return MyBase.GetFieldShort(Me.Item(dtIMP_088.StatoMessaggiUTPColumn), dtIMP_088.StatoMessaggiUTPColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' No range check happens in this setter, so any Short reaches SetField. The column
                ' object and the column name must stay matched, otherwise the helper receives one
                ' field's cell labelled with another field's name.
                MyBase.SetField(Me.Item(dtIMP_088.StatoMessaggiUTPColumn), Value, dtIMP_088.StatoMessaggiUTPColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiPER() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(dtIMP_088.StatoMessaggiPERColumn), dtIMP_088.StatoMessaggiPERColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me.Item(dtIMP_088.StatoMessaggiPERColumn), Value, dtIMP_088.StatoMessaggiPERColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiSOC() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(dtIMP_088.StatoMessaggiSOCColumn), dtIMP_088.StatoMessaggiSOCColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me.Item(dtIMP_088.StatoMessaggiSOCColumn), Value, dtIMP_088.StatoMessaggiSOCColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiRS() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(dtIMP_088.StatoMessaggiRSColumn), dtIMP_088.StatoMessaggiRSColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me.Item(dtIMP_088.StatoMessaggiRSColumn), Value, dtIMP_088.StatoMessaggiRSColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiRIE() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(dtIMP_088.StatoMessaggiRIEColumn), dtIMP_088.StatoMessaggiRIEColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me.Item(dtIMP_088.StatoMessaggiRIEColumn), Value, dtIMP_088.StatoMessaggiRIEColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiRIV() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(dtIMP_088.StatoMessaggiRIVColumn), dtIMP_088.StatoMessaggiRIVColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me.Item(dtIMP_088.StatoMessaggiRIVColumn), Value, dtIMP_088.StatoMessaggiRIVColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiCE() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(dtIMP_088.StatoMessaggiCEColumn), dtIMP_088.StatoMessaggiCEColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me.Item(dtIMP_088.StatoMessaggiCEColumn), Value, dtIMP_088.StatoMessaggiCEColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiRL() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(dtIMP_088.StatoMessaggiRLColumn), dtIMP_088.StatoMessaggiRLColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me.Item(dtIMP_088.StatoMessaggiRLColumn), Value, dtIMP_088.StatoMessaggiRLColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiIRA() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(dtIMP_088.StatoMessaggiIRAColumn), dtIMP_088.StatoMessaggiIRAColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me.Item(dtIMP_088.StatoMessaggiIRAColumn), Value, dtIMP_088.StatoMessaggiIRAColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiRK() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(dtIMP_088.StatoMessaggiRKColumn), dtIMP_088.StatoMessaggiRKColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me.Item(dtIMP_088.StatoMessaggiRKColumn), Value, dtIMP_088.StatoMessaggiRKColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiRJ() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(dtIMP_088.StatoMessaggiRJColumn), dtIMP_088.StatoMessaggiRJColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me.Item(dtIMP_088.StatoMessaggiRJColumn), Value, dtIMP_088.StatoMessaggiRJColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiTR() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(dtIMP_088.StatoMessaggiTRColumn), dtIMP_088.StatoMessaggiTRColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me.Item(dtIMP_088.StatoMessaggiTRColumn), Value, dtIMP_088.StatoMessaggiTRColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiRU() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(dtIMP_088.StatoMessaggiRUColumn), dtIMP_088.StatoMessaggiRUColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me.Item(dtIMP_088.StatoMessaggiRUColumn), Value, dtIMP_088.StatoMessaggiRUColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiRH() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(dtIMP_088.StatoMessaggiRHColumn), dtIMP_088.StatoMessaggiRHColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me.Item(dtIMP_088.StatoMessaggiRHColumn), Value, dtIMP_088.StatoMessaggiRHColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiRT() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(dtIMP_088.StatoMessaggiRTColumn), dtIMP_088.StatoMessaggiRTColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me.Item(dtIMP_088.StatoMessaggiRTColumn), Value, dtIMP_088.StatoMessaggiRTColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the last of the status group. Like the others, it applies no limits of its own,
        ''' so any Short the caller supplies, negative or zero, is passed through.
        ''' </summary>
        Public Property StatoMessaggiACE() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(dtIMP_088.StatoMessaggiACEColumn), dtIMP_088.StatoMessaggiACEColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me.Item(dtIMP_088.StatoMessaggiACEColumn), Value, dtIMP_088.StatoMessaggiACEColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The change date is kept as text. This row does not parse or check bridator format, so any
        ''' string, including an empty one, is stored unchanged. The same holds for the time below.
        ''' </summary>
        Public Property DatVarImpCaFi() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dtIMP_088.DatVarImpCaFiColumn), dtIMP_088.DatVarImpCaFiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dtIMP_088.DatVarImpCaFiColumn), Value, dtIMP_088.DatVarImpCaFiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Date and time sit in two separate columns, and nothing in the row keeps them in step. A
        ''' caller that changes the date must also set the time itself if the pair is meant to
        ''' agree.
        ''' </summary>
        Public Property OraVarImpCaFi() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dtIMP_088.OraVarImpCaFiColumn), dtIMP_088.OraVarImpCaFiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dtIMP_088.OraVarImpCaFiColumn), Value, dtIMP_088.OraVarImpCaFiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Yes, No and UnNec checklist values are three independent text columns. The row does
        ''' not make them mutually exclusive, so setting one leaves the other two as they were.
        ''' </summary>
        Public Property ChkLst_ImpCaFiYes() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dtIMP_088.ChkLst_ImpCaFiYesColumn), dtIMP_088.ChkLst_ImpCaFiYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dtIMP_088.ChkLst_ImpCaFiYesColumn), Value, dtIMP_088.ChkLst_ImpCaFiYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ImpCaFiNo() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dtIMP_088.ChkLst_ImpCaFiNoColumn), dtIMP_088.ChkLst_ImpCaFiNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dtIMP_088.ChkLst_ImpCaFiNoColumn), Value, dtIMP_088.ChkLst_ImpCaFiNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ImpCaFiUnNec() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dtIMP_088.ChkLst_ImpCaFiUnNecColumn), dtIMP_088.ChkLst_ImpCaFiUnNecColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dtIMP_088.ChkLst_ImpCaFiUnNecColumn), Value, dtIMP_088.ChkLst_ImpCaFiUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ImpCasFiscEseguito and DichDaRedditi are plain text fields. Whatever string the caller
        ''' gives goes straight to SetField, with no validation or trimming in this row.
        ''' </summary>
        Public Property ImpCasFiscEseguito() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dtIMP_088.ImpCasFiscEseguitoColumn), dtIMP_088.ImpCasFiscEseguitoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dtIMP_088.ImpCasFiscEseguitoColumn), Value, dtIMP_088.ImpCasFiscEseguitoColumn.ColumnName)
            End Set
        End Property

        Public Property DichDaRedditi() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dtIMP_088.DichDaRedditiColumn), dtIMP_088.DichDaRedditiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dtIMP_088.DichDaRedditiColumn), Value, dtIMP_088.DichDaRedditiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ConsideraVersato is a Short like the status fields, but its setter is the only one in
        ''' this class that filters input before storing it.
        ''' </summary>
        Public Property ConsideraVersato() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(dtIMP_088.ConsideraVersatoColumn), dtIMP_088.ConsideraVersatoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The test is a substring match on the literal "0|1", not a comparison against a
                ' list of items. Value 1 becomes "1", which is found, so it is stored. Value 2
                ' becomes "2", which is not found, so it is refused. Value 10 becomes "10" and is
                ' refused too, because that text never appears in "0|1"; -1 is refused the same
                ' way. To allow another value, edit both this literal and the message text, and
                ' keep in mind that any value whose text appears inside the literal will pass.
                If ("0|1".Contains(Value.ToString())) = False Then
                    ' A rejected value shows a modal message box naming the value and the column,
                    ' then leaves without writing. The column keeps bridator previous value, and the
                    ' caller gets no exception or return code to detect the refusal.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ConsideraVersato della tabella IMP_088", Value.ToString()))
                    ' Exit Property is what actually stops the write. Without it, execution would
                    ' fall through to SetField after the message and store the refused value
                    ' anyway.
                    Exit Property
                End If
                ' Only 0 and 1 reach this point, so the column can hold a different value only if
                ' it was written some other way than through this setter.
                MyBase.SetField(Me.Item(dtIMP_088.ConsideraVersatoColumn), Value, dtIMP_088.ConsideraVersatoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Any Short is accepted here. Only ConsideraVersato restricts bridator values.
        ''' </summary>
        Public Property TipoBilancio() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(dtIMP_088.TipoBilancioColumn), dtIMP_088.TipoBilancioColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me.Item(dtIMP_088.TipoBilancioColumn), Value, dtIMP_088.TipoBilancioColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumArc is read and written as an ordinary string like the other text columns. The
        ''' row places no format, length or uniqueness rule on it, leaving any such checks to
        ''' SetField or to callers.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dtIMP_088.Sys_NumArcColumn), dtIMP_088.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dtIMP_088.Sys_NumArcColumn), Value, dtIMP_088.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
