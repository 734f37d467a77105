' Typed accessors for one data row: each numbered variation has a Long value field, and from 48 on
' a paired string code field, each held in its own column. Every property reads or writes its
' single cell through the base row helpers GetFieldString, GetFieldlong and SetField. Each call
' passes two things from the same dt760_355 column object: the row indexer result for that column
' and the column's ColumnName. Value fields come in two read forms: the plain getter passes False
' as the third argument, and a read-only overload forwards a caller-supplied Boolean instead.
' Option Strict Off lets the Object returned by the row indexer go to the helpers without an
' explicit cast.
Option Strict Off
Option Explicit On

Partial Public Class ds760_355
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_355Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region " Local Dataset "
#End Region

        ''' <summary>
        ''' This is the plain form of the value property. A bare reference such as
        ''' row.F31_VarAumVal47 binds here, and only this form can be assigned to, because the
        ''' Boolean overload is ReadOnly.
        ''' </summary>
        Public Property F31_VarAumVal47() As Long
            Get
                ' With False fixed as the last argument, this getter gives the same call as
                ' row.F31_VarAumVal47(False) on the overload below.
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal47Column), dt760_355.F31_VarAumVal47Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The new Long goes to SetField together with the indexer expression for the
                ' column and the column's name. No range or sign check is made here.
                Me.SetField(Me(dt760_355.F31_VarAumVal47Column), Value, dt760_355.F31_VarAumVal47Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB picks between the two properties by their arguments. row.F31_VarAumVal47(True)
        ''' resolves here and lets the caller choose the flag that the plain getter fixes at False.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal47(ByVal bolNegative As Boolean) As Long
            Get
                ' The column and the name are the same as in the plain getter, and only the
                ' Boolean differs, so both forms always read the one cell.
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal47Column), dt760_355.F31_VarAumVal47Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code fields are typed String and have only one read form, with no Boolean overload.
        ''' Reads and writes name their column the same way the value fields do.
        ''' </summary>
        Public Property F31_VarAumCod48() As String
            Get
                ' A null or DBNull cell is handled inside the helper, not here. This property adds
                ' no default of bridator own.
                Return Me.GetFieldString(Me(dt760_355.F31_VarAumCod48Column), dt760_355.F31_VarAumCod48Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The string is forwarded untouched, whether it is Nothing or empty. No trimming
                ' or length check happens in this property.
                Me.SetField(Me(dt760_355.F31_VarAumCod48Column), Value, dt760_355.F31_VarAumCod48Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Value 48 and code 48 sit in separate columns, and nothing in this class keeps them in
        ''' step. Setting one leaves the other as it was.
        ''' </summary>
        Public Property F31_VarAumVal48() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal48Column), dt760_355.F31_VarAumVal48Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F31_VarAumVal48Column), Value, dt760_355.F31_VarAumVal48Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each accessor names its column on its own line. Moving variation 48 to another column
        ''' means editing the setter and both getters, or the overload will read a different cell
        ''' than the plain property.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal48(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal48Column), dt760_355.F31_VarAumVal48Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F31_VarAumCod49() As String
            Get
                Return Me.GetFieldString(Me(dt760_355.F31_VarAumCod49Column), dt760_355.F31_VarAumCod49Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_355.F31_VarAumCod49Column), Value, dt760_355.F31_VarAumCod49Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Example: row.F31_VarAumVal49 = 250 calls SetField with 250 and the Val49 column name.
        ''' Later reads go through GetFieldlong on that same column, with False from the plain
        ''' getter or with the caller's flag from row.F31_VarAumVal49(True).
        ''' </summary>
        Public Property F31_VarAumVal49() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal49Column), dt760_355.F31_VarAumVal49Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F31_VarAumVal49Column), Value, dt760_355.F31_VarAumVal49Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Because this overload is ReadOnly, a statement like row.F31_VarAumVal49(True) = 5 does
        ''' not compile. Writes must use the plain property.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal49(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal49Column), dt760_355.F31_VarAumVal49Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F31_VarAumCod50() As String
            Get
                Return Me.GetFieldString(Me(dt760_355.F31_VarAumCod50Column), dt760_355.F31_VarAumCod50Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_355.F31_VarAumCod50Column), Value, dt760_355.F31_VarAumCod50Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The property type is the 64-bit VB Long whatever the cell holds. Any conversion between
        ''' the cell and Long is left to GetFieldlong and SetField.
        ''' </summary>
        Public Property F31_VarAumVal50() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal50Column), dt760_355.F31_VarAumVal50Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F31_VarAumVal50Column), Value, dt760_355.F31_VarAumVal50Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal50(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is passed straight through, so the same cell can be read twice with
                ' different results only through what GetFieldlong does with bolNegative.
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal50Column), dt760_355.F31_VarAumVal50Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F31_VarAumCod52() As String
            Get
                Return Me.GetFieldString(Me(dt760_355.F31_VarAumCod52Column), dt760_355.F31_VarAumCod52Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_355.F31_VarAumCod52Column), Value, dt760_355.F31_VarAumCod52Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal52() As Long
            Get
                ' A property is tied to the column written on its own line, not looked up by its
                ' name. F31_VarAumVal52 reads F31_VarAumVal52Column even though the numbering
                ' around it is not continuous.
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal52Column), dt760_355.F31_VarAumVal52Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F31_VarAumVal52Column), Value, dt760_355.F31_VarAumVal52Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal52(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal52Column), dt760_355.F31_VarAumVal52Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The numbering jumps from 52 to 56. Each accessor is bound to bridator own column, so the gap
        ''' does not shift later variations.
        ''' </summary>
        Public Property F31_VarAumCod56() As String
            Get
                Return Me.GetFieldString(Me(dt760_355.F31_VarAumCod56Column), dt760_355.F31_VarAumCod56Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_355.F31_VarAumCod56Column), Value, dt760_355.F31_VarAumCod56Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The column reference and the name argument both come from F31_VarAumVal56Column.
        ''' Renaming the column in the table keeps the name passed here in step with no edit.
        ''' </summary>
        Public Property F31_VarAumVal56() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal56Column), dt760_355.F31_VarAumVal56Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F31_VarAumVal56Column), Value, dt760_355.F31_VarAumVal56Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal56(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal56Column), dt760_355.F31_VarAumVal56Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F31_VarAumCod57() As String
            Get
                Return Me.GetFieldString(Me(dt760_355.F31_VarAumCod57Column), dt760_355.F31_VarAumCod57Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Example: row.F31_VarAumCod57 = "X" hands "X" and the Cod57 column name to
                ' SetField. The value field of variation 57 is not touched.
                Me.SetField(Me(dt760_355.F31_VarAumCod57Column), Value, dt760_355.F31_VarAumCod57Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal57() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal57Column), dt760_355.F31_VarAumVal57Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F31_VarAumVal57Column), Value, dt760_355.F31_VarAumVal57Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal57(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal57Column), dt760_355.F31_VarAumVal57Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F31_VarAumCod58() As String
            Get
                Return Me.GetFieldString(Me(dt760_355.F31_VarAumCod58Column), dt760_355.F31_VarAumCod58Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_355.F31_VarAumCod58Column), Value, dt760_355.F31_VarAumCod58Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each property reads or writes only its own cell. Setting F31_VarAumVal58 leaves
        ''' variations 57 and 59 unchanged.
        ''' </summary>
        Public Property F31_VarAumVal58() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal58Column), dt760_355.F31_VarAumVal58Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F31_VarAumVal58Column), Value, dt760_355.F31_VarAumVal58Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal58(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal58Column), dt760_355.F31_VarAumVal58Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F31_VarAumCod59() As String
            Get
                Return Me.GetFieldString(Me(dt760_355.F31_VarAumCod59Column), dt760_355.F31_VarAumCod59Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_355.F31_VarAumCod59Column), Value, dt760_355.F31_VarAumCod59Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Code that needs the other flag behaviour for variation 59 must call F31_VarAumVal59 with
        ''' an argument. The bare property always passes False.
        ''' </summary>
        Public Property F31_VarAumVal59() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal59Column), dt760_355.F31_VarAumVal59Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F31_VarAumVal59Column), Value, dt760_355.F31_VarAumVal59Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal59(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal59Column), dt760_355.F31_VarAumVal59Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F31_VarAumCod60() As String
            Get
                Return Me.GetFieldString(Me(dt760_355.F31_VarAumCod60Column), dt760_355.F31_VarAumCod60Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_355.F31_VarAumCod60Column), Value, dt760_355.F31_VarAumCod60Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal60() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal60Column), dt760_355.F31_VarAumVal60Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F31_VarAumVal60Column), Value, dt760_355.F31_VarAumVal60Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal60(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal60Column), dt760_355.F31_VarAumVal60Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F31_VarAumCod62() As String
            Get
                Return Me.GetFieldString(Me(dt760_355.F31_VarAumCod62Column), dt760_355.F31_VarAumCod62Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_355.F31_VarAumCod62Column), Value, dt760_355.F31_VarAumCod62Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' After variation 60 the next pair is 62, bound to F31_VarAumCod62Column and
        ''' F31_VarAumVal62Column.
        ''' </summary>
        Public Property F31_VarAumVal62() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal62Column), dt760_355.F31_VarAumVal62Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F31_VarAumVal62Column), Value, dt760_355.F31_VarAumVal62Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal62(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal62Column), dt760_355.F31_VarAumVal62Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F31_VarAumCod63() As String
            Get
                Return Me.GetFieldString(Me(dt760_355.F31_VarAumCod63Column), dt760_355.F31_VarAumCod63Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_355.F31_VarAumCod63Column), Value, dt760_355.F31_VarAumCod63Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal63() As Long
            Get
                ' The read passes False, as the plain getters of the other value fields do.
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal63Column), dt760_355.F31_VarAumVal63Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Like the other setters, this one writes only the Val63 cell, through SetField
                ' with that column's name.
                Me.SetField(Me(dt760_355.F31_VarAumVal63Column), Value, dt760_355.F31_VarAumVal63Column.ColumnName)
            End Set
        End Property

    End Class

End Class
