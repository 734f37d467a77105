' Exposes each Int64 column of the dt760_140 table as typed properties on the nested _760_140Row
' class. Every column gets a read-write property and a read-only overload that takes bolNegative.
' Both forms read the same cell through the row's default indexer and hand it, with the column's
' name, to GetFieldlong; the parameterless form always passes False as the flag. Writes go only
' through the parameterless form, which hands the current cell, the new value and the column name
' to SetField. No property keeps a field of its own, so the row cell is the only state a pair
' shares.
Partial Public Class ds760_140
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_140Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Every pair below follows this pattern. The getter reads the cell with Me(column), the
        ''' row's default indexer, and takes the name from ColumnName rather than from a string
        ''' literal, so the name always belongs to the column object used. When copying a pair,
        ''' every column reference in it must name the same column. Otherwise one column's value
        ''' would be read or written under another column's name.
        ''' </summary>
        Public Property PN1_E_ACE() As System.Int64
            Get
                ' The property makes no DBNull or range check of its own; the raw cell value goes
                ' unchanged to GetFieldlong. The fixed False flag is the only thing that separates
                ' this getter from the overload below.
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_ACEColumn), Me.dt760_140.PN1_E_ACEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                ' Me(...) is evaluated as an argument before SetField runs, so SetField receives
                ' the value held before the write alongside the new one. Any Int64 is passed on,
                ' and nothing here rejects a negative or zero value.
                Me.SetField(Me(Me.dt760_140.PN1_E_ACEColumn), Value, Me.dt760_140.PN1_E_ACEColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB accepts this overload because its parameter list differs. Being ReadOnly and indexed,
        ''' it can only be read, as in x = row.PN1_E_ACE(True). An assignment such as row.PN1_E_ACE
        ''' = 5 resolves to the parameterless property.
        ''' </summary>
        Public ReadOnly Property PN1_E_ACE(ByVal bolNegative As Boolean) As System.Int64
            Get
                ' Trace: PN1_E_ACE(True) makes the same GetFieldlong call as PN1_E_ACE, except
                ' that True replaces False. PN1_E_ACE(False) matches the parameterless getter in
                ' every argument.
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_ACEColumn), Me.dt760_140.PN1_E_ACEColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property PN2_E_daRS31() As System.Int64
            Get
                ' PN2_E_daRS31 and PN2_E_TerzoSettore repeat the PN1 pattern. Each one reads the
                ' dt760_140 member named after it with a Column suffix.
                Return Me.GetFieldlong(Me(Me.dt760_140.PN2_E_daRS31Column), Me.dt760_140.PN2_E_daRS31Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(Me.dt760_140.PN2_E_daRS31Column), Value, Me.dt760_140.PN2_E_daRS31Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PN2_E_daRS31(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN2_E_daRS31Column), Me.dt760_140.PN2_E_daRS31Column.ColumnName, bolNegative)
            End Get
        End Property


        ' Promemoria Terzo Settore
        Public Property PN2_E_TerzoSettore() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN2_E_TerzoSettoreColumn), Me.dt760_140.PN2_E_TerzoSettoreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(Me.dt760_140.PN2_E_TerzoSettoreColumn), Value, Me.dt760_140.PN2_E_TerzoSettoreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PN2_E_TerzoSettore(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN2_E_TerzoSettoreColumn), Me.dt760_140.PN2_E_TerzoSettoreColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' RF imposta sostitutiva
        Public Property PN5_E_daRF() As System.Int64
            Get
                ' PN5_E_daRF and PN6_E_daRF share the letters RF but read different columns,
                ' PN5_E_daRFColumn here. The same holds for daRG and daRL, so picking the wrong
                ' prefix reads another column's value without any error.
                Return Me.GetFieldlong(Me(Me.dt760_140.PN5_E_daRFColumn), Me.dt760_140.PN5_E_daRFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                ' Writing a PN5 member changes only its own cell. No code here copies the value to
                ' the PN6 or Quo members that use the same letters.
                Me.SetField(Me(Me.dt760_140.PN5_E_daRFColumn), Value, Me.dt760_140.PN5_E_daRFColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PN5_E_daRF(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN5_E_daRFColumn), Me.dt760_140.PN5_E_daRFColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' RG - Anno precedente
        Public Property PN5_E_daRG() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN5_E_daRGColumn), Me.dt760_140.PN5_E_daRGColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(Me.dt760_140.PN5_E_daRGColumn), Value, Me.dt760_140.PN5_E_daRGColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PN5_E_daRG(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN5_E_daRGColumn), Me.dt760_140.PN5_E_daRGColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' RL imposta sostitutiva
        Public Property PN5_E_daRL() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN5_E_daRLColumn), Me.dt760_140.PN5_E_daRLColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(Me.dt760_140.PN5_E_daRLColumn), Value, Me.dt760_140.PN5_E_daRLColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PN5_E_daRL(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN5_E_daRLColumn), Me.dt760_140.PN5_E_daRLColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' S_F imposta sostitutiva
        Public Property PN5_E_daS_F() As System.Int64
            Get
                ' The underscore in S_F and S_G is part of both the property name and the column
                ' accessor name, and each pair still maps to a single column.
                Return Me.GetFieldlong(Me(Me.dt760_140.PN5_E_daS_FColumn), Me.dt760_140.PN5_E_daS_FColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(Me.dt760_140.PN5_E_daS_FColumn), Value, Me.dt760_140.PN5_E_daS_FColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PN5_E_daS_F(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN5_E_daS_FColumn), Me.dt760_140.PN5_E_daS_FColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' S_G - Anno precedente
        Public Property PN5_E_daS_G() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN5_E_daS_GColumn), Me.dt760_140.PN5_E_daS_GColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(Me.dt760_140.PN5_E_daS_GColumn), Value, Me.dt760_140.PN5_E_daS_GColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PN5_E_daS_G(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN5_E_daS_GColumn), Me.dt760_140.PN5_E_daS_GColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' Rientri da C.E. exD.L. 98/2011
        Public Property PN5_E_daCE() As System.Int64
            Get
                ' PN5_E_daCE has no PN6 or Quo counterpart. Like every getter, it returns the
                ' Int64 that GetFieldlong produces from the cell, not the cell object itself.
                Return Me.GetFieldlong(Me(Me.dt760_140.PN5_E_daCEColumn), Me.dt760_140.PN5_E_daCEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(Me.dt760_140.PN5_E_daCEColumn), Value, Me.dt760_140.PN5_E_daCEColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PN5_E_daCE(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN5_E_daCEColumn), Me.dt760_140.PN5_E_daCEColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' RF base
        Public Property PN6_E_daRF() As System.Int64
            Get
                ' Unlike the PN5 members, the PN6 daRF, daRG, daRL and daRH members each have a
                ' Quo member with the same letters further down. Each reads and writes bridator own
                ' column.
                Return Me.GetFieldlong(Me(Me.dt760_140.PN6_E_daRFColumn), Me.dt760_140.PN6_E_daRFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(Me.dt760_140.PN6_E_daRFColumn), Value, Me.dt760_140.PN6_E_daRFColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PN6_E_daRF(ByVal bolNegative As Boolean) As System.Int64
            Get
                ' This form passes the flag through like the other overloads. Any caller that
                ' needs the flag for a PN6 value must use this indexed form, because the
                ' parameterless getter fixes the flag to False.
                Return Me.GetFieldlong(Me(Me.dt760_140.PN6_E_daRFColumn), Me.dt760_140.PN6_E_daRFColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' RG - Anno precedente Base
        Public Property PN6_E_daRG() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN6_E_daRGColumn), Me.dt760_140.PN6_E_daRGColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(Me.dt760_140.PN6_E_daRGColumn), Value, Me.dt760_140.PN6_E_daRGColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PN6_E_daRG(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN6_E_daRGColumn), Me.dt760_140.PN6_E_daRGColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' RL base
        Public Property PN6_E_daRL() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN6_E_daRLColumn), Me.dt760_140.PN6_E_daRLColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(Me.dt760_140.PN6_E_daRLColumn), Value, Me.dt760_140.PN6_E_daRLColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PN6_E_daRL(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN6_E_daRLColumn), Me.dt760_140.PN6_E_daRLColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' RH
        Public Property PN6_E_daRH() As System.Int64
            Get
                ' The letters RH appear only in the PN6 group, as daRH and QuoRH; no PN5 member
                ' uses them.
                Return Me.GetFieldlong(Me(Me.dt760_140.PN6_E_daRHColumn), Me.dt760_140.PN6_E_daRHColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(Me.dt760_140.PN6_E_daRHColumn), Value, Me.dt760_140.PN6_E_daRHColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PN6_E_daRH(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN6_E_daRHColumn), Me.dt760_140.PN6_E_daRHColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' Altri fondi esteri
        Public Property PN6_E_AltriFondi() As System.Int64
            Get
                ' PN6_E_AltriFondi has no Quo partner, unlike the four lettered PN6 da members.
                Return Me.GetFieldlong(Me(Me.dt760_140.PN6_E_AltriFondiColumn), Me.dt760_140.PN6_E_AltriFondiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(Me.dt760_140.PN6_E_AltriFondiColumn), Value, Me.dt760_140.PN6_E_AltriFondiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PN6_E_AltriFondi(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN6_E_AltriFondiColumn), Me.dt760_140.PN6_E_AltriFondiColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' Quota RF
        Public Property PN6_E_QuoRF() As System.Int64
            Get
                ' The four Quo members match the PN6 da members by letter (RF, RG, RL, RH), but
                ' each uses bridator own column. A value written through one is not read through the
                ' other by the code here.
                Return Me.GetFieldlong(Me(Me.dt760_140.PN6_E_QuoRFColumn), Me.dt760_140.PN6_E_QuoRFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(Me.dt760_140.PN6_E_QuoRFColumn), Value, Me.dt760_140.PN6_E_QuoRFColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PN6_E_QuoRF(ByVal bolNegative As Boolean) As System.Int64
            Get
                ' The overloads of the Quo members pass bolNegative the same way as the others, so
                ' QuoRF(True) and daRF(True) differ only in the column they read.
                Return Me.GetFieldlong(Me(Me.dt760_140.PN6_E_QuoRFColumn), Me.dt760_140.PN6_E_QuoRFColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' Quota RG
        Public Property PN6_E_QuoRG() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN6_E_QuoRGColumn), Me.dt760_140.PN6_E_QuoRGColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                ' Setting a Quo value leaves the matching da cell as it was. Any code that needs
                ' the two in step must set each one itself.
                Me.SetField(Me(Me.dt760_140.PN6_E_QuoRGColumn), Value, Me.dt760_140.PN6_E_QuoRGColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PN6_E_QuoRG(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN6_E_QuoRGColumn), Me.dt760_140.PN6_E_QuoRGColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' Quota RL
        Public Property PN6_E_QuoRL() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN6_E_QuoRLColumn), Me.dt760_140.PN6_E_QuoRLColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(Me.dt760_140.PN6_E_QuoRLColumn), Value, Me.dt760_140.PN6_E_QuoRLColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PN6_E_QuoRL(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN6_E_QuoRLColumn), Me.dt760_140.PN6_E_QuoRLColumn.ColumnName, bolNegative)
            End Get
        End Property


        ' Quota RH
        Public Property PN6_E_QuoRH() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN6_E_QuoRHColumn), Me.dt760_140.PN6_E_QuoRHColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                ' As with every setter here, the column name comes from the column object, so
                ' SetField gets a name that matches the cell even if the column is renamed in the
                ' table.
                Me.SetField(Me(Me.dt760_140.PN6_E_QuoRHColumn), Value, Me.dt760_140.PN6_E_QuoRHColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PN6_E_QuoRH(ByVal bolNegative As Boolean) As System.Int64
            Get
                ' This is the last overload in the row class. Adding a column means adding a pair
                ' here and a matching Column accessor on dt760_140, because every property reaches
                ' its cell only through that accessor.
                Return Me.GetFieldlong(Me(Me.dt760_140.PN6_E_QuoRHColumn), Me.dt760_140.PN6_E_QuoRHColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
