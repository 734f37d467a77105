' Gives typed access to the columns of one row of table 760_191. Each property reads or writes a
' single column of that row. Getters pass the cell, read through the row's column indexer,
' together with the column's name to a typed GetField helper inherited from DataRowBase; setters
' pass the value and the same cell and name to SetField. The four Aliquota setters check the value
' against the allowed combo codes first. On a mismatch they show a message box and leave the
' column as it was. The properties share nothing but the row itself and the column objects taken
' from dt760_191.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data.SqlClient


Partial Public Class ds760_191
    Inherits DataSetBase

#Region "Metodi di accesso alle colonne (route get e set su DataRow)"
    Partial Public Class _760_191Row
        Inherits DataRowBase

        ''' <summary>
        ''' The NoConvRate columns S508 to S512 are read and written as plain strings, and their
        ''' setters apply no check on the content.
        ''' </summary>
        Public Property S508NoConvRate() As String
            Get
                Return GetFieldString(Me(dt760_191.S508NoConvRateColumn), dt760_191.S508NoConvRateColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_191.S508NoConvRateColumn), value, dt760_191.S508NoConvRateColumn.ColumnName)
            End Set
        End Property

        Public Property S509NoConvRate() As String
            Get
                Return GetFieldString(Me(dt760_191.S509NoConvRateColumn), dt760_191.S509NoConvRateColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_191.S509NoConvRateColumn), value, dt760_191.S509NoConvRateColumn.ColumnName)
            End Set
        End Property

        Public Property S510NoConvRate() As String
            Get
                Return GetFieldString(Me(dt760_191.S510NoConvRateColumn), dt760_191.S510NoConvRateColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_191.S510NoConvRateColumn), value, dt760_191.S510NoConvRateColumn.ColumnName)
            End Set
        End Property

        Public Property S511NoConvRate() As String
            Get
                Return GetFieldString(Me(dt760_191.S511NoConvRateColumn), dt760_191.S511NoConvRateColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_191.S511NoConvRateColumn), value, dt760_191.S511NoConvRateColumn.ColumnName)
            End Set
        End Property

        Public Property S512NoConvRate() As String
            Get
                Return GetFieldString(Me(dt760_191.S512NoConvRateColumn), dt760_191.S512NoConvRateColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_191.S512NoConvRateColumn), value, dt760_191.S512NoConvRateColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Aliquota columns hold Short combo codes. Only the setter checks the range, so the getter
        ''' returns whatever GetFieldShort yields for the stored cell.
        ''' </summary>
        Public Property S509Aliquota() As Short
            Get
                Return GetFieldShort(Me(dt760_191.S509AliquotaColumn), dt760_191.S509AliquotaColumn.ColumnName)
            End Get
            Set(value As Short)
                ' Contains is a substring test on the text "0|1|2", so a value passes only when
                ' its decimal text appears in it. That is true for 0, 1 and 2. For 12 it is false,
                ' because a pipe separates the 1 and the 2, and it is also false for 3 and -1.
                If Not "0|1|2".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S509Aliquota della tabella 760_191", value.ToString()))
                    ' Returning here skips SetField, so a rejected value keeps the previous column
                    ' content, and the caller gets no exception, only the modal message.
                    Return
                End If
                SetField(Me(dt760_191.S509AliquotaColumn), value, dt760_191.S509AliquotaColumn.ColumnName)
            End Set
        End Property

        Public Property S510Aliquota() As Short
            Get
                Return GetFieldShort(Me(dt760_191.S510AliquotaColumn), dt760_191.S510AliquotaColumn.ColumnName)
            End Get
            Set(value As Short)
                ' This uses the same 0|1|2 guard as S509Aliquota; only the column named in the
                ' message differs.
                If Not "0|1|2".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S510Aliquota della tabella 760_191", value.ToString()))
                    Return
                End If
                SetField(Me(dt760_191.S510AliquotaColumn), value, dt760_191.S510AliquotaColumn.ColumnName)
            End Set
        End Property

        Public Property S511Aliquota() As Short
            Get
                Return GetFieldShort(Me(dt760_191.S511AliquotaColumn), dt760_191.S511AliquotaColumn.ColumnName)
            End Get
            Set(value As Short)
                ' The guard is the same as for S509Aliquota; a rejected value leaves S511Aliquota
                ' unchanged.
                If Not "0|1|2".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S511Aliquota della tabella 760_191", value.ToString()))
                    Return
                End If
                SetField(Me(dt760_191.S511AliquotaColumn), value, dt760_191.S511AliquotaColumn.ColumnName)
            End Set
        End Property

        Public Property S512Aliquota() As Short
            Get
                Return GetFieldShort(Me(dt760_191.S512AliquotaColumn), dt760_191.S512AliquotaColumn.ColumnName)
            End Get
            Set(value As Short)
                ' The guard is the same as for S509Aliquota; a rejected value leaves S512Aliquota
                ' unchanged.
                If Not "0|1|2".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S512Aliquota della tabella 760_191", value.ToString()))
                    Return
                End If
                SetField(Me(dt760_191.S512AliquotaColumn), value, dt760_191.S512AliquotaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Sys_ columns are written without any validation; Sys_NumArc goes through the string
        ''' helper like the NoConvRate columns.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_191.Sys_NumArcColumn), dt760_191.Sys_NumArcColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_191.Sys_NumArcColumn), value, dt760_191.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_Identity is read through the integer helper, and its setter writes any Integer
        ''' unchecked.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_191.Sys_IdentityColumn), dt760_191.Sys_IdentityColumn.ColumnName)
            End Get
            Set(value As Integer)
                SetField(Me(dt760_191.Sys_IdentityColumn), value, dt760_191.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic uses the same integer getter and unchecked setter as Sys_Identity.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_191.Sys_NumDicColumn), dt760_191.Sys_NumDicColumn.ColumnName)
            End Get
            Set(value As Integer)
                SetField(Me(dt760_191.Sys_NumDicColumn), value, dt760_191.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region

End Class
