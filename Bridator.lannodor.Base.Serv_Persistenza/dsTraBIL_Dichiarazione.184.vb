' Adds typed string accessors to the _BIL_301Row row class nested in dsTraBIL_Dichiarazione, and
' binds each accessor to one column exposed by dtBIL_301. Every getter passes GetFieldString both
' the row's value for its column and that column's name. Every setter passes SetField the same
' cell, the new value and the name, so value conversion and change handling stay in the
' DataRowBase helpers. The properties form suffix groups (Amm, Liq, ColleLiqui1 and ColleLiqui2)
' that repeat the same field stems. No property keeps state of its own, so the order in which they
' are read or written does not matter.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "Nested Class - BIL_301"

    Partial Public Class _BIL_301Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' ComResAmm opens the Amm group, which runs through PrResAmm, CapResAmm, IndResAmm,
        ''' TelefonoAmm and EMailAmm; none of these properties adds any check of its own on the
        ''' value.
        ''' </summary>
        Public Property ComResAmm() As String

            Get
                ' The column object selects the cell, and its ColumnName is passed as a separate
                ' argument, so the helper always receives the name of the column it is actually
                ' reading.
                Return GetFieldString(Me(dtBIL_301.ComResAmmColumn), dtBIL_301.ComResAmmColumn.ColumnName)

            End Get

            Set(ByVal Value As String)
                ' Value reaches SetField unchanged, so however SetField treats Nothing or an empty
                ' string is exactly how this property behaves.
                SetField(Me(dtBIL_301.ComResAmmColumn), Value, dtBIL_301.ComResAmmColumn.ColumnName)

            End Set

        End Property

        ''' <summary>
        ''' Each property follows the same shape, and only the column reference changes. The getter
        ''' and setter must name the same column, or reads and writes would go to different cells.
        ''' </summary>
        Public Property PrResAmm() As String

            Get
                Return GetFieldString(Me(dtBIL_301.PrResAmmColumn), dtBIL_301.PrResAmmColumn.ColumnName)

            End Get

            Set(ByVal Value As String)
                SetField(Me(dtBIL_301.PrResAmmColumn), Value, dtBIL_301.PrResAmmColumn.ColumnName)

            End Set

        End Property

        ''' <summary>
        ''' Typed as String, so no numeric conversion happens in this property even where the stored
        ''' text is made of digits.
        ''' </summary>
        Public Property CapResAmm() As String

            Get
                Return GetFieldString(Me(dtBIL_301.CapResAmmColumn), dtBIL_301.CapResAmmColumn.ColumnName)

            End Get

            Set(ByVal Value As String)
                SetField(Me(dtBIL_301.CapResAmmColumn), Value, dtBIL_301.CapResAmmColumn.ColumnName)

            End Set

        End Property

        ''' <summary>
        ''' IndResAmm reads and writes only its own column; setting it leaves the other Amm
        ''' residence columns untouched.
        ''' </summary>
        Public Property IndResAmm() As String

            Get
                Return GetFieldString(Me(dtBIL_301.IndResAmmColumn), dtBIL_301.IndResAmmColumn.ColumnName)

            End Get

            Set(ByVal Value As String)
                SetField(Me(dtBIL_301.IndResAmmColumn), Value, dtBIL_301.IndResAmmColumn.ColumnName)

            End Set

        End Property

        ''' <summary>
        ''' TelefonoAmm and EMailAmm close the Amm group; the Liq and ColleLiqui1 groups below end
        ''' with properties of the same two stems.
        ''' </summary>
        Public Property TelefonoAmm() As String

            Get
                Return GetFieldString(Me(dtBIL_301.TelefonoAmmColumn), dtBIL_301.TelefonoAmmColumn.ColumnName)

            End Get

            Set(ByVal Value As String)
                SetField(Me(dtBIL_301.TelefonoAmmColumn), Value, dtBIL_301.TelefonoAmmColumn.ColumnName)

            End Set

        End Property

        Public Property EMailAmm() As String

            Get
                Return GetFieldString(Me(dtBIL_301.EMailAmmColumn), dtBIL_301.EMailAmmColumn.ColumnName)

            End Get

            Set(ByVal Value As String)
                SetField(Me(dtBIL_301.EMailAmmColumn), Value, dtBIL_301.EMailAmmColumn.ColumnName)

            End Set

        End Property


        ''' <summary>
        ''' The Liq group starts here and, unlike the Amm properties above, leads with CodFisLiq and
        ''' CodComResLiq before the residence fields.
        ''' </summary>
        Public Property CodFisLiq() As String

            Get
                Return GetFieldString(Me(dtBIL_301.CodFisLiqColumn), dtBIL_301.CodFisLiqColumn.ColumnName)

            End Get

            Set(ByVal Value As String)
                SetField(Me(dtBIL_301.CodFisLiqColumn), Value, dtBIL_301.CodFisLiqColumn.ColumnName)

            End Set

        End Property


        ''' <summary>
        ''' CodComResLiq and ComResLiq are separate columns. Each setter writes only its own cell,
        ''' so changing one never updates the other.
        ''' </summary>
        Public Property CodComResLiq() As String

            Get
                Return GetFieldString(Me(dtBIL_301.CodComResLiqColumn), dtBIL_301.CodComResLiqColumn.ColumnName)

            End Get

            Set(ByVal Value As String)
                SetField(Me(dtBIL_301.CodComResLiqColumn), Value, dtBIL_301.CodComResLiqColumn.ColumnName)

            End Set

        End Property

        ''' <summary>
        ''' The stem order ComRes, PrRes, CapRes, IndRes matches the Amm group, which makes a
        ''' mismatched column reference easier to spot when comparing groups.
        ''' </summary>
        Public Property ComResLiq() As String

            Get
                Return GetFieldString(Me(dtBIL_301.ComResLiqColumn), dtBIL_301.ComResLiqColumn.ColumnName)

            End Get

            Set(ByVal Value As String)
                SetField(Me(dtBIL_301.ComResLiqColumn), Value, dtBIL_301.ComResLiqColumn.ColumnName)

            End Set

        End Property


        Public Property PrResLiq() As String

            Get
                Return GetFieldString(Me(dtBIL_301.PrResLiqColumn), dtBIL_301.PrResLiqColumn.ColumnName)

            End Get

            Set(ByVal Value As String)
                SetField(Me(dtBIL_301.PrResLiqColumn), Value, dtBIL_301.PrResLiqColumn.ColumnName)

            End Set

        End Property

        ''' <summary>
        ''' CapResLiq follows the same pass-through pattern; any formatting or length rule for this
        ''' value is not applied in this property.
        ''' </summary>
        Public Property CapResLiq() As String

            Get
                Return GetFieldString(Me(dtBIL_301.CapResLiqColumn), dtBIL_301.CapResLiqColumn.ColumnName)

            End Get

            Set(ByVal Value As String)
                SetField(Me(dtBIL_301.CapResLiqColumn), Value, dtBIL_301.CapResLiqColumn.ColumnName)

            End Set

        End Property


        Public Property IndResLiq() As String

            Get
                Return GetFieldString(Me(dtBIL_301.IndResLiqColumn), dtBIL_301.IndResLiqColumn.ColumnName)

            End Get

            Set(ByVal Value As String)
                SetField(Me(dtBIL_301.IndResLiqColumn), Value, dtBIL_301.IndResLiqColumn.ColumnName)

            End Set

        End Property


        ''' <summary>
        ''' TelefonoLiq and EMailLiq mirror TelefonoAmm and EMailAmm, but they use separate columns,
        ''' so the two groups can hold different values in the same row.
        ''' </summary>
        Public Property TelefonoLiq() As String

            Get
                Return GetFieldString(Me(dtBIL_301.TelefonoLiqColumn), dtBIL_301.TelefonoLiqColumn.ColumnName)

            End Get

            Set(ByVal Value As String)
                SetField(Me(dtBIL_301.TelefonoLiqColumn), Value, dtBIL_301.TelefonoLiqColumn.ColumnName)

            End Set

        End Property


        Public Property EMailLiq() As String

            Get
                Return GetFieldString(Me(dtBIL_301.EMailLiqColumn), dtBIL_301.EMailLiqColumn.ColumnName)

            End Get

            Set(ByVal Value As String)
                SetField(Me(dtBIL_301.EMailLiqColumn), Value, dtBIL_301.EMailLiqColumn.ColumnName)

            End Set

        End Property

        ''' <summary>
        ''' ColleLiqui1 and ColleLiqui2 are parallel groups built on the same pattern. A field added
        ''' to one board member needs bridator own column on the table and bridator own property here before
        ''' the other member carries it.
        ''' </summary>
        Public Property CodFisColleLiqui1() As String

            Get
                ' Each column member is named after its property with Column appended. A new
                ' property therefore needs a matching member on dtBIL_301 before this code will
                ' compile.
                Return GetFieldString(Me(dtBIL_301.CodFisColleLiqui1Column), dtBIL_301.CodFisColleLiqui1Column.ColumnName)

            End Get

            Set(ByVal Value As String)
                SetField(Me(dtBIL_301.CodFisColleLiqui1Column), Value, dtBIL_301.CodFisColleLiqui1Column.ColumnName)

            End Set

        End Property

        ''' <summary>
        ''' The ColleLiqui1 group uses the Liq stems in the same order, starting with CodFis and
        ''' CodComRes.
        ''' </summary>
        Public Property CodComResColleLiqui1() As String

            Get
                Return GetFieldString(Me(dtBIL_301.CodComResColleLiqui1Column), dtBIL_301.CodComResColleLiqui1Column.ColumnName)

            End Get

            Set(ByVal Value As String)
                SetField(Me(dtBIL_301.CodComResColleLiqui1Column), Value, dtBIL_301.CodComResColleLiqui1Column.ColumnName)

            End Set

        End Property

        Public Property ComResColleLiqui1() As String

            Get
                ' In every accessor, the column reference appears twice: once to pick the cell and
                ' once to supply ColumnName. Both occurrences must change together when a column
                ' is swapped.
                Return GetFieldString(Me(dtBIL_301.ComResColleLiqui1Column), dtBIL_301.ComResColleLiqui1Column.ColumnName)

            End Get

            Set(ByVal Value As String)
                SetField(Me(dtBIL_301.ComResColleLiqui1Column), Value, dtBIL_301.ComResColleLiqui1Column.ColumnName)

            End Set

        End Property


        Public Property PrResColleLiqui1() As String

            Get
                ' PrResColleLiqui1 is written only through SetField, so any change tracking that
                ' the row keeps happens inside that helper.
                Return GetFieldString(Me(dtBIL_301.PrResColleLiqui1Column), dtBIL_301.PrResColleLiqui1Column.ColumnName)

            End Get

            Set(ByVal Value As String)
                SetField(Me(dtBIL_301.PrResColleLiqui1Column), Value, dtBIL_301.PrResColleLiqui1Column.ColumnName)

            End Set

        End Property

        Public Property CapResColleLiqui1() As String

            Get
                Return GetFieldString(Me(dtBIL_301.CapResColleLiqui1Column), dtBIL_301.CapResColleLiqui1Column.ColumnName)

            End Get

            Set(ByVal Value As String)
                SetField(Me(dtBIL_301.CapResColleLiqui1Column), Value, dtBIL_301.CapResColleLiqui1Column.ColumnName)

            End Set

        End Property

        ''' <summary>
        ''' IndResColleLiqui1 uses the same text-only pass-through as IndResAmm and IndResLiq;
        ''' nothing here links the three columns.
        ''' </summary>
        Public Property IndResColleLiqui1() As String

            Get
                Return GetFieldString(Me(dtBIL_301.IndResColleLiqui1Column), dtBIL_301.IndResColleLiqui1Column.ColumnName)

            End Get

            Set(ByVal Value As String)
                SetField(Me(dtBIL_301.IndResColleLiqui1Column), Value, dtBIL_301.IndResColleLiqui1Column.ColumnName)

            End Set

        End Property


        Public Property TelefonoColleLiqui1() As String

            Get
                Return GetFieldString(Me(dtBIL_301.TelefonoColleLiqui1Column), dtBIL_301.TelefonoColleLiqui1Column.ColumnName)

            End Get

            Set(ByVal Value As String)
                SetField(Me(dtBIL_301.TelefonoColleLiqui1Column), Value, dtBIL_301.TelefonoColleLiqui1Column.ColumnName)

            End Set

        End Property


        ''' <summary>
        ''' EMailColleLiqui1 ends the ColleLiqui1 group; the ColleLiqui2 properties that follow
        ''' reuse its stems in the same order.
        ''' </summary>
        Public Property EMailColleLiqui1() As String

            Get
                Return GetFieldString(Me(dtBIL_301.EMailColleLiqui1Column), dtBIL_301.EMailColleLiqui1Column.ColumnName)

            End Get

            Set(ByVal Value As String)
                SetField(Me(dtBIL_301.EMailColleLiqui1Column), Value, dtBIL_301.EMailColleLiqui1Column.ColumnName)

            End Set

        End Property


        ''' <summary>
        ''' ColleLiqui2 repeats the ColleLiqui1 stems, CodFis, CodComRes, ComRes and PrRes. A
        ''' mistyped 1 or 2 in a column reference would read or write the other member's cell
        ''' without any error.
        ''' </summary>
        Public Property CodFisColleLiqui2() As String

            Get
                Return GetFieldString(Me(dtBIL_301.CodFisColleLiqui2Column), dtBIL_301.CodFisColleLiqui2Column.ColumnName)

            End Get

            Set(ByVal Value As String)
                SetField(Me(dtBIL_301.CodFisColleLiqui2Column), Value, dtBIL_301.CodFisColleLiqui2Column.ColumnName)

            End Set

        End Property

        Public Property CodComResColleLiqui2() As String

            Get
                ' CodComResColleLiqui2 and ComResColleLiqui2 are independent columns, as in the
                ' other groups, so keeping them in step is up to the caller.
                Return GetFieldString(Me(dtBIL_301.CodComResColleLiqui2Column), dtBIL_301.CodComResColleLiqui2Column.ColumnName)

            End Get

            Set(ByVal Value As String)
                SetField(Me(dtBIL_301.CodComResColleLiqui2Column), Value, dtBIL_301.CodComResColleLiqui2Column.ColumnName)

            End Set

        End Property

        Public Property ComResColleLiqui2() As String

            Get
                Return GetFieldString(Me(dtBIL_301.ComResColleLiqui2Column), dtBIL_301.ComResColleLiqui2Column.ColumnName)

            End Get

            Set(ByVal Value As String)
                SetField(Me(dtBIL_301.ComResColleLiqui2Column), Value, dtBIL_301.ComResColleLiqui2Column.ColumnName)

            End Set

        End Property


        Public Property PrResColleLiqui2() As String

            Get
                Return GetFieldString(Me(dtBIL_301.PrResColleLiqui2Column), dtBIL_301.PrResColleLiqui2Column.ColumnName)

            End Get

            Set(ByVal Value As String)
                ' This setter must name the same column as the getter above it, or a value written
                ' here would not be the one read back.
                SetField(Me(dtBIL_301.PrResColleLiqui2Column), Value, dtBIL_301.PrResColleLiqui2Column.ColumnName)

            End Set

        End Property

    End Class

#End Region


End Class
