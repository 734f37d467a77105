' Gives _IVA_019Row typed read and write access to the cells of a DataRow, one property per column
' of dtIVA_019. Each getter fetches the raw cell with the row indexer Me(column) and passes it,
' together with the column name, to a type-specific helper inherited from DataRowBase:
' GetFieldString, GetFieldShort, GetFieldlong or GetFieldDec. Each setter hands the current cell,
' the new value and the column name to the inherited SetField. No property here reads or writes
' any column other than its own, so the properties can be called in any order without affecting
' one another.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IVA_019Row
        Inherits DataRowBase

        ''' <summary>
        ''' DatPresenta_Int is exposed as a plain String, so any interpretation of its content is
        ''' left to the caller. The row itself only moves the text between the cell and the String
        ''' helper pair.
        ''' </summary>
        Public Property DatPresenta_Int() As String
            Get
                ' Me(column) is the DataRow indexer that takes a DataColumn, so the lookup follows
                ' the column object and not its ordinal position. The column name travels
                ' separately to the helper alongside the raw value.
                Return GetFieldString(Me(dtIVA_019.DatPresenta_IntColumn), dtIVA_019.DatPresenta_IntColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField takes the current cell first, the new value second and the column name
                ' third. Every setter in this class keeps that argument order.
                SetField(Me(dtIVA_019.DatPresenta_IntColumn), Value, dtIVA_019.DatPresenta_IntColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' DataVer and NumVer are stored as strings like DatPresenta_Int, so they use the same
        ''' GetFieldString and SetField pair with no conversion in this class.
        ''' </summary>
        Public Property DataVer() As String
            Get
                Return GetFieldString(Me(dtIVA_019.DataVerColumn), dtIVA_019.DataVerColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_019.DataVerColumn), Value, dtIVA_019.DataVerColumn.ColumnName)
            End Set
        End Property
        Public Property NumVer() As String
            Get
                Return GetFieldString(Me(dtIVA_019.NumVerColumn), dtIVA_019.NumVerColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_019.NumVerColumn), Value, dtIVA_019.NumVerColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Riporto1 is a Short read through GetFieldShort, which takes only the cell and the column
        ''' name. Unlike the Long and Decimal getters, it has no Boolean argument.
        ''' </summary>
        Public Property Riporto1() As Short
            Get
                Return GetFieldShort(Me(dtIVA_019.Riporto1Column), dtIVA_019.Riporto1Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' SetField is called with a Short here, a Long for the amounts below and a Decimal
                ' at the end. Whatever its signature, it must accept each of these value types.
                SetField(Me(dtIVA_019.Riporto1Column), Value, dtIVA_019.Riporto1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' TotAcq is the first Long amount. From here to TotOpAttNetteImp, each amount is read
        ''' through GetFieldlong and written through SetField against the same column.
        ''' </summary>
        Public Property TotAcq() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.TotAcqColumn), dtIVA_019.TotAcqColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives no Boolean argument, so the way a value is stored cannot
                ' depend on the bolNegative flag later used to read it.
                SetField(Me(dtIVA_019.TotAcqColumn), Value, dtIVA_019.TotAcqColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The overload differs only by bridator parameter list. The parameterless getter passes False,
        ''' so TotAcq and TotAcq(False) read the same way. Writes go only through the parameterless
        ''' property. The same pattern repeats for every Long amount below.
        ''' </summary>
        Public ReadOnly Property TotAcq(ByVal bolNegative As Boolean) As Long
            Get
                ' A call such as row.TotAcq(True) reaches GetFieldlong with True as the third
                ' argument against the same TotAcqColumn. What comes back is decided entirely by
                ' that helper.
                Return GetFieldlong(Me(dtIVA_019.TotAcqColumn), dtIVA_019.TotAcqColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each Imp column is separate from bridator base amount. Setting TotAcq does not touch
        ''' TotAcqImp, and setting TotAcqImp does not touch TotAcq.
        ''' </summary>
        Public Property TotAcqImp() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.TotAcqImpColumn), dtIVA_019.TotAcqImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_019.TotAcqImpColumn), Value, dtIVA_019.TotAcqImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A caller that reads TotAcqImp(True) and then writes that result back through TotAcqImp
        ''' stores whatever GetFieldlong returned for True, not the cell's earlier content.
        ''' </summary>
        Public ReadOnly Property TotAcqImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.TotAcqImpColumn), dtIVA_019.TotAcqImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' FlagAcqBeniAmm is a Short, not a Boolean. This property does no range check before
        ''' SetField, so any Short value written here is passed on.
        ''' </summary>
        Public Property FlagAcqBeniAmm() As Short
            Get
                Return GetFieldShort(Me(dtIVA_019.FlagAcqBeniAmmColumn), dtIVA_019.FlagAcqBeniAmmColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dtIVA_019.FlagAcqBeniAmmColumn), Value, dtIVA_019.FlagAcqBeniAmmColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' AcqBeniAmm is independent of FlagAcqBeniAmm in this class. Setting the flag leaves the
        ''' amount unchanged, and the amount can be set whatever the flag holds.
        ''' </summary>
        Public Property AcqBeniAmm() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.AcqBeniAmmColumn), dtIVA_019.AcqBeniAmmColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_019.AcqBeniAmmColumn), Value, dtIVA_019.AcqBeniAmmColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AcqBeniAmm(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.AcqBeniAmmColumn), dtIVA_019.AcqBeniAmmColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' AcqBeniAmmImp reads and writes only AcqBeniAmmImpColumn. It is not tied to AcqBeniAmm or
        ''' to the flag above.
        ''' </summary>
        Public Property AcqBeniAmmImp() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.AcqBeniAmmImpColumn), dtIVA_019.AcqBeniAmmImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_019.AcqBeniAmmImpColumn), Value, dtIVA_019.AcqBeniAmmImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AcqBeniAmmImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.AcqBeniAmmImpColumn), dtIVA_019.AcqBeniAmmImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TotAcqNetti is stored in bridator own column. This row never computes it from TotAcq or
        ''' AcqBeniAmm, so keeping those values consistent is up to the caller.
        ''' </summary>
        Public Property TotAcqNetti() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.TotAcqNettiColumn), dtIVA_019.TotAcqNettiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_019.TotAcqNettiColumn), Value, dtIVA_019.TotAcqNettiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload gives the Boolean-controlled read of TotAcqNettiColumn. It reads the
        ''' stored cell; nothing in this row recalculates it first.
        ''' </summary>
        Public ReadOnly Property TotAcqNetti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.TotAcqNettiColumn), dtIVA_019.TotAcqNettiColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TotAcqNettiImp has its own column, just as TotAcqNetti does. Nothing in this class
        ''' derives it from TotAcqImp or AcqBeniAmmImp.
        ''' </summary>
        Public Property TotAcqNettiImp() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.TotAcqNettiImpColumn), dtIVA_019.TotAcqNettiImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_019.TotAcqNettiImpColumn), Value, dtIVA_019.TotAcqNettiImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotAcqNettiImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.TotAcqNettiImpColumn), dtIVA_019.TotAcqNettiImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TotOpAttive, CesBeniAmm and OpEffNormaArt17 each have a separate column. Writing one of
        ''' them leaves the others and the net totals untouched.
        ''' </summary>
        Public Property TotOpAttive() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.TotOpAttiveColumn), dtIVA_019.TotOpAttiveColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_019.TotOpAttiveColumn), Value, dtIVA_019.TotOpAttiveColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotOpAttive(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.TotOpAttiveColumn), dtIVA_019.TotOpAttiveColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotOpAttiveImp() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.TotOpAttiveImpColumn), dtIVA_019.TotOpAttiveImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_019.TotOpAttiveImpColumn), Value, dtIVA_019.TotOpAttiveImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotOpAttiveImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.TotOpAttiveImpColumn), dtIVA_019.TotOpAttiveImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' CesBeniAmm and CesBeniAmmImp follow the same two-property shape as AcqBeniAmm and
        ''' AcqBeniAmmImp, each pair reading and writing only its own cells.
        ''' </summary>
        Public Property CesBeniAmm() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.CesBeniAmmColumn), dtIVA_019.CesBeniAmmColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_019.CesBeniAmmColumn), Value, dtIVA_019.CesBeniAmmColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CesBeniAmm(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.CesBeniAmmColumn), dtIVA_019.CesBeniAmmColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CesBeniAmmImp() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.CesBeniAmmImpColumn), dtIVA_019.CesBeniAmmImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_019.CesBeniAmmImpColumn), Value, dtIVA_019.CesBeniAmmImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CesBeniAmmImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.CesBeniAmmImpColumn), dtIVA_019.CesBeniAmmImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' OpEffNormaArt17 has no Imp companion column. Every other Long amount here, from TotAcq
        ''' to TotOpAttNette, has one.
        ''' </summary>
        Public Property OpEffNormaArt17() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.OpEffNormaArt17Column), dtIVA_019.OpEffNormaArt17Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_019.OpEffNormaArt17Column), Value, dtIVA_019.OpEffNormaArt17Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property OpEffNormaArt17(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.OpEffNormaArt17Column), dtIVA_019.OpEffNormaArt17Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TotOpAttNette is stored, not computed. This row never derives it from TotOpAttive,
        ''' CesBeniAmm or OpEffNormaArt17, so keeping it in step with those values is up to the
        ''' caller.
        ''' </summary>
        Public Property TotOpAttNette() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.TotOpAttNetteColumn), dtIVA_019.TotOpAttNetteColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_019.TotOpAttNetteColumn), Value, dtIVA_019.TotOpAttNetteColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotOpAttNette(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.TotOpAttNetteColumn), dtIVA_019.TotOpAttNetteColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TotOpAttNetteImp is the last Long amount and follows the same pattern of a read-write
        ''' parameterless property plus a read-only Boolean overload.
        ''' </summary>
        Public Property TotOpAttNetteImp() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.TotOpAttNetteImpColumn), dtIVA_019.TotOpAttNetteImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_019.TotOpAttNetteImpColumn), Value, dtIVA_019.TotOpAttNetteImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotOpAttNetteImp(ByVal bolNegative As Boolean) As Long
            Get
                ' As with every Boolean overload here, this one has no setter. Writing
                ' TotOpAttNetteImp always goes through the parameterless form above.
                Return GetFieldlong(Me(dtIVA_019.TotOpAttNetteImpColumn), dtIVA_019.TotOpAttNetteImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' AliMediaAcq has no Boolean overload, and bridator getter always passes False to GetFieldDec.
        ''' Callers cannot ask for the negative form through this row.
        ''' </summary>
        Public Property AliMediaAcq() As Decimal
            Get
                ' AliMediaAcq is the only Decimal property and is read through GetFieldDec. A
                ' fractional value such as 12.5 can be written here, which none of the Long
                ' properties above accept without conversion.
                Return GetFieldDec(Me(dtIVA_019.AliMediaAcqColumn), dtIVA_019.AliMediaAcqColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The Decimal is passed to SetField as given. No rounding or scaling is applied in
                ' this class before the write.
                SetField(Me(dtIVA_019.AliMediaAcqColumn), Value, dtIVA_019.AliMediaAcqColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
