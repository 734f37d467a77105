' Exposes the cells of one dtIVA_019 row as typed properties on the nested row class _IVA_019Row
' of the dsTraIva_Dichiarazione dataset. Every getter reads the cell through the DataRow indexer
' with the table's own column object and passes it, with that column's name, to a DataRowBase
' helper picked by type: GetFieldlong for Int64, GetFieldShort for Int16 and GetFieldString for
' String. Every setter hands the current cell, the new value and the column name to SetField. Most
' Int64 columns come as a pair: an assignable property that reads with the sign flag fixed at
' False, and a read-only overload that forwards the caller's flag.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IVA_019Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read-only and parameterized: the caller's sign flag reaches GetFieldlong unchanged, and
        ''' what the flag does to the result is left entirely to that helper.
        ''' </summary>
        Public ReadOnly Property X4(bolNegative As Boolean) As Int64
            Get
                ' Me(column) reads the current version of the cell, so on a row in the Deleted
                ' state the DataRow indexer throws before GetFieldlong is ever called.
                Return GetFieldlong(Me(Me.dtIVA_019.X4Column), dtIVA_019.X4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Amount pair: this parameterless form is the only one that can be assigned, and bridator
        ''' getter always passes False as the sign-handling flag.
        ''' </summary>
        Public Property X4DiCui As Int64
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.X4DiCuiColumn), dtIVA_019.X4DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The current cell content is evaluated first and passed to SetField together with
                ' the new value, so the helper receives both the old and the new value; the value
                ' is not adjusted for sign on the way in.
                SetField(Me(Me.dtIVA_019.X4DiCuiColumn), value, dtIVA_019.X4DiCuiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Uses the same column and helper as the assignable X4DiCui, so X4DiCui(False) and X4DiCui
        ''' make an identical GetFieldlong call; only True as the argument can produce a different
        ''' reading.
        ''' </summary>
        Public ReadOnly Property X4DiCui(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.X4DiCuiColumn), dtIVA_019.X4DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X4Causale As Int16
            Get
                ' GetFieldShort takes no sign flag, so an Int16 column like this one is read the
                ' same way for every caller.
                Return GetFieldShort(Me(Me.dtIVA_019.X4CausaleColumn), dtIVA_019.X4CausaleColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(Me.dtIVA_019.X4CausaleColumn), value, dtIVA_019.X4CausaleColumn.ColumnName)
            End Set
        End Property

        Public Property X4ContrAmm As Int16
            Get
                Return GetFieldShort(Me(Me.dtIVA_019.X4ContrAmmColumn), dtIVA_019.X4ContrAmmColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(Me.dtIVA_019.X4ContrAmmColumn), value, dtIVA_019.X4ContrAmmColumn.ColumnName)
            End Set
        End Property

        Public Property X4ImpostaOpDicui As Int64
            Get
                ' The cell is chosen by the column object, while the name string only travels
                ' alongside it; both are taken from the same column object so that they always
                ' describe the same cell.
                Return GetFieldlong(Me(Me.dtIVA_019.X4ImpostaOpDicuiColumn), dtIVA_019.X4ImpostaOpDicuiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dtIVA_019.X4ImpostaOpDicuiColumn), value, dtIVA_019.X4ImpostaOpDicuiColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property X4ImpostaOpDicui(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.X4ImpostaOpDicuiColumn), dtIVA_019.X4ImpostaOpDicuiColumn.ColumnName, bolNegative)
            End Get
        End Property



        ''' <summary>
        ''' Writes can only go through this parameterless form. A value assigned here is what the
        ''' overload below reads back from the same column, subject to what GetFieldlong does with
        ''' the flag.
        ''' </summary>
        Public Property X4ImpArt17ter_daCont As Int64
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.X4ImpArt17ter_daContColumn), dtIVA_019.X4ImpArt17ter_daContColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dtIVA_019.X4ImpArt17ter_daContColumn), value, dtIVA_019.X4ImpArt17ter_daContColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X4ImpArt17ter_daCont(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.X4ImpArt17ter_daContColumn), dtIVA_019.X4ImpArt17ter_daContColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X4EsoneroGara As Int16
            Get
                ' Same Int16 shape as X4Causale: there is no flag, and the value goes to SetField
                ' typed as Int16.
                Return GetFieldShort(Me(Me.dtIVA_019.X4EsoneroGaraColumn), dtIVA_019.X4EsoneroGaraColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(Me.dtIVA_019.X4EsoneroGaraColumn), value, dtIVA_019.X4EsoneroGaraColumn.ColumnName)
            End Set
        End Property

        Public Property X4AttSoc As String
            Get
                ' String columns carry no sign flag; reads go through GetFieldString, and writes
                ' use the same SetField call shape as the numeric columns.
                Return GetFieldString(Me(Me.dtIVA_019.X4AttSocColumn), dtIVA_019.X4AttSocColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_019.X4AttSocColumn), value, dtIVA_019.X4AttSocColumn.ColumnName)
            End Set
        End Property

        Public Property X4Interpello As String
            Get
                Return GetFieldString(Me(Me.dtIVA_019.X4InterpelloColumn), dtIVA_019.X4InterpelloColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_019.X4InterpelloColumn), value, dtIVA_019.X4InterpelloColumn.ColumnName)
            End Set
        End Property


        Public Property X4Firma As String
            Get
                Return GetFieldString(Me(Me.dtIVA_019.X4FirmaColumn), dtIVA_019.X4FirmaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_019.X4FirmaColumn), value, dtIVA_019.X4FirmaColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' X4a, X4b and X4c are separate string columns. Each accessor must keep using bridator own
        ''' column object, so a copy-paste slip would silently redirect reads or writes.
        ''' </summary>
        Public Property X4a As String
            Get
                Return GetFieldString(Me(Me.dtIVA_019.X4aColumn), dtIVA_019.X4aColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_019.X4aColumn), value, dtIVA_019.X4aColumn.ColumnName)
            End Set
        End Property

        Public Property X4b As String
            Get
                Return GetFieldString(Me(Me.dtIVA_019.X4bColumn), dtIVA_019.X4bColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_019.X4bColumn), value, dtIVA_019.X4bColumn.ColumnName)
            End Set
        End Property

        Public Property X4c As String
            Get
                Return GetFieldString(Me(Me.dtIVA_019.X4cColumn), dtIVA_019.X4cColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_019.X4cColumn), value, dtIVA_019.X4cColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Example: after X5 = 150, both X5 and X5(False) make the same GetFieldlong call on
        ''' X5Column with False, so they return the same number; X5(True) passes True, and its
        ''' result depends on the helper.
        ''' </summary>
        Public Property X5 As Int64
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.X5Column), dtIVA_019.X5Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dtIVA_019.X5Column), value, dtIVA_019.X5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X5(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.X5Column), dtIVA_019.X5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreF24 As Int64
            Get
                ' Getter of the assignable CreF24: the flag is fixed at False, as in every
                ' parameterless Int64 getter of this row.
                Return GetFieldlong(Me(Me.dtIVA_019.CreF24Column), dtIVA_019.CreF24Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dtIVA_019.CreF24Column), value, dtIVA_019.CreF24Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB picks between CreF24 and CreF24(flag) by the number of arguments, so writing the
        ''' property without an argument always binds to the assignable form above.
        ''' </summary>
        Public ReadOnly Property CreF24(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.CreF24Column), dtIVA_019.CreF24Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property NoCreIva As String
            Get
                Return GetFieldString(Me(Me.dtIVA_019.NoCreIvaColumn), dtIVA_019.NoCreIvaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_019.NoCreIvaColumn), value, dtIVA_019.NoCreIvaColumn.ColumnName)
            End Set
        End Property


        Public Property FlagCreVY As Int16
            Get
                ' FlagCreVY and CreVY are separate columns, and neither accessor touches the
                ' other's cell, so any consistency between them has to be kept by the caller.
                Return GetFieldShort(Me(Me.dtIVA_019.FlagCreVYColumn), dtIVA_019.FlagCreVYColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(Me.dtIVA_019.FlagCreVYColumn), value, dtIVA_019.FlagCreVYColumn.ColumnName)
            End Set
        End Property

        Public Property CreVY As Int64
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.CreVYColumn), dtIVA_019.CreVYColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dtIVA_019.CreVYColumn), value, dtIVA_019.CreVYColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreVY(bolNegative As Boolean) As Int64
            Get
                ' Forwards bolNegative for CreVY in the same way as the other read-only overloads;
                ' nothing here combines this column with FlagCreVY.
                Return GetFieldlong(Me(Me.dtIVA_019.CreVYColumn), dtIVA_019.CreVYColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property X6CodFis As String
            Get
                ' A String column read through GetFieldString, so no sign handling applies even
                ' though it sits next to the numeric X6 pair.
                Return GetFieldString(Me(Me.dtIVA_019.X6CodFisColumn), dtIVA_019.X6CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_019.X6CodFisColumn), value, dtIVA_019.X6CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property X6 As Int64
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.X6Column), dtIVA_019.X6Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dtIVA_019.X6Column), value, dtIVA_019.X6Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload of X6; it reads the same X6Column as the assignable property just
        ''' above, differing only in the flag it passes.
        ''' </summary>
        Public ReadOnly Property X6(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.X6Column), dtIVA_019.X6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X7 As Int64
            Get
                ' X7 follows the paired pattern: the assignable getter fixes the flag at False,
                ' and the overload below forwards the caller's flag.
                Return GetFieldlong(Me(Me.dtIVA_019.X7Column), dtIVA_019.X7Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dtIVA_019.X7Column), value, dtIVA_019.X7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X7(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.X7Column), dtIVA_019.X7Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property X8 As Int64
            Get
                ' Last pair in this row class. A setter stores the value unchanged through
                ' SetField, and any sign handling happens only on read, through the flag.
                Return GetFieldlong(Me(Me.dtIVA_019.X8Column), dtIVA_019.X8Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dtIVA_019.X8Column), value, dtIVA_019.X8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X8(bolNegative As Boolean) As Int64
            Get
                ' Passing False here gives the same call as the parameterless X8 getter, because
                ' the column, the name and the flag are all identical.
                Return GetFieldlong(Me(Me.dtIVA_019.X8Column), dtIVA_019.X8Column.ColumnName, bolNegative)
            End Get
        End Property


    End Class

End Class
