' Adds to a typed DataSet part of two tables and a typed row: X818RDEntiDataTable reads per-column
' extended properties and a fixed length value, X818RDEntiRow gives typed get/set access to that
' table's columns, and X823RNAccDataTable caches its DataColumn objects by name. Row accessors
' reach each cell through the column objects of the owning table, which the row keeps from its
' constructor. A getter turns a cell it cannot convert, such as DBNull, into "" or the type's
' default. A setter stores "" or the default as DBNull, so a cleared field reads back the same,
' and string setters cut text to a fixed length with Left. Option Strict Off makes CType on an
' Object use the late-bound runtime conversion, which is what raises the InvalidCastException the
' getters catch.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class dsTmpTraSC
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X818RDEntiDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase

        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Reads the entry keyed "ExtTipoValidita" from the column's ExtendedProperties. A missing
        ''' key gives Nothing, which the runtime conversion turns into 0. A numeric string such as
        ''' "3" becomes 3, and a non-numeric value throws InvalidCastException to the caller.
        ''' </summary>
        Public ReadOnly Property ExtTipoValidita(ByVal dc As DataColumn) As Integer
            Get
                Return Ctype(dc.ExtendedProperties("ExtTipoValidita"),Integer)
            End Get
    End Property
    
    ''' <summary>
    ''' Assigning to the property name sets the value VB returns when Get ends. The result is always
    ''' 158 and does not depend on the table's columns or rows.
    ''' </summary>
    Public ReadOnly Property RetLenTab As Integer
        Get
            RetLenTab=158
        End Get
    End Property

        
        ''' <summary>
        ''' A missing key yields Nothing rather than "", but VB's = operator treats Nothing as equal
        ''' to "", so a caller comparing with "" sees both the same way.
        ''' </summary>
        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As DataColumn) As String
            Get
                Return Ctype(dc.ExtendedProperties("ExtDescrizioneOrg"),String)
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class X818RDEntiRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed view of the owning table, kept so each accessor can reach bridator column objects
        ''' without casting Me.Table again.
        ''' </summary>
        Private dtX818RDEnti As X818RDEntiDataTable
        
        ''' <summary>
        ''' Friend, so rows are built by the table's row factory through a DataRowBuilder (for
        ''' example via NewRow) rather than by outside code.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            
            ' This cast ties the row class to its table type: building this row for any other
            ' table throws InvalidCastException here. The stored reference is reused by every
            ' accessor below.
            Me.dtX818RDEnti = CType(Me.Table,X818RDEntiDataTable)
            
        End Sub
        
        Public Property X818_DB7602023TCO() As String
            Get
                ' A DBNull cell fails the runtime conversion to String with InvalidCastException,
                ' which is caught and turned into "". Only that exception is caught, so anything
                ' else the indexer throws, such as an error for a column object that is Nothing,
                ' reaches the caller.
                Try 
                    Return CType(Me(Me.dtX818RDEnti.X818_DB7602023TCOColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                ' VB's = treats Nothing as "", so both an empty string and Nothing store DBNull
                ' instead of an empty string, and the getter then reads them back as "".
                If (value = "") Then
                    Me(Me.dtX818RDEnti.X818_DB7602023TCOColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX818RDEnti.X818_DB7602023TCOColumn) = Left(value ,0)
                End If
            End Set
        End Property
        
        Public Property X818_FLAG() As String
            Get
                Try 
                    ' Same DBNull-to-"" conversion as the other string getters, so an unset flag
                    ' and a cleared flag look identical to callers.
                    Return CType(Me(Me.dtX818RDEnti.X818_FLAGColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX818RDEnti.X818_FLAGColumn) = System.Convert.DBNull
                Else
                    ' Keeps one character: "YES" is stored as "Y".
                    Me(Me.dtX818RDEnti.X818_FLAGColumn) = Left(value ,1)
                End If
            End Set
        End Property
        
        Public Property X818_Chiave() As String
            Get
                Try 
                    Return CType(Me(Me.dtX818RDEnti.X818_ChiaveColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX818RDEnti.X818_ChiaveColumn) = System.Convert.DBNull
                Else
                    ' Keeps at most two characters: "ABC" is stored as "AB", and "A" is stored
                    ' unchanged.
                    Me(Me.dtX818RDEnti.X818_ChiaveColumn) = Left(value ,2)
                End If
            End Set
        End Property
        
        Public Property X818_CodFis() As String
            Get
                Try 
                    Return CType(Me(Me.dtX818RDEnti.X818_CodFisColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX818RDEnti.X818_CodFisColumn) = System.Convert.DBNull
                Else
                    ' A 16-character value keeps bridator first 11 characters; a value of 11 or fewer
                    ' is stored unchanged.
                    Me(Me.dtX818RDEnti.X818_CodFisColumn) = Left(value ,11)
                End If
            End Set
        End Property
        
        Public Property X818_SubIns() As String
            Get
                Try 
                    ' An unset cell reads back as "" here, and the same is true of every string
                    ' field in this row.
                    Return CType(Me(Me.dtX818RDEnti.X818_SubInsColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX818RDEnti.X818_SubInsColumn) = System.Convert.DBNull
                Else
                    ' Only the first character survives: "SX" becomes "S".
                    Me(Me.dtX818RDEnti.X818_SubInsColumn) = Left(value ,1)
                End If
            End Set
        End Property
        
        Public Property X818_IniPer() As Date
            Get
                Try 
                    ' DBNull cannot convert to Date, so the catch returns Nothing, which for Date
                    ' is Date.MinValue, not a null reference.
                    Return CType(Me(Me.dtX818RDEnti.X818_IniPerColumn),Date)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                ' For a Date, value = Nothing compares against Date.MinValue, so only
                ' Date.MinValue is stored as DBNull. Any other date is stored as given, including
                ' its time part.
                If (value = Nothing) Then
                    Me(Me.dtX818RDEnti.X818_IniPerColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX818RDEnti.X818_IniPerColumn) = value
                End If
            End Set
        End Property
        
        Public Property X818_FinPer() As Date
            Get
                Try 
                    Return CType(Me(Me.dtX818RDEnti.X818_FinPerColumn),Date)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                ' Uses the same MinValue-to-DBNull rule as X818_IniPer. Nothing here checks this
                ' date against X818_IniPer.
                If (value = Nothing) Then
                    Me(Me.dtX818RDEnti.X818_FinPerColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX818RDEnti.X818_FinPerColumn) = value
                End If
            End Set
        End Property
        
        Public Property X818_Simulazione() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX818RDEnti.X818_SimulazioneColumn),Boolean)
                Catch e As InvalidCastException
                    ' Nothing converts to False for a Boolean, so both DBNull and an unreadable
                    ' cell read back as False.
                    Return Nothing
                End Try
            End Get
            Set
                ' value = Nothing is True only for False, so False is stored as DBNull and True is
                ' stored as True. In both cases the getter returns the value that was set.
                If (value = Nothing) Then
                    Me(Me.dtX818RDEnti.X818_SimulazioneColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX818RDEnti.X818_SimulazioneColumn) = value
                End If
            End Set
        End Property
        
        Public Property X818_TipoDich() As String
            Get
                Try 
                    Return CType(Me(Me.dtX818RDEnti.X818_TipoDichColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX818RDEnti.X818_TipoDichColumn) = System.Convert.DBNull
                Else
                    ' Cut to one character, so "AB" is stored as "A".
                    Me(Me.dtX818RDEnti.X818_TipoDichColumn) = Left(value ,1)
                End If
            End Set
        End Property
        
        Public Property X818_RipCodif() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX818RDEnti.X818_RipCodifColumn),Boolean)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                ' Same rule as X818_Simulazione: False goes to DBNull and True is stored as is.
                If (value = Nothing) Then
                    Me(Me.dtX818RDEnti.X818_RipCodifColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX818RDEnti.X818_RipCodifColumn) = value
                End If
            End Set
        End Property
        
        Public Property X818_DesAtNew() As String
            Get
                Try 
                    Return CType(Me(Me.dtX818RDEnti.X818_DesAtNewColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX818RDEnti.X818_DesAtNewColumn) = System.Convert.DBNull
                Else
                    ' Text longer than 46 characters keeps only bridator first 46; shorter text is
                    ' stored whole.
                    Me(Me.dtX818RDEnti.X818_DesAtNewColumn) = Left(value ,46)
                End If
            End Set
        End Property
        
        Public Property X818_CodifNew() As String
            Get
                Try 
                    Return CType(Me(Me.dtX818RDEnti.X818_CodifNewColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX818RDEnti.X818_CodifNewColumn) = System.Convert.DBNull
                Else
                    ' Keeps up to six characters: "ABCDEFGH" becomes "ABCDEF", and "ABC" stays
                    ' "ABC".
                    Me(Me.dtX818RDEnti.X818_CodifNewColumn) = Left(value ,6)
                End If
            End Set
        End Property
        
        Public Property X818_D10Agri() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX818RDEnti.X818_D10AgriColumn),Decimal)
                Catch e As InvalidCastException
                    ' Nothing for a Decimal is 0, so a DBNull cell reads back as 0.
                    Return Nothing
                End Try
            End Get
            Set
                ' A Decimal comparison ignores scale, so 0 and 0.00 both equal Nothing and are
                ' stored as DBNull. A value such as 0.01 is stored unchanged.
                If (value = Nothing) Then
                    Me(Me.dtX818RDEnti.X818_D10AgriColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX818RDEnti.X818_D10AgriColumn) = value
                End If
            End Set
        End Property
        
        Public Property X818_D10Prod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX818RDEnti.X818_D10ProdColumn),Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                ' Zero goes to DBNull here too, so a stored 0 and an unset cell cannot be told
                ' apart through this property.
                If (value = Nothing) Then
                    Me(Me.dtX818RDEnti.X818_D10ProdColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX818RDEnti.X818_D10ProdColumn) = value
                End If
            End Set
        End Property
        
        Public Property X818_D10Forn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX818RDEnti.X818_D10FornColumn),Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                ' Follows the same zero-to-DBNull rule as the other decimal fields. Negative
                ' values are stored unchanged.
                If (value = Nothing) Then
                    Me(Me.dtX818RDEnti.X818_D10FornColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX818RDEnti.X818_D10FornColumn) = value
                End If
            End Set
        End Property
        
        Public Property X818_D10EnergiaRinnov() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX818RDEnti.X818_D10EnergiaRinnovColumn),Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                ' A cell of a type that cannot convert to Decimal reads back as 0, the same as
                ' DBNull.
                If (value = Nothing) Then
                    Me(Me.dtX818RDEnti.X818_D10EnergiaRinnovColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX818RDEnti.X818_D10EnergiaRinnovColumn) = value
                End If
            End Set
        End Property
        
        Public Property X818_D10CommPiante() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX818RDEnti.X818_D10CommPianteColumn),Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                ' Setting 0 clears the cell to DBNull rather than writing a zero.
                If (value = Nothing) Then
                    Me(Me.dtX818RDEnti.X818_D10CommPianteColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX818RDEnti.X818_D10CommPianteColumn) = value
                End If
            End Set
        End Property
        
        Public Property X818_D10EnoOleo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX818RDEnti.X818_D10EnoOleoColumn),Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                ' Like every decimal setter in this row, there is no range or scale check here, so
                ' the value reaches the column as given.
                If (value = Nothing) Then
                    Me(Me.dtX818RDEnti.X818_D10EnoOleoColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX818RDEnti.X818_D10EnoOleoColumn) = value
                End If
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class X823RNAccDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase

        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' This field and those below it each hold one column object of this table. They stay
        ''' Nothing until InitVars binds them by name.
        ''' </summary>
        Private dcX823_DB7602023TCO As DataColumn
        
        Private dcX823_FLAG As DataColumn
        
        Private dcX823_Chiave As DataColumn
        
        Private dcX823_CodFis As DataColumn
        
        Private dcX823_SubIns As DataColumn
        
        Private dcX823_IniPer As DataColumn
        
        Private dcX823_FinPer As DataColumn
        
        Private dcX823_Simulazione As DataColumn
        
        Private dcX823_TipoDich As DataColumn
        
        Private dcX823_TraAcc As DataColumn
        
        Private dcX823_TraCre As DataColumn
        
        Private dcX823_RN_ImpVer_1 As DataColumn
        
        Private dcX823_RN_ImpVer_2 As DataColumn
        
        Private dcX823_RN_ImpVer_3 As DataColumn
        
        Private dcX823_RN_RidAcc_1 As DataColumn
        
        Private dcX823_RN_RidAcc_2 As DataColumn
        
        Private dcX823_RN_RidAcc_3 As DataColumn
        
        Private dcX823_IQ_ImpVer_1 As DataColumn
        
        Private dcX823_IQ_ImpVer_2 As DataColumn
        
        Private dcX823_IQ_ImpVer_3 As DataColumn
        
        Private dcX823_IQ_RidAcc_1 As DataColumn
        
        Private dcX823_IQ_RidAcc_2 As DataColumn
        
        Private dcX823_IQ_RidAcc_3 As DataColumn
        
        Private dcX823_Q49IAccdovuto As DataColumn
        
        Private dcX823_Q49IIAccdovuto As DataColumn
        
        Private dcX823_Q49EccF24 As DataColumn
        
        Private dcX823_Q62IAccDov As DataColumn
        
        Private dcX823_Q62IIAccDov As DataColumn
        
        Private dcX823_Q62EccF24 As DataColumn
        
        Private dcX823_Q43IAccDov As DataColumn
        
        Private dcX823_Q43IIAccDov As DataColumn
        
        Private dcX823_Q43c19 As DataColumn
        
        Private dcX823_Q48IAccdovuto As DataColumn
        
        Private dcX823_Q48IIAccdovuto As DataColumn
        
        Private dcX823_Q48EccF24 As DataColumn
        
        Private dcX823_RM_IAccdovuto As DataColumn
        
        Private dcX823_RM_IIAccdovuto As DataColumn
        
        Private dcX823_RM_EccF24 As DataColumn
        
        Private dcX823_T103c1 As DataColumn
        
        ''' <summary>
        ''' Calls InitClass first and then sets the two inherited settings, so the new table ends
        ''' the constructor with NomeDatabase "" and OrdineAggiornamento 0.
        ''' </summary>
        Friend Sub New()
            MyBase.New("X823RNAcc")
            InitClass
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0

        End Sub
        
        ''' <summary>
        ''' Takes only the TableName of the given table: no columns, rows or constraints are copied,
        ''' and InitVars is not called, so the cached column fields stay Nothing until it runs.
        ''' Passing Nothing throws NullReferenceException when TableName is read.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0

        End Sub
        
        ''' <summary>
        ''' Rebinds every cached column by name; a name absent from the current schema leaves bridator
        ''' field Nothing, because the collection lookup returns Nothing rather than throwing.
        ''' </summary>
        Friend Sub InitVars()
            ' Each lookup is independent, so the order of these lines does not matter. When there
            ' is no exact match, the DataColumnCollection name lookup falls back to a
            ' case-insensitive match, so a column named x823_flag still binds.
            Me.dcX823_DB7602023TCO = MyBase.Columns("X823_DB7602023TCO")
            Me.dcX823_FLAG = MyBase.Columns("X823_FLAG")
            Me.dcX823_Chiave = MyBase.Columns("X823_Chiave")
            Me.dcX823_CodFis = MyBase.Columns("X823_CodFis")
            Me.dcX823_SubIns = MyBase.Columns("X823_SubIns")
            Me.dcX823_IniPer = MyBase.Columns("X823_IniPer")
            Me.dcX823_FinPer = MyBase.Columns("X823_FinPer")
            Me.dcX823_Simulazione = MyBase.Columns("X823_Simulazione")
            Me.dcX823_TipoDich = MyBase.Columns("X823_TipoDich")
            Me.dcX823_TraAcc = MyBase.Columns("X823_TraAcc")
            Me.dcX823_TraCre = MyBase.Columns("X823_TraCre")
            Me.dcX823_RN_ImpVer_1 = MyBase.Columns("X823_RN_ImpVer_1")
            Me.dcX823_RN_ImpVer_2 = MyBase.Columns("X823_RN_ImpVer_2")
            Me.dcX823_RN_ImpVer_3 = MyBase.Columns("X823_RN_ImpVer_3")
            Me.dcX823_RN_RidAcc_1 = MyBase.Columns("X823_RN_RidAcc_1")
            Me.dcX823_RN_RidAcc_2 = MyBase.Columns("X823_RN_RidAcc_2")
            Me.dcX823_RN_RidAcc_3 = MyBase.Columns("X823_RN_RidAcc_3")
            Me.dcX823_IQ_ImpVer_1 = MyBase.Columns("X823_IQ_ImpVer_1")
            Me.dcX823_IQ_ImpVer_2 = MyBase.Columns("X823_IQ_ImpVer_2")
            Me.dcX823_IQ_ImpVer_3 = MyBase.Columns("X823_IQ_ImpVer_3")
            Me.dcX823_IQ_RidAcc_1 = MyBase.Columns("X823_IQ_RidAcc_1")
            Me.dcX823_IQ_RidAcc_2 = MyBase.Columns("X823_IQ_RidAcc_2")
            Me.dcX823_IQ_RidAcc_3 = MyBase.Columns("X823_IQ_RidAcc_3")
            Me.dcX823_Q49IAccdovuto = MyBase.Columns("X823_Q49IAccdovuto")
            Me.dcX823_Q49IIAccdovuto = MyBase.Columns("X823_Q49IIAccdovuto")
            Me.dcX823_Q49EccF24 = MyBase.Columns("X823_Q49EccF24")
            Me.dcX823_Q62IAccDov = MyBase.Columns("X823_Q62IAccDov")
            Me.dcX823_Q62IIAccDov = MyBase.Columns("X823_Q62IIAccDov")
            Me.dcX823_Q62EccF24 = MyBase.Columns("X823_Q62EccF24")
            Me.dcX823_Q43IAccDov = MyBase.Columns("X823_Q43IAccDov")
            Me.dcX823_Q43IIAccDov = MyBase.Columns("X823_Q43IIAccDov")
            Me.dcX823_Q43c19 = MyBase.Columns("X823_Q43c19")
            Me.dcX823_Q48IAccdovuto = MyBase.Columns("X823_Q48IAccdovuto")
            Me.dcX823_Q48IIAccdovuto = MyBase.Columns("X823_Q48IIAccdovuto")
            Me.dcX823_Q48EccF24 = MyBase.Columns("X823_Q48EccF24")
            Me.dcX823_RM_IAccdovuto = MyBase.Columns("X823_RM_IAccdovuto")
            Me.dcX823_RM_IIAccdovuto = MyBase.Columns("X823_RM_IIAccdovuto")
            Me.dcX823_RM_EccF24 = MyBase.Columns("X823_RM_EccF24")
            ' A column added to this table's schema needs its own field and its own line here, or
            ' its cached reference is never set.
            Me.dcX823_T103c1 = MyBase.Columns("X823_T103c1")
        End Sub
        
    End Class
    
End Class
