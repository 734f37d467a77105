' Extends the typed row of the IVA_001 table in dsTraIva_Dichiarazione with one property per
' column, and each property reads or writes its cell through helpers inherited from the row base.
' Each getter reads the cell with Me(column) and passes that raw value and the column name to
' GetFieldString or GetFieldShort. Each setter passes the current cell value, the new value and
' the column name to SetField. All column objects come from dtIVA_001, so that member must refer
' to the table before any property here is touched. The class is partial, so other members of this
' row type may be declared elsewhere.
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase
    Partial Public Class _IVA_001Row
        Inherits DataRowBase
        ''' <summary>
        ''' The date and the time of a change are two separate string cells, DatVarCarD here and
        ''' OraVarCarD below, so setting one leaves the other as it was, and these accessors neither
        ''' parse nor check either value.
        ''' </summary>
        Public Property DatVarCarD() As String
            Get
                ' Me(column) returns the cell's default version as an Object, and GetFieldString
                ' turns that into the string returned, so any handling of a null cell happens
                ' inside that helper.
                Return GetFieldString(Me(dtIVA_001.DatVarCarDColumn), dtIVA_001.DatVarCarDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField receives the cell's present value as its first argument and the new
                ' value as its second, so both values reach the helper before the write.
                SetField(Me(dtIVA_001.DatVarCarDColumn), Value, dtIVA_001.DatVarCarDColumn.ColumnName)
            End Set
        End Property
        Public Property OraVarCarD() As String
            Get
                Return GetFieldString(Me(dtIVA_001.OraVarCarDColumn), dtIVA_001.OraVarCarDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.OraVarCarDColumn), Value, dtIVA_001.OraVarCarDColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The second change stamp follows the same split, with DatVarAnaD holding the date and
        ''' OraVarAnaD the time, and each is updated on its own.
        ''' </summary>
        Public Property DatVarAnaD() As String
            Get
                Return GetFieldString(Me(dtIVA_001.DatVarAnaDColumn), dtIVA_001.DatVarAnaDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.DatVarAnaDColumn), Value, dtIVA_001.DatVarAnaDColumn.ColumnName)
            End Set
        End Property
        Public Property OraVarAnaD() As String
            Get
                Return GetFieldString(Me(dtIVA_001.OraVarAnaDColumn), dtIVA_001.OraVarAnaDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.OraVarAnaDColumn), Value, dtIVA_001.OraVarAnaDColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CodFisD and CodFisSoc have identical accessor shapes, and pointing one at the other's
        ''' column would still compile, so when editing, check that each getter and setter names its
        ''' own column in both places.
        ''' </summary>
        Public Property CodFisD() As String
            Get
                Return GetFieldString(Me(dtIVA_001.CodFisDColumn), dtIVA_001.CodFisDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.CodFisDColumn), Value, dtIVA_001.CodFisDColumn.ColumnName)
            End Set
        End Property
        Public Property CodFisSoc() As String
            Get
                Return GetFieldString(Me(dtIVA_001.CodFisSocColumn), dtIVA_001.CodFisSocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.CodFisSocColumn), Value, dtIVA_001.CodFisSocColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the only numeric field in the row, so it uses GetFieldShort and the Short
        ''' overload of SetField. Changing bridator type means changing both helper calls to match.
        ''' Values outside the Short range, -32768 to 32767, cannot be assigned through this
        ''' property.
        ''' </summary>
        Public Property CodCar() As Short
            Get
                ' Both the getter and the setter use CodCarColumn, and GetFieldShort is given the
                ' raw cell value, so a caller always receives a Short, whatever is stored.
                Return GetFieldShort(Me(dtIVA_001.CodCarColumn), dtIVA_001.CodCarColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Because Value is typed Short, the narrowing happens at the caller. For example,
                ' assigning an Integer holding 40000 fails in that conversion, before SetField is
                ' ever reached.
                SetField(Me(dtIVA_001.CodCarColumn), Value, dtIVA_001.CodCarColumn.ColumnName)
            End Set
        End Property
        Public Property Art74b() As String
            Get
                Return GetFieldString(Me(dtIVA_001.Art74bColumn), dtIVA_001.Art74bColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.Art74bColumn), Value, dtIVA_001.Art74bColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' DatIniProc and DatFinProc are independent string cells, so nothing here checks that the
        ''' end comes after the start. Compared as strings, they order by text, not by date.
        ''' </summary>
        Public Property DatIniProc() As String
            Get
                Return GetFieldString(Me(dtIVA_001.DatIniProcColumn), dtIVA_001.DatIniProcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.DatIniProcColumn), Value, dtIVA_001.DatIniProcColumn.ColumnName)
            End Set
        End Property
        Public Property DatFinProc() As String
            Get
                Return GetFieldString(Me(dtIVA_001.DatFinProcColumn), dtIVA_001.DatFinProcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.DatFinProcColumn), Value, dtIVA_001.DatFinProcColumn.ColumnName)
            End Set
        End Property
        Public Property NoTerm() As String
            Get
                Return GetFieldString(Me(dtIVA_001.NoTermColumn), dtIVA_001.NoTermColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.NoTermColumn), Value, dtIVA_001.NoTermColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The personal data fields from here down are plain string cells with no length or format
        ''' checks in these accessors, so any limits must come from the table's columns or from
        ''' callers.
        ''' </summary>
        Public Property CognomeD() As String
            Get
                Return GetFieldString(Me(dtIVA_001.CognomeDColumn), dtIVA_001.CognomeDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.CognomeDColumn), Value, dtIVA_001.CognomeDColumn.ColumnName)
            End Set
        End Property
        Public Property NomeD() As String
            Get
                Return GetFieldString(Me(dtIVA_001.NomeDColumn), dtIVA_001.NomeDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.NomeDColumn), Value, dtIVA_001.NomeDColumn.ColumnName)
            End Set
        End Property
        Public Property SessoD() As String
            Get
                Return GetFieldString(Me(dtIVA_001.SessoDColumn), dtIVA_001.SessoDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.SessoDColumn), Value, dtIVA_001.SessoDColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The birth date is held as a string like the other dates in this row, so its format is
        ''' whatever the caller stores.
        ''' </summary>
        Public Property DatNasD() As String
            Get
                Return GetFieldString(Me(dtIVA_001.DatNasDColumn), dtIVA_001.DatNasDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.DatNasDColumn), Value, dtIVA_001.DatNasDColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CodComNasD, ComNasD and ProNasD are read and written separately, so setting the code
        ''' leaves the name and the province as they were.
        ''' </summary>
        Public Property CodComNasD() As String
            Get
                Return GetFieldString(Me(dtIVA_001.CodComNasDColumn), dtIVA_001.CodComNasDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.CodComNasDColumn), Value, dtIVA_001.CodComNasDColumn.ColumnName)
            End Set
        End Property
        Public Property ComNasD() As String
            Get
                Return GetFieldString(Me(dtIVA_001.ComNasDColumn), dtIVA_001.ComNasDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.ComNasDColumn), Value, dtIVA_001.ComNasDColumn.ColumnName)
            End Set
        End Property
        Public Property ProNasD() As String
            Get
                Return GetFieldString(Me(dtIVA_001.ProNasDColumn), dtIVA_001.ProNasDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.ProNasDColumn), Value, dtIVA_001.ProNasDColumn.ColumnName)
            End Set
        End Property
        Public Property TelefonoD() As String
            Get
                Return GetFieldString(Me(dtIVA_001.TelefonoDColumn), dtIVA_001.TelefonoDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.TelefonoDColumn), Value, dtIVA_001.TelefonoDColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The foreign residence fields are separate cells, and this row keeps no link between
        ''' the code and bridator description.
        ''' </summary>
        Public Property CodEstD() As String
            Get
                ' Reading the code does not touch DesEstD, so a caller showing both must read each
                ' property.
                Return GetFieldString(Me(dtIVA_001.CodEstDColumn), dtIVA_001.CodEstDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.CodEstDColumn), Value, dtIVA_001.CodEstDColumn.ColumnName)
            End Set
        End Property
        Public Property DesEstD() As String
            Get
                Return GetFieldString(Me(dtIVA_001.DesEstDColumn), dtIVA_001.DesEstDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.DesEstDColumn), Value, dtIVA_001.DesEstDColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' StatoFedD, LocResD and IndEstD are further independent strings in the foreign residence
        ''' group, and they use the same get and set pattern as the rest of the row.
        ''' </summary>
        Public Property StatoFedD() As String
            Get
                Return GetFieldString(Me(dtIVA_001.StatoFedDColumn), dtIVA_001.StatoFedDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.StatoFedDColumn), Value, dtIVA_001.StatoFedDColumn.ColumnName)
            End Set
        End Property
        Public Property LocResD() As String
            Get
                Return GetFieldString(Me(dtIVA_001.LocResDColumn), dtIVA_001.LocResDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.LocResDColumn), Value, dtIVA_001.LocResDColumn.ColumnName)
            End Set
        End Property
        Public Property IndEstD() As String
            Get
                Return GetFieldString(Me(dtIVA_001.IndEstDColumn), dtIVA_001.IndEstDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.IndEstDColumn), Value, dtIVA_001.IndEstDColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' DatNomina is another date held as text, so it is neither parsed nor checked against the
        ''' other dates.
        ''' </summary>
        Public Property DatNomina() As String
            Get
                Return GetFieldString(Me(dtIVA_001.DatNominaColumn), dtIVA_001.DatNominaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.DatNominaColumn), Value, dtIVA_001.DatNominaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ScaForn follows the standard pattern: the getter returns GetFieldString of the raw cell,
        ''' and the setter routes through SetField with the old value, the new value and the column
        ''' name.
        ''' </summary>
        Public Property ScaForn() As String
            Get
                Return GetFieldString(Me(dtIVA_001.ScaFornColumn), dtIVA_001.ScaFornColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.ScaFornColumn), Value, dtIVA_001.ScaFornColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' IndFisF is the last column mapped in this row. A new column needs its own property built
        ''' the same way, with the helper chosen to match the column type, as CodCar does for Short.
        ''' </summary>
        Public Property IndFisF() As String
            Get
                Return GetFieldString(Me(dtIVA_001.IndFisFColumn), dtIVA_001.IndFisFColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Like every setter in this row, this one writes through SetField instead of
                ' assigning Me(column) directly, so whatever SetField does with the column name
                ' and the old value also applies to this cell.
                SetField(Me(dtIVA_001.IndFisFColumn), Value, dtIVA_001.IndFisFColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
