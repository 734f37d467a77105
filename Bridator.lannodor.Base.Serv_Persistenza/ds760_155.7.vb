' Gives typed access to one row of the ds760_155 dataset, mapping each property onto a column
' reached through dt760_155. Every getter reads through the DataRowBase helpers GetFieldDec or
' GetFieldString, and every setter writes through SetField, so conversion and storage rules live
' in those helpers rather than here. Each of the fourteen decimal columns has a read/write
' property plus a read-only overload taking bolNegative. The six string columns have only the
' read/write form. Columns come in an X_ family and an I_ family, with extra X_ columns carrying a
' _Magg suffix.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_155
  Inherits DataSetBase


  Partial Public Class _760_155Row
    Inherits DataRowBase

    ''' <summary>
    ''' Getter and setter name the same column object, so a value written here is what both this
    ''' property and its bolNegative overload read back. Every decimal column below repeats this
    ''' pair unchanged.
    ''' </summary>
    Public Property X_IAccDovRid() As Decimal
      Get
        Return Me.GetFieldDec(dt760_155.X_IAccDovRidColumn)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(dt760_155.X_IAccDovRidColumn, Value)
      End Set
    End Property
    ''' <summary>
    ''' Same column as the property above, with bolNegative handed to GetFieldDec. What the flag
    ''' does to the returned value is decided inside that helper. The overload is ReadOnly, so
    ''' writes must go through the parameterless form. Visual Basic picks the form by argument
    ''' count: row.X_IAccDovRid reads plainly, and row.X_IAccDovRid(True) reads with the flag.
    ''' </summary>
    Public ReadOnly Property X_IAccDovRid(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(dt760_155.X_IAccDovRidColumn, bolNegative)
      End Get
    End Property

    Public Property X_IIAccDovRid() As Decimal
      Get
        Return Me.GetFieldDec(dt760_155.X_IIAccDovRidColumn)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(dt760_155.X_IIAccDovRidColumn, Value)
      End Set
    End Property
    ''' <summary>
    ''' Only the I/II prefix tells this property from X_IAccDovRid. Both read and write separate
    ''' columns, so a slip between them changes a different value with no error.
    ''' </summary>
    Public ReadOnly Property X_IIAccDovRid(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(dt760_155.X_IIAccDovRidColumn, bolNegative)
      End Get
    End Property

    Public Property X_IAccDaVersRid() As Decimal
      Get
        Return Me.GetFieldDec(dt760_155.X_IAccDaVersRidColumn)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(dt760_155.X_IAccDaVersRidColumn, Value)
      End Set
    End Property
    Public ReadOnly Property X_IAccDaVersRid(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(dt760_155.X_IAccDaVersRidColumn, bolNegative)
      End Get
    End Property

    Public Property X_IIAccDaVersRid() As Decimal
      Get
        Return Me.GetFieldDec(dt760_155.X_IIAccDaVersRidColumn)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(dt760_155.X_IIAccDaVersRidColumn, Value)
      End Set
    End Property
    Public ReadOnly Property X_IIAccDaVersRid(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(dt760_155.X_IIAccDaVersRidColumn, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' String columns read through GetFieldString and have no bolNegative overload, because that
    ''' flag is only passed to GetFieldDec.
    ''' </summary>
    Public Property I_IAccVers_Rid_Vers() As String
      Get
        Return Me.GetFieldString(dt760_155.I_IAccVers_Rid_VersColumn)
      End Get
      Set(ByVal Value As String)
        Me.SetField(dt760_155.I_IAccVers_Rid_VersColumn, Value)
      End Set
    End Property

    ''' <summary>
    ''' I_Ridetermina_I and I_Ridetermina below are two distinct columns. They differ only by the
    ''' trailing _I, so check the column name before editing either one.
    ''' </summary>
    Public Property I_Ridetermina_I() As String
      Get
        Return Me.GetFieldString(dt760_155.I_Ridetermina_IColumn)
      End Get
      Set(ByVal Value As String)
        Me.SetField(dt760_155.I_Ridetermina_IColumn, Value)
      End Set
    End Property

    Public Property I_Ridetermina() As String
      Get
        Return Me.GetFieldString(dt760_155.I_RideterminaColumn)
      End Get
      Set(ByVal Value As String)
        Me.SetField(dt760_155.I_RideterminaColumn, Value)
      End Set
    End Property

    ''' <summary>
    ''' In the I_ family this column has no suffix. The matching X_ name below exists only as
    ''' X_AccRid_Magg, so no plain X_AccRid property is defined here.
    ''' </summary>
    Public Property I_AccRid() As Decimal
      Get
        Return Me.GetFieldDec(dt760_155.I_AccRidColumn)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(dt760_155.I_AccRidColumn, Value)
      End Set
    End Property
    Public ReadOnly Property I_AccRid(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(dt760_155.I_AccRidColumn, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The I_ properties from here through I_IIAccDaVersRid mirror the four X_ decimal columns at
    ''' the top, one for one, each on its own I_ column.
    ''' </summary>
    Public Property I_IAccDovRid() As Decimal
      Get
        Return Me.GetFieldDec(dt760_155.I_IAccDovRidColumn)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(dt760_155.I_IAccDovRidColumn, Value)
      End Set
    End Property
    Public ReadOnly Property I_IAccDovRid(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(dt760_155.I_IAccDovRidColumn, bolNegative)
      End Get
    End Property

    Public Property I_IIAccDovRid() As Decimal
      Get
        Return Me.GetFieldDec(dt760_155.I_IIAccDovRidColumn)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(dt760_155.I_IIAccDovRidColumn, Value)
      End Set
    End Property
    Public ReadOnly Property I_IIAccDovRid(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(dt760_155.I_IIAccDovRidColumn, bolNegative)
      End Get
    End Property

    Public Property I_IAccDaVersRid() As Decimal
      Get
        Return Me.GetFieldDec(dt760_155.I_IAccDaVersRidColumn)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(dt760_155.I_IAccDaVersRidColumn, Value)
      End Set
    End Property
    Public ReadOnly Property I_IAccDaVersRid(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(dt760_155.I_IAccDaVersRidColumn, bolNegative)
      End Get
    End Property

    Public Property I_IIAccDaVersRid() As Decimal
      Get
        Return Me.GetFieldDec(dt760_155.I_IIAccDaVersRidColumn)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(dt760_155.I_IIAccDaVersRidColumn, Value)
      End Set
    End Property
    Public ReadOnly Property I_IIAccDaVersRid(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(dt760_155.I_IIAccDaVersRidColumn, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' This string column sits in the X_ family and has no I_ counterpart in this class.
    ''' </summary>
    Public Property X_Acc1_2004Imp_M_Ver() As String
      Get
        Return Me.GetFieldString(dt760_155.X_Acc1_2004Imp_M_VerColumn)
      End Get
      Set(ByVal Value As String)
        Me.SetField(dt760_155.X_Acc1_2004Imp_M_VerColumn, Value)
      End Set
    End Property

    ''' <summary>
    ''' Together with X_Ridetermina_Magg, this mirrors the I_Ridetermina_I and I_Ridetermina pair,
    ''' using separate columns with the _Magg suffix.
    ''' </summary>
    Public Property X_Ridetermina_I_Magg() As String
      Get
        Return Me.GetFieldString(dt760_155.X_Ridetermina_I_MaggColumn)
      End Get
      Set(ByVal Value As String)
        Me.SetField(dt760_155.X_Ridetermina_I_MaggColumn, Value)
      End Set
    End Property

    Public Property X_Ridetermina_Magg() As String
      Get
        Return Me.GetFieldString(dt760_155.X_Ridetermina_MaggColumn)
      End Get
      Set(ByVal Value As String)
        Me.SetField(dt760_155.X_Ridetermina_MaggColumn, Value)
      End Set
    End Property

    ''' <summary>
    ''' The _Magg decimal block starts here. It repeats AccRid and the four Dov/DaVers columns, and
    ''' each still gets the read/write property plus the bolNegative overload.
    ''' </summary>
    Public Property X_AccRid_Magg() As Decimal
      Get
        Return Me.GetFieldDec(dt760_155.X_AccRid_MaggColumn)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(dt760_155.X_AccRid_MaggColumn, Value)
      End Set
    End Property
    Public ReadOnly Property X_AccRid_Magg(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(dt760_155.X_AccRid_MaggColumn, bolNegative)
      End Get
    End Property

    Public Property X_IAccDovRid_Magg() As Decimal
      Get
        Return Me.GetFieldDec(dt760_155.X_IAccDovRid_MaggColumn)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(dt760_155.X_IAccDovRid_MaggColumn, Value)
      End Set
    End Property
    Public ReadOnly Property X_IAccDovRid_Magg(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(dt760_155.X_IAccDovRid_MaggColumn, bolNegative)
      End Get
    End Property

    Public Property X_IIAccDovRid_Magg() As Decimal
      Get
        Return Me.GetFieldDec(dt760_155.X_IIAccDovRid_MaggColumn)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(dt760_155.X_IIAccDovRid_MaggColumn, Value)
      End Set
    End Property
    Public ReadOnly Property X_IIAccDovRid_Magg(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(dt760_155.X_IIAccDovRid_MaggColumn, bolNegative)
      End Get
    End Property

    Public Property X_IAccDaVersRid_Magg() As Decimal
      Get
        Return Me.GetFieldDec(dt760_155.X_IAccDaVersRid_MaggColumn)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(dt760_155.X_IAccDaVersRid_MaggColumn, Value)
      End Set
    End Property
    Public ReadOnly Property X_IAccDaVersRid_Magg(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(dt760_155.X_IAccDaVersRid_MaggColumn, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' This property and bridator column end in _Mag, unlike the _Magg names around it. Callers must use
    ''' this exact spelling, and renaming the property alone leaves the column accessor unchanged.
    ''' </summary>
    Public Property X_IIAccDaVersRid_Mag() As Decimal
      Get
        ' The column accessor carries the same _Mag spelling as the property name. Both must
        ' change together, or this line no longer refers to an existing column member.
        Return Me.GetFieldDec(dt760_155.X_IIAccDaVersRid_MagColumn)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(dt760_155.X_IIAccDaVersRid_MagColumn, Value)
      End Set
    End Property
    ''' <summary>
    ''' The read-only overload shares the _Mag spelling, so code switching between the plain read
    ''' and the bolNegative read keeps the same name.
    ''' </summary>
    Public ReadOnly Property X_IIAccDaVersRid_Mag(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(dt760_155.X_IIAccDaVersRid_MagColumn, bolNegative)
      End Get
    End Property

  End Class


End Class
