' Adds typed Decimal accessors for a fixed set of columns to the nested row class of the ds760_032
' data set. Each column gets a read/write property that reads through GetFieldDec and writes
' through SetField. Most columns also get a read-only overload that takes a Boolean and passes it
' on to GetFieldDec. Every read passes the current cell value, found by indexing the row with a
' column object from dt760_032, together with that column's name. The accessors keep no state of
' their own; every value lives in the underlying DataRow.
Partial Public Class ds760_032
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  Partial Public Class _760_032Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

    ''' <summary>
    ''' Only the read-only form is declared for this column: bolNegative goes straight to
    ''' GetFieldDec, and unlike the columns that follow, no setter is declared beside it.
    ''' </summary>
    ReadOnly Property ImpSos22_Q92Sup_3(ByVal bolNegative As Boolean) As Decimal
      Get
        ' The indexer Me(column) supplies the cell value, while the column name travels as a
        ' separate second argument, so GetFieldDec gets both the value and its name.
        Return GetFieldDec(Me(dt760_032.ImpSos22_Q92Sup_3Column), dt760_032.ImpSos22_Q92Sup_3Column.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' Reading this parameterless form gives the same result as calling the Boolean overload with
    ''' False, because both end in the same GetFieldDec call with the same column.
    ''' </summary>
    Property ImpSos22_Q92Sup_4() As Decimal
      Get
        Return GetFieldDec(Me(dt760_032.ImpSos22_Q92Sup_4Column), dt760_032.ImpSos22_Q92Sup_4Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        ' Writes go through SetField rather than assigning Me(column) directly, so whatever
        ' SetField does with the column name applies only to writes made through this property.
        SetField(Me(dt760_032.ImpSos22_Q92Sup_4Column), Value, dt760_032.ImpSos22_Q92Sup_4Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Visual Basic picks between the two ImpSos22_Q92Sup_4 members by argument list:
    ''' row.ImpSos22_Q92Sup_4 reaches the read/write form, and row.ImpSos22_Q92Sup_4(True) reaches
    ''' this one.
    ''' </summary>
    ReadOnly Property ImpSos22_Q92Sup_4(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt760_032.ImpSos22_Q92Sup_4Column), dt760_032.ImpSos22_Q92Sup_4Column.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' In each pair, the getter, the setter and the Boolean getter must all name the same column,
    ''' both as the object and as bridator ColumnName. A mismatch still compiles and would read one
    ''' column while writing another.
    ''' </summary>
    Property ImpSos22_Q92Sup_5() As Decimal
      Get
        Return GetFieldDec(Me(dt760_032.ImpSos22_Q92Sup_5Column), dt760_032.ImpSos22_Q92Sup_5Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(dt760_032.ImpSos22_Q92Sup_5Column), Value, dt760_032.ImpSos22_Q92Sup_5Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The bolNegative flag is not inspected here; its whole effect depends on how GetFieldDec uses
    ''' it.
    ''' </summary>
    ReadOnly Property ImpSos22_Q92Sup_5(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt760_032.ImpSos22_Q92Sup_5Column), dt760_032.ImpSos22_Q92Sup_5Column.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' Same three-accessor shape as the preceding ImpSos22_Q92Sup columns, ending the Q92 group at
    ''' suffix 6.
    ''' </summary>
    Property ImpSos22_Q92Sup_6() As Decimal
      Get
        Return GetFieldDec(Me(dt760_032.ImpSos22_Q92Sup_6Column), dt760_032.ImpSos22_Q92Sup_6Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(dt760_032.ImpSos22_Q92Sup_6Column), Value, dt760_032.ImpSos22_Q92Sup_6Column.ColumnName)
      End Set
    End Property

    ReadOnly Property ImpSos22_Q92Sup_6(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt760_032.ImpSos22_Q92Sup_6Column), dt760_032.ImpSos22_Q92Sup_6Column.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' The Q93 group starts at suffix 3 with the full read/write pair, unlike Q92 suffix 3 above,
    ''' so both assignment and the Boolean read are available for it.
    ''' </summary>
    Property ImpSos22_Q93Sup_3() As Decimal
      Get
        Return GetFieldDec(Me(dt760_032.ImpSos22_Q93Sup_3Column), dt760_032.ImpSos22_Q93Sup_3Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(dt760_032.ImpSos22_Q93Sup_3Column), Value, dt760_032.ImpSos22_Q93Sup_3Column.ColumnName)
      End Set
    End Property

    ReadOnly Property ImpSos22_Q93Sup_3(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt760_032.ImpSos22_Q93Sup_3Column), dt760_032.ImpSos22_Q93Sup_3Column.ColumnName, bolNegative)
      End Get
    End Property


    Property ImpSos22_Q93Sup_4() As Decimal
      Get
        Return GetFieldDec(Me(dt760_032.ImpSos22_Q93Sup_4Column), dt760_032.ImpSos22_Q93Sup_4Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(dt760_032.ImpSos22_Q93Sup_4Column), Value, dt760_032.ImpSos22_Q93Sup_4Column.ColumnName)
      End Set
    End Property

    ReadOnly Property ImpSos22_Q93Sup_4(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt760_032.ImpSos22_Q93Sup_4Column), dt760_032.ImpSos22_Q93Sup_4Column.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' Each Q93 suffix is a separate stored column; setting suffix 5 leaves suffixes 3, 4 and 6
    ''' unchanged, and nothing here keeps them in any relation to each other.
    ''' </summary>
    Property ImpSos22_Q93Sup_5() As Decimal
      Get
        Return GetFieldDec(Me(dt760_032.ImpSos22_Q93Sup_5Column), dt760_032.ImpSos22_Q93Sup_5Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(dt760_032.ImpSos22_Q93Sup_5Column), Value, dt760_032.ImpSos22_Q93Sup_5Column.ColumnName)
      End Set
    End Property

    ReadOnly Property ImpSos22_Q93Sup_5(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt760_032.ImpSos22_Q93Sup_5Column), dt760_032.ImpSos22_Q93Sup_5Column.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' Last column of the Q93 group; the Q92 and Q93 groups both cover suffixes 3 to 6.
    ''' </summary>
    Property ImpSos22_Q93Sup_6() As Decimal
      Get
        Return GetFieldDec(Me(dt760_032.ImpSos22_Q93Sup_6Column), dt760_032.ImpSos22_Q93Sup_6Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(dt760_032.ImpSos22_Q93Sup_6Column), Value, dt760_032.ImpSos22_Q93Sup_6Column.ColumnName)
      End Set
    End Property

    ReadOnly Property ImpSos22_Q93Sup_6(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt760_032.ImpSos22_Q93Sup_6Column), dt760_032.ImpSos22_Q93Sup_6Column.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' Instalment columns labelled III, IV, V and VI follow; each is a plain stored Decimal with no
    ''' link to the others in this class.
    ''' </summary>
    Property Q110IIIRata_22() As Decimal
      Get
        Return GetFieldDec(Me(dt760_032.Q110IIIRata_22Column), dt760_032.Q110IIIRata_22Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(dt760_032.Q110IIIRata_22Column), Value, dt760_032.Q110IIIRata_22Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Passing False gives the same value as the parameterless getter above; only True can lead
    ''' GetFieldDec down a different path.
    ''' </summary>
    ReadOnly Property Q110IIIRata_22(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt760_032.Q110IIIRata_22Column), dt760_032.Q110IIIRata_22Column.ColumnName, bolNegative)
      End Get
    End Property


    Property Q110IVRata_22() As Decimal
      Get
        Return GetFieldDec(Me(dt760_032.Q110IVRata_22Column), dt760_032.Q110IVRata_22Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(dt760_032.Q110IVRata_22Column), Value, dt760_032.Q110IVRata_22Column.ColumnName)
      End Set
    End Property

    ReadOnly Property Q110IVRata_22(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt760_032.Q110IVRata_22Column), dt760_032.Q110IVRata_22Column.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' Same read/write plus Boolean-read pattern as the III and IV instalments.
    ''' </summary>
    Property Q110VRata_22() As Decimal
      Get
        Return GetFieldDec(Me(dt760_032.Q110VRata_22Column), dt760_032.Q110VRata_22Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(dt760_032.Q110VRata_22Column), Value, dt760_032.Q110VRata_22Column.ColumnName)
      End Set
    End Property

    ReadOnly Property Q110VRata_22(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt760_032.Q110VRata_22Column), dt760_032.Q110VRata_22Column.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' VI is the last instalment column here, and unlike III to V it has no matching TR3 total
    ''' among the totals declared below.
    ''' </summary>
    Property Q110VIRata_22() As Decimal
      Get
        Return GetFieldDec(Me(dt760_032.Q110VIRata_22Column), dt760_032.Q110VIRata_22Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(dt760_032.Q110VIRata_22Column), Value, dt760_032.Q110VIRata_22Column.ColumnName)
      End Set
    End Property

    ReadOnly Property Q110VIRata_22(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt760_032.Q110VIRata_22Column), dt760_032.Q110VIRata_22Column.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' Stored on its own like the rest; no accessor in this class derives it from the ImpSos22 Q92
    ''' or Q93 amounts.
    ''' </summary>
    Property ImpSos22_MIII_2_2() As Decimal
      Get
        Return GetFieldDec(Me(dt760_032.ImpSos22_MIII_2_2Column), dt760_032.ImpSos22_MIII_2_2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(dt760_032.ImpSos22_MIII_2_2Column), Value, dt760_032.ImpSos22_MIII_2_2Column.ColumnName)
      End Set
    End Property

    ReadOnly Property ImpSos22_MIII_2_2(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt760_032.ImpSos22_MIII_2_2Column), dt760_032.ImpSos22_MIII_2_2Column.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' Each TR3 total has bridator own stored column. Nothing here computes it from the instalment
    ''' amounts above, so code that changes those amounts must also set the total, or the two will
    ''' disagree.
    ''' </summary>
    Property TR3IIIRataTot_22() As Decimal
      Get
        Return GetFieldDec(Me(dt760_032.TR3IIIRataTot_22Column), dt760_032.TR3IIIRataTot_22Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(dt760_032.TR3IIIRataTot_22Column), Value, dt760_032.TR3IIIRataTot_22Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The Boolean read of a total goes through GetFieldDec exactly as the instalment reads do, so
    ''' the flag works the same way on totals as on amounts.
    ''' </summary>
    ReadOnly Property TR3IIIRataTot_22(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt760_032.TR3IIIRataTot_22Column), dt760_032.TR3IIIRataTot_22Column.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' The total for instalment IV; assigning Q110IVRata_22 does not update this value.
    ''' </summary>
    Property TR3IVRataTot_22() As Decimal
      Get
        Return GetFieldDec(Me(dt760_032.TR3IVRataTot_22Column), dt760_032.TR3IVRataTot_22Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(dt760_032.TR3IVRataTot_22Column), Value, dt760_032.TR3IVRataTot_22Column.ColumnName)
      End Set
    End Property

    ReadOnly Property TR3IVRataTot_22(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt760_032.TR3IVRataTot_22Column), dt760_032.TR3IVRataTot_22Column.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' TR3VRataTot_22 has no _Com_ counterpart in this class; the _Com_ totals below cover only III
    ''' and IV.
    ''' </summary>
    Property TR3VRataTot_22() As Decimal
      Get
        Return GetFieldDec(Me(dt760_032.TR3VRataTot_22Column), dt760_032.TR3VRataTot_22Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(dt760_032.TR3VRataTot_22Column), Value, dt760_032.TR3VRataTot_22Column.ColumnName)
      End Set
    End Property

    ReadOnly Property TR3VRataTot_22(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt760_032.TR3VRataTot_22Column), dt760_032.TR3VRataTot_22Column.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' _Com_ totals are separate columns from the plain TR3 totals of the same instalment:
    ''' assigning 100 to TR3IIIRataTot_22 leaves TR3IIIRataTot_Com_22 at whatever it held before.
    ''' </summary>
    Property TR3IIIRataTot_Com_22() As Decimal
      Get
        Return GetFieldDec(Me(dt760_032.TR3IIIRataTot_Com_22Column), dt760_032.TR3IIIRataTot_Com_22Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(dt760_032.TR3IIIRataTot_Com_22Column), Value, dt760_032.TR3IIIRataTot_Com_22Column.ColumnName)
      End Set
    End Property

    ReadOnly Property TR3IIIRataTot_Com_22(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt760_032.TR3IIIRataTot_Com_22Column), dt760_032.TR3IIIRataTot_Com_22Column.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' Read/write form for the IV _Com_ total, built the same way as the III one above.
    ''' </summary>
    Property TR3IVRataTot_Com_22() As Decimal
      Get
        Return GetFieldDec(Me(dt760_032.TR3IVRataTot_Com_22Column), dt760_032.TR3IVRataTot_Com_22Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(dt760_032.TR3IVRataTot_Com_22Column), Value, dt760_032.TR3IVRataTot_Com_22Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Last accessor in the class. Each accessor references a Column member on dt760_032, so a
    ''' column added in the same style compiles only if that member exists.
    ''' </summary>
    ReadOnly Property TR3IVRataTot_Com_22(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt760_032.TR3IVRataTot_Com_22Column), dt760_032.TR3IVRataTot_Com_22Column.ColumnName, bolNegative)
      End Get
    End Property


  End Class

End Class
