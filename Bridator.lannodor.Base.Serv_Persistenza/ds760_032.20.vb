' Extends a typed dataset's row class with decimal accessors for columns of the table reached
' through dt760_032. Each column gets a read-write property and a read-only overload that takes a
' Boolean. Both read through GetFieldDec from DataRowBase, passing the cell value from the row
' indexer, the column's name and a flag. The plain getter fixes that flag to False, while the
' overload forwards the caller's value unchanged, so the two readings differ only in what
' GetFieldDec does with it. Writes go through SetField with the same cell and column name, so any
' handling of the value happens there rather than in these properties.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_032
    Inherits DataSetBase

        Partial Public Class _760_032Row
            Inherits DataRowBase

            ''' <summary>
            ''' Read-only overload: the flag goes to GetFieldDec as given, so a caller wanting the
            ''' same result as the parameterless getters of this class must pass False.
            ''' </summary>
            Public ReadOnly Property TR3IIIRataTot_Com_21(ByVal bolNegative As Boolean) As Decimal
                Get
                    ' The cell value is looked up through the DataRow indexer keyed by the column
                    ' object, and the column's name is passed alongside it as text.
                    Return GetFieldDec(Me(dt760_032.TR3IIIRataTot_Com_21Column), dt760_032.TR3IIIRataTot_Com_21Column.ColumnName, bolNegative)
                End Get
            End Property
            ''' <summary>
            ''' Pairs with the overload below on the same column: this getter is that overload with
            ''' the flag fixed to False, so editing one without the other lets the two readings of
            ''' the column drift apart.
            ''' </summary>
            Public Property TR3IIIRataTot_Ban_21() As Decimal
                Get
                    Return GetFieldDec(Me(dt760_032.TR3IIIRataTot_Ban_21Column), dt760_032.TR3IIIRataTot_Ban_21Column.ColumnName, False)
                End Get
                Set(ByVal Value As Decimal)
                    ' The column object selects the cell and its ColumnName is passed as text;
                    ' both must refer to the same column, as they do in every setter here, or the
                    ' value and the name handed to SetField would disagree.
                    SetField(Me(dt760_032.TR3IIIRataTot_Ban_21Column), Value, dt760_032.TR3IIIRataTot_Ban_21Column.ColumnName)
                End Set
            End Property
            ''' <summary>
            ''' Visual Basic picks the overload by the argument list, so row.TR3IIIRataTot_Ban_21
            ''' with no argument reaches the read-write property above, and
            ''' row.TR3IIIRataTot_Ban_21(True) reaches this one.
            ''' </summary>
            Public ReadOnly Property TR3IIIRataTot_Ban_21(ByVal bolNegative As Boolean) As Decimal
                Get
                    Return GetFieldDec(Me(dt760_032.TR3IIIRataTot_Ban_21Column), dt760_032.TR3IIIRataTot_Ban_21Column.ColumnName, bolNegative)
                End Get
            End Property
            ''' <summary>
            ''' Same pattern as the other columns: the getter is GetFieldDec(cell, name, False) and
            ''' the setter hands the new value to SetField for this column only, touching no other
            ''' field of the row.
            ''' </summary>
            Public Property TR3IIIRataTot_Add_21() As Decimal
                Get
                    Return GetFieldDec(Me(dt760_032.TR3IIIRataTot_Add_21Column), dt760_032.TR3IIIRataTot_Add_21Column.ColumnName, False)
                End Get
                Set(ByVal Value As Decimal)
                    SetField(Me(dt760_032.TR3IIIRataTot_Add_21Column), Value, dt760_032.TR3IIIRataTot_Add_21Column.ColumnName)
                End Set
            End Property
            ''' <summary>
            ''' Because this overload is ReadOnly, an assignment such as
            ''' row.TR3IIIRataTot_Add_21(True) = x does not compile, so every write to this column
            ''' goes through the parameterless setter.
            ''' </summary>
            Public ReadOnly Property TR3IIIRataTot_Add_21(ByVal bolNegative As Boolean) As Decimal
                Get
                    Return GetFieldDec(Me(dt760_032.TR3IIIRataTot_Add_21Column), dt760_032.TR3IIIRataTot_Add_21Column.ColumnName, bolNegative)
                End Get
            End Property
            ''' <summary>
            ''' Reading and writing this column never consults the Com, Ban or Add columns of the
            ''' same group; any total across them has to be computed by the caller.
            ''' </summary>
            Public Property TR3IIIRataTot_Soc_21() As Decimal
                Get
                    Return GetFieldDec(Me(dt760_032.TR3IIIRataTot_Soc_21Column), dt760_032.TR3IIIRataTot_Soc_21Column.ColumnName, False)
                End Get
                Set(ByVal Value As Decimal)
                    ' SetField receives the new value, the current cell value and the column name;
                    ' the column is fixed by dt760_032 here, so a typo in the column member would
                    ' write to a different field without any error from this code.
                    SetField(Me(dt760_032.TR3IIIRataTot_Soc_21Column), Value, dt760_032.TR3IIIRataTot_Soc_21Column.ColumnName)
                End Set
            End Property
            Public ReadOnly Property TR3IIIRataTot_Soc_21(ByVal bolNegative As Boolean) As Decimal
                Get
                    Return GetFieldDec(Me(dt760_032.TR3IIIRataTot_Soc_21Column), dt760_032.TR3IIIRataTot_Soc_21Column.ColumnName, bolNegative)
                End Get
            End Property
            ''' <summary>
            ''' The suffixes Giu and Nov name two separate columns. Each accessor reads and writes
            ''' only bridator own column, and nothing here keeps the two consistent with each other.
            ''' </summary>
            Public Property RT105IIIRata_21_Giu() As Decimal
                Get
                    ' The getter passes False, so this reading matches RT105IIIRata_21_Giu(False)
                    ' from the overload below.
                    Return GetFieldDec(Me(dt760_032.RT105IIIRata_21_GiuColumn), dt760_032.RT105IIIRata_21_GiuColumn.ColumnName, False)
                End Get
                Set(ByVal Value As Decimal)
                    SetField(Me(dt760_032.RT105IIIRata_21_GiuColumn), Value, dt760_032.RT105IIIRata_21_GiuColumn.ColumnName)
                End Set
            End Property
            Public ReadOnly Property RT105IIIRata_21_Giu(ByVal bolNegative As Boolean) As Decimal
                Get
                    ' Forwarding bolNegative unchanged keeps this overload a thin pass-through;
                    ' any sign handling is GetFieldDec's.
                    Return GetFieldDec(Me(dt760_032.RT105IIIRata_21_GiuColumn), dt760_032.RT105IIIRata_21_GiuColumn.ColumnName, bolNegative)
                End Get
            End Property
            Public Property RT105IIIRata_21_Nov() As Decimal
                Get
                    ' Worked trace: if the cell holds 250.00, this getter returns
                    ' GetFieldDec(250.00, name, False), the same as the overload called with
                    ' False.
                    Return GetFieldDec(Me(dt760_032.RT105IIIRata_21_NovColumn), dt760_032.RT105IIIRata_21_NovColumn.ColumnName, False)
                End Get
                Set(ByVal Value As Decimal)
                    SetField(Me(dt760_032.RT105IIIRata_21_NovColumn), Value, dt760_032.RT105IIIRata_21_NovColumn.ColumnName)
                End Set
            End Property
            Public ReadOnly Property RT105IIIRata_21_Nov(ByVal bolNegative As Boolean) As Decimal
                Get
                    Return GetFieldDec(Me(dt760_032.RT105IIIRata_21_NovColumn), dt760_032.RT105IIIRata_21_NovColumn.ColumnName, bolNegative)
                End Get
            End Property
            ''' <summary>
            ''' The column object is read from dt760_032 on every call rather than cached in the
            ''' row, so each access resolves the column again.
            ''' </summary>
            Public Property ImpSos20_Q09_4() As Decimal
                Get
                    Return GetFieldDec(Me(dt760_032.ImpSos20_Q09_4Column), dt760_032.ImpSos20_Q09_4Column.ColumnName, False)
                End Get
                Set(ByVal Value As Decimal)
                    SetField(Me(dt760_032.ImpSos20_Q09_4Column), Value, dt760_032.ImpSos20_Q09_4Column.ColumnName)
                End Set
            End Property
            Public ReadOnly Property ImpSos20_Q09_4(ByVal bolNegative As Boolean) As Decimal
                Get
                    ' The overload is read-only, so the write path for this column is only the
                    ' setter of the property above.
                    Return GetFieldDec(Me(dt760_032.ImpSos20_Q09_4Column), dt760_032.ImpSos20_Q09_4Column.ColumnName, bolNegative)
                End Get
            End Property
            ''' <summary>
            ''' The Q09 and Q14 columns are separate fields; setting one leaves the other as it was.
            ''' </summary>
            Public Property ImpSos20_Q14_4() As Decimal
                Get
                    Return GetFieldDec(Me(dt760_032.ImpSos20_Q14_4Column), dt760_032.ImpSos20_Q14_4Column.ColumnName, False)
                End Get
                Set(ByVal Value As Decimal)
                    SetField(Me(dt760_032.ImpSos20_Q14_4Column), Value, dt760_032.ImpSos20_Q14_4Column.ColumnName)
                End Set
            End Property
            Public ReadOnly Property ImpSos20_Q14_4(ByVal bolNegative As Boolean) As Decimal
                Get
                    Return GetFieldDec(Me(dt760_032.ImpSos20_Q14_4Column), dt760_032.ImpSos20_Q14_4Column.ColumnName, bolNegative)
                End Get
            End Property
            ''' <summary>
            ''' The _19 and _20 accessors follow the identical shape, so adding another column means
            ''' copying the pair and pointing all three column references at the new column.
            ''' </summary>
            Public Property ImpSos19_Q09_5() As Decimal
                Get
                    Return GetFieldDec(Me(dt760_032.ImpSos19_Q09_5Column), dt760_032.ImpSos19_Q09_5Column.ColumnName, False)
                End Get
                Set(ByVal Value As Decimal)
                    SetField(Me(dt760_032.ImpSos19_Q09_5Column), Value, dt760_032.ImpSos19_Q09_5Column.ColumnName)
                End Set
            End Property
            Public ReadOnly Property ImpSos19_Q09_5(ByVal bolNegative As Boolean) As Decimal
                Get
                    Return GetFieldDec(Me(dt760_032.ImpSos19_Q09_5Column), dt760_032.ImpSos19_Q09_5Column.ColumnName, bolNegative)
                End Get
            End Property
            ''' <summary>
            ''' Each of the three column references in this pair must name the same column; mixing
            ''' them would read one column's value with another's name.
            ''' </summary>
            Public Property ImpSos19_Q14_5() As Decimal
                Get
                    Return GetFieldDec(Me(dt760_032.ImpSos19_Q14_5Column), dt760_032.ImpSos19_Q14_5Column.ColumnName, False)
                End Get
                Set(ByVal Value As Decimal)
                    SetField(Me(dt760_032.ImpSos19_Q14_5Column), Value, dt760_032.ImpSos19_Q14_5Column.ColumnName)
                End Set
            End Property
            Public ReadOnly Property ImpSos19_Q14_5(ByVal bolNegative As Boolean) As Decimal
                Get
                    Return GetFieldDec(Me(dt760_032.ImpSos19_Q14_5Column), dt760_032.ImpSos19_Q14_5Column.ColumnName, bolNegative)
                End Get
            End Property
            ''' <summary>
            ''' Getter and setter here use the same column member, so a value written through the
            ''' setter is the cell that the getter reads on the next call.
            ''' </summary>
            Public Property TR3IVRataTot_20() As Decimal
                Get
                    Return GetFieldDec(Me(dt760_032.TR3IVRataTot_20Column), dt760_032.TR3IVRataTot_20Column.ColumnName, False)
                End Get
                Set(ByVal Value As Decimal)
                    SetField(Me(dt760_032.TR3IVRataTot_20Column), Value, dt760_032.TR3IVRataTot_20Column.ColumnName)
                End Set
            End Property
            Public ReadOnly Property TR3IVRataTot_20(ByVal bolNegative As Boolean) As Decimal
                Get
                    Return GetFieldDec(Me(dt760_032.TR3IVRataTot_20Column), dt760_032.TR3IVRataTot_20Column.ColumnName, bolNegative)
                End Get
            End Property
            ''' <summary>
            ''' No range or sign rule is applied by this property; whatever SetField accepts for the
            ''' column is stored.
            ''' </summary>
            Public Property TR3VRataTot_19() As Decimal
                Get
                    Return GetFieldDec(Me(dt760_032.TR3VRataTot_19Column), dt760_032.TR3VRataTot_19Column.ColumnName, False)
                End Get
                Set(ByVal Value As Decimal)
                    SetField(Me(dt760_032.TR3VRataTot_19Column), Value, dt760_032.TR3VRataTot_19Column.ColumnName)
                End Set
            End Property
            Public ReadOnly Property TR3VRataTot_19(ByVal bolNegative As Boolean) As Decimal
                Get
                    Return GetFieldDec(Me(dt760_032.TR3VRataTot_19Column), dt760_032.TR3VRataTot_19Column.ColumnName, bolNegative)
                End Get
            End Property
            ''' <summary>
            ''' Like every property in this class, the value travels as Decimal, and no rounding is
            ''' done in these accessors before it reaches SetField.
            ''' </summary>
            Public Property TR3VIRataTot_19() As Decimal
                Get
                    Return GetFieldDec(Me(dt760_032.TR3VIRataTot_19Column), dt760_032.TR3VIRataTot_19Column.ColumnName, False)
                End Get
                Set(ByVal Value As Decimal)
                    SetField(Me(dt760_032.TR3VIRataTot_19Column), Value, dt760_032.TR3VIRataTot_19Column.ColumnName)
                End Set
            End Property
            Public ReadOnly Property TR3VIRataTot_19(ByVal bolNegative As Boolean) As Decimal
                Get
                    Return GetFieldDec(Me(dt760_032.TR3VIRataTot_19Column), dt760_032.TR3VIRataTot_19Column.ColumnName, bolNegative)
                End Get
            End Property
            ''' <summary>
            ''' Same accessor pair as the other Com columns; each Com column stays independent of
            ''' the matching Ban column.
            ''' </summary>
            Public Property TR3IVRataTot_Com_20() As Decimal
                Get
                    Return GetFieldDec(Me(dt760_032.TR3IVRataTot_Com_20Column), dt760_032.TR3IVRataTot_Com_20Column.ColumnName, False)
                End Get
                Set(ByVal Value As Decimal)
                    SetField(Me(dt760_032.TR3IVRataTot_Com_20Column), Value, dt760_032.TR3IVRataTot_Com_20Column.ColumnName)
                End Set
            End Property
            Public ReadOnly Property TR3IVRataTot_Com_20(ByVal bolNegative As Boolean) As Decimal
                Get
                    Return GetFieldDec(Me(dt760_032.TR3IVRataTot_Com_20Column), dt760_032.TR3IVRataTot_Com_20Column.ColumnName, bolNegative)
                End Get
            End Property
            ''' <summary>
            ''' The getter always passes False, so it reads the column the same way as
            ''' TR3VRataTot_Com_19(False).
            ''' </summary>
            Public Property TR3VRataTot_Com_19() As Decimal
                Get
                    Return GetFieldDec(Me(dt760_032.TR3VRataTot_Com_19Column), dt760_032.TR3VRataTot_Com_19Column.ColumnName, False)
                End Get
                Set(ByVal Value As Decimal)
                    SetField(Me(dt760_032.TR3VRataTot_Com_19Column), Value, dt760_032.TR3VRataTot_Com_19Column.ColumnName)
                End Set
            End Property
            Public ReadOnly Property TR3VRataTot_Com_19(ByVal bolNegative As Boolean) As Decimal
                Get
                    Return GetFieldDec(Me(dt760_032.TR3VRataTot_Com_19Column), dt760_032.TR3VRataTot_Com_19Column.ColumnName, bolNegative)
                End Get
            End Property
            ''' <summary>
            ''' Writes reach only this column; TR3VIRataTot_19 and TR3VIRataTot_Ban_19 are not
            ''' updated alongside it.
            ''' </summary>
            Public Property TR3VIRataTot_Com_19() As Decimal
                Get
                    Return GetFieldDec(Me(dt760_032.TR3VIRataTot_Com_19Column), dt760_032.TR3VIRataTot_Com_19Column.ColumnName, False)
                End Get
                Set(ByVal Value As Decimal)
                    SetField(Me(dt760_032.TR3VIRataTot_Com_19Column), Value, dt760_032.TR3VIRataTot_Com_19Column.ColumnName)
                End Set
            End Property
            Public ReadOnly Property TR3VIRataTot_Com_19(ByVal bolNegative As Boolean) As Decimal
                Get
                    Return GetFieldDec(Me(dt760_032.TR3VIRataTot_Com_19Column), dt760_032.TR3VIRataTot_Com_19Column.ColumnName, bolNegative)
                End Get
            End Property
            ''' <summary>
            ''' Another read-write and read-only pair; only the parameterless property can be
            ''' assigned to.
            ''' </summary>
            Public Property TR3IVRataTot_Ban_20() As Decimal
                Get
                    Return GetFieldDec(Me(dt760_032.TR3IVRataTot_Ban_20Column), dt760_032.TR3IVRataTot_Ban_20Column.ColumnName, False)
                End Get
                Set(ByVal Value As Decimal)
                    SetField(Me(dt760_032.TR3IVRataTot_Ban_20Column), Value, dt760_032.TR3IVRataTot_Ban_20Column.ColumnName)
                End Set
            End Property
            Public ReadOnly Property TR3IVRataTot_Ban_20(ByVal bolNegative As Boolean) As Decimal
                Get
                    Return GetFieldDec(Me(dt760_032.TR3IVRataTot_Ban_20Column), dt760_032.TR3IVRataTot_Ban_20Column.ColumnName, bolNegative)
                End Get
            End Property
            ''' <summary>
            ''' As in every setter here, the column object and its ColumnName passed to SetField
            ''' come from the same member, which keeps value and name in step.
            ''' </summary>
            Public Property TR3VRataTot_Ban_19() As Decimal
                Get
                    Return GetFieldDec(Me(dt760_032.TR3VRataTot_Ban_19Column), dt760_032.TR3VRataTot_Ban_19Column.ColumnName, False)
                End Get
                Set(ByVal Value As Decimal)
                    SetField(Me(dt760_032.TR3VRataTot_Ban_19Column), Value, dt760_032.TR3VRataTot_Ban_19Column.ColumnName)
                End Set
            End Property
            ''' <summary>
            ''' The overload forwards the caller's flag, so a False argument gives the same result
            ''' as the getter of the property above.
            ''' </summary>
            Public ReadOnly Property TR3VRataTot_Ban_19(ByVal bolNegative As Boolean) As Decimal
                Get
                    Return GetFieldDec(Me(dt760_032.TR3VRataTot_Ban_19Column), dt760_032.TR3VRataTot_Ban_19Column.ColumnName, bolNegative)
                End Get
            End Property
        End Class

End Class
