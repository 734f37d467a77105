' Extends the dataset class with a row type for the BIL_006 table, whose properties expose each
' column as a typed value. Each getter reads the raw cell through the row's default indexer, using
' a column object taken from dtBIL_006, and passes it with that column's name to an inherited
' helper. Each setter passes the current cell, the new value and the column name to the inherited
' SetField. Whole-number amounts come in pairs: a read-write property whose getter always passes
' False as the third argument of GetFieldlong, and a read-only overload that forwards a
' caller-chosen bolNegative flag instead. Text columns use GetFieldString, which takes no flag,
' and each property names only its own column.
Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_006Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' TotGaraD reads and writes one Long cell. Reading it gives the same call as
        ''' TotGaraD(False) below, since both pass the same cell and name and differ only in the
        ''' flag.
        ''' </summary>
        Public Property TotGaraD() As Long
            Get
                ' The first argument is the raw cell value from the DataRow indexer, which can be
                ' DBNull.Value for an empty cell, so turning it into a Long is left to
                ' GetFieldlong.
                Return GetFieldlong(Me(Me.dtBIL_006.TotGaraDColumn), Me.dtBIL_006.TotGaraDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The current cell is read before the write and passed first, so SetField receives
                ' the old value, the new value and the column name; this setter assigns nothing
                ' itself, so storing the value is up to SetField.
                Me.SetField(Me(Me.dtBIL_006.TotGaraDColumn), value, Me.dtBIL_006.TotGaraDColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB lets a property be overloaded by its parameter list, so TotGaraD(True) selects this
        ''' read-only form. No setter takes the flag, so writes always go through the parameterless
        ''' property.
        ''' </summary>
        Public ReadOnly Property TotGaraD(ByVal bolNegative As Boolean) As Long
            Get
                ' Identical to the getter above except that bolNegative is forwarded to
                ' GetFieldlong in place of the fixed False.
                Return GetFieldlong(Me(Me.dtBIL_006.TotGaraDColumn), Me.dtBIL_006.TotGaraDColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pattern as TotGaraD, applied to the NoGaraD column.
        ''' </summary>
        Public Property NoGaraD() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.NoGaraDColumn), Me.dtBIL_006.NoGaraDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The column object appears twice, once for the cell lookup and once for its name;
                ' both must name the same column, or one column's value would travel with
                ' another's name.
                Me.SetField(Me(Me.dtBIL_006.NoGaraDColumn), value, Me.dtBIL_006.NoGaraDColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NoGaraD(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.NoGaraDColumn), Me.dtBIL_006.NoGaraDColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' IpotecheDAbb, PegniDAbb, PrivilegiDAbb, TotGaraDAbb and NoGaraDAbb each repeat the same
        ''' pair of properties and differ only in the column they name. A new amount is added by
        ''' copying one pair and changing every column reference in all three calls.
        ''' </summary>
        Public Property IpotecheDAbb() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.IpotecheDAbbColumn), Me.dtBIL_006.IpotecheDAbbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.IpotecheDAbbColumn), value, Me.dtBIL_006.IpotecheDAbbColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' row.IpotecheDAbb passes False to GetFieldlong, while row.IpotecheDAbb(True) passes True
        ''' for the same cell. Any difference between the two results comes only from how
        ''' GetFieldlong treats the flag.
        ''' </summary>
        Public ReadOnly Property IpotecheDAbb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.IpotecheDAbbColumn), Me.dtBIL_006.IpotecheDAbbColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PegniDAbb() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.PegniDAbbColumn), Me.dtBIL_006.PegniDAbbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.PegniDAbbColumn), value, Me.dtBIL_006.PegniDAbbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PegniDAbb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.PegniDAbbColumn), Me.dtBIL_006.PegniDAbbColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PrivilegiDAbb() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.PrivilegiDAbbColumn), Me.dtBIL_006.PrivilegiDAbbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.PrivilegiDAbbColumn), value, Me.dtBIL_006.PrivilegiDAbbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PrivilegiDAbb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.PrivilegiDAbbColumn), Me.dtBIL_006.PrivilegiDAbbColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TotGaraDAbb has its own column. Nothing here derives it from IpotecheDAbb, PegniDAbb or
        ''' PrivilegiDAbb, so it holds whatever was last written to it.
        ''' </summary>
        Public Property TotGaraDAbb() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.TotGaraDAbbColumn), Me.dtBIL_006.TotGaraDAbbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.TotGaraDAbbColumn), value, Me.dtBIL_006.TotGaraDAbbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotGaraDAbb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.TotGaraDAbbColumn), Me.dtBIL_006.TotGaraDAbbColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NoGaraDAbb() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.NoGaraDAbbColumn), Me.dtBIL_006.NoGaraDAbbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.NoGaraDAbbColumn), value, Me.dtBIL_006.NoGaraDAbbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NoGaraDAbb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.NoGaraDAbbColumn), Me.dtBIL_006.NoGaraDAbbColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Text column: GetFieldString receives only the cell and the column name, so this property
        ''' has no bolNegative overload.
        ''' </summary>
        Public Property CommentoDGaranzie() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_006.CommentoDGaranzieColumn), Me.dtBIL_006.CommentoDGaranzieColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The String value is passed to SetField as given, including Nothing, and no
                ' trimming or length check happens in this setter.
                Me.SetField(Me(Me.dtBIL_006.CommentoDGaranzieColumn), value, Me.dtBIL_006.CommentoDGaranzieColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' IntroDRetro, like CommentoDGaranzie, has only a parameterless read-write property,
        ''' because the text helper takes no flag.
        ''' </summary>
        Public Property IntroDRetro() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_006.IntroDRetroColumn), Me.dtBIL_006.IntroDRetroColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_006.IntroDRetroColumn), value, Me.dtBIL_006.IntroDRetroColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' DRetroBanche begins eight DRetro amount pairs (Banche, AlFin, VsFo, VsContr, VsColl,
        ''' VsAnti, VsConControll, Altri). Each pair follows the same getter, setter and
        ''' flag-overload shape as TotGaraD.
        ''' </summary>
        Public Property DRetroBanche() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.DRetroBancheColumn), Me.dtBIL_006.DRetroBancheColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.DRetroBancheColumn), value, Me.dtBIL_006.DRetroBancheColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Callers choose the flag per read, so the same row can give DRetroBanche with False in
        ''' one place and with True in another without any change to the stored cell.
        ''' </summary>
        Public ReadOnly Property DRetroBanche(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.DRetroBancheColumn), Me.dtBIL_006.DRetroBancheColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property DRetroAlFin() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.DRetroAlFinColumn), Me.dtBIL_006.DRetroAlFinColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.DRetroAlFinColumn), value, Me.dtBIL_006.DRetroAlFinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DRetroAlFin(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.DRetroAlFinColumn), Me.dtBIL_006.DRetroAlFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property DRetroVsFo() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.DRetroVsFoColumn), Me.dtBIL_006.DRetroVsFoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.DRetroVsFoColumn), value, Me.dtBIL_006.DRetroVsFoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DRetroVsFo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.DRetroVsFoColumn), Me.dtBIL_006.DRetroVsFoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter and setter address DRetroVsContrColumn in both the lookup and the name
        ''' argument; keep the two references in step when the column changes.
        ''' </summary>
        Public Property DRetroVsContr() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.DRetroVsContrColumn), Me.dtBIL_006.DRetroVsContrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.DRetroVsContrColumn), value, Me.dtBIL_006.DRetroVsContrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DRetroVsContr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.DRetroVsContrColumn), Me.dtBIL_006.DRetroVsContrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property DRetroVsColl() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.DRetroVsCollColumn), Me.dtBIL_006.DRetroVsCollColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.DRetroVsCollColumn), value, Me.dtBIL_006.DRetroVsCollColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only by design of the pattern: changing DRetroVsColl always goes through the
        ''' parameterless setter above.
        ''' </summary>
        Public ReadOnly Property DRetroVsColl(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.DRetroVsCollColumn), Me.dtBIL_006.DRetroVsCollColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property DRetroVsAnti() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.DRetroVsAntiColumn), Me.dtBIL_006.DRetroVsAntiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.DRetroVsAntiColumn), value, Me.dtBIL_006.DRetroVsAntiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DRetroVsAnti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.DRetroVsAntiColumn), Me.dtBIL_006.DRetroVsAntiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property DRetroVsConControll() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.DRetroVsConControllColumn), Me.dtBIL_006.DRetroVsConControllColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.DRetroVsConControllColumn), value, Me.dtBIL_006.DRetroVsConControllColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DRetroVsConControll(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.DRetroVsConControllColumn), Me.dtBIL_006.DRetroVsConControllColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' DRetroAltri is the last amount with a flag overload; DRetroTotale after it has only the
        ''' parameterless form.
        ''' </summary>
        Public Property DRetroAltri() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.DRetroAltriColumn), Me.dtBIL_006.DRetroAltriColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.DRetroAltriColumn), value, Me.dtBIL_006.DRetroAltriColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DRetroAltri(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.DRetroAltriColumn), Me.dtBIL_006.DRetroAltriColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Stored in bridator own column and written as given. Setting DRetroBanche, DRetroAltri or any
        ''' other DRetro amount leaves this value unchanged. Unlike the other amounts it has no
        ''' bolNegative overload, so every read passes False.
        ''' </summary>
        Public Property DRetroTotale() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.DRetroTotaleColumn), Me.dtBIL_006.DRetroTotaleColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The write touches only the DRetroTotale cell, with no comparison against the
                ' DRetro amounts above.
                Me.SetField(Me(Me.dtBIL_006.DRetroTotaleColumn), value, Me.dtBIL_006.DRetroTotaleColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
