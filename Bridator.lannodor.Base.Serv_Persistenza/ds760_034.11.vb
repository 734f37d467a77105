Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_034
  Inherits DataSetBase

  Partial Public Class _760_034Row
    Inherits DataRowBase

    ''' <summary>
    ''' Each question field comes as a pair: this read-write property and a read-only overload of
    ''' the same name that takes bolNegative. Both use the same column, so a value set here is what
    ''' either getter returns.
    ''' </summary>
    Public Property I_Q3S_Comp() As Long
      Get
        ' The plain getter always passes False, so it behaves exactly like the overload called
        ' with False. Callers that want the other handling of negative values must call the
        ' overload.
        Return GetFieldlong(Me(dt760_034.I_Q3S_CompColumn), dt760_034.I_Q3S_CompColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        ' The cell, the value's target and the column name must all refer to the same column. When
        ' a block is copied for a new question, every column reference in the getter, the setter
        ' and the overload has to be renamed together, or one column is read and another written.
        SetField(Me(dt760_034.I_Q3S_CompColumn), value, dt760_034.I_Q3S_CompColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Declared ReadOnly, so assigning through this overload does not compile. Writes only go
    ''' through the parameterless form, and bolNegative affects reading only.
    ''' </summary>
    Public ReadOnly Property I_Q3S_Comp(ByVal bolNegative As Boolean) As Long
      Get
        ' The caller's flag is passed through unchanged. With False this matches the parameterless
        ' getter.
        Return GetFieldlong(Me(dt760_034.I_Q3S_CompColumn), dt760_034.I_Q3S_CompColumn.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' The second field of question 3 has its own column, separate from I_Q3S_Comp. Assigning one
    ''' of the two never changes what the other returns, because each setter passes only its own
    ''' column to SetField.
    ''' </summary>
    Public Property I_Q3BS_Comp() As Long
      Get
        ' The row is indexed by the column object itself rather than by its name. The name string
        ' is passed alongside, so GetFieldlong receives both the raw cell and the name of the
        ' column it came from.
        Return GetFieldlong(Me(dt760_034.I_Q3BS_CompColumn), dt760_034.I_Q3BS_CompColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        ' The new value is typed Long, so Integer or Short arguments widen implicitly before
        ' reaching SetField. The current cell, the new value and the column name are passed in
        ' that order, matching every other setter in this class.
        SetField(Me(dt760_034.I_Q3BS_CompColumn), value, dt760_034.I_Q3BS_CompColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Both overloads of I_Q3BS_Comp share one name, so Visual Basic picks between them by argument
    ''' count alone. Writing I_Q3BS_Comp(True) or I_Q3BS_Comp(False) always selects this read-only
    ''' form.
    ''' </summary>
    Public ReadOnly Property I_Q3BS_Comp(ByVal bolNegative As Boolean) As Long
      Get
        ' The flag changes only the third argument given to GetFieldlong. With the same column on
        ' both sides, any difference between True and False comes entirely from how GetFieldlong
        ' treats that argument.
        Return GetFieldlong(Me(dt760_034.I_Q3BS_CompColumn), dt760_034.I_Q3BS_CompColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Question 4 is split into an A part and a B part, and each part is stored in a different
    ''' column. Updating both parts therefore needs two separate assignments.
    ''' </summary>
    Public Property I_Q4AS_Comp() As Long
      Get
        Return GetFieldlong(Me(dt760_034.I_Q4AS_CompColumn), dt760_034.I_Q4AS_CompColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        ' Only I_Q4AS_CompColumn is referenced here. A value assigned through I_Q4BS_Comp cannot
        ' reach this column.
        SetField(Me(dt760_034.I_Q4AS_CompColumn), value, dt760_034.I_Q4AS_CompColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property I_Q4AS_Comp(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_034.I_Q4AS_CompColumn), dt760_034.I_Q4AS_CompColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The B part of question 4 mirrors the A part line for line, differing only in the column it
    ''' names.
    ''' </summary>
    Public Property I_Q4BS_Comp() As Long
      Get
        Return GetFieldlong(Me(dt760_034.I_Q4BS_CompColumn), dt760_034.I_Q4BS_CompColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_034.I_Q4BS_CompColumn), value, dt760_034.I_Q4BS_CompColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' For example, I_Q4BS_Comp(False) and I_Q4BS_Comp() pass identical arguments, so for any
    ''' stored value they yield the same Long. Only I_Q4BS_Comp(True) can return something
    ''' different.
    ''' </summary>
    Public ReadOnly Property I_Q4BS_Comp(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_034.I_Q4BS_CompColumn), dt760_034.I_Q4BS_CompColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Question 5 has a single field, unlike questions 4 and 6, so one property pair covers it.
    ''' </summary>
    Public Property I_Q5S_Comp() As Long
      Get
        Return GetFieldlong(Me(dt760_034.I_Q5S_CompColumn), dt760_034.I_Q5S_CompColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        ' The assignment goes straight to SetField with no range check in this class. Any Long,
        ' including zero and negative numbers, is forwarded unchanged.
        SetField(Me(dt760_034.I_Q5S_CompColumn), value, dt760_034.I_Q5S_CompColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property I_Q5S_Comp(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_034.I_Q5S_CompColumn), dt760_034.I_Q5S_CompColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The A part of question 6 is kept apart from the three B fields that follow it. Each of the
    ''' four has its own column.
    ''' </summary>
    Public Property I_Q6AS_Comp() As Long
      Get
        Return GetFieldlong(Me(dt760_034.I_Q6AS_CompColumn), dt760_034.I_Q6AS_CompColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_034.I_Q6AS_CompColumn), value, dt760_034.I_Q6AS_CompColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Reading with True or False never writes anything back. The column keeps whatever SetField
    ''' last stored.
    ''' </summary>
    Public ReadOnly Property I_Q6AS_Comp(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_034.I_Q6AS_CompColumn), dt760_034.I_Q6AS_CompColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Question 6B is split into three fields, Att, Cre and Alt. Each one has bridator own column and
    ''' bridator own setter, so each must be written separately.
    ''' </summary>
    Public Property I_Q6BS_Att_S_Comp() As Long
      Get
        ' Att is the first of the three question 6B parts. It reads only I_Q6BS_Att_S_CompColumn.
        Return GetFieldlong(Me(dt760_034.I_Q6BS_Att_S_CompColumn), dt760_034.I_Q6BS_Att_S_CompColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_034.I_Q6BS_Att_S_CompColumn), value, dt760_034.I_Q6BS_Att_S_CompColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property I_Q6BS_Att_S_Comp(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_034.I_Q6BS_Att_S_CompColumn), dt760_034.I_Q6BS_Att_S_CompColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Cre is the second question 6B part. Its getter, setter and overload all name
    ''' I_Q6BS_Cre_S_CompColumn, which keeps reads and writes on the same cell.
    ''' </summary>
    Public Property I_Q6BS_Cre_S_Comp() As Long
      Get
        Return GetFieldlong(Me(dt760_034.I_Q6BS_Cre_S_CompColumn), dt760_034.I_Q6BS_Cre_S_CompColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_034.I_Q6BS_Cre_S_CompColumn), value, dt760_034.I_Q6BS_Cre_S_CompColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property I_Q6BS_Cre_S_Comp(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_034.I_Q6BS_Cre_S_CompColumn), dt760_034.I_Q6BS_Cre_S_CompColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Alt is the last question 6B part. Assigning it after Att and Cre leaves those two as they
    ''' were, since each setter touches only its own column.
    ''' </summary>
    Public Property I_Q6BS_Alt_S_Comp() As Long
      Get
        Return GetFieldlong(Me(dt760_034.I_Q6BS_Alt_S_CompColumn), dt760_034.I_Q6BS_Alt_S_CompColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_034.I_Q6BS_Alt_S_CompColumn), value, dt760_034.I_Q6BS_Alt_S_CompColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property I_Q6BS_Alt_S_Comp(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_034.I_Q6BS_Alt_S_CompColumn), dt760_034.I_Q6BS_Alt_S_CompColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Question 9 follows the same single-field pattern as question 5.
    ''' </summary>
    Public Property I_Q9S_Comp() As Long
      Get
        Return GetFieldlong(Me(dt760_034.I_Q9S_CompColumn), dt760_034.I_Q9S_CompColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_034.I_Q9S_CompColumn), value, dt760_034.I_Q9S_CompColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' This overload passes the caller's flag through, just like every other overload in this
    ''' class. No property here applies its own default other than the False used by the
    ''' parameterless getters.
    ''' </summary>
    Public ReadOnly Property I_Q9S_Comp(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_034.I_Q9S_CompColumn), dt760_034.I_Q9S_CompColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Question 10 reads and writes I_Q10S_CompColumn only.
    ''' </summary>
    Public Property I_Q10S_Comp() As Long
      Get
        Return GetFieldlong(Me(dt760_034.I_Q10S_CompColumn), dt760_034.I_Q10S_CompColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_034.I_Q10S_CompColumn), value, dt760_034.I_Q10S_CompColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property I_Q10S_Comp(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_034.I_Q10S_CompColumn), dt760_034.I_Q10S_CompColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Question 11 is split into A and B fields like question 4. The two values are independent, so
    ''' a caller that needs both must read or write each one.
    ''' </summary>
    Public Property I_Q11AS_Comp() As Long
      Get
        Return GetFieldlong(Me(dt760_034.I_Q11AS_CompColumn), dt760_034.I_Q11AS_CompColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_034.I_Q11AS_CompColumn), value, dt760_034.I_Q11AS_CompColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property I_Q11AS_Comp(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_034.I_Q11AS_CompColumn), dt760_034.I_Q11AS_CompColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The B part of question 11 names I_Q11BS_CompColumn in all three places, so its reads and
    ''' writes stay on one column.
    ''' </summary>
    Public Property I_Q11BS_Comp() As Long
      Get
        Return GetFieldlong(Me(dt760_034.I_Q11BS_CompColumn), dt760_034.I_Q11BS_CompColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_034.I_Q11BS_CompColumn), value, dt760_034.I_Q11BS_CompColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property I_Q11BS_Comp(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_034.I_Q11BS_CompColumn), dt760_034.I_Q11BS_CompColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Question 12 is a single field.
    ''' </summary>
    Public Property I_Q12S_Comp() As Long
      Get
        Return GetFieldlong(Me(dt760_034.I_Q12S_CompColumn), dt760_034.I_Q12S_CompColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_034.I_Q12S_CompColumn), value, dt760_034.I_Q12S_CompColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property I_Q12S_Comp(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_034.I_Q12S_CompColumn), dt760_034.I_Q12S_CompColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Question 13 is a single field. Its getter and setter both go through the row's indexer with
    ''' I_Q13S_CompColumn.
    ''' </summary>
    Public Property I_Q13S_Comp() As Long
      Get
        Return GetFieldlong(Me(dt760_034.I_Q13S_CompColumn), dt760_034.I_Q13S_CompColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_034.I_Q13S_CompColumn), value, dt760_034.I_Q13S_CompColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property I_Q13S_Comp(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_034.I_Q13S_CompColumn), dt760_034.I_Q13S_CompColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Question 14 is the last single-field question before the split question 17.
    ''' </summary>
    Public Property I_Q14S_Comp() As Long
      Get
        Return GetFieldlong(Me(dt760_034.I_Q14S_CompColumn), dt760_034.I_Q14S_CompColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_034.I_Q14S_CompColumn), value, dt760_034.I_Q14S_CompColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property I_Q14S_Comp(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_034.I_Q14S_CompColumn), dt760_034.I_Q14S_CompColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Question 17 is split into Terr and Part fields, each with bridator own column. Writing one leaves
    ''' the other unchanged.
    ''' </summary>
    Public Property I_Q17TerrS_Comp() As Long
      Get
        ' Terr reads through I_Q17TerrS_CompColumn, and its overload passes the same column with
        ' the caller's flag.
        Return GetFieldlong(Me(dt760_034.I_Q17TerrS_CompColumn), dt760_034.I_Q17TerrS_CompColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_034.I_Q17TerrS_CompColumn), value, dt760_034.I_Q17TerrS_CompColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property I_Q17TerrS_Comp(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_034.I_Q17TerrS_CompColumn), dt760_034.I_Q17TerrS_CompColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Part is the second question 17 field and the last property pair in the row class. It follows
    ''' the same getter, setter and overload shape as all the others.
    ''' </summary>
    Public Property I_Q17PartS_Comp() As Long
      Get
        Return GetFieldlong(Me(dt760_034.I_Q17PartS_CompColumn), dt760_034.I_Q17PartS_CompColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_034.I_Q17PartS_CompColumn), value, dt760_034.I_Q17PartS_CompColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property I_Q17PartS_Comp(ByVal bolNegative As Boolean) As Long
      Get
        ' With bolNegative set to False, this read matches I_Q17PartS_Comp() exactly, because both
        ' pass the same cell, the same name and False.
        Return GetFieldlong(Me(dt760_034.I_Q17PartS_CompColumn), dt760_034.I_Q17PartS_CompColumn.ColumnName, bolNegative)
      End Get
    End Property

  End Class

End Class
