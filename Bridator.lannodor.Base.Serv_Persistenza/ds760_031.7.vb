' Extends the typed data set ds760_031 with a row class whose properties read and write single
' columns of dt760_031 through helpers inherited from DataRowBase. Each getter passes the helper
' two things: the row's current cell, fetched by indexing the row with the column object, and that
' column's name. The helper is GetFieldDec, GetFieldLong or GetFieldString, and it does all the
' type conversion. Each setter hands the cell, the new value and the column name to SetField.
' Decimal and Long columns come in pairs: a read/write property that fixes the bolNegative flag at
' False, and a read-only overload that lets the caller choose it. String columns have only the
' read/write form.
Partial Public Class ds760_031
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_031Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read/write access to the ImpSostIres column. Reading row.ImpSostIres makes the same call
        ''' as row.ImpSostIres(False) through the overload below, so the two can only differ when
        ''' the caller passes True.
        ''' </summary>
        Public Property ImpSostIres() As Decimal
            Get
                ' Me(column) uses the DataRow indexer that takes a DataColumn, so the raw stored
                ' object, which may be DBNull.Value, reaches GetFieldDec unconverted. The literal
                ' False fixes the flag for this form.
                Return GetFieldDec(Me(dt760_031.ImpSostIresColumn), dt760_031.ImpSostIresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Value is already a Decimal, so nothing is converted here. Any check or change
                ' tracking the write needs happens inside SetField, which also receives the cell's
                ' current value and the column name.
                SetField(Me(dt760_031.ImpSostIresColumn), Value, dt760_031.ImpSostIresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB allows this overload because it differs from the read/write property only by its
        ''' parameter. It has no setter, so writes to this column always go through the
        ''' parameterless form.
        ''' </summary>
        Public ReadOnly Property ImpSostIres(ByVal bolNegative As Boolean) As Decimal
            Get
                ' bolNegative is forwarded untouched, so its effect on the returned number is
                ' decided entirely by GetFieldDec.
                Return GetFieldDec(Me(dt760_031.ImpSostIresColumn), dt760_031.ImpSostIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same shape as ImpSostIres but on the DiCuiRidRate column. The getter reads with the flag
        ''' fixed at False.
        ''' </summary>
        Public Property DiCuiRidRate() As Decimal
            Get
                Return GetFieldDec(Me(dt760_031.DiCuiRidRateColumn), dt760_031.DiCuiRidRateColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The setter ignores bolNegative entirely, so a value written here is stored as
                ' given, whatever flag later reads use.
                SetField(Me(dt760_031.DiCuiRidRateColumn), Value, dt760_031.DiCuiRidRateColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' For example, row.DiCuiRidRate(True) reaches GetFieldDec with True, while
        ''' row.DiCuiRidRate reaches it with False; both read the same cell.
        ''' </summary>
        Public ReadOnly Property DiCuiRidRate(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_031.DiCuiRidRateColumn), dt760_031.DiCuiRidRateColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' String columns get no bolNegative overload, since GetFieldString takes only the cell and
        ''' the column name.
        ''' </summary>
        Public Property EC1_Bar() As String
            Get
                ' Conversion of a DBNull or non-string cell into the returned String is left to
                ' GetFieldString.
                Return GetFieldString(Me(dt760_031.EC1_BarColumn), dt760_031.EC1_BarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Because Value is a String, Nothing can be assigned as well as text. How Nothing
                ' is stored in the cell is left to SetField.
                SetField(Me(dt760_031.EC1_BarColumn), Value, dt760_031.EC1_BarColumn.ColumnName)
            End Set
        End Property
        Public Property EC2_Bar() As String
            Get
                ' Each EC*_Bar getter reads its own column. Copying one of these blocks and
                ' changing only the property name would still read and write the original column.
                Return GetFieldString(Me(dt760_031.EC2_BarColumn), dt760_031.EC2_BarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_031.EC2_BarColumn), Value, dt760_031.EC2_BarColumn.ColumnName)
            End Set
        End Property
        Public Property EC3_Bar() As String
            Get
                Return GetFieldString(Me(dt760_031.EC3_BarColumn), dt760_031.EC3_BarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_031.EC3_BarColumn), Value, dt760_031.EC3_BarColumn.ColumnName)
            End Set
        End Property
        Public Property EC4_Bar() As String
            Get
                Return GetFieldString(Me(dt760_031.EC4_BarColumn), dt760_031.EC4_BarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_031.EC4_BarColumn), Value, dt760_031.EC4_BarColumn.ColumnName)
            End Set
        End Property
        Public Property EC5_Bar() As String
            Get
                Return GetFieldString(Me(dt760_031.EC5_BarColumn), dt760_031.EC5_BarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_031.EC5_BarColumn), Value, dt760_031.EC5_BarColumn.ColumnName)
            End Set
        End Property
        Public Property EC6_Bar() As String
            Get
                Return GetFieldString(Me(dt760_031.EC6_BarColumn), dt760_031.EC6_BarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_031.EC6_BarColumn), Value, dt760_031.EC6_BarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Long is a 64-bit integer in VB.NET. This pair follows the Decimal split, with the flag
        ''' fixed at False for the read/write form and chosen by the caller in the overload, but it
        ''' goes through GetFieldLong.
        ''' </summary>
        Public Property Marchi_EccRes() As Long
            Get
                ' The Long helper receives the same three arguments as GetFieldDec, so only the
                ' target type of the conversion differs.
                Return GetFieldLong(Me(dt760_031.Marchi_EccResColumn), dt760_031.Marchi_EccResColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_031.Marchi_EccResColumn), Value, dt760_031.Marchi_EccResColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload. A call such as row.Marchi_EccRes(True) passes True straight to
        ''' GetFieldLong and writes nothing back to the row.
        ''' </summary>
        Public ReadOnly Property Marchi_EccRes(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_031.Marchi_EccResColumn), dt760_031.Marchi_EccResColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Avviam_EccRes has the same shape as Marchi_EccRes but reads a different column. The two
        ''' share no state beyond the row itself.
        ''' </summary>
        Public Property Avviam_EccRes() As Long
            Get
                Return GetFieldLong(Me(dt760_031.Avviam_EccResColumn), dt760_031.Avviam_EccResColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_031.Avviam_EccResColumn), Value, dt760_031.Avviam_EccResColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Avviam_EccRes(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_031.Avviam_EccResColumn), dt760_031.Avviam_EccResColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' EC8_Man to EC11_Man and EC13_Man to EC17_Man repeat one template. When adding a column
        ''' in this style, keep the indexed column object and the passed name on the same column, as
        ''' each of these blocks does.
        ''' </summary>
        Public Property EC8_Man() As Long
            Get
                Return GetFieldLong(Me(dt760_031.EC8_ManColumn), dt760_031.EC8_ManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' As in every setter here, the current cell value is read through Me(...) before
                ' SetField runs, so SetField sees old and new values together.
                SetField(Me(dt760_031.EC8_ManColumn), Value, dt760_031.EC8_ManColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EC8_Man(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_031.EC8_ManColumn), dt760_031.EC8_ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same Long template on the EC9_Man column, with the flag fixed at False in the getter.
        ''' </summary>
        Public Property EC9_Man() As Long
            Get
                Return GetFieldLong(Me(dt760_031.EC9_ManColumn), dt760_031.EC9_ManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_031.EC9_ManColumn), Value, dt760_031.EC9_ManColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EC9_Man(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_031.EC9_ManColumn), dt760_031.EC9_ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same Long template on the EC10_Man column.
        ''' </summary>
        Public Property EC10_Man() As Long
            Get
                Return GetFieldLong(Me(dt760_031.EC10_ManColumn), dt760_031.EC10_ManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_031.EC10_ManColumn), Value, dt760_031.EC10_ManColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EC10_Man(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_031.EC10_ManColumn), dt760_031.EC10_ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same Long template on the EC11_Man column.
        ''' </summary>
        Public Property EC11_Man() As Long
            Get
                Return GetFieldLong(Me(dt760_031.EC11_ManColumn), dt760_031.EC11_ManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_031.EC11_ManColumn), Value, dt760_031.EC11_ManColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EC11_Man(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_031.EC11_ManColumn), dt760_031.EC11_ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Text fields with the same get/set shape as EC1_Bar to EC6_Bar. Each passes bridator own
        ''' column object, so a read or write touches only that column.
        ''' </summary>
        Public Property EC8_Bar() As String
            Get
                Return GetFieldString(Me(dt760_031.EC8_BarColumn), dt760_031.EC8_BarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_031.EC8_BarColumn), Value, dt760_031.EC8_BarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' EC9_Bar follows the String template described above, with no flag and no overload.
        ''' </summary>
        Public Property EC9_Bar() As String
            Get
                Return GetFieldString(Me(dt760_031.EC9_BarColumn), dt760_031.EC9_BarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_031.EC9_BarColumn), Value, dt760_031.EC9_BarColumn.ColumnName)
            End Set
        End Property
        Public Property EC10_Bar() As String
            Get
                Return GetFieldString(Me(dt760_031.EC10_BarColumn), dt760_031.EC10_BarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_031.EC10_BarColumn), Value, dt760_031.EC10_BarColumn.ColumnName)
            End Set
        End Property
        Public Property EC11_Bar() As String
            Get
                Return GetFieldString(Me(dt760_031.EC11_BarColumn), dt760_031.EC11_BarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_031.EC11_BarColumn), Value, dt760_031.EC11_BarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same Long template on the EC13_Man column. Its getter and overload differ only in the
        ''' flag value they pass.
        ''' </summary>
        Public Property EC13_Man() As Long
            Get
                Return GetFieldLong(Me(dt760_031.EC13_ManColumn), dt760_031.EC13_ManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_031.EC13_ManColumn), Value, dt760_031.EC13_ManColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like each parameterized form here, this overload cannot change the row, because it only
        ''' forwards bolNegative to the read helper.
        ''' </summary>
        Public ReadOnly Property EC13_Man(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_031.EC13_ManColumn), dt760_031.EC13_ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same Long template on the EC14_Man column.
        ''' </summary>
        Public Property EC14_Man() As Long
            Get
                Return GetFieldLong(Me(dt760_031.EC14_ManColumn), dt760_031.EC14_ManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_031.EC14_ManColumn), Value, dt760_031.EC14_ManColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EC14_Man(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_031.EC14_ManColumn), dt760_031.EC14_ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same Long template on the EC15_Man column.
        ''' </summary>
        Public Property EC15_Man() As Long
            Get
                Return GetFieldLong(Me(dt760_031.EC15_ManColumn), dt760_031.EC15_ManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_031.EC15_ManColumn), Value, dt760_031.EC15_ManColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EC15_Man(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_031.EC15_ManColumn), dt760_031.EC15_ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same Long template on the EC16_Man column.
        ''' </summary>
        Public Property EC16_Man() As Long
            Get
                Return GetFieldLong(Me(dt760_031.EC16_ManColumn), dt760_031.EC16_ManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_031.EC16_ManColumn), Value, dt760_031.EC16_ManColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EC16_Man(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_031.EC16_ManColumn), dt760_031.EC16_ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same Long template on the EC17_Man column. Reading row.EC17_Man equals reading
        ''' row.EC17_Man(False).
        ''' </summary>
        Public Property EC17_Man() As Long
            Get
                Return GetFieldLong(Me(dt760_031.EC17_ManColumn), dt760_031.EC17_ManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_031.EC17_ManColumn), Value, dt760_031.EC17_ManColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EC17_Man(ByVal bolNegative As Boolean) As Long
            Get
                ' Last overload in the row class. It forwards the caller's flag to GetFieldLong
                ' for the EC17_Man column and returns the helper's result as is.
                Return GetFieldLong(Me(dt760_031.EC17_ManColumn), dt760_031.EC17_ManColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class


End Class
