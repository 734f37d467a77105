' Gives typed get and set access to the cells of one row of the 760_103 table, on top of the
' DataSetBase and DataRowBase classes. Every property finds its cell through a column object held
' by the row's dt760_103 member. It then passes that cell and the column's name to GetFieldString,
' GetFieldShort or SetField, so reading, conversion and writing are done in those base helpers.
' Both classes are Partial, so other Partial declarations of ds760_103 and _760_103Row combine
' with this one into one type. Four Short properties accept only a fixed list of values; a value
' outside the list shows a message box and leaves the cell unchanged.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_103
    Inherits DataSetBase

    Partial Public Class _760_103Row
        Inherits DataRowBase

        'FlagEdit()
        Public Property FlagEdit() As String
            Get
                ' The column name is passed next to the cell value so the base helper knows which
                ' column it is reading. The column object and bridator name must refer to the same
                ' column.
                Return GetFieldString(Me(Me.dt760_103.FlagEditColumn), Me.dt760_103.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter passes the same column object and column name that the getter reads.
                ' Any conversion or checking of the new value happens inside SetField, not in this
                ' class.
                SetField(Me(Me.dt760_103.FlagEditColumn), Value, Me.dt760_103.FlagEditColumn.ColumnName)
            End Set
        End Property


        'ChiavePadre()
        Public Property ChiavePadre() As String
            Get
                ' String columns are read through GetFieldString, so how a DBNull cell is turned
                ' into a String is decided there, not here.
                Return GetFieldString(Me(Me.dt760_103.ChiavePadreColumn), Me.dt760_103.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Unlike the four combo-backed Short properties, the String setters do no checks,
                ' so any text, including Nothing, goes to SetField unchanged.
                SetField(Me(Me.dt760_103.ChiavePadreColumn), Value, Me.dt760_103.ChiavePadreColumn.ColumnName)
            End Set
        End Property


        'ChiaveCustom()
        Public Property ChiaveCustom() As String
            Get
                ' The name argument comes from the ColumnName of the same column object used to
                ' index the row, so the two arguments stay matched even if the column is renamed.
                Return GetFieldString(Me(Me.dt760_103.ChiaveCustomColumn), Me.dt760_103.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_103.ChiaveCustomColumn), Value, Me.dt760_103.ChiaveCustomColumn.ColumnName)
            End Set
        End Property


        'ChiaveMov()
        Public Property ChiaveMov() As String
            Get
                ' ChiaveMov follows the same pattern as ChiavePadre and ChiaveCustom, each bound
                ' to its own column, so setting one key leaves the others untouched.
                Return GetFieldString(Me(Me.dt760_103.ChiaveMovColumn), Me.dt760_103.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_103.ChiaveMovColumn), Value, Me.dt760_103.ChiaveMovColumn.ColumnName)
            End Set
        End Property


        'ForzaQuadro ()
        Public Property ForzaQuadro() As String
            Get
                ' ForzaQuadro is a free String with no list of allowed values, unlike Calcolo
                ' below.
                Return GetFieldString(Me(Me.dt760_103.ForzaQuadroColumn), Me.dt760_103.ForzaQuadroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_103.ForzaQuadroColumn), Value, Me.dt760_103.ForzaQuadroColumn.ColumnName)
            End Set
        End Property


        'Calcolo ()
        Public Property Calcolo() As Short
            Get
                ' GetFieldShort does not check the value against the list the setter enforces. A
                ' value written some other way, such as straight through the DataRow indexer, can
                ' come back here outside 0 and 1.
                Return GetFieldShort(Me(Me.dt760_103.CalcoloColumn), Me.dt760_103.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' A Short always formats as plain digits, so these string comparisons amount to
                ' Value = 0 OrElse Value = 1. Negative values format with a minus sign, such as
                ' "-1", so they are refused. A rejected value throws no exception and writes
                ' nothing, and the column keeps bridator previous content. A caller can only find out
                ' that the set failed by reading the property back.
                Dim ris As Boolean = Value.ToString = "0" OrElse Value.ToString = "1"
                ' Example: Value = 1 formats as "1", so ris is True and the else branch writes it.
                ' Value = 2 formats as "2", matches neither literal, and control enters this
                ' branch.
                If Not ris Then
                    ' MsgBox is modal, so the setter does not return until the box is closed. Code
                    ' that sets Calcolo in a loop with bad data shows one box for each rejected
                    ' value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_103", Value.ToString))
                Else
                    ' This line is reached only for 0 or 1, so while writes go through this
                    ' property the Calcolo cell holds one of those two values.
                    SetField(Me(Me.dt760_103.CalcoloColumn), Value, Me.dt760_103.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property


        'Denom1()
        Public Property Denom1() As String
            Get
                Return GetFieldString(Me(Me.dt760_103.Denom1Column), Me.dt760_103.Denom1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_103.Denom1Column), Value, Me.dt760_103.Denom1Column.ColumnName)
            End Set
        End Property


        'FisEst()
        Public Property FisEst() As String
            Get
                Return GetFieldString(Me(Me.dt760_103.FisEstColumn), Me.dt760_103.FisEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_103.FisEstColumn), Value, Me.dt760_103.FisEstColumn.ColumnName)
            End Set
        End Property


        'DatTerm()
        Public Property DatTerm() As String
            Get
                ' DatTerm is kept as a String, not a Date, so the row does no date parsing or
                ' format check of its own.
                Return GetFieldString(Me(Me.dt760_103.DatTermColumn), Me.dt760_103.DatTermColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Whatever text the caller passes is handed to SetField as is; a date format must
                ' be agreed on by the callers.
                SetField(Me(Me.dt760_103.DatTermColumn), Value, Me.dt760_103.DatTermColumn.ColumnName)
            End Set
        End Property


        'CodComLeg()
        Public Property CodComLeg() As String
            Get
                ' CodComLeg, ComLeg, ProLeg, CapLeg, IndLeg and CodEstLeg have matching CodComSta,
                ' ComSta, ProSta, CapSta, IndSta and CodEstSta properties further down. Each
                ' property in these pairs is bound to its own column.
                Return GetFieldString(Me(Me.dt760_103.CodComLegColumn), Me.dt760_103.CodComLegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_103.CodComLegColumn), Value, Me.dt760_103.CodComLegColumn.ColumnName)
            End Set
        End Property


        'ComLeg()
        Public Property ComLeg() As String
            Get
                Return GetFieldString(Me(Me.dt760_103.ComLegColumn), Me.dt760_103.ComLegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_103.ComLegColumn), Value, Me.dt760_103.ComLegColumn.ColumnName)
            End Set
        End Property


        'ProLeg()
        Public Property ProLeg() As String
            Get
                Return GetFieldString(Me(Me.dt760_103.ProLegColumn), Me.dt760_103.ProLegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_103.ProLegColumn), Value, Me.dt760_103.ProLegColumn.ColumnName)
            End Set
        End Property


        'CapLeg()
        Public Property CapLeg() As String
            Get
                Return GetFieldString(Me(Me.dt760_103.CapLegColumn), Me.dt760_103.CapLegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_103.CapLegColumn), Value, Me.dt760_103.CapLegColumn.ColumnName)
            End Set
        End Property


        'IndLeg()
        Public Property IndLeg() As String
            Get
                Return GetFieldString(Me(Me.dt760_103.IndLegColumn), Me.dt760_103.IndLegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_103.IndLegColumn), Value, Me.dt760_103.IndLegColumn.ColumnName)
            End Set
        End Property


        'CodEstLeg()
        Public Property CodEstLeg() As String
            Get
                Return GetFieldString(Me(Me.dt760_103.CodEstLegColumn), Me.dt760_103.CodEstLegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_103.CodEstLegColumn), Value, Me.dt760_103.CodEstLegColumn.ColumnName)
            End Set
        End Property


        'Monitoraggio()
        Public Property Monitoraggio() As String
            Get
                Return GetFieldString(Me(Me.dt760_103.MonitoraggioColumn), Me.dt760_103.MonitoraggioColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_103.MonitoraggioColumn), Value, Me.dt760_103.MonitoraggioColumn.ColumnName)
            End Set
        End Property


        'Art167Quater()
        Public Property Art167Quater() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_103.Art167QuaterColumn), Me.dt760_103.Art167QuaterColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Art167Quater accepts 0, 1 or 2. Example: Value = 2 matches the third test and is
                ' written. Value = 3 matches none, so the box appears and the cell keeps its old
                ' value.
                Dim ris As Boolean = Value.ToString = "0" OrElse Value.ToString = "1" OrElse Value.ToString = "2"
                If Not ris Then
                    ' The message text is the same as for Calcolo except for the column name, so
                    ' the user can tell which column refused the value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Art167Quater della tabella 760_103", Value.ToString))
                Else
                    SetField(Me(Me.dt760_103.Art167QuaterColumn), Value, Me.dt760_103.Art167QuaterColumn.ColumnName)
                End If
            End Set
        End Property


        'Art167Ter()
        Public Property Art167Ter() As String
            Get
                ' Art167Ter and Art167Quater are separate columns of different types: this one is
                ' a free String, while the other is a Short limited to 0 to 2.
                Return GetFieldString(Me(Me.dt760_103.Art167TerColumn), Me.dt760_103.Art167TerColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_103.Art167TerColumn), Value, Me.dt760_103.Art167TerColumn.ColumnName)
            End Set
        End Property


        'OICR()
        Public Property OICR() As String
            Get
                Return GetFieldString(Me(Me.dt760_103.OICRColumn), Me.dt760_103.OICRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_103.OICRColumn), Value, Me.dt760_103.OICRColumn.ColumnName)
            End Set
        End Property


        'CFC()
        Public Property CFC() As String
            Get
                Return GetFieldString(Me(Me.dt760_103.CFCColumn), Me.dt760_103.CFCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_103.CFCColumn), Value, Me.dt760_103.CFCColumn.ColumnName)
            End Set
        End Property


        'CodComSta()
        Public Property CodComSta() As String
            Get
                ' This starts the *Sta group that mirrors the *Leg properties above. Changing one
                ' group never changes the other.
                Return GetFieldString(Me(Me.dt760_103.CodComStaColumn), Me.dt760_103.CodComStaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_103.CodComStaColumn), Value, Me.dt760_103.CodComStaColumn.ColumnName)
            End Set
        End Property


        'ComSta()
        Public Property ComSta() As String
            Get
                Return GetFieldString(Me(Me.dt760_103.ComStaColumn), Me.dt760_103.ComStaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_103.ComStaColumn), Value, Me.dt760_103.ComStaColumn.ColumnName)
            End Set
        End Property


        'ProSta()
        Public Property ProSta() As String
            Get
                Return GetFieldString(Me(Me.dt760_103.ProStaColumn), Me.dt760_103.ProStaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_103.ProStaColumn), Value, Me.dt760_103.ProStaColumn.ColumnName)
            End Set
        End Property


        'CapSta()
        Public Property CapSta() As String
            Get
                Return GetFieldString(Me(Me.dt760_103.CapStaColumn), Me.dt760_103.CapStaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_103.CapStaColumn), Value, Me.dt760_103.CapStaColumn.ColumnName)
            End Set
        End Property


        'IndSta()
        Public Property IndSta() As String
            Get
                Return GetFieldString(Me(Me.dt760_103.IndStaColumn), Me.dt760_103.IndStaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_103.IndStaColumn), Value, Me.dt760_103.IndStaColumn.ColumnName)
            End Set
        End Property


        'CodEstSta()
        Public Property CodEstSta() As String
            Get
                Return GetFieldString(Me(Me.dt760_103.CodEstStaColumn), Me.dt760_103.CodEstStaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_103.CodEstStaColumn), Value, Me.dt760_103.CodEstStaColumn.ColumnName)
            End Set
        End Property


        'TipCont()
        Public Property TipCont() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_103.TipContColumn), Me.dt760_103.TipContColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' TipCont accepts 0 through 3. OrElse stops at the first match, so Value = 0 is
                ' settled by the first comparison, while Value = 3 needs all four comparisons.
                Dim ris As Boolean = Value.ToString = "0" OrElse Value.ToString = "1" OrElse Value.ToString = "2" OrElse Value.ToString = "3"
                If Not ris Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipCont della tabella 760_103", Value.ToString))
                Else
                    SetField(Me(Me.dt760_103.TipContColumn), Value, Me.dt760_103.TipContColumn.ColumnName)
                End If
            End Set
        End Property


        'ContInd()
        Public Property ContInd() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_103.ContIndColumn), Me.dt760_103.ContIndColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The ContInd list has a gap: 0 to 5 and 7 are accepted, but 6 is not. Example:
                ' Value = 6 formats as "6" and matches no literal, so ris is False and the cell is
                ' not written. Allowing another code means adding one more OrElse test here.
                Dim ris As Boolean = Value.ToString = "0" OrElse Value.ToString = "1" OrElse Value.ToString = "2" OrElse Value.ToString = "3" OrElse Value.ToString = "4" OrElse Value.ToString = "5" OrElse Value.ToString = "7"
                If Not ris Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ContInd della tabella 760_103", Value.ToString))
                Else
                    ' The write happens only after the list check passes, so a rejected value
                    ' never reaches SetField.
                    SetField(Me(Me.dt760_103.ContIndColumn), Value, Me.dt760_103.ContIndColumn.ColumnName)
                End If
            End Set
        End Property


        'CodFisCont()
        Public Property CodFisCont() As String
            Get
                Return GetFieldString(Me(Me.dt760_103.CodFisContColumn), Me.dt760_103.CodFisContColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' CodFisCont is not validated, so any length or pattern check must be done by the
                ' caller.
                SetField(Me(Me.dt760_103.CodFisContColumn), Value, Me.dt760_103.CodFisContColumn.ColumnName)
            End Set
        End Property


        'NumProgr()
        Public Property NumProgr() As Short
            Get
                ' NumProgr is a Short like the combo-backed properties, but its setter has no list
                ' of allowed values.
                Return GetFieldShort(Me(Me.dt760_103.NumProgrColumn), Me.dt760_103.NumProgrColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Any Short from -32768 to 32767, including negatives and 0, goes to SetField with
                ' no message box.
                SetField(Me(Me.dt760_103.NumProgrColumn), Value, Me.dt760_103.NumProgrColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
