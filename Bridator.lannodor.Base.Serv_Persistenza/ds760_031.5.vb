' Presents one row of the dt760_031 table as typed Long properties, one per column named EC12 to
' EC16 with suffixes such as EccPreg, Dec, ValCiv, ValFis and EccResidua. Each getter fetches the
' raw cell through the row's indexer and passes it, with that column's name and a Boolean flag, to
' the inherited GetFieldlong. Each setter passes the current cell, the new value and the name to
' SetField. The row keeps no state beyond its DataRow cells, so properties can be read or written
' in any order. Option Strict Off relaxes narrowing conversions and allows late binding
' throughout.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_031
    Inherits DataSetBase

    Partial Public Class _760_031Row
        Inherits DataRowBase

        ''' <summary>
        ''' The caller's bolNegative goes straight through to GetFieldlong, so whatever the flag
        ''' changes is decided there, not here. The property is ReadOnly, so assigning to
        ''' EC12_EccResidua(x) does not compile.
        ''' </summary>
        Public ReadOnly Property EC12_EccResidua(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) is the DataRow indexer keyed by a DataColumn. On a row whose state is
                ' Deleted it throws before GetFieldlong runs, and a null cell arrives as
                ' DBNull.Value rather than Nothing.
                Return Me.GetFieldlong(Me(Me.dt760_031.EC12_EccResiduaColumn), dt760_031.EC12_EccResiduaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reading the parameterless form always passes False as the flag, so row.EC13_EccPreg and
        ''' row.EC13_EccPreg(False) reach GetFieldlong with identical arguments.
        ''' </summary>
        Public Property EC13_EccPreg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC13_EccPregColumn), dt760_031.EC13_EccPregColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The cell's current content is fetched and passed as the first argument, next to
                ' the new Long. SetField therefore receives the old value, the new one and the
                ' column name in a single call.
                Me.SetField(Me(Me.dt760_031.EC13_EccPregColumn), Value, dt760_031.EC13_EccPregColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload differs only by bridator Boolean parameter, and Visual Basic picks it whenever
        ''' an argument is supplied. EC13_EccPreg(True) can therefore be read but never assigned;
        ''' writes go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property EC13_EccPreg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC13_EccPregColumn), dt760_031.EC13_EccPregColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Example: row.EC13_Dec = 42 calls SetField(current EC13_Dec cell, 42, EC13_Dec column
        ''' name). A later read of row.EC13_Dec passes the then-current cell to GetFieldlong with
        ''' False.
        ''' </summary>
        Public Property EC13_Dec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC13_DecColumn), dt760_031.EC13_DecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_031.EC13_DecColumn), Value, dt760_031.EC13_DecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing a variable as the argument lets one code path read EC13_Dec under either flag
        ''' value, without branching between the two property forms.
        ''' </summary>
        Public ReadOnly Property EC13_Dec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC13_DecColumn), dt760_031.EC13_DecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Getter and setter index the row with the same DataColumn object. Renaming that column's
        ''' ColumnName changes the name handed to the helpers, but not which cell is touched.
        ''' </summary>
        Public Property EC13_ValCiv() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC13_ValCivColumn), dt760_031.EC13_ValCivColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value is typed Long, so an Integer argument widens silently. Under Option Strict
                ' Off a Double is also accepted and converted with VB rounding to even: 2.5
                ' becomes 2 and 3.5 becomes 4.
                Me.SetField(Me(Me.dt760_031.EC13_ValCivColumn), Value, dt760_031.EC13_ValCivColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same forwarding as the other flag overloads. Only GetFieldlong is involved, so reading
        ''' this form never calls SetField.
        ''' </summary>
        Public ReadOnly Property EC13_ValCiv(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC13_ValCivColumn), dt760_031.EC13_ValCivColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EC13_ValFis follows the same getter and setter shape as the other columns. A value
        ''' outside the Long range, such as a Double of 1E+20, raises OverflowException during
        ''' conversion, before the setter body runs.
        ''' </summary>
        Public Property EC13_ValFis() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC13_ValFisColumn), dt760_031.EC13_ValFisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_031.EC13_ValFisColumn), Value, dt760_031.EC13_ValFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The cell is read fresh on each call, so two reads with different flags see the same
        ''' stored content unless a write happens between them.
        ''' </summary>
        Public ReadOnly Property EC13_ValFis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC13_ValFisColumn), dt760_031.EC13_ValFisColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EC13_EccResidua closes the EC13 group. Its getter and setter pair follows the pattern
        ''' used for EC13_EccPreg, Dec, ValCiv and ValFis.
        ''' </summary>
        Public Property EC13_EccResidua() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC13_EccResiduaColumn), dt760_031.EC13_EccResiduaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_031.EC13_EccResiduaColumn), Value, dt760_031.EC13_EccResiduaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload resolution relies only on the extra Boolean parameter. Adding another overload
        ''' with a different single parameter type could make calls with late-bound arguments
        ''' ambiguous under Option Strict Off.
        ''' </summary>
        Public ReadOnly Property EC13_EccResidua(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC13_EccResiduaColumn), dt760_031.EC13_EccResiduaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each line names bridator column twice, once to fetch the cell and once for the name given to
        ''' the helper. When copying a block for another year, change both, or the value of one
        ''' column will be reported under another column's name.
        ''' </summary>
        Public Property EC14_EccPreg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC14_EccPregColumn), dt760_031.EC14_EccPregColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField gets the new value as a boxed Long here. Any conversion to the column's
                ' DataType happens inside SetField or the DataRow, not in this property.
                Me.SetField(Me(Me.dt760_031.EC14_EccPregColumn), Value, dt760_031.EC14_EccPregColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC14_EccPreg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC14_EccPregColumn), dt760_031.EC14_EccPregColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Example: after row.EC14_Dec = 7, reading row.EC14_Dec hands the EC14_Dec cell to
        ''' GetFieldlong with False, and row.EC14_Dec(True) hands the same cell with True.
        ''' </summary>
        Public Property EC14_Dec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC14_DecColumn), dt760_031.EC14_DecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_031.EC14_DecColumn), Value, dt760_031.EC14_DecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only counterpart of EC14_Dec. It shares the column object with the property above,
        ''' so both forms always address the same cell.
        ''' </summary>
        Public ReadOnly Property EC14_Dec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC14_DecColumn), dt760_031.EC14_DecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EC14_ValCiv mirrors EC13_ValCiv apart from the column references. Both references in
        ''' each line must name EC14_ValCivColumn.
        ''' </summary>
        Public Property EC14_ValCiv() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC14_ValCivColumn), dt760_031.EC14_ValCivColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_031.EC14_ValCivColumn), Value, dt760_031.EC14_ValCivColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag forwarded unchanged. The unqualified dt760_031 used for the column name is the same
        ''' member as Me.dt760_031 used for the cell.
        ''' </summary>
        Public ReadOnly Property EC14_ValCiv(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC14_ValCivColumn), dt760_031.EC14_ValCivColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter does not compare old and new values itself. Writing the value already stored
        ''' still calls SetField.
        ''' </summary>
        Public Property EC14_ValFis() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC14_ValFisColumn), dt760_031.EC14_ValFisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_031.EC14_ValFisColumn), Value, dt760_031.EC14_ValFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each read goes through GetFieldlong, so a cell holding a non-numeric value is handled by
        ''' that helper, not by this property.
        ''' </summary>
        Public ReadOnly Property EC14_ValFis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC14_ValFisColumn), dt760_031.EC14_ValFisColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The EC14 group ends with EccResidua. Its getter passes False like every other
        ''' parameterless getter in this row class.
        ''' </summary>
        Public Property EC14_EccResidua() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC14_EccResiduaColumn), dt760_031.EC14_EccResiduaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_031.EC14_EccResiduaColumn), Value, dt760_031.EC14_EccResiduaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only flag form for EC14_EccResidua. Callers that also need to write must use the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property EC14_EccResidua(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC14_EccResiduaColumn), dt760_031.EC14_EccResiduaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The EC15 block repeats the EC13 and EC14 layout. Each column has a writable Long
        ''' property plus a read-only overload that takes the flag.
        ''' </summary>
        Public Property EC15_EccPreg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC15_EccPregColumn), dt760_031.EC15_EccPregColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_031.EC15_EccPregColumn), Value, dt760_031.EC15_EccPregColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Example: row.EC15_EccPreg(True) calls GetFieldlong(current EC15_EccPreg cell,
        ''' EC15_EccPreg column name, True).
        ''' </summary>
        Public ReadOnly Property EC15_EccPreg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC15_EccPregColumn), dt760_031.EC15_EccPregColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The EC15_Dec setter and getter both go through the row indexer. Assigning on a row that
        ''' is Deleted throws from the indexer read before SetField is reached.
        ''' </summary>
        Public Property EC15_Dec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC15_DecColumn), dt760_031.EC15_DecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_031.EC15_DecColumn), Value, dt760_031.EC15_DecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC15_Dec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC15_DecColumn), dt760_031.EC15_DecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EC15_ValCiv keeps the getter's third argument fixed at False. Only the overload below
        ''' lets callers choose it.
        ''' </summary>
        Public Property EC15_ValCiv() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC15_ValCivColumn), dt760_031.EC15_ValCivColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_031.EC15_ValCivColumn), Value, dt760_031.EC15_ValCivColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC15_ValCiv(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC15_ValCivColumn), dt760_031.EC15_ValCivColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The EC15_ValFis setter accepts any Long, including negative values and zero. Any range
        ''' rule for the column would have to live in SetField or the table schema.
        ''' </summary>
        Public Property EC15_ValFis() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC15_ValFisColumn), dt760_031.EC15_ValFisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_031.EC15_ValFisColumn), Value, dt760_031.EC15_ValFisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC15_ValFis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC15_ValFisColumn), dt760_031.EC15_ValFisColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EC15_EccResidua follows the same pattern. The column object is fetched twice per call
        ''' from the table member, once for the cell and once for its name.
        ''' </summary>
        Public Property EC15_EccResidua() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC15_EccResiduaColumn), dt760_031.EC15_EccResiduaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_031.EC15_EccResiduaColumn), Value, dt760_031.EC15_EccResiduaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC15_EccResidua(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC15_EccResiduaColumn), dt760_031.EC15_EccResiduaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The EC16 block starts with EccPreg, using the same getter-with-False and SetField setter
        ''' shape as the earlier years.
        ''' </summary>
        Public Property EC16_EccPreg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC16_EccPregColumn), dt760_031.EC16_EccPregColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_031.EC16_EccPregColumn), Value, dt760_031.EC16_EccPregColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC16_EccPreg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC16_EccPregColumn), dt760_031.EC16_EccPregColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EC16_Dec: reading passes False, and writing hands the old cell, the new Long and the
        ''' column name to SetField.
        ''' </summary>
        Public Property EC16_Dec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC16_DecColumn), dt760_031.EC16_DecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_031.EC16_DecColumn), Value, dt760_031.EC16_DecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC16_Dec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC16_DecColumn), dt760_031.EC16_DecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EC16_ValCiv has the same pair of forms. Its overload below returns whatever GetFieldlong
        ''' yields for the flag given.
        ''' </summary>
        Public Property EC16_ValCiv() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC16_ValCivColumn), dt760_031.EC16_ValCivColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_031.EC16_ValCivColumn), Value, dt760_031.EC16_ValCivColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC16_ValCiv(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC16_ValCivColumn), dt760_031.EC16_ValCivColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EC16_ValFis is the last column in this row class, and the one shown here has only the
        ''' parameterless read-write form.
        ''' </summary>
        Public Property EC16_ValFis() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC16_ValFisColumn), dt760_031.EC16_ValFisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' As with every setter here, the current cell value is read first and passed to
                ' SetField with the new value and the EC16_ValFis column name.
                Me.SetField(Me(Me.dt760_031.EC16_ValFisColumn), Value, dt760_031.EC16_ValFisColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
