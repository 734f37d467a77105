' Exposes the amount fields of an IVA_017 row as typed Long properties, with two accessors per
' field: a plain read-write property and a read-only overload that takes a sign flag. Every getter
' calls the base GetFieldlong with the row's cell for the column, the column name and a Boolean.
' Every setter calls the base SetField with the cell, the new value and the column name. Any
' conversion or sign handling therefore happens in the base class, not in these accessors. All
' column objects come from dtIVA_017, so renaming or removing a column there breaks both accessors
' of that field together.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase


    Partial Public Class _IVA_017Row
        Inherits DataRowBase

#Region "Campi"
        ''' <summary>
        ''' Modulo 3. importo contributo
        ''' </summary>
        Public Shadows ReadOnly Property F3Imp(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing False makes the same call that the plain getters of the other fields
                ' make.
                Return MyBase.GetFieldlong(Me(dtIVA_017.F3ImpColumn), dtIVA_017.F3ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Modulo 3 - ritenuta subita
        ''' </summary>
        Public Shadows Property F3Iva() As Long
            Get
                ' Same base call as the flagged overload below, with the flag fixed to False.
                ' Callers who never pass a flag get the default sign treatment.
                Return MyBase.GetFieldlong(Me(dtIVA_017.F3IvaColumn), dtIVA_017.F3IvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The write is routed through SetField rather than assigned to the cell directly,
                ' so whatever the base class does on writes stays in effect for every assignment.
                ' The column name is passed alongside the cell so the base helper knows which
                ' field is being set.
                MyBase.SetField(Me(dtIVA_017.F3IvaColumn), Value, dtIVA_017.F3IvaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged overload has no setter; values are only written through the plain property
        ''' above. Both members are declared Shadows, which hides every base member named F3Iva by
        ''' name, so these two are the only F3Iva accessors reachable on this row type.
        ''' </summary>
        Public Shadows ReadOnly Property F3Iva(ByVal bolNegative As Boolean) As Long
            Get
                ' Only the third argument differs from the plain getter. For example, F3Iva(False)
                ' sends exactly the arguments that F3Iva sends, so the two always return the same
                ' value for the same row.
                Return MyBase.GetFieldlong(Me(dtIVA_017.F3IvaColumn), dtIVA_017.F3IvaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Modulo 3 - imponibile acquisti agevolati
        ''' </summary>
        Public Shadows Property F4Imp() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_017.F4ImpColumn), dtIVA_017.F4ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Each field pairs its Imp and Iva columns in the same shape. Changing one
                ' setter's arguments without its twin would make the two halves of a field behave
                ' differently on write.
                MyBase.SetField(Me(dtIVA_017.F4ImpColumn), Value, dtIVA_017.F4ImpColumn.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property F4Imp(ByVal bolNegative As Boolean) As Long
            Get
                ' Worked trace: after F4Imp = 500, both F4Imp and F4Imp(False) read the same
                ' F4ImpColumn cell with False. F4Imp(True) reads that same cell and only passes
                ' True to the base helper.
                Return MyBase.GetFieldlong(Me(dtIVA_017.F4ImpColumn), dtIVA_017.F4ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Modulo 3 - IVA acquisti agevolati
        ''' </summary>
        Public Shadows Property F4Iva() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_017.F4IvaColumn), dtIVA_017.F4IvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_017.F4IvaColumn), Value, dtIVA_017.F4IvaColumn.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property F4Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_017.F4IvaColumn), dtIVA_017.F4IvaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Modulo 3 - imponibile operazioni con debito d'imposta
        ''' </summary>
        Public Shadows Property F5Imp() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_017.F5ImpColumn), dtIVA_017.F5ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The Long value is passed as is. Any range or null rules for the column are left
                ' to SetField and to how the column is defined in dtIVA_017.
                MyBase.SetField(Me(dtIVA_017.F5ImpColumn), Value, dtIVA_017.F5ImpColumn.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property F5Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_017.F5ImpColumn), dtIVA_017.F5ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Modulo 3 - iva operazioni con debito d'imposta
        ''' </summary>
        Public Shadows Property F5Iva() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_017.F5IvaColumn), dtIVA_017.F5IvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_017.F5IvaColumn), Value, dtIVA_017.F5IvaColumn.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property F5Iva(ByVal bolNegative As Boolean) As Long
            Get
                ' The column object and its ColumnName always come from the same dtIVA_017 member.
                ' Mixing the column of one field with the name of another would read one cell but
                ' report a different field to the base helper.
                Return MyBase.GetFieldlong(Me(dtIVA_017.F5IvaColumn), dtIVA_017.F5IvaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Modulo 3 - imponibile operazioni con rimborsi in via esclusiva
        ''' </summary>
        Public Shadows Property F6Imp() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_017.F6ImpColumn), dtIVA_017.F6ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_017.F6ImpColumn), Value, dtIVA_017.F6ImpColumn.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property F6Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_017.F6ImpColumn), dtIVA_017.F6ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Modulo 3 - iva operazioni con rimborsi in via esclusiva
        ''' </summary>
        Public Shadows Property F6Iva() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_017.F6IvaColumn), dtIVA_017.F6IvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_017.F6IvaColumn), Value, dtIVA_017.F6IvaColumn.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property F6Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_017.F6IvaColumn), dtIVA_017.F6IvaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Modulo 3 - Operazioni non soggette ad obbligo di fatturazione
        ''' </summary>
        Public Shadows Property F7Imp() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_017.F7ImpColumn), dtIVA_017.F7ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' F7 follows the F3 to F6 pattern exactly. Nothing here derives the value from
                ' other fields; whatever is stored through this setter is what the getters return.
                MyBase.SetField(Me(dtIVA_017.F7ImpColumn), Value, dtIVA_017.F7ImpColumn.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property F7Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_017.F7ImpColumn), dtIVA_017.F7ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Modulo 3 - Iva su operazioni non soggette ad obbligo di fatturazione
        ''' </summary>
        Public Shadows Property F7Iva() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_017.F7IvaColumn), dtIVA_017.F7IvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_017.F7IvaColumn), Value, dtIVA_017.F7IvaColumn.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property F7Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_017.F7IvaColumn), dtIVA_017.F7IvaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Modulo 3 - Totale imponibili e imposte esigibili
        ''' </summary>
        Public Shadows Property F8Imp() As Long
            Get
                ' F8 is not computed from the F3 to F7 fields in this class. It is read from its
                ' own column like the others, so any total must be worked out and written by the
                ' caller before it is read here.
                Return MyBase.GetFieldlong(Me(dtIVA_017.F8ImpColumn), dtIVA_017.F8ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_017.F8ImpColumn), Value, dtIVA_017.F8ImpColumn.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property F8Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_017.F8ImpColumn), dtIVA_017.F8ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Modulo 3 - Totale iva
        ''' </summary>
        Public Shadows Property F8Iva() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_017.F8IvaColumn), dtIVA_017.F8IvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_017.F8IvaColumn), Value, dtIVA_017.F8IvaColumn.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property F8Iva(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing the flag through unchanged lets the caller decide per call how the sign
                ' is treated. The plain property cannot offer that choice because its flag is
                ' fixed to False.
                Return MyBase.GetFieldlong(Me(dtIVA_017.F8IvaColumn), dtIVA_017.F8IvaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Modulo 3 - imposta esigibile
        ''' </summary>
        Public Shadows Property F9Imp() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_017.F9ImpColumn), dtIVA_017.F9ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Setters take no flag, so the sign of the stored value is exactly what the caller
                ' assigns. Only the read side offers a choice of sign handling.
                MyBase.SetField(Me(dtIVA_017.F9ImpColumn), Value, dtIVA_017.F9ImpColumn.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property F9Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_017.F9ImpColumn), dtIVA_017.F9ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Modulo 3 - iva vendite
        ''' </summary>
        Public Shadows Property F9Iva() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_017.F9IvaColumn), dtIVA_017.F9IvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_017.F9IvaColumn), Value, dtIVA_017.F9IvaColumn.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property F9Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_017.F9IvaColumn), dtIVA_017.F9IvaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Modulo 3 - imposta dovuta
        ''' </summary>
        Public Shadows Property F10Imp() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_017.F10ImpColumn), dtIVA_017.F10ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' F10Imp follows the same read and write pattern as the earlier fields. Its
                ' flagged overload below is the only one that already carries its own summary.
                MyBase.SetField(Me(dtIVA_017.F10ImpColumn), Value, dtIVA_017.F10ImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Each flagged overload reads the same column as bridator plain property. Only the sign
        ''' handling requested by bolNegative differs.
        ''' </summary>
        Public Shadows ReadOnly Property F10Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_017.F10ImpColumn), dtIVA_017.F10ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Modulo 3 - iva credito
        ''' </summary>
        Public Shadows Property F10Iva() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_017.F10IvaColumn), dtIVA_017.F10IvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_017.F10IvaColumn), Value, dtIVA_017.F10IvaColumn.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property F10Iva(ByVal bolNegative As Boolean) As Long
            Get
                ' Returns the base helper's result unchanged. No rounding, clamping or fallback is
                ' applied here, so a failure inside GetFieldlong reaches the caller directly.
                Return MyBase.GetFieldlong(Me(dtIVA_017.F10IvaColumn), dtIVA_017.F10IvaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Modulo 3 - Eccedenza detratta in precedenti dichiarazioni
        ''' </summary>
        Public Shadows Property F11Imp() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_017.F11ImpColumn), dtIVA_017.F11ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' F11 is the last field in this region. Adding a field means copying this
                ' three-part shape, with matching column and name arguments in all three places.
                MyBase.SetField(Me(dtIVA_017.F11ImpColumn), Value, dtIVA_017.F11ImpColumn.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property F11Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_017.F11ImpColumn), dtIVA_017.F11ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Modulo 3 - Iva credito detratto in precedenti dichiarazioni
        ''' </summary>
        Public Shadows Property F11Iva() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_017.F11IvaColumn), dtIVA_017.F11IvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_017.F11IvaColumn), Value, dtIVA_017.F11IvaColumn.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property F11Iva(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is forwarded unchanged, exactly as in every other flagged overload.
                ' Callers comparing F11Iva(True) with F11Iva therefore see the same cell read with
                ' a different sign request.
                Return MyBase.GetFieldlong(Me(dtIVA_017.F11IvaColumn), dtIVA_017.F11IvaColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

    End Class


End Class
