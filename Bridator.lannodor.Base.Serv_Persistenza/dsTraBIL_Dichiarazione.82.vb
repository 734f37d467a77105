' Exposes the Long amount columns of one row of the dtBIL_006 table as typed properties of
' _BIL_006Row. Each column gets a read/write property and a read-only overload that takes
' bolNegative. Every getter reads through the inherited GetFieldlong and every setter writes
' through the inherited SetField, and both are handed the current cell value together with the
' column name. Me.dtBIL_006 ties each property to its DataColumn, so the row must belong to that
' table, because indexing a DataRow by a column of another table throws. With Option Strict Off,
' implicit narrowing and late-bound calls compile here, so a mismatch with the base helpers'
' signatures can surface only at run time.
Option Strict Off
Option Explicit On

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_006Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' The getter passes the literal False where its overload passes bolNegative. The two calls
        ''' are otherwise identical, so a change to one must be copied to the other.
        ''' </summary>
        Public Property AVI13Ricla() As Long
            Get
                ' The column goes in twice, as the row value and by bridator ColumnName, so both must
                ' name the same column. False asks for the amount with bridator stored sign.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVI13RiclaColumn), Me.dtBIL_006.AVI13RiclaColumn.ColumnName, False)
            End Get
            Set
                ' Me(column) is evaluated before SetField runs, so SetField receives the value now
                ' stored in the cell, then the new value, then the column name. An empty cell is
                ' handed over as DBNull, not as zero.
                Me.SetField(Me(Me.dtBIL_006.AVI13RiclaColumn), value, Me.dtBIL_006.AVI13RiclaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' bolNegative is handed unchanged to GetFieldlong. True asks for the amount with bridator sign
        ''' reversed; False gives the same result as the parameterless property.
        ''' </summary>
        Public ReadOnly Property AVI13Ricla(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload has no setter, so assigning to AVI13Ricla(True) does not compile,
                ' and writes must use the parameterless form.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVI13RiclaColumn), Me.dtBIL_006.AVI13RiclaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Being Long, the property widens an assigned Integer silently. A Double is narrowed only
        ''' because Option Strict is Off, and it is rounded to even: 2.5 is stored as 2 and 3.5 as
        ''' 4.
        ''' </summary>
        Public Property AVITot() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVITotColumn), Me.dtBIL_006.AVITotColumn.ColumnName, False)
            End Get
            Set
                ' SetField gets AVITotColumn.ColumnName rather than the DataColumn itself, so
                ' renaming the column on the table changes the name SetField sees with no edit
                ' here.
                Me.SetField(Me(Me.dtBIL_006.AVITotColumn), value, Me.dtBIL_006.AVITotColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The argument picks the overload: row.AVITot(True) reaches this read-only form, and
        ''' row.AVITot with no argument reaches the read/write property. Both read AVITotColumn.
        ''' </summary>
        Public ReadOnly Property AVITot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVITotColumn), Me.dtBIL_006.AVITotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Q_AVITot has bridator own column, separate from AVITot. Setting one leaves the other
        ''' unchanged.
        ''' </summary>
        Public Property Q_AVITot() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_AVITotColumn), Me.dtBIL_006.Q_AVITotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.Q_AVITotColumn), value, Me.dtBIL_006.Q_AVITotColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Q_AVITot(False) and the parameterless Q_AVITot issue exactly the same GetFieldlong call.
        ''' </summary>
        Public ReadOnly Property Q_AVITot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_AVITotColumn), Me.dtBIL_006.Q_AVITotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' When adding or renaming a field, keep bridator getter, setter and signed getter on one
        ''' column. A mismatch would read one line and write another with no error.
        ''' </summary>
        Public Property AVITotAttr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVITotAttrColumn), Me.dtBIL_006.AVITotAttrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.AVITotAttrColumn), value, Me.dtBIL_006.AVITotAttrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AVITotAttr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVITotAttrColumn), Me.dtBIL_006.AVITotAttrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' AltreDest, Incre, Decre and Ricla each hold a separately stored amount. No property in
        ''' this class derives one amount from another, so a total such as AVITot is whatever was
        ''' last set, not a sum of these.
        ''' </summary>
        Public Property AVITotAltreDest() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVITotAltreDestColumn), Me.dtBIL_006.AVITotAltreDestColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.AVITotAltreDestColumn), value, Me.dtBIL_006.AVITotAltreDestColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The overload reads through the same DataRow indexer as the getter, so it returns the
        ''' current row version. Reading a deleted row through either form throws.
        ''' </summary>
        Public ReadOnly Property AVITotAltreDest(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVITotAltreDestColumn), Me.dtBIL_006.AVITotAltreDestColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AVITotIncre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVITotIncreColumn), Me.dtBIL_006.AVITotIncreColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.AVITotIncreColumn), value, Me.dtBIL_006.AVITotIncreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AVITotIncre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVITotIncreColumn), Me.dtBIL_006.AVITotIncreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AVITotDecre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVITotDecreColumn), Me.dtBIL_006.AVITotDecreColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.AVITotDecreColumn), value, Me.dtBIL_006.AVITotDecreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AVITotDecre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVITotDecreColumn), Me.dtBIL_006.AVITotDecreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AVITotRicla() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVITotRiclaColumn), Me.dtBIL_006.AVITotRiclaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.AVITotRiclaColumn), value, Me.dtBIL_006.AVITotRiclaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AVITotRicla(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVITotRiclaColumn), Me.dtBIL_006.AVITotRiclaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' DiffArro sits outside both the AVITot and AVII groups but has the same accessor shape.
        ''' Nothing here adds it to the other amounts or checks it against them.
        ''' </summary>
        Public Property DiffArro() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.DiffArroColumn), Me.dtBIL_006.DiffArroColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.DiffArroColumn), value, Me.dtBIL_006.DiffArroColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DiffArro(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.DiffArroColumn), Me.dtBIL_006.DiffArroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' AVI13Altro pairs by name with AVI13Ricla at the top of the class. They are independent
        ''' columns, and setting one does not read or write the other.
        ''' </summary>
        Public Property AVI13Altro() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVI13AltroColumn), Me.dtBIL_006.AVI13AltroColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.AVI13AltroColumn), value, Me.dtBIL_006.AVI13AltroColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AVI13Altro(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVI13AltroColumn), Me.dtBIL_006.AVI13AltroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The AVII group repeats the line set of the AVITot group: plain, Q_, Attr, AltreDest,
        ''' Incre, Decre and Ricla. Each one is on bridator own column, so changes in one group never
        ''' reach the other.
        ''' </summary>
        Public Property AVII() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVIIColumn), Me.dtBIL_006.AVIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.AVIIColumn), value, Me.dtBIL_006.AVIIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AVII(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVIIColumn), Me.dtBIL_006.AVIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Q_AVII is the AVII counterpart of Q_AVITot. Swapping the two column references would
        ''' still compile, since both are Long, and would silently move values between groups.
        ''' </summary>
        Public Property Q_AVII() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_AVIIColumn), Me.dtBIL_006.Q_AVIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.Q_AVIIColumn), value, Me.dtBIL_006.Q_AVIIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q_AVII(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_AVIIColumn), Me.dtBIL_006.Q_AVIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AVIIAttr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVIIAttrColumn), Me.dtBIL_006.AVIIAttrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.AVIIAttrColumn), value, Me.dtBIL_006.AVIIAttrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AVIIAttr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVIIAttrColumn), Me.dtBIL_006.AVIIAttrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AVIIAltreDest() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVIIAltreDestColumn), Me.dtBIL_006.AVIIAltreDestColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.AVIIAltreDestColumn), value, Me.dtBIL_006.AVIIAltreDestColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AVIIAltreDest(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVIIAltreDestColumn), Me.dtBIL_006.AVIIAltreDestColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AVIIIncre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVIIIncreColumn), Me.dtBIL_006.AVIIIncreColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.AVIIIncreColumn), value, Me.dtBIL_006.AVIIIncreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AVIIIncre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVIIIncreColumn), Me.dtBIL_006.AVIIIncreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AVIIDecre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVIIDecreColumn), Me.dtBIL_006.AVIIDecreColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.AVIIDecreColumn), value, Me.dtBIL_006.AVIIDecreColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' AVIIDecre(True) and AVIIDecre(False) read the same cell. Only the third argument handed
        ''' to GetFieldlong differs.
        ''' </summary>
        Public ReadOnly Property AVIIDecre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVIIDecreColumn), Me.dtBIL_006.AVIIDecreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' AVIIRicla closes the AVII group. A new amount added to this row needs both property
        ''' forms here and a matching Column property on dtBIL_006, or the reference to that column
        ''' cannot resolve.
        ''' </summary>
        Public Property AVIIRicla() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVIIRiclaColumn), Me.dtBIL_006.AVIIRiclaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_006.AVIIRiclaColumn), value, Me.dtBIL_006.AVIIRiclaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AVIIRicla(ByVal bolNegative As Boolean) As Long
            Get
                ' As in every other signed overload, bolNegative is the only value that differs
                ' from the getter of the same name.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVIIRiclaColumn), Me.dtBIL_006.AVIIRiclaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
