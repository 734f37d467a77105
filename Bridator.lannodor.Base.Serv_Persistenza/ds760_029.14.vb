' Gives typed read and write access to the columns of one row of table 760_029, each exposed as an
' Int64 or Int16 property. Every getter passes the raw cell, Me(column), and that column's name to
' a helper: GetFieldlong for Int64 and GetFieldShort for Int16. Every setter passes the current
' cell, the new value and the column name to SetField, so any conversion happens in those helpers
' and not here. All column objects come from dt760_029, so each accessor depends on that member
' being assigned before it is used. Each Int64 column also has a read-only overload that takes a
' Boolean and passes it through as a third argument to GetFieldlong; the three Int16 columns have
' no such overload.
Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_029
    Inherits DataSetBase

#Region " Typed DataRow "

    Partial Public Class _760_029Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' N22 is exposed here only in bridator read-only form that takes bolNegative. No setter for N22
        ''' exists among these accessors.
        ''' </summary>
        Public ReadOnly Property N22(ByVal bolNegative As Boolean) As Int64
            Get
                ' The Boolean is not examined here. It is forwarded unchanged as the third
                ' argument of GetFieldlong, so whatever it does to the returned value is decided
                ' inside that helper.
                Return Me.GetFieldlong(Me(Me.dt760_029.N22Column), Me.dt760_029.N22Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter, the setter and the Boolean overload below all use the same N23DaRKColumn
        ''' object. If the column reference is changed in one accessor and not in its partners,
        ''' reads and writes will point at different columns.
        ''' </summary>
        Public Property N23DaRK() As Int64
            Get
                ' ColumnName is read from the column object on every call and is not cached, so a
                ' column renamed at run time is picked up without any change here.
                Return Me.GetFieldlong(Me(Me.dt760_029.N23DaRKColumn), Me.dt760_029.N23DaRKColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                ' The column name is passed along with the cell. SetField receives both the cell
                ' value and the name of bridator column.
                Me.SetField(Me(Me.dt760_029.N23DaRKColumn), Value, Me.dt760_029.N23DaRKColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The two N23DaRK properties differ only by the Boolean parameter. Visual Basic resolves
        ''' row.N23DaRK(True) to this read-only form, and resolves row.N23DaRK, or an assignment to
        ''' it, to the settable form above.
        ''' </summary>
        Public ReadOnly Property N23DaRK(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N23DaRKColumn), Me.dt760_029.N23DaRKColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N23DaTR() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N23DaTRColumn), Me.dt760_029.N23DaTRColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                ' The setter does no conversion or range check of its own. The Int64 is handed
                ' over as given, together with the cell's current content from Me(column) as the
                ' first argument.
                Me.SetField(Me(Me.dt760_029.N23DaTRColumn), Value, Me.dt760_029.N23DaTRColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N23DaTR(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N23DaTRColumn), Me.dt760_029.N23DaTRColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N23ImpRat() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N23ImpRatColumn), Me.dt760_029.N23ImpRatColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_029.N23ImpRatColumn), Value, Me.dt760_029.N23ImpRatColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N23ImpRat(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N23ImpRatColumn), Me.dt760_029.N23ImpRatColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N23Flag is read as Int16 through GetFieldShort. It has no sign-adjusted overload, and
        ''' bridator setter stores any Int16 without checking it against a list.
        ''' </summary>
        Public Property N23Flag() As Int16
            Get
                ' Int16 columns are read through GetFieldShort rather than GetFieldlong. Moving a
                ' column between the two types means changing the property type, the helper used
                ' and every caller, all together.
                Return Me.GetFieldShort(Me(Me.dt760_029.N23FlagColumn), Me.dt760_029.N23FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(Me.dt760_029.N23FlagColumn), Value, Me.dt760_029.N23FlagColumn.ColumnName)
            End Set
        End Property

        Public Property N23Ecc() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N23EccColumn), Me.dt760_029.N23EccColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_029.N23EccColumn), Value, Me.dt760_029.N23EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N23Ecc(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N23EccColumn), Me.dt760_029.N23EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N23 has its own column object, separate from N23DaRK, N23DaTR, N23ImpRat, N23Flag and
        ''' N23Ecc. Assigning N23 leaves those columns untouched, and no total or link between them
        ''' is kept by this class.
        ''' </summary>
        Public Property N23() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N23Column), Me.dt760_029.N23Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_029.N23Column), Value, Me.dt760_029.N23Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N23(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N23Column), Me.dt760_029.N23Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N24() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N24Column), Me.dt760_029.N24Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_029.N24Column), Value, Me.dt760_029.N24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N24(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N24Column), Me.dt760_029.N24Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N25() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N25Column), Me.dt760_029.N25Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_029.N25Column), Value, Me.dt760_029.N25Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N25(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N25Column), Me.dt760_029.N25Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpSosQI follows the same pattern as the other Int64 columns: a settable property with
        ''' no checks, plus a Boolean read-only overload that only forwards the flag.
        ''' </summary>
        Public Property ImpSosQI() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.ImpSosQIColumn), Me.dt760_029.ImpSosQIColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_029.ImpSosQIColumn), Value, Me.dt760_029.ImpSosQIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSosQI(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.ImpSosQIColumn), Me.dt760_029.ImpSosQIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CreIrpegQ7 and EccIrpegQ7 are independent columns. Writing one does not change or
        ''' validate the other, so any rule that ties them together has to be applied by the caller.
        ''' </summary>
        Public Property CreIrpegQ7() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.CreIrpegQ7Column), Me.dt760_029.CreIrpegQ7Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_029.CreIrpegQ7Column), Value, Me.dt760_029.CreIrpegQ7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreIrpegQ7(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.CreIrpegQ7Column), Me.dt760_029.CreIrpegQ7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccIrpegQ7() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.EccIrpegQ7Column), Me.dt760_029.EccIrpegQ7Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_029.EccIrpegQ7Column), Value, Me.dt760_029.EccIrpegQ7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccIrpegQ7(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.EccIrpegQ7Column), Me.dt760_029.EccIrpegQ7Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q43Reddito and Q43Perdita are stored in separate columns, and either can be set without
        ''' clearing the other. Nothing in these accessors stops both from holding nonzero values at
        ''' once.
        ''' </summary>
        Public Property Q43Reddito() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43RedditoColumn), Me.dt760_029.Q43RedditoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_029.Q43RedditoColumn), Value, Me.dt760_029.Q43RedditoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43Reddito(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43RedditoColumn), Me.dt760_029.Q43RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q43Perdita() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43PerditaColumn), Me.dt760_029.Q43PerditaColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_029.Q43PerditaColumn), Value, Me.dt760_029.Q43PerditaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43Perdita(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43PerditaColumn), Me.dt760_029.Q43PerditaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q43CredImp() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43CredImpColumn), Me.dt760_029.Q43CredImpColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_029.Q43CredImpColumn), Value, Me.dt760_029.Q43CredImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43CredImp(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43CredImpColumn), Me.dt760_029.Q43CredImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q43Flagc1 follows the N23Flag pattern: it is an Int16 read through GetFieldShort, has no
        ''' Boolean overload, and its setter stores the value without the 0 or 1 test that Q43Rip
        ''' applies.
        ''' </summary>
        Public Property Q43Flagc1() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_029.Q43Flagc1Column), Me.dt760_029.Q43Flagc1Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(Me.dt760_029.Q43Flagc1Column), Value, Me.dt760_029.Q43Flagc1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Q43c1 through Q43c4 all follow the same Int64 pattern. Q43Rip sits between Q43c3 and
        ''' Q43c4, and it is the only accessor in that run whose setter behaves differently.
        ''' </summary>
        Public Property Q43c1() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c1Column), Me.dt760_029.Q43c1Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_029.Q43c1Column), Value, Me.dt760_029.Q43c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c1Column), Me.dt760_029.Q43c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q43c2() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c2Column), Me.dt760_029.Q43c2Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_029.Q43c2Column), Value, Me.dt760_029.Q43c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c2Column), Me.dt760_029.Q43c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q43c3() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c3Column), Me.dt760_029.Q43c3Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_029.Q43c3Column), Value, Me.dt760_029.Q43c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43c3(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c3Column), Me.dt760_029.Q43c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q43Rip is the only field here whose setter limits the values it accepts. Bridator getter
        ''' still returns whatever the row holds, including values stored by other means.
        ''' </summary>
        Public Property Q43Rip() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_029.Q43RipColumn), Me.dt760_029.Q43RipColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The test is a substring search in the text "0|1", not a lookup in a list.
                ' Value.ToString gives "0" for 0 and "1" for 1, and both occur in that text, so
                ' they pass. For 2 it gives "2" and for -1 it gives "-1", and neither occurs, so
                ' both are rejected. To allow another value, add it to the string. A multi-digit
                ' value such as 10 passes only if "10" appears in the string exactly as written.
                If Not ("0|1").Contains(Value.ToString) Then
                    ' MsgBox opens a modal dialog, so the setter does not return until the user
                    ' closes it. The message includes the rejected number; for example, assigning
                    ' 2 produces "Il valore 2 non e' un valore ammesso...".
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Q43Rip della tabella 760_029", Value.ToString))
                    ' A rejected value is dropped without an exception. The column keeps bridator
                    ' previous content and the caller is not told the assignment failed.
                    Exit Property
                End If
                ' Only values that passed the check above reach the row. This is the only setter
                ' in this class that filters bridator input.
                Me.SetField(Me(Me.dt760_029.Q43RipColumn), Value, Me.dt760_029.Q43RipColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Q43c4 comes right after Q43Rip but goes back to the plain Int64 pattern. Any value
        ''' assigned here is stored without a membership check or a message.
        ''' </summary>
        Public Property Q43c4() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c4Column), Me.dt760_029.Q43c4Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                ' As with the other Int64 setters, a negative number is passed to SetField
                ' unchanged. The Boolean overload below affects only reads and never changes what
                ' is written.
                Me.SetField(Me(Me.dt760_029.Q43c4Column), Value, Me.dt760_029.Q43c4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with every Boolean overload in this class, there is no matching setter. Writes to
        ''' Q43c4 can only go through the parameterless property above.
        ''' </summary>
        Public ReadOnly Property Q43c4(ByVal bolNegative As Boolean) As Int64
            Get
                ' The only difference from the getter above is the extra bolNegative argument. For
                ' the same cell and name, any difference between the two results comes entirely
                ' from how GetFieldlong treats that flag.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43c4Column), Me.dt760_029.Q43c4Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

#End Region
End Class
