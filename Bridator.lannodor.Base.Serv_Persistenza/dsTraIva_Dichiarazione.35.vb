' Exposes the cells of one row of the IVA_019 table as typed properties, so callers read and write
' named fields instead of indexing the row by column. Every accessor finds its cell with the row's
' indexer, keyed by a DataColumn taken from dtIVA_019. It hands that cell, with the column's name,
' to a helper inherited from DataRowBase: GetFieldString, GetFieldShort or GetFieldlong for reads,
' and SetField for writes. Every Long column has a pair of accessors: a read/write property and a
' read-only overload taking bolNegative. The Calc* columns are Short. The properties share no
' state except the row itself, and they need no particular call order.
Imports System.Security.Permissions
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase
    Partial Public Class _IVA_019Row
        Inherits DataRowBase

        ''' <summary>
        ''' Stored as text, unlike the Calc* flags, which are Short. Each accessor passes the cell
        ''' together with bridator column name to the base helper, for reads and writes alike.
        ''' </summary>
        Public Property ForzaDati() As String
            Get
                ' The cell is located by the DataColumn object, not by name, so the name argument
                ' only travels along to the helper. Whatever the helper does with a missing or
                ' DBNull value decides what this getter returns.
                Return GetFieldString(Me(dtIVA_019.ForzaDatiColumn), dtIVA_019.ForzaDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter passes the current cell value ahead of the new one, leaving the
                ' helper to decide how Value reaches the column. Nothing here checks the text
                ' first.
                SetField(Me(dtIVA_019.ForzaDatiColumn), Value, dtIVA_019.ForzaDatiColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' First of the Short-typed Calc* columns. Because the property is Short, a caller cannot
        ''' store a number outside -32768 to 32767: converting 40000 to Short, for example, raises
        ''' an overflow before SetField is reached.
        ''' </summary>
        Public Property CalcL() As Short
            Get
                Return GetFieldShort(Me(dtIVA_019.CalcLColumn), dtIVA_019.CalcLColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dtIVA_019.CalcLColumn), Value, dtIVA_019.CalcLColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The pattern repeats for every Long column below. The parameterless form reads through
        ''' GetFieldlong and writes through SetField, while the Boolean overload reads the same cell
        ''' and has no setter, so all writes go through this form.
        ''' </summary>
        Public Property L1() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.L1Column), dtIVA_019.L1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Value arrives as Long, so Integer or Short amounts widen without loss. This
                ' setter does no rounding or sign change of its own.
                SetField(Me(dtIVA_019.L1Column), Value, dtIVA_019.L1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is told apart only by bridator Boolean argument: row.L1 binds to the read/write
        ''' property, row.L1(True) to this read-only one. Both read the same L1 column, so there is
        ''' no separate stored form for the negative option. bolNegative is forwarded unchanged.
        ''' </summary>
        Public ReadOnly Property L1(ByVal bolNegative As Boolean) As Long
            
            Get
                Return GetFieldlong(Me(dtIVA_019.L1Column), dtIVA_019.L1Column.ColumnName, bolNegative)
            End Get
        
        End Property

        
        ''' <summary>
        ''' Same shape as L1: the row indexer picks the L2 cell, and GetFieldlong turns it into a
        ''' Long.
        ''' </summary>
        Public Property L2() As Long
            
            Get
                Return GetFieldlong(Me(dtIVA_019.L2Column), dtIVA_019.L2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_019.L2Column), Value, dtIVA_019.L2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Reading row.L2 and row.L2(False) both call GetFieldlong on the same cell. The only
        ''' difference is the extra Boolean argument the helper receives.
        ''' </summary>
        Public ReadOnly Property L2(ByVal bolNegative As Boolean) As Long
            
            Get
                Return GetFieldlong(Me(dtIVA_019.L2Column), dtIVA_019.L2Column.ColumnName, bolNegative)
            End Get
            
        End Property
        
        ''' <summary>
        ''' Each accessor names its own column twice, once for the cell and once for ColumnName.
        ''' When copying an accessor, change both together, or the helper gets a name that does not
        ''' match the cell it reads.
        ''' </summary>
        Public Property L3() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.L3Column), dtIVA_019.L3Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_019.L3Column), Value, dtIVA_019.L3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L3(ByVal bolNegative As Boolean) As Long
            
            Get
                Return GetFieldlong(Me(dtIVA_019.L3Column), dtIVA_019.L3Column.ColumnName, bolNegative)
            End Get
            
        End Property
        
        Public Property L4() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.L4Column), dtIVA_019.L4Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_019.L4Column), Value, dtIVA_019.L4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L4(ByVal bolNegative As Boolean) As Long
            
            Get
                Return GetFieldlong(Me(dtIVA_019.L4Column), dtIVA_019.L4Column.ColumnName, bolNegative)
            End Get
            
        End Property
        
        ''' <summary>
        ''' L8 is read and written on its own. Setting L8 changes neither L8_DiCuiCred nor
        ''' L8_DaIvaAnnoPrec, which are separate cells.
        ''' </summary>
        Public Property L8() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.L8Column), dtIVA_019.L8Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_019.L8Column), Value, dtIVA_019.L8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L8(ByVal bolNegative As Boolean) As Long
            
            Get
                Return GetFieldlong(Me(dtIVA_019.L8Column), dtIVA_019.L8Column.ColumnName, bolNegative)
            End Get

        End Property
        
        ''' <summary>
        ''' Kept in bridator own column. Nothing in this row derives it from L8 or keeps the two in step,
        ''' so any relation between them is up to the caller.
        ''' </summary>
        Public Property L8_DiCuiCred() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.L8_DiCuiCredColumn), dtIVA_019.L8_DiCuiCredColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_019.L8_DiCuiCredColumn), Value, dtIVA_019.L8_DiCuiCredColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L8_DiCuiCred(ByVal bolNegative As Boolean) As Long
            
            Get
                Return GetFieldlong(Me(dtIVA_019.L8_DiCuiCredColumn), dtIVA_019.L8_DiCuiCredColumn.ColumnName, bolNegative)
            End Get
            
        End Property
        
        ''' <summary>
        ''' Like every Long setter here, this one hands Value to SetField unchanged, so a negative
        ''' amount such as -150 reaches the helper as -150.
        ''' </summary>
        Public Property L8_DaIvaAnnoPrec() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.L8_DaIvaAnnoPrecColumn), dtIVA_019.L8_DaIvaAnnoPrecColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_019.L8_DaIvaAnnoPrecColumn), Value, dtIVA_019.L8_DaIvaAnnoPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L8_DaIvaAnnoPrec(ByVal bolNegative As Boolean) As Long
            
            Get
                Return GetFieldlong(Me(dtIVA_019.L8_DaIvaAnnoPrecColumn), dtIVA_019.L8_DaIvaAnnoPrecColumn.ColumnName, bolNegative)
            End Get
                
        End Property
        
        ''' <summary>
        ''' L9daVH, L9Altro and L9 are three independent columns, and nothing in this row adds the
        ''' first two into L9. A caller that sets L9daVH = 100 and L9Altro = 50 still reads whatever
        ''' was last stored in L9.
        ''' </summary>
        Public Property L9daVH() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.L9daVHColumn), dtIVA_019.L9daVHColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_019.L9daVHColumn), Value, dtIVA_019.L9daVHColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L9daVH(ByVal bolNegative As Boolean) As Long
            
            Get
                Return GetFieldlong(Me(dtIVA_019.L9daVHColumn), dtIVA_019.L9daVHColumn.ColumnName, bolNegative)
            End Get
            
        End Property
        
        ''' <summary>
        ''' Typed Long like the other amounts, so a value above Integer.MaxValue, for instance
        ''' 3000000000, fits without overflow.
        ''' </summary>
        Public Property L9Altro() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.L9AltroColumn), dtIVA_019.L9AltroColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_019.L9AltroColumn), Value, dtIVA_019.L9AltroColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L9Altro(ByVal bolNegative As Boolean) As Long
            
            Get
                Return GetFieldlong(Me(dtIVA_019.L9AltroColumn), dtIVA_019.L9AltroColumn.ColumnName, bolNegative)
            End Get
            
        End Property
        
        Public Property L9() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.L9Column), dtIVA_019.L9Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_019.L9Column), Value, dtIVA_019.L9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L9(ByVal bolNegative As Boolean) As Long
            
            Get
                Return GetFieldlong(Me(dtIVA_019.L9Column), dtIVA_019.L9Column.ColumnName, bolNegative)
            End Get
            
        End Property
        
        ''' <summary>
        ''' CalcL10 is stored apart from L10. No accessor in this class reads it to decide what L10
        ''' returns, so nothing here links the flag to the amount.
        ''' </summary>
        Public Property CalcL10() As Short
            Get
                Return GetFieldShort(Me(dtIVA_019.CalcL10Column), dtIVA_019.CalcL10Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dtIVA_019.CalcL10Column), Value, dtIVA_019.CalcL10Column.ColumnName)
            End Set
        End Property
        
        Public Property L10() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.L10Column), dtIVA_019.L10Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_019.L10Column), Value, dtIVA_019.L10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L10(ByVal bolNegative As Boolean) As Long
            
            Get
                Return GetFieldlong(Me(dtIVA_019.L10Column), dtIVA_019.L10Column.ColumnName, bolNegative)
            End Get
            
        End Property
        
        ''' <summary>
        ''' The same Short range rule as CalcL applies. The flag sits before the two L11 columns,
        ''' but their getters never consult it.
        ''' </summary>
        Public Property CalcL11() As Short
            Get
                Return GetFieldShort(Me(dtIVA_019.CalcL11Column), dtIVA_019.CalcL11Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dtIVA_019.CalcL11Column), Value, dtIVA_019.CalcL11Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' L11c1 and L11c2 are two cells that are read and written independently. Setting one
        ''' leaves the other as it was.
        ''' </summary>
        Public Property L11c1() As Long
            
            Get
                Return GetFieldlong(Me(dtIVA_019.L11c1Column), dtIVA_019.L11c1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_019.L11c1Column), Value, dtIVA_019.L11c1Column.ColumnName)
            End Set
        
        End Property

        Public ReadOnly Property L11c1(ByVal bolNegative As Boolean) As Long
            
            Get
                Return GetFieldlong(Me(dtIVA_019.L11c1Column), dtIVA_019.L11c1Column.ColumnName, bolNegative)
            End Get
            
        End Property

        Public Property L11c2() As Long
            
            Get
                Return GetFieldlong(Me(dtIVA_019.L11c2Column), dtIVA_019.L11c2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_019.L11c2Column), Value, dtIVA_019.L11c2Column.ColumnName)
            End Set
        
        End Property

        Public ReadOnly Property L11c2(ByVal bolNegative As Boolean) As Long
            
            Get
                Return GetFieldlong(Me(dtIVA_019.L11c2Column), dtIVA_019.L11c2Column.ColumnName, bolNegative)
            End Get
          
        End Property

        ''' <summary>
        ''' L20 and L21 have no Calc* column beside them and use the same Long pair of accessors as
        ''' the amounts above.
        ''' </summary>
        Public Property L20() As Long
            
            Get
                Return GetFieldlong(Me(dtIVA_019.L20Column), dtIVA_019.L20Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_019.L20Column), Value, dtIVA_019.L20Column.ColumnName)
            End Set
        
        End Property

        Public ReadOnly Property L20(ByVal bolNegative As Boolean) As Long
            
            Get
                Return GetFieldlong(Me(dtIVA_019.L20Column), dtIVA_019.L20Column.ColumnName, bolNegative)
            End Get
          
        End Property

        Public Property L21() As Long
            
            Get
                Return GetFieldlong(Me(dtIVA_019.L21Column), dtIVA_019.L21Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_019.L21Column), Value, dtIVA_019.L21Column.ColumnName)
            End Set
        
        End Property

        ''' <summary>
        ''' As with every read-only overload, L21(bolNegative) has no setter. Assigning to
        ''' row.L21(True) does not compile, so writes must use row.L21.
        ''' </summary>
        Public ReadOnly Property L21(ByVal bolNegative As Boolean) As Long
            
            Get
                Return GetFieldlong(Me(dtIVA_019.L21Column), dtIVA_019.L21Column.ColumnName, bolNegative)
            End Get
          
        End Property


    End Class
    
End Class
