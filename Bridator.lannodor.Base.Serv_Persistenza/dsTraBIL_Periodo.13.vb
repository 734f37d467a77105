' Extends the nested row class of the typed data set with one property per column of the dtBIL_001
' table, so callers work with named, typed members instead of raw column indexing. Each getter
' fetches the raw value through the row's indexer, keyed by the table's column object, and hands
' it with the column name to a typed read helper of the base row class. Each setter hands the
' current value, the new value and the column name to the base SetField. The properties share no
' state beyond the row itself, and no order of calls between them is required.
Partial Public Class dsTraBIL_Periodo
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_001Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Every property here follows the same pattern. The getter reads bridator one column through
        ''' the base class, and the setter writes only that column. No property reads or updates
        ''' another, so related columns such as a code and bridator name stay consistent only if callers
        ''' keep them so.
        ''' </summary>
        Public Property CodComPresDir() As String
            Get
                ' Me(column) is the ADO.NET DataRow indexer, so on a deleted row this read throws
                ' before GetFieldString is reached; otherwise the raw object, which can be DBNull
                ' for an unset nullable column, is what the helper turns into the returned string.
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComPresDirColumn), Me.dtBIL_001.CodComPresDirColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The current column value is read again here and passed alongside the new one, so
                ' writes hit the same deleted-row restriction as reads; whether an unchanged value
                ' still counts as a change is decided inside SetField.
                Me.SetField(Me(Me.dtBIL_001.CodComPresDirColumn), Value, Me.dtBIL_001.CodComPresDirColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Columns are reached through the table's column properties rather than string literals,
        ''' so renaming or removing a column in the table definition breaks compilation here instead
        ''' of failing at run time.
        ''' </summary>
        Public Property ComPresDir() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComPresDirColumn), Me.dtBIL_001.ComPresDirColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.ComPresDirColumn), Value, Me.dtBIL_001.ComPresDirColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Although the name suggests a date, the column is exposed as String, so no parsing or
        ''' range check happens in this property; any format rule has to be enforced by whoever
        ''' fills the row.
        ''' </summary>
        Public Property DatNasPresDual() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.DatNasPresDualColumn), Me.dtBIL_001.DatNasPresDualColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.DatNasPresDualColumn), Value, Me.dtBIL_001.DatNasPresDualColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like CodComPresDir and ComPresDir above, this pair with ComPresDual touches two separate
        ''' columns, and each accessor pair can be edited alone without affecting its partner's read
        ''' or write.
        ''' </summary>
        Public Property CodComPresDual() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComPresDualColumn), Me.dtBIL_001.CodComPresDualColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.CodComPresDualColumn), Value, Me.dtBIL_001.CodComPresDualColumn.ColumnName)
            End Set
        End Property
        Public Property ComPresDual() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComPresDualColumn), Me.dtBIL_001.ComPresDualColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.ComPresDualColumn), Value, Me.dtBIL_001.ComPresDualColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Prof group that starts here spans contiguous properties with identical accessor
        ''' shapes, so a change to how one of them reads or writes should be applied to all of them
        ''' to keep the row consistent.
        ''' </summary>
        Public Property ProfCodComFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ProfCodComFisColumn), Me.dtBIL_001.ProfCodComFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.ProfCodComFisColumn), Value, Me.dtBIL_001.ProfCodComFisColumn.ColumnName)
            End Set
        End Property
        Public Property ProfComFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ProfComFisColumn), Me.dtBIL_001.ProfComFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.ProfComFisColumn), Value, Me.dtBIL_001.ProfComFisColumn.ColumnName)
            End Set
        End Property
        Public Property ProfProFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ProfProFisColumn), Me.dtBIL_001.ProfProFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.ProfProFisColumn), Value, Me.dtBIL_001.ProfProFisColumn.ColumnName)
            End Set
        End Property
        Public Property ProfIndFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ProfIndFisColumn), Me.dtBIL_001.ProfIndFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.ProfIndFisColumn), Value, Me.dtBIL_001.ProfIndFisColumn.ColumnName)
            End Set
        End Property
        Public Property ProfCapFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ProfCapFisColumn), Me.dtBIL_001.ProfCapFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.ProfCapFisColumn), Value, Me.dtBIL_001.ProfCapFisColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ProfPreTel and ProfNumTel are stored apart from ProfTelefono further down; setting the
        ''' two parts leaves ProfTelefono untouched, and setting ProfTelefono leaves the two parts
        ''' untouched.
        ''' </summary>
        Public Property ProfPreTel() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ProfPreTelColumn), Me.dtBIL_001.ProfPreTelColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.ProfPreTelColumn), Value, Me.dtBIL_001.ProfPreTelColumn.ColumnName)
            End Set
        End Property
        Public Property ProfNumTel() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ProfNumTelColumn), Me.dtBIL_001.ProfNumTelColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.ProfNumTelColumn), Value, Me.dtBIL_001.ProfNumTelColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The value is passed through unchanged; no format check on the address happens in this
        ''' property.
        ''' </summary>
        Public Property ProfEMail() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ProfEMailColumn), Me.dtBIL_001.ProfEMailColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.ProfEMailColumn), Value, Me.dtBIL_001.ProfEMailColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the only non-string field in this row, so it uses the integer read path instead
        ''' of GetFieldString. Changing bridator type means changing the getter call and the setter's
        ''' argument type together.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                ' GetFieldInt receives the same raw object as the string helper, so what it
                ' returns for DBNull or for a stored value that is not an integer is decided
                ' there, not here.
                Return Me.GetFieldInt(Me(Me.dtBIL_001.Sys_IdentityColumn), Me.dtBIL_001.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Because the setter takes an Integer, a caller holding a Long or Decimal must
                ' narrow it first, and Visual Basic raises an OverflowException during that
                ' conversion before SetField runs if the value is out of range.
                Me.SetField(Me(Me.dtBIL_001.Sys_IdentityColumn), Value, Me.dtBIL_001.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Telefono, ProfTelefono and TelefonoAmm are three distinct columns; writing one never
        ''' copies into the others.
        ''' </summary>
        Public Property Telefono() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.TelefonoColumn), Me.dtBIL_001.TelefonoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.TelefonoColumn), Value, Me.dtBIL_001.TelefonoColumn.ColumnName)
            End Set
        End Property
        Public Property ProfTelefono() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ProfTelefonoColumn), Me.dtBIL_001.ProfTelefonoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.ProfTelefonoColumn), Value, Me.dtBIL_001.ProfTelefonoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Amm group begins here and runs through EMailAmm; each property maps to its own
        ''' column with the same read and write path as the properties above.
        ''' </summary>
        Public Property CodFisAmm() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodFisAmmColumn), Me.dtBIL_001.CodFisAmmColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.CodFisAmmColumn), Value, Me.dtBIL_001.CodFisAmmColumn.ColumnName)
            End Set
        End Property
        Public Property CodComResAmm() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComResAmmColumn), Me.dtBIL_001.CodComResAmmColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.CodComResAmmColumn), Value, Me.dtBIL_001.CodComResAmmColumn.ColumnName)
            End Set
        End Property
        Public Property ComResAmm() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComResAmmColumn), Me.dtBIL_001.ComResAmmColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.ComResAmmColumn), Value, Me.dtBIL_001.ComResAmmColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' PrResAmm is a plain string column; its meaning and allowed values are not checked in
        ''' this property and must come from the data source.
        ''' </summary>
        Public Property PrResAmm() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.PrResAmmColumn), Me.dtBIL_001.PrResAmmColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.PrResAmmColumn), Value, Me.dtBIL_001.PrResAmmColumn.ColumnName)
            End Set
        End Property
        Public Property CapResAmm() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CapResAmmColumn), Me.dtBIL_001.CapResAmmColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.CapResAmmColumn), Value, Me.dtBIL_001.CapResAmmColumn.ColumnName)
            End Set
        End Property
        Public Property IndResAmm() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.IndResAmmColumn), Me.dtBIL_001.IndResAmmColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.IndResAmmColumn), Value, Me.dtBIL_001.IndResAmmColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The telephone value is stored as given, with no splitting into prefix and number as the
        ''' Prof group does with ProfPreTel and ProfNumTel.
        ''' </summary>
        Public Property TelefonoAmm() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.TelefonoAmmColumn), Me.dtBIL_001.TelefonoAmmColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.TelefonoAmmColumn), Value, Me.dtBIL_001.TelefonoAmmColumn.ColumnName)
            End Set
        End Property
        Public Property EMailAmm() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.EMailAmmColumn), Me.dtBIL_001.EMailAmmColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.EMailAmmColumn), Value, Me.dtBIL_001.EMailAmmColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Liq properties reuse the naming of their Amm counterparts (CodFis, CodComRes,
        ''' ComRes), so a change to one group's column handling should be checked against the other.
        ''' </summary>
        Public Property CodFisLiq() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodFisLiqColumn), Me.dtBIL_001.CodFisLiqColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.CodFisLiqColumn), Value, Me.dtBIL_001.CodFisLiqColumn.ColumnName)
            End Set
        End Property
        Public Property CodComResLiq() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComResLiqColumn), Me.dtBIL_001.CodComResLiqColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.CodComResLiqColumn), Value, Me.dtBIL_001.CodComResLiqColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ComResLiq and CodComResLiq are written independently; if only the code is set, the row
        ''' keeps whatever name was stored before.
        ''' </summary>
        Public Property ComResLiq() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComResLiqColumn), Me.dtBIL_001.ComResLiqColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' As with every setter in this class, the new value goes only to this column, and
                ' any later persistence of the row depends on how SetField records the change.
                Me.SetField(Me(Me.dtBIL_001.ComResLiqColumn), Value, Me.dtBIL_001.ComResLiqColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
