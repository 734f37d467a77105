' The nested row class gives typed access to the columns of one record in table 760_155, and it
' builds on the framework's DataSetBase and DataRowBase. Each property finds its column through
' dt760_155 and indexes the row with that column to get the cell. It then hands the cell and the
' column name to a base helper that reads or writes it. Numeric columns come in pairs: a
' parameterless read/write form, and a read-only overload that forwards a Boolean to the base
' getter. Three Short code columns check assigned values against a fixed list of combo entries
' before anything is stored.
Partial Public Class ds760_155

   Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

   Partial Public Class _760_155Row
      Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "Colonne dichiarate nella tabella "
      ''' <summary>
      ''' This read-only Long accessor indexes the row with the column object, then passes the cell,
      ''' the column name and bolNegative to GetFieldlong, which produces the result. There is no
      ''' setter, so this property cannot write MS_ImpDov.
      ''' </summary>
      Public ReadOnly Property MS_ImpDov(ByVal bolNegative As Boolean) As Long
         Get
            Return MyBase.GetFieldlong(Me(dt760_155.MS_ImpDovColumn), dt760_155.MS_ImpDovColumn.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' This Short code column is bound to a combo. The getter converts the cell through
      ''' GetFieldShort, while the setter stores only the codes the combo lists.
      ''' </summary>
      Public Property MS_Calc_Acc() As Short
         Get
            Return MyBase.GetFieldShort(Me(dt760_155.MS_Calc_AccColumn), dt760_155.MS_Calc_AccColumn.ColumnName)
         End Get
         Set(ByVal Value As Short)
            ' The check is a substring search for the value's text inside the pipe-separated list,
            ' and here it admits exactly 0 to 4. For 3, "3" is found; "12" is not, because every
            ' two-character stretch of the list contains a pipe; "-1" fails because the list has
            ' no minus sign.
            If Not ("0|1|2|3|4").Contains(Value.ToString) Then
               ' A rejected value only raises a modal message box. No exception is thrown, the
               ' column keeps bridator previous value, and the caller carries on as if the assignment
               ' had succeeded.
               MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna MS_Calc_Acc della tabella 760_155", Value.ToString))
            Else
               ' This branch runs only for an admitted code, so this setter never puts a value
               ' outside the list into the cell.
               MyBase.SetField(Me(dt760_155.MS_Calc_AccColumn), Value, dt760_155.MS_Calc_AccColumn.ColumnName)
            End If
         End Set
      End Property

      ''' <summary>
      ''' The remaining columns repeat this Decimal pattern: the parameterless form reads through
      ''' GetFieldDec and writes through SetField, and a Boolean overload gives a read-only view of
      ''' the same cell.
      ''' </summary>
      Public Property MS_AccTot() As Decimal
         Get
            Return MyBase.GetFieldDec(Me(dt760_155.MS_AccTotColumn), dt760_155.MS_AccTotColumn.ColumnName)
         End Get
         Set(ByVal Value As Decimal)
            ' The setter checks no range, so any Decimal, including zero or a negative amount,
            ' goes to SetField together with the cell and the column name.
            MyBase.SetField(Me(dt760_155.MS_AccTotColumn), Value, dt760_155.MS_AccTotColumn.ColumnName)
         End Set
      End Property

      ''' <summary>
      ''' This read-only overload shares bridator column with the parameterless MS_AccTot. Assignments
      ''' must go through that form, because this one has no setter.
      ''' </summary>
      Public ReadOnly Property MS_AccTot(ByVal bolNegative As Boolean) As Decimal
         Get
            ' This uses the same cell and column name as the parameterless getter, and the extra
            ' bolNegative argument is the only difference; GetFieldDec decides what that flag
            ' changes.
            Return MyBase.GetFieldDec(Me(dt760_155.MS_AccTotColumn), dt760_155.MS_AccTotColumn.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' All writes to MS_IAcc go through this form, because the Boolean overload below reads the
      ''' same cell and cannot be assigned.
      ''' </summary>
      Public Property MS_IAcc() As Decimal
         Get
            Return MyBase.GetFieldDec(Me(dt760_155.MS_IAccColumn), dt760_155.MS_IAccColumn.ColumnName)
         End Get
         Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dt760_155.MS_IAccColumn), Value, dt760_155.MS_IAccColumn.ColumnName)
         End Set
      End Property

      Public ReadOnly Property MS_IAcc(ByVal bolNegative As Boolean) As Decimal
         Get
            Return MyBase.GetFieldDec(Me(dt760_155.MS_IAccColumn), dt760_155.MS_IAccColumn.ColumnName, bolNegative)
         End Get
      End Property

      Public Property MS_IIAcc() As Decimal
         Get
            Return MyBase.GetFieldDec(Me(dt760_155.MS_IIAccColumn), dt760_155.MS_IIAccColumn.ColumnName)
         End Get
         Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dt760_155.MS_IIAccColumn), Value, dt760_155.MS_IIAccColumn.ColumnName)
         End Set
      End Property

      Public ReadOnly Property MS_IIAcc(ByVal bolNegative As Boolean) As Decimal
         Get
            Return MyBase.GetFieldDec(Me(dt760_155.MS_IIAccColumn), dt760_155.MS_IIAccColumn.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' As with every property here, the column is looked up through dt760_155 on each get and set
      ''' rather than being held in a field of the row.
      ''' </summary>
      Public Property X_TotCreF24_RU() As Decimal
         Get
            Return MyBase.GetFieldDec(Me(dt760_155.X_TotCreF24_RUColumn), dt760_155.X_TotCreF24_RUColumn.ColumnName)
         End Get
         Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dt760_155.X_TotCreF24_RUColumn), Value, dt760_155.X_TotCreF24_RUColumn.ColumnName)
         End Set
      End Property

      Public ReadOnly Property X_TotCreF24_RU(ByVal bolNegative As Boolean) As Decimal
         Get
            Return MyBase.GetFieldDec(Me(dt760_155.X_TotCreF24_RUColumn), dt760_155.X_TotCreF24_RUColumn.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' Q_Q49_IAccDaVers and MS_IAccDaVers further down are separate columns. Setting one leaves
      ''' the other unchanged, so code that keeps them in step has to assign both.
      ''' </summary>
      Public Property Q_Q49_IAccDaVers() As Decimal
         Get
            Return MyBase.GetFieldDec(Me(dt760_155.Q_Q49_IAccDaVersColumn), dt760_155.Q_Q49_IAccDaVersColumn.ColumnName)
         End Get
         Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dt760_155.Q_Q49_IAccDaVersColumn), Value, dt760_155.Q_Q49_IAccDaVersColumn.ColumnName)
         End Set
      End Property

      Public ReadOnly Property Q_Q49_IAccDaVers(ByVal bolNegative As Boolean) As Decimal
         Get
            Return MyBase.GetFieldDec(Me(dt760_155.Q_Q49_IAccDaVersColumn), dt760_155.Q_Q49_IAccDaVersColumn.ColumnName, bolNegative)
         End Get
      End Property

      Public Property Q_Q49_IIAccDaVers() As Decimal
         Get
            Return MyBase.GetFieldDec(Me(dt760_155.Q_Q49_IIAccDaVersColumn), dt760_155.Q_Q49_IIAccDaVersColumn.ColumnName)
         End Get
         Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dt760_155.Q_Q49_IIAccDaVersColumn), Value, dt760_155.Q_Q49_IIAccDaVersColumn.ColumnName)
         End Set
      End Property

      Public ReadOnly Property Q_Q49_IIAccDaVers(ByVal bolNegative As Boolean) As Decimal
         Get
            Return MyBase.GetFieldDec(Me(dt760_155.Q_Q49_IIAccDaVersColumn), dt760_155.Q_Q49_IIAccDaVersColumn.ColumnName, bolNegative)
         End Get
      End Property

      Public Property MS_IAccDaVers() As Decimal
         Get
            Return MyBase.GetFieldDec(Me(dt760_155.MS_IAccDaVersColumn), dt760_155.MS_IAccDaVersColumn.ColumnName)
         End Get
         Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dt760_155.MS_IAccDaVersColumn), Value, dt760_155.MS_IAccDaVersColumn.ColumnName)
         End Set
      End Property

      Public ReadOnly Property MS_IAccDaVers(ByVal bolNegative As Boolean) As Decimal
         Get
            Return MyBase.GetFieldDec(Me(dt760_155.MS_IAccDaVersColumn), dt760_155.MS_IAccDaVersColumn.ColumnName, bolNegative)
         End Get
      End Property

      Public Property MS_IIAccDaVers() As Decimal
         Get
            Return MyBase.GetFieldDec(Me(dt760_155.MS_IIAccDaVersColumn), dt760_155.MS_IIAccDaVersColumn.ColumnName)
         End Get
         Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dt760_155.MS_IIAccDaVersColumn), Value, dt760_155.MS_IIAccDaVersColumn.ColumnName)
         End Set
      End Property

      Public ReadOnly Property MS_IIAccDaVers(ByVal bolNegative As Boolean) As Decimal
         Get
            Return MyBase.GetFieldDec(Me(dt760_155.MS_IIAccDaVersColumn), dt760_155.MS_IIAccDaVersColumn.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' This is a Long column, so it reads through GetFieldlong rather than GetFieldDec, and the
      ''' flagged overload below also returns a whole-number type.
      ''' </summary>
      Public Property I_TotImpRid_Rid() As Long
         Get
            Return MyBase.GetFieldlong(Me(dt760_155.I_TotImpRid_RidColumn), dt760_155.I_TotImpRid_RidColumn.ColumnName)
         End Get
         Set(ByVal Value As Long)
            MyBase.SetField(Me(dt760_155.I_TotImpRid_RidColumn), Value, dt760_155.I_TotImpRid_RidColumn.ColumnName)
         End Set
      End Property

      Public ReadOnly Property I_TotImpRid_Rid(ByVal bolNegative As Boolean) As Long
         Get
            Return MyBase.GetFieldlong(Me(dt760_155.I_TotImpRid_RidColumn), dt760_155.I_TotImpRid_RidColumn.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' CrAdBanche is a Long amount. Its usage flag and the amount used live in the columns that
      ''' follow, and each has its own setter with no check against this value.
      ''' </summary>
      Public Property CrAdBanche() As Long
         Get
            Return MyBase.GetFieldlong(Me(dt760_155.CrAdBancheColumn), dt760_155.CrAdBancheColumn.ColumnName)
         End Get
         Set(ByVal Value As Long)
            MyBase.SetField(Me(dt760_155.CrAdBancheColumn), Value, dt760_155.CrAdBancheColumn.ColumnName)
         End Set
      End Property

      Public ReadOnly Property CrAdBanche(ByVal bolNegative As Boolean) As Long
         Get
            Return MyBase.GetFieldlong(Me(dt760_155.CrAdBancheColumn), dt760_155.CrAdBancheColumn.ColumnName, bolNegative)
         End Get
      End Property

      Public Property CrAdBancheUtiDimFlag() As Short
         Get
            Return MyBase.GetFieldShort(Me(dt760_155.CrAdBancheUtiDimFlagColumn), dt760_155.CrAdBancheUtiDimFlagColumn.ColumnName)
         End Get
         Set(ByVal Value As Short)
            ' This uses the same substring test as MS_Calc_Acc with a shorter list, so only 0, 1
            ' and 2 are stored. The value 3 is rejected here, although MS_Calc_Acc and
            ' Banche_CalcAcconti accept it.
            If Not ("0|1|2").Contains(Value.ToString) Then
               ' A rejection is reported only through this message box, so a caller that needs the
               ' outcome must read the property back after assigning it.
               MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CrAdBancheUtiDimFlag della tabella 760_155", Value.ToString))
            Else
               MyBase.SetField(Me(dt760_155.CrAdBancheUtiDimFlagColumn), Value, dt760_155.CrAdBancheUtiDimFlagColumn.ColumnName)
            End If
         End Set
      End Property

      ''' <summary>
      ''' CrAdBancheUtiDim is a Long, while CrAdBancheUtiCom below is a Decimal, so the two read
      ''' through different base getters even though both relate to CrAdBanche.
      ''' </summary>
      Public Property CrAdBancheUtiDim() As Long
         Get
            Return MyBase.GetFieldlong(Me(dt760_155.CrAdBancheUtiDimColumn), dt760_155.CrAdBancheUtiDimColumn.ColumnName)
         End Get
         Set(ByVal Value As Long)
            MyBase.SetField(Me(dt760_155.CrAdBancheUtiDimColumn), Value, dt760_155.CrAdBancheUtiDimColumn.ColumnName)
         End Set
      End Property

      Public ReadOnly Property CrAdBancheUtiDim(ByVal bolNegative As Boolean) As Long
         Get
            Return MyBase.GetFieldlong(Me(dt760_155.CrAdBancheUtiDimColumn), dt760_155.CrAdBancheUtiDimColumn.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' This Decimal reads through GetFieldDec, so it can keep fractions that the neighbouring
      ''' Long columns cannot hold.
      ''' </summary>
      Public Property CrAdBancheUtiCom() As Decimal
         Get
            Return MyBase.GetFieldDec(Me(dt760_155.CrAdBancheUtiComColumn), dt760_155.CrAdBancheUtiComColumn.ColumnName)
         End Get
         Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dt760_155.CrAdBancheUtiComColumn), Value, dt760_155.CrAdBancheUtiComColumn.ColumnName)
         End Set
      End Property

      Public ReadOnly Property CrAdBancheUtiCom(ByVal bolNegative As Boolean) As Decimal
         Get
            Return MyBase.GetFieldDec(Me(dt760_155.CrAdBancheUtiComColumn), dt760_155.CrAdBancheUtiComColumn.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' BancheImpDov is typed Long, while Banche_AccTot and Banche_IAccDov are Decimal. A Decimal
      ''' such as 10.6 moved into this property cannot keep its fraction.
      ''' </summary>
      Public Property BancheImpDov() As Long
         Get
            Return MyBase.GetFieldlong(Me(dt760_155.BancheImpDovColumn), dt760_155.BancheImpDovColumn.ColumnName)
         End Get
         Set(ByVal Value As Long)
            MyBase.SetField(Me(dt760_155.BancheImpDovColumn), Value, dt760_155.BancheImpDovColumn.ColumnName)
         End Set
      End Property

      Public ReadOnly Property BancheImpDov(ByVal bolNegative As Boolean) As Long
         Get
            Return MyBase.GetFieldlong(Me(dt760_155.BancheImpDovColumn), dt760_155.BancheImpDovColumn.ColumnName, bolNegative)
         End Get
      End Property

      Public Property Banche_CalcAcconti() As Short
         Get
            Return MyBase.GetFieldShort(Me(dt760_155.Banche_CalcAccontiColumn), dt760_155.Banche_CalcAccontiColumn.ColumnName)
         End Get
         Set(ByVal Value As Short)
            ' This admits 0 to 4 by the same substring rule as MS_Calc_Acc. The two columns are
            ' checked separately, so they may hold different codes.
            If Not ("0|1|2|3|4").Contains(Value.ToString) Then
               MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Banche_CalcAcconti della tabella 760_155", Value.ToString))
            Else
               MyBase.SetField(Me(dt760_155.Banche_CalcAccontiColumn), Value, dt760_155.Banche_CalcAccontiColumn.ColumnName)
            End If
         End Set
      End Property

      ''' <summary>
      ''' The setter accepts any Decimal without checking it against BancheImpDov or
      ''' Banche_CalcAcconti, so keeping these values consistent is up to the caller.
      ''' </summary>
      Public Property Banche_AccTot() As Decimal
         Get
            Return MyBase.GetFieldDec(Me(dt760_155.Banche_AccTotColumn), dt760_155.Banche_AccTotColumn.ColumnName)
         End Get
         Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dt760_155.Banche_AccTotColumn), Value, dt760_155.Banche_AccTotColumn.ColumnName)
         End Set
      End Property

      Public ReadOnly Property Banche_AccTot(ByVal bolNegative As Boolean) As Decimal
         Get
            Return MyBase.GetFieldDec(Me(dt760_155.Banche_AccTotColumn), dt760_155.Banche_AccTotColumn.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' This is the last read/write pair in the row, and like the other Decimal columns it passes
      ''' the value to SetField unchecked.
      ''' </summary>
      Public Property Banche_IAccDov() As Decimal
         Get
            Return MyBase.GetFieldDec(Me(dt760_155.Banche_IAccDovColumn), dt760_155.Banche_IAccDovColumn.ColumnName)
         End Get
         Set(ByVal Value As Decimal)
            MyBase.SetField(Me(dt760_155.Banche_IAccDovColumn), Value, dt760_155.Banche_IAccDovColumn.ColumnName)
         End Set
      End Property

      ''' <summary>
      ''' This returns the Banche_IAccDov cell through GetFieldDec with bolNegative, and any
      ''' assignment has to use the parameterless form above.
      ''' </summary>
      Public ReadOnly Property Banche_IAccDov(ByVal bolNegative As Boolean) As Decimal
         Get
            Return MyBase.GetFieldDec(Me(dt760_155.Banche_IAccDovColumn), dt760_155.Banche_IAccDovColumn.ColumnName, bolNegative)
         End Get
      End Property

#End Region

   End Class

End Class
