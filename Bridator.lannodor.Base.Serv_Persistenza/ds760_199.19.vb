' Exposes the cells of one row of the dt760_199 table as typed properties. Every read goes through
' a base helper (GetFieldShort, GetFieldlong or GetFieldString), and every write goes through
' SetField. Each call hands the helper the cell taken with Me(column) together with that column's
' name, so the row keeps no state of its own beyond the DataRow. The columns form an S78 group, an
' S79 group and two parallel S500 and S501 groups that repeat the same eight fields with the same
' types. Each Long column has a read-write property paired with a read-only overload taking a
' Boolean, while Short and String columns have only the read-write form.
Imports System

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_199

  Inherits DataSetBase

  Partial Public Class _760_199Row

    Inherits DataRowBase

#Region " Definizione campi della riga "

    ''' <summary>
    ''' The getter does no conversion itself: the raw cell object goes straight to GetFieldShort, so
    ''' how an empty or DBNull cell reads back as a Short is decided entirely by that helper.
    ''' </summary>
    Public Property S78Numc1() As Short
      Get
        Return GetFieldShort(Me(dt760_199.S78Numc1Column), dt760_199.S78Numc1Column.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' The setter passes the current cell from Me(column) alongside the new value and the
        ' column name, so SetField sees both the old and the new content of the cell.
        SetField(Me(dt760_199.S78Numc1Column), Value, dt760_199.S78Numc1Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The parameterless getter fixes the flag to False, so reading S78Impc2 returns exactly what
    ''' S78Impc2(False) returns; only the flagged overload can request the True behaviour.
    ''' </summary>
    Public Overloads Property S78Impc2() As Long
      Get
        Return GetFieldlong(Me(dt760_199.S78Impc2Column), dt760_199.S78Impc2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_199.S78Impc2Column), Value, dt760_199.S78Impc2Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' This read-only overload shares bridator name with the property above, which is why both are
    ''' marked Overloads. It passes the caller's flag on to GetFieldlong and has no setter, so
    ''' writes always go through the parameterless form.
    ''' </summary>
    Public Overloads ReadOnly Property S78Impc2(ByVal bolNegative As Boolean) As Long
      Get
        ' Reads the very same column as the read-write property, so any difference between
        ' S78Impc2(True) and S78Impc2 for one stored value comes only from how GetFieldlong treats
        ' the flag.
        Return GetFieldlong(Me(dt760_199.S78Impc2Column), dt760_199.S78Impc2Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' A Short column like S78Numc1, so it has no flagged overload; in this class only Long columns
    ''' get one.
    ''' </summary>
    Public Property S78Numc3() As Short
      Get
        Return GetFieldShort(Me(dt760_199.S78Numc3Column), dt760_199.S78Numc3Column.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dt760_199.S78Numc3Column), Value, dt760_199.S78Numc3Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The same pairing as S78Impc2 applies here, with False as the fixed flag when reading and
    ''' this one setter serving both forms.
    ''' </summary>
    Public Overloads Property S78Impc4() As Long
      Get
        Return GetFieldlong(Me(dt760_199.S78Impc4Column), dt760_199.S78Impc4Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_199.S78Impc4Column), Value, dt760_199.S78Impc4Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Being ReadOnly, assigning through S78Impc4(flag) does not compile, so writes must use
    ''' S78Impc4 without arguments.
    ''' </summary>
    Public Overloads ReadOnly Property S78Impc4(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_199.S78Impc4Column), dt760_199.S78Impc4Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Every S79 column is Long, and each one follows the read-write plus flagged read-only pattern
    ''' used for the S78 amounts.
    ''' </summary>
    Public Overloads Property S79c1() As Long
      Get
        Return GetFieldlong(Me(dt760_199.S79c1Column), dt760_199.S79c1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_199.S79c1Column), Value, dt760_199.S79c1Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' As with the other overloads, passing False here gives the same result as the parameterless
    ''' S79c1.
    ''' </summary>
    Public Overloads ReadOnly Property S79c1(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_199.S79c1Column), dt760_199.S79c1Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Overloads Property S79c2() As Long
      Get
        Return GetFieldlong(Me(dt760_199.S79c2Column), dt760_199.S79c2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_199.S79c2Column), Value, dt760_199.S79c2Column.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property S79c2(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_199.S79c2Column), dt760_199.S79c2Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' S79c3 binds to its own column, so setting it leaves S79c1 and S79c2 unchanged.
    ''' </summary>
    Public Overloads Property S79c3() As Long
      Get
        Return GetFieldlong(Me(dt760_199.S79c3Column), dt760_199.S79c3Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_199.S79c3Column), Value, dt760_199.S79c3Column.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property S79c3(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_199.S79c3Column), dt760_199.S79c3Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' S500Anno goes through GetFieldString and is handled as text rather than a number, so code
    ''' comparing it with a numeric field such as S500Periodo must convert it first.
    ''' </summary>
    Public Property S500Anno() As String
      Get
        Return GetFieldString(Me(dt760_199.S500AnnoColumn), dt760_199.S500AnnoColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_199.S500AnnoColumn), Value, dt760_199.S500AnnoColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' S500Periodo is a Short, so values outside -32768 to 32767 cannot be assigned here even if
    ''' the column could store them.
    ''' </summary>
    Public Property S500Periodo() As Short
      Get
        Return GetFieldShort(Me(dt760_199.S500PeriodoColumn), dt760_199.S500PeriodoColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dt760_199.S500PeriodoColumn), Value, dt760_199.S500PeriodoColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' S500TotSpesa and S500SpesaMan are separate columns, and nothing here ties one to the other,
    ''' so each must be set on its own.
    ''' </summary>
    Public Overloads Property S500TotSpesa() As Long
      Get
        Return GetFieldlong(Me(dt760_199.S500TotSpesaColumn), dt760_199.S500TotSpesaColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_199.S500TotSpesaColumn), Value, dt760_199.S500TotSpesaColumn.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property S500TotSpesa(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_199.S500TotSpesaColumn), dt760_199.S500TotSpesaColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Overloads Property S500SpesaMan() As Long
      Get
        Return GetFieldlong(Me(dt760_199.S500SpesaManColumn), dt760_199.S500SpesaManColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_199.S500SpesaManColumn), Value, dt760_199.S500SpesaManColumn.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property S500SpesaMan(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_199.S500SpesaManColumn), dt760_199.S500SpesaManColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' S500Detraz uses the same Long pair, and its setter writes only this column; no other field
    ''' of the row is recalculated.
    ''' </summary>
    Public Overloads Property S500Detraz() As Long
      Get
        Return GetFieldlong(Me(dt760_199.S500DetrazColumn), dt760_199.S500DetrazColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_199.S500DetrazColumn), Value, dt760_199.S500DetrazColumn.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property S500Detraz(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_199.S500DetrazColumn), dt760_199.S500DetrazColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' No check ties S500RataN to S500RateAnn here: for example, RataN 5 with RateAnn 3 is accepted
    ''' by these setters unless SetField itself rejects it.
    ''' </summary>
    Public Property S500RateAnn() As Short
      Get
        Return GetFieldShort(Me(dt760_199.S500RateAnnColumn), dt760_199.S500RateAnnColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dt760_199.S500RateAnnColumn), Value, dt760_199.S500RateAnnColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Read and written with the Short helpers like S500RateAnn, so both counters share the same
    ''' range and empty-cell handling.
    ''' </summary>
    Public Property S500RataN() As Short
      Get
        Return GetFieldShort(Me(dt760_199.S500RataNColumn), dt760_199.S500RataNColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dt760_199.S500RataNColumn), Value, dt760_199.S500RataNColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The instalment amount is bridator own column and is not derived from S500Detraz and S500RateAnn.
    ''' Changing either of those leaves this value as it was.
    ''' </summary>
    Public Overloads Property S500ImpRata() As Long
      Get
        ' Reading with False matches the other parameterless Long getters, so S500ImpRata and
        ' S500ImpRata(False) agree.
        Return GetFieldlong(Me(dt760_199.S500ImpRataColumn), dt760_199.S500ImpRataColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_199.S500ImpRataColumn), Value, dt760_199.S500ImpRataColumn.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property S500ImpRata(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_199.S500ImpRataColumn), dt760_199.S500ImpRataColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The S501 block repeats the S500 block field for field, with the same types and overload
    ''' pattern, but each property is bound to its own S501 column, so values set in one group never
    ''' touch the other.
    ''' </summary>
    Public Property S501Anno() As String
      Get
        Return GetFieldString(Me(dt760_199.S501AnnoColumn), dt760_199.S501AnnoColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_199.S501AnnoColumn), Value, dt760_199.S501AnnoColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Mirrors S500Periodo as a Short. A change to the type of one of the two should be checked
    ''' against the other, since callers may treat the groups alike.
    ''' </summary>
    Public Property S501Periodo() As Short
      Get
        Return GetFieldShort(Me(dt760_199.S501PeriodoColumn), dt760_199.S501PeriodoColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dt760_199.S501PeriodoColumn), Value, dt760_199.S501PeriodoColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' S501TotSpesa has the usual Long pair, and writes go only through this parameterless form.
    ''' </summary>
    Public Overloads Property S501TotSpesa() As Long
      Get
        Return GetFieldlong(Me(dt760_199.S501TotSpesaColumn), dt760_199.S501TotSpesaColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_199.S501TotSpesaColumn), Value, dt760_199.S501TotSpesaColumn.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property S501TotSpesa(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_199.S501TotSpesaColumn), dt760_199.S501TotSpesaColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Overloads Property S501SpesaMan() As Long
      Get
        Return GetFieldlong(Me(dt760_199.S501SpesaManColumn), dt760_199.S501SpesaManColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_199.S501SpesaManColumn), Value, dt760_199.S501SpesaManColumn.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property S501SpesaMan(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_199.S501SpesaManColumn), dt760_199.S501SpesaManColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' S501Detraz is independent of S500Detraz, so copying a value between groups requires reading
    ''' one property and assigning the other explicitly.
    ''' </summary>
    Public Overloads Property S501Detraz() As Long
      Get
        Return GetFieldlong(Me(dt760_199.S501DetrazColumn), dt760_199.S501DetrazColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_199.S501DetrazColumn), Value, dt760_199.S501DetrazColumn.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property S501Detraz(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_199.S501DetrazColumn), dt760_199.S501DetrazColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property S501RateAnn() As Short
      Get
        Return GetFieldShort(Me(dt760_199.S501RateAnnColumn), dt760_199.S501RateAnnColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dt760_199.S501RateAnnColumn), Value, dt760_199.S501RateAnnColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Like S500RataN, no range or relation to S501RateAnn is checked before the value reaches
    ''' SetField.
    ''' </summary>
    Public Property S501RataN() As Short
      Get
        Return GetFieldShort(Me(dt760_199.S501RataNColumn), dt760_199.S501RataNColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dt760_199.S501RataNColumn), Value, dt760_199.S501RataNColumn.ColumnName)
      End Set
    End Property

    Public Overloads Property S501ImpRata() As Long
      Get
        Return GetFieldlong(Me(dt760_199.S501ImpRataColumn), dt760_199.S501ImpRataColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_199.S501ImpRataColumn), Value, dt760_199.S501ImpRataColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Closes the S501 group with the same read-only flagged accessor as S500ImpRata, reading
    ''' S501ImpRataColumn.
    ''' </summary>
    Public Overloads ReadOnly Property S501ImpRata(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_199.S501ImpRataColumn), dt760_199.S501ImpRataColumn.ColumnName, bolNegative)
      End Get
    End Property

#End Region

  End Class

End Class
