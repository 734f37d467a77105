' Gives a data row of ds760_410 one String property for each column member of dt760_410 that it
' covers, in two groups whose names start with O10Opz and O11Rev. Each getter reads the cell
' through the row's indexer, keyed by the column object, and passes that raw value and the
' column's name to GetFieldString. Each setter reads the same cell first, then passes the old
' value, the new string and the column name to SetField. The properties share no state beyond the
' row itself and do not call one another, so they can be read or written in any order.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Xml.Serialization


Partial Public Class ds760_410
  Inherits DataSetBase

  Partial Public Class _760_410Row
    Inherits DataRowBase

    ''' <summary>
    ''' Me(column) is the DataRow indexer that takes a DataColumn; for an empty cell it returns
    ''' DBNull.Value rather than Nothing, so turning a null cell into a string is left to
    ''' GetFieldString and is not done in this getter.
    ''' </summary>
    Public Property O10OpzPt() As String
      Get
        ' The column object selects the cell, and its ColumnName is passed as a separate argument.
        ' Both come from the same member, so if that member's ColumnName changes, this code passes
        ' the new name with no edit here.
        Return GetFieldString(Me(dt760_410.O10OpzPtColumn), dt760_410.O10OpzPtColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' The setter reads the cell before it writes, so SetField receives the current value, then
        ' the new one, then the column name. Keep that argument order when adding a property,
        ' because the first two arguments are easy to swap by mistake.
        SetField(Me(dt760_410.O10OpzPtColumn), Value, dt760_410.O10OpzPtColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Each O10Opz property is bound to the column member with the same suffix. That pairing rests
    ''' only on matching names, and nothing in this code checks it.
    ''' </summary>
    Public Property O10OpzSm() As String
      Get
        Return GetFieldString(Me(dt760_410.O10OpzSmColumn), dt760_410.O10OpzSmColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_410.O10OpzSmColumn), Value, dt760_410.O10OpzSmColumn.ColumnName)
      End Set
    End Property
    Public Property O10OpzAt() As String
      Get
        ' The indexer is called without a DataRowVersion, so the default version applies: the
        ' proposed value during an edit, the current value otherwise. The original value is not
        ' read by these properties.
        Return GetFieldString(Me(dt760_410.O10OpzAtColumn), dt760_410.O10OpzAtColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_410.O10OpzAtColumn), Value, dt760_410.O10OpzAtColumn.ColumnName)
      End Set
    End Property
    Public Property O10OpzFi() As String
      Get
        Return GetFieldString(Me(dt760_410.O10OpzFiColumn), dt760_410.O10OpzFiColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_410.O10OpzFiColumn), Value, dt760_410.O10OpzFiColumn.ColumnName)
      End Set
    End Property
    Public Property O10OpzSe() As String
      Get
        Return GetFieldString(Me(dt760_410.O10OpzSeColumn), dt760_410.O10OpzSeColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_410.O10OpzSeColumn), Value, dt760_410.O10OpzSeColumn.ColumnName)
      End Set
    End Property
    Public Property O10OpzCy() As String
      Get
        Return GetFieldString(Me(dt760_410.O10OpzCyColumn), dt760_410.O10OpzCyColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_410.O10OpzCyColumn), Value, dt760_410.O10OpzCyColumn.ColumnName)
      End Set
    End Property
    Public Property O10OpzEe() As String
      Get
        Return GetFieldString(Me(dt760_410.O10OpzEeColumn), dt760_410.O10OpzEeColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_410.O10OpzEeColumn), Value, dt760_410.O10OpzEeColumn.ColumnName)
      End Set
    End Property
    Public Property O10OpzLv() As String
      Get
        Return GetFieldString(Me(dt760_410.O10OpzLvColumn), dt760_410.O10OpzLvColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_410.O10OpzLvColumn), Value, dt760_410.O10OpzLvColumn.ColumnName)
      End Set
    End Property
    Public Property O10OpzLt() As String
      Get
        Return GetFieldString(Me(dt760_410.O10OpzLtColumn), dt760_410.O10OpzLtColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_410.O10OpzLtColumn), Value, dt760_410.O10OpzLtColumn.ColumnName)
      End Set
    End Property
    Public Property O10OpzMt() As String
      Get
        Return GetFieldString(Me(dt760_410.O10OpzMtColumn), dt760_410.O10OpzMtColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_410.O10OpzMtColumn), Value, dt760_410.O10OpzMtColumn.ColumnName)
      End Set
    End Property
    Public Property O10OpzPl() As String
      Get
        Return GetFieldString(Me(dt760_410.O10OpzPlColumn), dt760_410.O10OpzPlColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_410.O10OpzPlColumn), Value, dt760_410.O10OpzPlColumn.ColumnName)
      End Set
    End Property
    Public Property O10OpzCz() As String
      Get
        Return GetFieldString(Me(dt760_410.O10OpzCzColumn), dt760_410.O10OpzCzColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_410.O10OpzCzColumn), Value, dt760_410.O10OpzCzColumn.ColumnName)
      End Set
    End Property
    Public Property O10OpzSk() As String
      Get
        Return GetFieldString(Me(dt760_410.O10OpzSkColumn), dt760_410.O10OpzSkColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_410.O10OpzSkColumn), Value, dt760_410.O10OpzSkColumn.ColumnName)
      End Set
    End Property
    Public Property O10OpzSi() As String
      Get
        Return GetFieldString(Me(dt760_410.O10OpzSiColumn), dt760_410.O10OpzSiColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_410.O10OpzSiColumn), Value, dt760_410.O10OpzSiColumn.ColumnName)
      End Set
    End Property
    Public Property O10OpzHu() As String
      Get
        Return GetFieldString(Me(dt760_410.O10OpzHuColumn), dt760_410.O10OpzHuColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_410.O10OpzHuColumn), Value, dt760_410.O10OpzHuColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Visual Basic identifiers ignore case, so the upper-case suffixes BG, RO and HR are the same
    ''' names as Bg, Ro and Hr. A new property named O10OpzBg would clash with this one at compile
    ''' time.
    ''' </summary>
    Public Property O10OpzBG() As String
      Get
        Return GetFieldString(Me(dt760_410.O10OpzBGColumn), dt760_410.O10OpzBGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_410.O10OpzBGColumn), Value, dt760_410.O10OpzBGColumn.ColumnName)
      End Set
    End Property
    Public Property O10OpzRO() As String
      Get
        Return GetFieldString(Me(dt760_410.O10OpzROColumn), dt760_410.O10OpzROColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_410.O10OpzROColumn), Value, dt760_410.O10OpzROColumn.ColumnName)
      End Set
    End Property
    Public Property O10OpzHR() As String
      Get
        Return GetFieldString(Me(dt760_410.O10OpzHRColumn), dt760_410.O10OpzHRColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_410.O10OpzHRColumn), Value, dt760_410.O10OpzHRColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' The O11Rev group uses the same read and write pattern as the O10Opz group above; only the
    ''' column objects differ. Both groups contain the suffixes Pt and Sm, and each of those
    ''' properties is bound to bridator own column. Every property names bridator column three times, so a
    ''' property copied from one group to the other must have all three references changed, or it
    ''' will read or write the other group's column.
    ''' </summary>
    Public Property O11RevBe() As String
      Get
        ' On a row that has been deleted, reading the current version through the indexer throws
        ' before GetFieldString runs. The setter fails the same way, because it reads the cell
        ' first.
        Return GetFieldString(Me(dt760_410.O11RevBeColumn), dt760_410.O11RevBeColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_410.O11RevBeColumn), Value, dt760_410.O11RevBeColumn.ColumnName)
      End Set
    End Property
    Public Property O11RevDe() As String
      Get
        Return GetFieldString(Me(dt760_410.O11RevDeColumn), dt760_410.O11RevDeColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_410.O11RevDeColumn), Value, dt760_410.O11RevDeColumn.ColumnName)
      End Set
    End Property
    Public Property O11RevDk() As String
      Get
        Return GetFieldString(Me(dt760_410.O11RevDkColumn), dt760_410.O11RevDkColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_410.O11RevDkColumn), Value, dt760_410.O11RevDkColumn.ColumnName)
      End Set
    End Property
    Public Property O11RevEl() As String
      Get
        Return GetFieldString(Me(dt760_410.O11RevElColumn), dt760_410.O11RevElColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_410.O11RevElColumn), Value, dt760_410.O11RevElColumn.ColumnName)
      End Set
    End Property
    Public Property O11RevEs() As String
      Get
        Return GetFieldString(Me(dt760_410.O11RevEsColumn), dt760_410.O11RevEsColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_410.O11RevEsColumn), Value, dt760_410.O11RevEsColumn.ColumnName)
      End Set
    End Property
    Public Property O11RevFr() As String
      Get
        Return GetFieldString(Me(dt760_410.O11RevFrColumn), dt760_410.O11RevFrColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_410.O11RevFrColumn), Value, dt760_410.O11RevFrColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Xi, like every other suffix here, has no lookup or translation; the property forwards
    ''' directly to the column member with the same suffix.
    ''' </summary>
    Public Property O11RevXi() As String
      Get
        Return GetFieldString(Me(dt760_410.O11RevXiColumn), dt760_410.O11RevXiColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_410.O11RevXiColumn), Value, dt760_410.O11RevXiColumn.ColumnName)
      End Set
    End Property
    Public Property O11RevIe() As String
      Get
        Return GetFieldString(Me(dt760_410.O11RevIeColumn), dt760_410.O11RevIeColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_410.O11RevIeColumn), Value, dt760_410.O11RevIeColumn.ColumnName)
      End Set
    End Property
    Public Property O11RevLu() As String
      Get
        Return GetFieldString(Me(dt760_410.O11RevLuColumn), dt760_410.O11RevLuColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_410.O11RevLuColumn), Value, dt760_410.O11RevLuColumn.ColumnName)
      End Set
    End Property
    Public Property O11RevNl() As String
      Get
        Return GetFieldString(Me(dt760_410.O11RevNlColumn), dt760_410.O11RevNlColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_410.O11RevNlColumn), Value, dt760_410.O11RevNlColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' O10OpzPtColumn also exists, so mistyping the prefix in any of the three references here
    ''' still compiles; only the data landing in the wrong column shows the slip.
    ''' </summary>
    Public Property O11RevPt() As String
      Get
        Return GetFieldString(Me(dt760_410.O11RevPtColumn), dt760_410.O11RevPtColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_410.O11RevPtColumn), Value, dt760_410.O11RevPtColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Any column of dt760_410 without a property of this shape is reachable only through the row's
    ''' indexer. Adding an accessor means copying this pattern with all three references changed.
    ''' </summary>
    Public Property O11RevSm() As String
      Get
        Return GetFieldString(Me(dt760_410.O11RevSmColumn), dt760_410.O11RevSmColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_410.O11RevSmColumn), Value, dt760_410.O11RevSmColumn.ColumnName)
      End Set
    End Property
  End Class

End Class
