' Gives the rows of the ds760_003 data set typed properties, one per column, so callers read and
' write fields by name instead of through raw column access. Each getter reads the row's current
' value through the default indexer with a column object from dt760_003 and passes it, with that
' column's name, to GetFieldString or GetFieldlong. Each setter hands value, the current field and
' the column name to SetField. Every Long column also has a read-only overload whose bolNegative
' flag is forwarded to GetFieldlong, while its plain getter always passes False. The properties
' keep no state of their own, and all data stays in the underlying row.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_003
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_003Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' String columns are read with GetFieldString, which takes no sign flag, so these
        ''' properties have no bolNegative overload.
        ''' </summary>
        Public Property F130_CodEst() As String
            Get
                ' Whatever comes back for a DBNull or missing field is decided inside
                ' GetFieldString, not here.
                Return (Me.GetFieldString(Me(dt760_003.F130_CodEstColumn), dt760_003.F130_CodEstColumn.ColumnName))
            End Get
            Set
                ' Every setter in this row writes through SetField with the column name. A new
                ' column should use the same GetField/SetField pair so that bridator reads and writes
                ' behave like the existing ones.
                Me.SetField(Me(dt760_003.F130_CodEstColumn), value, dt760_003.F130_CodEstColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Reading row.F130_Periodo5 is the same call as row.F130_Periodo5(False), because the flag
        ''' is fixed to False. Writing goes straight to SetField, and no sign flag is involved on
        ''' that path.
        ''' </summary>
        Public Property F130_Periodo5() As Long
            Get
                ' The column object and the column name must refer to the same column. If a copied
                ' accessor mixes two columns, GetFieldlong would get one column's value under
                ' another column's name.
                Return (Me.GetFieldlong(Me(dt760_003.F130_Periodo5Column), dt760_003.F130_Periodo5Column.ColumnName, False))
            End Get
            Set
                Me.SetField(Me(dt760_003.F130_Periodo5Column), value, dt760_003.F130_Periodo5Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic allows this overload because its parameter list differs. It has no setter,
        ''' so every assignment goes to the parameterless form. For example, row.F130_Periodo5(True)
        ''' reads the same field as row.F130_Periodo5 but passes True instead of False.
        ''' </summary>
        Public ReadOnly Property F130_Periodo5(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_003.F130_Periodo5Column), dt760_003.F130_Periodo5Column.ColumnName, bolNegative))
            End Get
        End Property
        
        ''' <summary>
        ''' Uses the same read/write pattern as F130_Periodo5. Only the column differs.
        ''' </summary>
        Public Property F130_Periodo4() As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_003.F130_Periodo4Column), dt760_003.F130_Periodo4Column.ColumnName, False))
            End Get
            Set
                Me.SetField(Me(dt760_003.F130_Periodo4Column), value, dt760_003.F130_Periodo4Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The flag goes to GetFieldlong unchanged, so any handling of negative values belongs to
        ''' that helper.
        ''' </summary>
        Public ReadOnly Property F130_Periodo4(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_003.F130_Periodo4Column), dt760_003.F130_Periodo4Column.ColumnName, bolNegative))
            End Get
        End Property
        
        ''' <summary>
        ''' Assigning row.F130_Periodo3 = 500 calls SetField with 500, the current F130_Periodo3
        ''' field and its column name. No other column is touched.
        ''' </summary>
        Public Property F130_Periodo3() As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_003.F130_Periodo3Column), dt760_003.F130_Periodo3Column.ColumnName, False))
            End Get
            Set
                Me.SetField(Me(dt760_003.F130_Periodo3Column), value, dt760_003.F130_Periodo3Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only sign-aware view of F130_Periodo3. Callers that need the default behaviour can
        ''' use the plain property instead.
        ''' </summary>
        Public ReadOnly Property F130_Periodo3(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_003.F130_Periodo3Column), dt760_003.F130_Periodo3Column.ColumnName, bolNegative))
            End Get
        End Property
        
        ''' <summary>
        ''' Each numeric column's getter, setter and overload name the same dt760_003 column.
        ''' Renaming a column therefore means changing all three.
        ''' </summary>
        Public Property F130_Periodo2() As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_003.F130_Periodo2Column), dt760_003.F130_Periodo2Column.ColumnName, False))
            End Get
            Set
                Me.SetField(Me(dt760_003.F130_Periodo2Column), value, dt760_003.F130_Periodo2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Passing False here gives exactly the call made by the parameterless F130_Periodo2
        ''' getter.
        ''' </summary>
        Public ReadOnly Property F130_Periodo2(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_003.F130_Periodo2Column), dt760_003.F130_Periodo2Column.ColumnName, bolNegative))
            End Get
        End Property
        
        ''' <summary>
        ''' Holds the F130_Periodo1 field. Like the other Periodo columns, it is stored and read on
        ''' its own, with no link between them in this class.
        ''' </summary>
        Public Property F130_Periodo1() As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_003.F130_Periodo1Column), dt760_003.F130_Periodo1Column.ColumnName, False))
            End Get
            Set
                Me.SetField(Me(dt760_003.F130_Periodo1Column), value, dt760_003.F130_Periodo1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Sign-aware read of F130_Periodo1, forwarded to GetFieldlong with the caller's flag.
        ''' </summary>
        Public ReadOnly Property F130_Periodo1(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_003.F130_Periodo1Column), dt760_003.F130_Periodo1Column.ColumnName, bolNegative))
            End Get
        End Property
        
        ''' <summary>
        ''' Numeric column read as Long. Setting it does not recompute or adjust F130_PerdNettaRic,
        ''' F130_PerdNettaRes or any other column.
        ''' </summary>
        Public Property F130_PerdNetta() As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_003.F130_PerdNettaColumn), dt760_003.F130_PerdNettaColumn.ColumnName, False))
            End Get
            Set
                Me.SetField(Me(dt760_003.F130_PerdNettaColumn), value, dt760_003.F130_PerdNettaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same column as F130_PerdNetta, read with the caller's bolNegative value instead of the
        ''' fixed False.
        ''' </summary>
        Public ReadOnly Property F130_PerdNetta(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_003.F130_PerdNettaColumn), dt760_003.F130_PerdNettaColumn.ColumnName, bolNegative))
            End Get
        End Property
        
        ''' <summary>
        ''' Separate field from F130_PerdNetta. Each accessor touches only its own column, so
        ''' related amounts must be written one by one.
        ''' </summary>
        Public Property F130_PerdNettaRic() As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_003.F130_PerdNettaRicColumn), dt760_003.F130_PerdNettaRicColumn.ColumnName, False))
            End Get
            Set
                Me.SetField(Me(dt760_003.F130_PerdNettaRicColumn), value, dt760_003.F130_PerdNettaRicColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only overload for F130_PerdNettaRic. Assignments always go through the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property F130_PerdNettaRic(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_003.F130_PerdNettaRicColumn), dt760_003.F130_PerdNettaRicColumn.ColumnName, bolNegative))
            End Get
        End Property
        
        ''' <summary>
        ''' Long accessor for F130_ReddImp, following the same SetField and GetFieldlong path as the
        ''' other numeric columns.
        ''' </summary>
        Public Property F130_ReddImp() As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_003.F130_ReddImpColumn), dt760_003.F130_ReddImpColumn.ColumnName, False))
            End Get
            Set
                Me.SetField(Me(dt760_003.F130_ReddImpColumn), value, dt760_003.F130_ReddImpColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards bolNegative to GetFieldlong for the F130_ReddImp column.
        ''' </summary>
        Public ReadOnly Property F130_ReddImp(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_003.F130_ReddImpColumn), dt760_003.F130_ReddImpColumn.ColumnName, bolNegative))
            End Get
        End Property
        
        ''' <summary>
        ''' Independent of F130_PerdNettaResTr. Writing one leaves the other's stored value as it
        ''' was.
        ''' </summary>
        Public Property F130_PerdNettaRes() As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_003.F130_PerdNettaResColumn), dt760_003.F130_PerdNettaResColumn.ColumnName, False))
            End Get
            Set
                Me.SetField(Me(dt760_003.F130_PerdNettaResColumn), value, dt760_003.F130_PerdNettaResColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Sign-aware read of F130_PerdNettaRes. Calling it with False matches the plain getter.
        ''' </summary>
        Public ReadOnly Property F130_PerdNettaRes(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_003.F130_PerdNettaResColumn), dt760_003.F130_PerdNettaResColumn.ColumnName, bolNegative))
            End Get
        End Property
        
        ''' <summary>
        ''' Same pattern as F130_PerdNettaRes, bound to its own F130_PerdNettaResTrColumn.
        ''' </summary>
        Public Property F130_PerdNettaResTr() As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_003.F130_PerdNettaResTrColumn), dt760_003.F130_PerdNettaResTrColumn.ColumnName, False))
            End Get
            Set
                Me.SetField(Me(dt760_003.F130_PerdNettaResTrColumn), value, dt760_003.F130_PerdNettaResTrColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only overload, so its bolNegative argument affects only how the value is read,
        ''' never what is stored.
        ''' </summary>
        Public ReadOnly Property F130_PerdNettaResTr(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_003.F130_PerdNettaResTrColumn), dt760_003.F130_PerdNettaResTrColumn.ColumnName, bolNegative))
            End Get
        End Property
        
        ''' <summary>
        ''' Read as a string through GetFieldString, with no sign overload, like F130_CodEst.
        ''' </summary>
        Public Property F130_CodFis() As String
            Get
                Return (Me.GetFieldString(Me(dt760_003.F130_CodFisColumn), dt760_003.F130_CodFisColumn.ColumnName))
            End Get
            Set
                Me.SetField(Me(dt760_003.F130_CodFisColumn), value, dt760_003.F130_CodFisColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The code and bridator value are separate columns. Setting VarAumCod51 leaves VarAumVal51
        ''' unchanged, so each must be written on bridator own. The same applies to VarAumCod52 and
        ''' VarAumVal52.
        ''' </summary>
        Public Property VarAumCod51() As String
            Get
                Return (Me.GetFieldString(Me(dt760_003.VarAumCod51Column), dt760_003.VarAumCod51Column.ColumnName))
            End Get
            Set
                Me.SetField(Me(dt760_003.VarAumCod51Column), value, dt760_003.VarAumCod51Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Amount half of the VarAumCod51 pair, read as Long. The plain getter passes False as the
        ''' sign flag.
        ''' </summary>
        Public Property VarAumVal51() As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_003.VarAumVal51Column), dt760_003.VarAumVal51Column.ColumnName, False))
            End Get
            Set
                Me.SetField(Me(dt760_003.VarAumVal51Column), value, dt760_003.VarAumVal51Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Sign-aware read of VarAumVal51. The paired code column is not consulted.
        ''' </summary>
        Public ReadOnly Property VarAumVal51(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_003.VarAumVal51Column), dt760_003.VarAumVal51Column.ColumnName, bolNegative))
            End Get
        End Property
        
        ''' <summary>
        ''' Code half of the second increase pair, stored in its own string column.
        ''' </summary>
        Public Property VarAumCod52() As String
            Get
                Return (Me.GetFieldString(Me(dt760_003.VarAumCod52Column), dt760_003.VarAumCod52Column.ColumnName))
            End Get
            Set
                Me.SetField(Me(dt760_003.VarAumCod52Column), value, dt760_003.VarAumCod52Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Amount for VarAumCod52. Writing 300 here stores 300 in VarAumVal52 only.
        ''' </summary>
        Public Property VarAumVal52() As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_003.VarAumVal52Column), dt760_003.VarAumVal52Column.ColumnName, False))
            End Get
            Set
                Me.SetField(Me(dt760_003.VarAumVal52Column), value, dt760_003.VarAumVal52Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards the caller's flag to GetFieldlong for VarAumVal52.
        ''' </summary>
        Public ReadOnly Property VarAumVal52(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_003.VarAumVal52Column), dt760_003.VarAumVal52Column.ColumnName, bolNegative))
            End Get
        End Property
        
        ''' <summary>
        ''' Stand-alone Long column with no paired code property in this class.
        ''' </summary>
        Public Property PatentBox_c2() As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_003.PatentBox_c2Column), dt760_003.PatentBox_c2Column.ColumnName, False))
            End Get
            Set
                Me.SetField(Me(dt760_003.PatentBox_c2Column), value, dt760_003.PatentBox_c2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only sign-aware view of PatentBox_c2, with the same GetFieldlong call and the
        ''' caller's flag.
        ''' </summary>
        Public ReadOnly Property PatentBox_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_003.PatentBox_c2Column), dt760_003.PatentBox_c2Column.ColumnName, bolNegative))
            End Get
        End Property
        
        ''' <summary>
        ''' The VarDim columns use the same code/amount layout as VarAumCod51 and VarAumVal51.
        ''' Setting the code does not set its amount.
        ''' </summary>
        Public Property VarDimCod51() As String
            Get
                Return (Me.GetFieldString(Me(dt760_003.VarDimCod51Column), dt760_003.VarDimCod51Column.ColumnName))
            End Get
            Set
                Me.SetField(Me(dt760_003.VarDimCod51Column), value, dt760_003.VarDimCod51Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Amount paired with VarDimCod51, read and written as Long through the shared helpers.
        ''' </summary>
        Public Property VarDimVal51() As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_003.VarDimVal51Column), dt760_003.VarDimVal51Column.ColumnName, False))
            End Get
            Set
                Me.SetField(Me(dt760_003.VarDimVal51Column), value, dt760_003.VarDimVal51Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Passing True or False changes only the flag given to GetFieldlong. The column read is
        ''' the same.
        ''' </summary>
        Public ReadOnly Property VarDimVal51(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_003.VarDimVal51Column), dt760_003.VarDimVal51Column.ColumnName, bolNegative))
            End Get
        End Property
        
        ''' <summary>
        ''' Code column of the second VarDim pair, read through GetFieldString.
        ''' </summary>
        Public Property VarDimCod52() As String
            Get
                Return (Me.GetFieldString(Me(dt760_003.VarDimCod52Column), dt760_003.VarDimCod52Column.ColumnName))
            End Get
            Set
                Me.SetField(Me(dt760_003.VarDimCod52Column), value, dt760_003.VarDimCod52Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Amount for VarDimCod52, stored independently of the code.
        ''' </summary>
        Public Property VarDimVal52() As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_003.VarDimVal52Column), dt760_003.VarDimVal52Column.ColumnName, False))
            End Get
            Set
                Me.SetField(Me(dt760_003.VarDimVal52Column), value, dt760_003.VarDimVal52Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Last sign-aware overload. Any new Long column should add one in the same form so callers
        ''' can pass bolNegative the same way.
        ''' </summary>
        Public ReadOnly Property VarDimVal52(ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_003.VarDimVal52Column), dt760_003.VarDimVal52Column.ColumnName, bolNegative))
            End Get
        End Property
        
    End Class
    
End Class
