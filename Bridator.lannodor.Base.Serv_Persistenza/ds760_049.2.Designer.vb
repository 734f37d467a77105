Partial Public Class ds760_049
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_049Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property IR26 As Int64
            Get
                Return GetFieldlong(Me(dt760_049.IR26Column), dt760_049.IR26Column.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me(dt760_049.IR26Column), value, dt760_049.IR26Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IR26(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_049.IR26Column), dt760_049.IR26Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CodReg As String
            Get
                Return GetFieldString(Me(dt760_049.CodRegColumn), dt760_049.CodRegColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_049.CodRegColumn), value, dt760_049.CodRegColumn.ColumnName)
            End Set
        End Property
        Public Property Regione As String
            Get
                Return GetFieldString(Me(dt760_049.RegioneColumn), dt760_049.RegioneColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_049.RegioneColumn), value, dt760_049.RegioneColumn.ColumnName)
            End Set
        End Property
        Public Property IrapDaVers As Int64
            Get
                Return GetFieldlong(Me(dt760_049.IrapDaVersColumn), dt760_049.IrapDaVersColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me(dt760_049.IrapDaVersColumn), value, dt760_049.IrapDaVersColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IrapDaVers(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_049.IrapDaVersColumn), dt760_049.IrapDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IR27 As Int64
            Get
                Return GetFieldlong(Me(dt760_049.IR27Column), dt760_049.IR27Column.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me(dt760_049.IR27Column), value, dt760_049.IR27Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IR27(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_049.IR27Column), dt760_049.IR27Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IR28c1 As Int64
            Get
                Return GetFieldlong(Me(dt760_049.IR28c1Column), dt760_049.IR28c1Column.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me(dt760_049.IR28c1Column), value, dt760_049.IR28c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IR28c1(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_049.IR28c1Column), dt760_049.IR28c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IR28c2EccZFU As Int64
            Get
                Return GetFieldlong(Me(dt760_049.IR28c2EccZFUColumn), dt760_049.IR28c2EccZFUColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me(dt760_049.IR28c2EccZFUColumn), value, dt760_049.IR28c2EccZFUColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IR28c2EccZFU(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_049.IR28c2EccZFUColumn), dt760_049.IR28c2EccZFUColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IR28 As Int64
            Get
                Return GetFieldlong(Me(dt760_049.IR28Column), dt760_049.IR28Column.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me(dt760_049.IR28Column), value, dt760_049.IR28Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IR28(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_049.IR28Column), dt760_049.IR28Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IR29 As Int64
            Get
                Return GetFieldlong(Me(dt760_049.IR29Column), dt760_049.IR29Column.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me(dt760_049.IR29Column), value, dt760_049.IR29Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IR29(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_049.IR29Column), dt760_049.IR29Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IR30 As Int64
            Get
                Return GetFieldlong(Me(dt760_049.IR30Column), dt760_049.IR30Column.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me(dt760_049.IR30Column), value, dt760_049.IR30Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IR30(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_049.IR30Column), dt760_049.IR30Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IR31 As Int64
            Get
                Return GetFieldlong(Me(dt760_049.IR31Column), dt760_049.IR31Column.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me(dt760_049.IR31Column), value, dt760_049.IR31Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IR31(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_049.IR31Column), dt760_049.IR31Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IS33Opzione As String
            Get
                Return GetFieldString(Me(dt760_049.IS33OpzioneColumn), dt760_049.IS33OpzioneColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_049.IS33OpzioneColumn), value, dt760_049.IS33OpzioneColumn.ColumnName)
            End Set
        End Property
        Public Property IS33Revoca As String
            Get
                Return GetFieldString(Me(dt760_049.IS33RevocaColumn), dt760_049.IS33RevocaColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_049.IS33RevocaColumn), value, dt760_049.IS33RevocaColumn.ColumnName)
            End Set
        End Property
        Public Property IS34Opzione As String
            Get
                Return GetFieldString(Me(dt760_049.IS34OpzioneColumn), dt760_049.IS34OpzioneColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_049.IS34OpzioneColumn), value, dt760_049.IS34OpzioneColumn.ColumnName)
            End Set
        End Property
        Public Property IS34Revoca As String
            Get
                Return GetFieldString(Me(dt760_049.IS34RevocaColumn), dt760_049.IS34RevocaColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_049.IS34RevocaColumn), value, dt760_049.IS34RevocaColumn.ColumnName)
            End Set
        End Property
        Public Property IS36Sez1 As Int16
            Get
                Return GetFieldShort(Me(dt760_049.IS36Sez1Column), dt760_049.IS36Sez1Column.ColumnName)
            End Get
            Set(value As Int16)
                If Not "0|1|2|3".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna IS36Sez1 della tabella 760_049", value.ToString), MsgBoxStyle.OkOnly)
                Else
                    SetField(Me(dt760_049.IS36Sez1Column), value, dt760_049.IS36Sez1Column.ColumnName)
                End If
            End Set
        End Property
        Public Property IS36Cod1 As String
            Get
                Return GetFieldString(Me(dt760_049.IS36Cod1Column), dt760_049.IS36Cod1Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_049.IS36Cod1Column), value, dt760_049.IS36Cod1Column.ColumnName)
            End Set
        End Property
        Public Property IS36Sez2 As Int16
            Get
                Return GetFieldShort(Me(dt760_049.IS36Sez2Column), dt760_049.IS36Sez2Column.ColumnName)
            End Get
            Set(value As Int16)
                If Not "0|1|2|3".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna IS36Sez2 della tabella 760_049", value.ToString), MsgBoxStyle.OkOnly)
                Else
                    SetField(Me(dt760_049.IS36Sez2Column), value, dt760_049.IS36Sez2Column.ColumnName)
                End If
            End Set
        End Property
        Public Property IS36Cod2 As String
            Get
                Return GetFieldString(Me(dt760_049.IS36Cod2Column), dt760_049.IS36Cod2Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_049.IS36Cod2Column), value, dt760_049.IS36Cod2Column.ColumnName)
            End Set
        End Property
        Public Property IS36Sez3 As Int16
            Get
                Return GetFieldShort(Me(dt760_049.IS36Sez3Column), dt760_049.IS36Sez3Column.ColumnName)
            End Get
            Set(value As Int16)
                If Not "0|1|2|3".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna IS36Sez3 della tabella 760_049", value.ToString), MsgBoxStyle.OkOnly)
                Else
                    SetField(Me(dt760_049.IS36Sez3Column), value, dt760_049.IS36Sez3Column.ColumnName)
                End If
            End Set
        End Property
        Public Property IS36Cod3 As String
            Get
                Return GetFieldString(Me(dt760_049.IS36Cod3Column), dt760_049.IS36Cod3Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_049.IS36Cod3Column), value, dt760_049.IS36Cod3Column.ColumnName)
            End Set
        End Property
        Public Property IS36Sez4 As Int16
            Get
                Return GetFieldShort(Me(dt760_049.IS36Sez4Column), dt760_049.IS36Sez4Column.ColumnName)
            End Get
            Set(value As Int16)
                If Not "0|1|2|3".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna IS36Sez4 della tabella 760_049", value.ToString), MsgBoxStyle.OkOnly)
                Else
                    SetField(Me(dt760_049.IS36Sez4Column), value, dt760_049.IS36Sez4Column.ColumnName)
                End If
            End Set
        End Property
        Public Property IS36Cod4 As String
            Get
                Return GetFieldString(Me(dt760_049.IS36Cod4Column), dt760_049.IS36Cod4Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_049.IS36Cod4Column), value, dt760_049.IS36Cod4Column.ColumnName)
            End Set
        End Property
        Public Property IS36Sez5 As Int16
            Get
                Return GetFieldShort(Me(dt760_049.IS36Sez5Column), dt760_049.IS36Sez5Column.ColumnName)
            End Get
            Set(value As Int16)
                If Not "0|1|2|3".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna IS36Sez5 della tabella 760_049", value.ToString), MsgBoxStyle.OkOnly)
                Else
                    SetField(Me(dt760_049.IS36Sez5Column), value, dt760_049.IS36Sez5Column.ColumnName)
                End If
            End Set
        End Property

    End Class

End Class
