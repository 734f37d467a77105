' Exposes the columns of one 760_040 table row as typed properties, so callers read and write
' fields by name instead of through DataRow indexers. Every accessor follows the same path. It
' gets the column object from the row's dt760_040 table and reads the row's current value for that
' column. It then passes both, with the column name, to a base-class helper: GetFieldString,
' GetFieldShort or GetFieldlong for reads, and SetField(Of T) for writes. The setters of Calc_Q
' and CodSog first check the value against a fixed list of allowed codes, and on a miss they show
' a message box and leave the field untouched. Most Long columns also get a read-only overload
' that forwards a Boolean flag to GetFieldlong.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.runtime.Serialization

Partial Public Class ds760_040
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_040Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The string columns FLAG through QuadroChiuso share one shape. The getter hands the raw
        ''' cell value and the column name to GetFieldString, so any DBNull handling or conversion
        ''' happens inside that helper, not here.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_040.FLAGColumn), Me.dt760_040.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField receives the current cell value first, then the new value, then the
                ' column name. Every setter in this class uses this argument order, so a new
                ' column should copy it exactly.
                Me.SetField(Of String)(Me(Me.dt760_040.FLAGColumn), Value, Me.dt760_040.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_040.DatVarColumn), Me.dt760_040.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(Me.dt760_040.DatVarColumn), Value, Me.dt760_040.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_040.OraVarColumn), Me.dt760_040.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(Me.dt760_040.OraVarColumn), Value, Me.dt760_040.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                ' Returns whatever GetFieldString yields for FlagEdit. Unlike the Short combo
                ' columns further down, no list of allowed values is enforced for this text flag.
                Return Me.GetFieldString(Me(Me.dt760_040.FlagEditColumn), Me.dt760_040.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(Me.dt760_040.FlagEditColumn), Value, Me.dt760_040.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_040.ChiavePadreColumn), Me.dt760_040.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(Me.dt760_040.ChiavePadreColumn), Value, Me.dt760_040.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_040.ChiaveCustomColumn), Me.dt760_040.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(Me.dt760_040.ChiaveCustomColumn), Value, Me.dt760_040.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ForzaQuadro() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_040.ForzaQuadroColumn), Me.dt760_040.ForzaQuadroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(Me.dt760_040.ForzaQuadroColumn), Value, Me.dt760_040.ForzaQuadroColumn.ColumnName)
            End Set
        End Property

        Public Property QuadroChiuso() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_040.QuadroChiusoColumn), Me.dt760_040.QuadroChiusoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(Me.dt760_040.QuadroChiusoColumn), Value, Me.dt760_040.QuadroChiusoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TipoIns and ProvenienzaISI are Short columns read through GetFieldShort. Unlike Calc_Q
        ''' and CodSog, their setters accept any Short value without checking it.
        ''' </summary>
        Public Property TipoIns() As short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_040.TipoInsColumn), Me.dt760_040.TipoInsColumn.ColumnName)
            End Get
            Set(ByVal Value As short)
                Me.SetField(Of short)(Me(Me.dt760_040.TipoInsColumn), Value, Me.dt760_040.TipoInsColumn.ColumnName)
            End Set
        End Property

        Public Property ProvenienzaISI() As short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_040.ProvenienzaISIColumn), Me.dt760_040.ProvenienzaISIColumn.ColumnName)
            End Get
            Set(ByVal Value As short)
                Me.SetField(Of short)(Me(Me.dt760_040.ProvenienzaISIColumn), Value, Me.dt760_040.ProvenienzaISIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calc_Q is limited to the codes listed in its setter. The getter does no such check, so a
        ''' value placed in the row by other means is returned as stored.
        ''' </summary>
        Public Property Calc_Q() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_040.Calc_QColumn), Me.dt760_040.Calc_QColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The check is a substring test of Value's decimal text against the pipe-separated
                ' list. For 1 the text is "1", which is found in "0|1", so the value is stored.
                ' For 2 the text is "2", which is not found, so the value is refused. Negative
                ' numbers always fail because their text begins with a minus sign.
                If "0|1".Contains(Value.ToString) = False Then
                    ' The refusal is reported through a modal MsgBox that blocks the calling
                    ' thread until it is dismissed. The Italian text names the offending value,
                    ' the column and the table.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_Q della tabella 760_040", Value.ToString))
                    ' Leaving the property here skips SetField, so the row keeps its previous
                    ' value. The caller gets no exception or return code that would signal the
                    ' refusal.
                    Exit Property
                End If
                Me.SetField(Of Short)(Me(Me.dt760_040.Calc_QColumn), Value, Me.dt760_040.Calc_QColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodSog accepts the twelve codes 0 through 11 on write, while reads return the stored
        ''' Short unchanged.
        ''' </summary>
        Public Property CodSog() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_040.CodSogColumn), Me.dt760_040.CodSogColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' This is the same substring test with a longer list. 7 gives "7", which is found.
                ' 11 gives "11", which is found in "10|11". 12 gives "12", which does not occur
                ' anywhere in the list text, so it is refused.
                If "0|1|2|3|4|5|6|7|8|9|10|11".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CodSog della tabella 760_040", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Of Short)(Me(Me.dt760_040.CodSogColumn), Value, Me.dt760_040.CodSogColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' From MagRicSts onward, each Long column pairs a read/write property with a read-only
        ''' overload of the same name that takes bolNegative. The parameterless getter always passes
        ''' False, so it matches the overload called with False.
        ''' </summary>
        Public Property MagRicSts() As long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.MagRicStsColumn), Me.dt760_040.MagRicStsColumn.ColumnName, False)
            End Get
            Set(ByVal Value As long)
                ' Writing takes no flag; only reads vary with bolNegative.
                Me.SetField(Of long)(Me(Me.dt760_040.MagRicStsColumn), Value, Me.dt760_040.MagRicStsColumn.ColumnName)
            End Set
        End Property
        ''' <summary>PapProp Negative</summary><remarks></remarks>
        Public ReadOnly Property MagRicSts(ByVal bolNegative As Boolean) As long
            Get
                ' This getter differs from the parameterless one only in that the caller's
                ' bolNegative reaches GetFieldlong. What the flag changes is decided inside
                ' GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_040.MagRicStsColumn), Me.dt760_040.MagRicStsColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RicvprestIRAP through AltriRicProvIRAP repeat the MagRicSts pattern line for line. When
        ''' adding or editing a column, the property and its overload must name the same Column
        ''' object, or reads through the two forms will come from different cells.
        ''' </summary>
        Public Property RicvprestIRAP() As long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.RicvprestIRAPColumn), Me.dt760_040.RicvprestIRAPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As long)
                Me.SetField(Of long)(Me(Me.dt760_040.RicvprestIRAPColumn), Value, Me.dt760_040.RicvprestIRAPColumn.ColumnName)
            End Set
        End Property
        ''' <summary>PapProp Negative</summary><remarks></remarks>
        Public ReadOnly Property RicvprestIRAP(ByVal bolNegative As Boolean) As long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.RicvprestIRAPColumn), Me.dt760_040.RicvprestIRAPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarRimLavIRAP() As long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.VarRimLavIRAPColumn), Me.dt760_040.VarRimLavIRAPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As long)
                Me.SetField(Of long)(Me(Me.dt760_040.VarRimLavIRAPColumn), Value, Me.dt760_040.VarRimLavIRAPColumn.ColumnName)
            End Set
        End Property
        ''' <summary>PapProp Negative</summary><remarks></remarks>
        Public ReadOnly Property VarRimLavIRAP(ByVal bolNegative As Boolean) As long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.VarRimLavIRAPColumn), Me.dt760_040.VarRimLavIRAPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarCorsoLavIRAP() As long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.VarCorsoLavIRAPColumn), Me.dt760_040.VarCorsoLavIRAPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As long)
                Me.SetField(Of long)(Me(Me.dt760_040.VarCorsoLavIRAPColumn), Value, Me.dt760_040.VarCorsoLavIRAPColumn.ColumnName)
            End Set
        End Property
        ''' <summary>PapProp Negative</summary><remarks></remarks>
        Public ReadOnly Property VarCorsoLavIRAP(ByVal bolNegative As Boolean) As long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.VarCorsoLavIRAPColumn), Me.dt760_040.VarCorsoLavIRAPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IncrImmLavintIRAP() As long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.IncrImmLavintIRAPColumn), Me.dt760_040.IncrImmLavintIRAPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As long)
                Me.SetField(Of long)(Me(Me.dt760_040.IncrImmLavintIRAPColumn), Value, Me.dt760_040.IncrImmLavintIRAPColumn.ColumnName)
            End Set
        End Property
        ''' <summary>PapProp Negative</summary><remarks></remarks>
        Public ReadOnly Property IncrImmLavintIRAP(ByVal bolNegative As Boolean) As long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.IncrImmLavintIRAPColumn), Me.dt760_040.IncrImmLavintIRAPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AltriRicProvIRAP() As long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.AltriRicProvIRAPColumn), Me.dt760_040.AltriRicProvIRAPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As long)
                Me.SetField(Of long)(Me(Me.dt760_040.AltriRicProvIRAPColumn), Value, Me.dt760_040.AltriRicProvIRAPColumn.ColumnName)
            End Set
        End Property
        ''' <summary>PapProp Negative</summary><remarks></remarks>
        Public ReadOnly Property AltriRicProvIRAP(ByVal bolNegative As Boolean) As long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.AltriRicProvIRAPColumn), Me.dt760_040.AltriRicProvIRAPColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotCompPos is stored as its own column with a setter. Nothing in this class derives it
        ''' from the other amounts, so any total must be computed and written by the caller.
        ''' </summary>
        Public Property TotCompPos() As long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.TotCompPosColumn), Me.dt760_040.TotCompPosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As long)
                Me.SetField(Of long)(Me(Me.dt760_040.TotCompPosColumn), Value, Me.dt760_040.TotCompPosColumn.ColumnName)
            End Set
        End Property
        ''' <summary>PapProp Negative</summary><remarks></remarks>
        Public ReadOnly Property TotCompPos(ByVal bolNegative As Boolean) As long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.TotCompPosColumn), Me.dt760_040.TotCompPosColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CostMatPrimeIndIRAP through CosBeniTerziIndIRAP follow the same property-plus-overload
        ''' pattern as the columns above.
        ''' </summary>
        Public Property CostMatPrimeIndIRAP() As long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.CostMatPrimeIndIRAPColumn), Me.dt760_040.CostMatPrimeIndIRAPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As long)
                Me.SetField(Of long)(Me(Me.dt760_040.CostMatPrimeIndIRAPColumn), Value, Me.dt760_040.CostMatPrimeIndIRAPColumn.ColumnName)
            End Set
        End Property
        ''' <summary>PapProp Negative</summary><remarks></remarks>
        Public ReadOnly Property CostMatPrimeIndIRAP(ByVal bolNegative As Boolean) As long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.CostMatPrimeIndIRAPColumn), Me.dt760_040.CostMatPrimeIndIRAPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CostiServiziIndIRAP() As long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.CostiServiziIndIRAPColumn), Me.dt760_040.CostiServiziIndIRAPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As long)
                Me.SetField(Of long)(Me(Me.dt760_040.CostiServiziIndIRAPColumn), Value, Me.dt760_040.CostiServiziIndIRAPColumn.ColumnName)
            End Set
        End Property
        ''' <summary>PapProp Negative</summary><remarks></remarks>
        Public ReadOnly Property CostiServiziIndIRAP(ByVal bolNegative As Boolean) As long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.CostiServiziIndIRAPColumn), Me.dt760_040.CostiServiziIndIRAPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CosBeniTerziIndIRAP() As long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.CosBeniTerziIndIRAPColumn), Me.dt760_040.CosBeniTerziIndIRAPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As long)
                Me.SetField(Of long)(Me(Me.dt760_040.CosBeniTerziIndIRAPColumn), Value, Me.dt760_040.CosBeniTerziIndIRAPColumn.ColumnName)
            End Set
        End Property
        ''' <summary>PapProp Negative</summary><remarks></remarks>
        Public ReadOnly Property CosBeniTerziIndIRAP(ByVal bolNegative As Boolean) As long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.CosBeniTerziIndIRAPColumn), Me.dt760_040.CosBeniTerziIndIRAPColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This column is read with bolNegative fixed to False, because no property overload here
        ''' lets callers pass the flag for it.
        ''' </summary>
        Public Property AmmImmImmIndIRAP() As long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.AmmImmImmIndIRAPColumn), Me.dt760_040.AmmImmImmIndIRAPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As long)
                ' The column object is looked up again from dt760_040 on every call rather than
                ' cached, as in every other accessor of this row class.
                Me.SetField(Of long)(Me(Me.dt760_040.AmmImmImmIndIRAPColumn), Value, Me.dt760_040.AmmImmImmIndIRAPColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
