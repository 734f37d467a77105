' Extends the typed BIL_001 row with three column-backed properties and five methods that return
' its child rows in BIL_005, BIL_006, BIL_008, BIL_088 and BIL_301 through named relations. Each
' property passes the column's current value and the column name to the base-class helpers
' GetFieldString, GetFieldShort or SetField, and each child lookup casts the base GetChildRows
' result to the typed row array.
Partial Public Class dsTraBIL_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_001Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property EMailPresDel() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_001.EMailPresDelColumn), Me.dtBIL_001.EMailPresDelColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(Me.dtBIL_001.EMailPresDelColumn), value, Me.dtBIL_001.EMailPresDelColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The value is held as Int16, so only values from -32768 to 32767 fit.
        ''' </summary>
        Public Property InsManProf() As Global.System.Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dtBIL_001.InsManProfColumn), Me.dtBIL_001.InsManProfColumn.ColumnName)
            End Get
            Set(value As Global.System.Int16)
                MyBase.SetField(Me(Me.dtBIL_001.InsManProfColumn), value, Me.dtBIL_001.InsManProfColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The date is held as a string, so any parsing or formatting is up to the caller.
        ''' </summary>
        Public Property DataUltimoPeriodo() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_001.DataUltimoPeriodoColumn), Me.dtBIL_001.DataUltimoPeriodoColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(Me.dtBIL_001.DataUltimoPeriodoColumn), value, Me.dtBIL_001.DataUltimoPeriodoColumn.ColumnName)
            End Set
        End Property

        Public Function GetBIL_005Rows() As _BIL_005Row()
            ' The relation is found by name, and DirectCast works only if the returned array
            ' really is a _BIL_005Row array.
            Return DirectCast(MyBase.GetChildRows(Me.Table.ChildRelations("BIL_001BIL_005")), _BIL_005Row())
        End Function

        Public Function GetBIL_006Rows() As _BIL_006Row()
            Return DirectCast(MyBase.GetChildRows(Me.Table.ChildRelations("BIL_001BIL_006")), _BIL_006Row())
        End Function

        Public Function GetBIL_008Rows() As _BIL_008Row()
            Return DirectCast(MyBase.GetChildRows(Me.Table.ChildRelations("BIL_001BIL_008")), _BIL_008Row())
        End Function

        Public Function GetBIL_088Rows() As _BIL_088Row()
            Return DirectCast(MyBase.GetChildRows(Me.Table.ChildRelations("BIL_001BIL_088")), _BIL_088Row())
        End Function

        Public Function GetBIL_301Rows() As _BIL_301Row()
            ' The same name lookup and typed-array cast apply here for BIL_301.
            Return DirectCast(MyBase.GetChildRows(Me.Table.ChildRelations("BIL_001BIL_301")), _BIL_301Row())
        End Function

    End Class

End Class
