' Extends the typed data set dsTmpTraSC with decimal accessors on the nested X802RFSocRow and with
' the construction and column lookup of the nested X803IQSocDataTable. Each row property reads and
' writes one column through the row's dtX802RFSoc table reference. On write it maps a zero decimal
' to DBNull, and on read it turns a cell whose cast fails with InvalidCastException into zero, so
' callers never see nulls for these columns. The data table is named X803IQSoc and gets
' NomeDatabase and OrdineAggiornamento set in both constructors. InitVars fills its column fields
' by name from the columns the table already holds, so it must run after those columns exist.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.Collections
Imports System.Data
Imports System.Diagnostics

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraSC
    Inherits DataSetBase

    Partial Public Class X802RFSocRow
        Inherits DataRow
        
        ''' <summary>
        ''' Every decimal property of this row follows the same zero and null mapping. Setting 12.5
        ''' stores 12.5 and reads back 12.5, while setting 0 stores DBNull and reads back 0, so a
        ''' stored null and a stored zero cannot be told apart through the property.
        ''' </summary>
        Public Property X802_VarAumVal69() As Decimal
            Get
                ' CType of a DBNull cell to Decimal raises InvalidCastException, which this Try
                ' turns into 0. Any other exception raised while reading the cell is not caught
                ' and reaches the caller.
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal69Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' Zero is written as DBNull rather than as the number, so the column stays empty
                ' in the data set instead of holding 0. The getter above maps that empty cell back
                ' to 0, which keeps a read after a write consistent.
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal69Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal69Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the X802_VarAumVal69 pattern against its own column. The getter and setter must
        ''' name the same column, or a value written here would not be the one read back.
        ''' </summary>
        Public Property X802_VarDimVal86() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal86Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal86Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal86Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarDimVal88() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal88Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal88Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal88Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarDimVal89() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal89Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal89Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal89Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same zero-to-DBNull write and InvalidCastException-to-zero read as the X802_VarDimVal
        ''' properties, applied to the X802_UtiliCorr column.
        ''' </summary>
        Public Property X802_UtiliCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_UtiliCorrColumn),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_UtiliCorrColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_UtiliCorrColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Sits out of numeric order after X802_UtiliCorr. Declaration order has no effect, since
        ''' each property reaches its column only through the column reference it names.
        ''' </summary>
        Public Property X802_VarDimVal87() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal87Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal87Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal87Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarDimVal91() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal91Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal91Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal91Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarDimVal92() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal92Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal92Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal92Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarDimVal93() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal93Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal93Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal93Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarDimVal94() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal94Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal94Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal94Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as X802_VarAumVal69, so a zero assigned here leaves the X802_VarAumVal70
        ''' cell as DBNull.
        ''' </summary>
        Public Property X802_VarAumVal70() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal70Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal70Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal70Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarAumVal71() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal71Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal71Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal71Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Last accessor of this row. A decimal accessor added alongside should keep the same
        ''' Try/Catch on read and zero-to-DBNull on write so it behaves like its neighbours.
        ''' </summary>
        Public Property X802_S113_RecACEInn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S113_RecACEInnColumn),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_S113_RecACEInnColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S113_RecACEInnColumn) = value
                End If
            End Set
        End Property
        
    End Class
    
    <DebuggerStepThrough()> _
    Partial Public Class X803IQSocDataTable
        Inherits DataTableBase
        Implements IEnumerable
        
        ''' <summary>
        ''' Friend, so only code in the same assembly can build the table this way. It passes the
        ''' fixed name X803IQSoc to the base, then calls InitClass before NomeDatabase and
        ''' OrdineAggiornamento are set.
        ''' </summary>
        Friend Sub New()
            MyBase.New("X803IQSoc")
            Me.InitClass
            ' Both constructors give NomeDatabase an empty string and OrdineAggiornamento zero, so
            ' a table built either way starts with the same two values.
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub
        
        ''' <summary>
        ''' Only the name of the given table is passed on. Bridator columns and rows are not taken over,
        ''' and InitClass is not called here. The column fields stay unset until InitVars runs
        ''' against a table that already has these columns.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' The passed table is read only for its TableName. A Nothing argument raises
            ' NullReferenceException here, before either field is set.
            MyBase.New(table.TableName)
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub
        
        ''' <summary>
        ''' Caches each column of the table by name into its dc field. DataColumnCollection returns
        ''' Nothing for a name it does not hold, so a column missing from the table leaves its field
        ''' Nothing without an error, and code using that field later would fail. Call it after the
        ''' columns are in place, and again whenever they are replaced.
        ''' </summary>
        Friend Sub InitVars()
            ' Each field is matched to its column by the string name alone. Renaming a column
            ' means changing the string here too, or the field is left Nothing.
            Me.dcX803_DB7602023TCO = MyBase.Columns("X803_DB7602023TCO")
            Me.dcX803_FLAG = MyBase.Columns("X803_FLAG")
            Me.dcX803_Chiave = MyBase.Columns("X803_Chiave")
            Me.dcX803_CodFis = MyBase.Columns("X803_CodFis")
            Me.dcX803_SubIns = MyBase.Columns("X803_SubIns")
            Me.dcX803_IniPer = MyBase.Columns("X803_IniPer")
            Me.dcX803_FinPer = MyBase.Columns("X803_FinPer")
            Me.dcX803_Simulazione = MyBase.Columns("X803_Simulazione")
            Me.dcX803_TipoDich = MyBase.Columns("X803_TipoDich")
            Me.dcX803_RicvprestIRAP = MyBase.Columns("X803_RicvprestIRAP")
            Me.dcX803_VarRimLavIRAP = MyBase.Columns("X803_VarRimLavIRAP")
            Me.dcX803_VarCorsoLavIRAP = MyBase.Columns("X803_VarCorsoLavIRAP")
            Me.dcX803_IncrImmLavintIRAP = MyBase.Columns("X803_IncrImmLavintIRAP")
            Me.dcX803_AltriRicProvIRAP = MyBase.Columns("X803_AltriRicProvIRAP")
            Me.dcX803_CostMatPrimeIndIRAP = MyBase.Columns("X803_CostMatPrimeIndIRAP")
            Me.dcX803_CostiServiziIndIRAP = MyBase.Columns("X803_CostiServiziIndIRAP")
            Me.dcX803_CosBeniTerziIndIRAP = MyBase.Columns("X803_CosBeniTerziIndIRAP")
            Me.dcX803_AmmImmImmIndIRAP = MyBase.Columns("X803_AmmImmImmIndIRAP")
            Me.dcX803_AmmImmMatIndIRAP = MyBase.Columns("X803_AmmImmMatIndIRAP")
            Me.dcX803_VarMatPriIndIRAP = MyBase.Columns("X803_VarMatPriIndIRAP")
            ' Last of the 21 lookups. A column added to the table needs its own line here before
            ' its field is set.
            Me.dcX803_OneriDivGestIRAP = MyBase.Columns("X803_OneriDivGestIRAP")
        End Sub
        
    End Class
    
End Class
