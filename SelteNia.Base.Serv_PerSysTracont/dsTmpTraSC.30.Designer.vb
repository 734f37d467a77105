Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraSC
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class X835ISExpRow
        Inherits System.Data.DataRow

        Private dtX835ISExp As X835ISExpDataTable

        Public Property X835_SubIns() As String
            Get
                Try
                    Return CType(Me(Me.dtX835ISExp.X835_SubInsColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX835ISExp.X835_SubInsColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX835ISExp.X835_SubInsColumn) = Microsoft.VisualBasic.Left(value, 1)
                End If
            End Set
        End Property

        Public Property X835_IniPer() As Date
            Get
                Try
                    Return CType(Me(Me.dtX835ISExp.X835_IniPerColumn), Date)
                Catch e As System.InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set(ByVal value As Date)
                If (value = New Date(0)) Then
                    Me(Me.dtX835ISExp.X835_IniPerColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX835ISExp.X835_IniPerColumn) = value
                End If
            End Set
        End Property

        Public Property X835_FinPer() As Date
            Get
                Try
                    Return CType(Me(Me.dtX835ISExp.X835_FinPerColumn), Date)
                Catch e As System.InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set(ByVal value As Date)
                If (value = New Date(0)) Then
                    Me(Me.dtX835ISExp.X835_FinPerColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX835ISExp.X835_FinPerColumn) = value
                End If
            End Set
        End Property

        Public Property X835_Simulazione() As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX835ISExp.X835_SimulazioneColumn), Boolean)
                Catch e As System.InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                If (value) = False Then
                    Me(Me.dtX835ISExp.X835_SimulazioneColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX835ISExp.X835_SimulazioneColumn) = value
                End If
            End Set
        End Property

        Public Property X835_TipoDich() As String
            Get
                Try
                    Return CType(Me(Me.dtX835ISExp.X835_TipoDichColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX835ISExp.X835_TipoDichColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX835ISExp.X835_TipoDichColumn) = Microsoft.VisualBasic.Left(value, 1)
                End If
            End Set
        End Property

        Public Property X835_Filler02() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX835ISExp.X835_Filler02Column), Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = CType(0, Decimal)) Then
                    Me(Me.dtX835ISExp.X835_Filler02Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX835ISExp.X835_Filler02Column) = value
                End If
            End Set
        End Property

        Public Property X835_IS1c2() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX835ISExp.X835_IS1c2Column), Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = CType(0, Decimal)) Then
                    Me(Me.dtX835ISExp.X835_IS1c2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX835ISExp.X835_IS1c2Column) = value
                End If
            End Set
        End Property

        Public Property X835_Filler03() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX835ISExp.X835_Filler03Column), Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = CType(0, Decimal)) Then
                    Me(Me.dtX835ISExp.X835_Filler03Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX835ISExp.X835_Filler03Column) = value
                End If
            End Set
        End Property

        Public Property X835_Filler01() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX835ISExp.X835_Filler01Column), Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = CType(0, Decimal)) Then
                    Me(Me.dtX835ISExp.X835_Filler01Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX835ISExp.X835_Filler01Column) = value
                End If
            End Set
        End Property

        Public Property X835_Filler04() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX835ISExp.X835_Filler04Column), Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = CType(0, Decimal)) Then
                    Me(Me.dtX835ISExp.X835_Filler04Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX835ISExp.X835_Filler04Column) = value
                End If
            End Set
        End Property

        Public Property X835_Filler05() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX835ISExp.X835_Filler05Column), Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = CType(0, Decimal)) Then
                    Me(Me.dtX835ISExp.X835_Filler05Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX835ISExp.X835_Filler05Column) = value
                End If
            End Set
        End Property

        Public Property X835_IS4DiCui() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX835ISExp.X835_IS4DiCuiColumn), Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = CType(0, Decimal)) Then
                    Me(Me.dtX835ISExp.X835_IS4DiCuiColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX835ISExp.X835_IS4DiCuiColumn) = value
                End If
            End Set
        End Property

        Public Property X835_Filler06() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX835ISExp.X835_Filler06Column), Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = CType(0, Decimal)) Then
                    Me(Me.dtX835ISExp.X835_Filler06Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX835ISExp.X835_Filler06Column) = value
                End If
            End Set
        End Property

        Public Property X835_IS4DiCuiAdd() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX835ISExp.X835_IS4DiCuiAddColumn), Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = CType(0, Decimal)) Then
                    Me(Me.dtX835ISExp.X835_IS4DiCuiAddColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX835ISExp.X835_IS4DiCuiAddColumn) = value
                End If
            End Set
        End Property

        Public Property X835_IS4c3() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX835ISExp.X835_IS4c3Column), Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = CType(0, Decimal)) Then
                    Me(Me.dtX835ISExp.X835_IS4c3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX835ISExp.X835_IS4c3Column) = value
                End If
            End Set
        End Property

        Public Property X835_IS5c2() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX835ISExp.X835_IS5c2Column), Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = CType(0, Decimal)) Then
                    Me(Me.dtX835ISExp.X835_IS5c2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX835ISExp.X835_IS5c2Column) = value
                End If
            End Set
        End Property

        Public Property X835_Filler07() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX835ISExp.X835_Filler07Column), Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = CType(0, Decimal)) Then
                    Me(Me.dtX835ISExp.X835_Filler07Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX835ISExp.X835_Filler07Column) = value
                End If
            End Set
        End Property

        Public Property X835_Filler08() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX835ISExp.X835_Filler08Column), Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = CType(0, Decimal)) Then
                    Me(Me.dtX835ISExp.X835_Filler08Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX835ISExp.X835_Filler08Column) = value
                End If
            End Set
        End Property

        Public Property X835_Filler09() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX835ISExp.X835_Filler09Column), Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = CType(0, Decimal)) Then
                    Me(Me.dtX835ISExp.X835_Filler09Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX835ISExp.X835_Filler09Column) = value
                End If
            End Set
        End Property

        Public Property X835_LavStag() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX835ISExp.X835_LavStagColumn), Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = CType(0, Decimal)) Then
                    Me(Me.dtX835ISExp.X835_LavStagColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX835ISExp.X835_LavStagColumn) = value
                End If
            End Set
        End Property

        Public Property X835_DedCosRes() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX835ISExp.X835_DedCosResColumn), Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = CType(0, Decimal)) Then
                    Me(Me.dtX835ISExp.X835_DedCosResColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX835ISExp.X835_DedCosResColumn) = value
                End If
            End Set
        End Property

        Public Property X835_IS9() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX835ISExp.X835_IS9Column), Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = CType(0, Decimal)) Then
                    Me(Me.dtX835ISExp.X835_IS9Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX835ISExp.X835_IS9Column) = value
                End If
            End Set
        End Property

        Public Property X835_IS11c2() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX835ISExp.X835_IS11c2Column), Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = CType(0, Decimal)) Then
                    Me(Me.dtX835ISExp.X835_IS11c2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX835ISExp.X835_IS11c2Column) = value
                End If
            End Set
        End Property
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class X836RSAggDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Private dcX836_DB7602023TCO As System.Data.DataColumn

        Private dcX836_FLAG As System.Data.DataColumn

        Private dcX836_Chiave As System.Data.DataColumn

        Private dcX836_CodFis As System.Data.DataColumn

        Private dcX836_SubIns As System.Data.DataColumn

        Private dcX836_IniPer As System.Data.DataColumn

        Private dcX836_FinPer As System.Data.DataColumn

        Private dcX836_Simulazione As System.Data.DataColumn

        Private dcX836_TipoDich As System.Data.DataColumn

        Private dcX836_S74CodEst1 As System.Data.DataColumn

        Private dcX836_S74CodEst2 As System.Data.DataColumn

        Private dcX836_S74CodEst3 As System.Data.DataColumn

        Friend Sub New()
            MyBase.New("X836RSAgg")
            Me.InitClass()
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub

        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub

        Friend Sub InitVars()
            Me.dcX836_DB7602023TCO = Me.Columns("X836_DB7602023TCO")
            Me.dcX836_FLAG = Me.Columns("X836_FLAG")
            Me.dcX836_Chiave = Me.Columns("X836_Chiave")
            Me.dcX836_CodFis = Me.Columns("X836_CodFis")
            Me.dcX836_SubIns = Me.Columns("X836_SubIns")
            Me.dcX836_IniPer = Me.Columns("X836_IniPer")
            Me.dcX836_FinPer = Me.Columns("X836_FinPer")
            Me.dcX836_Simulazione = Me.Columns("X836_Simulazione")
            Me.dcX836_TipoDich = Me.Columns("X836_TipoDich")
            Me.dcX836_S74CodEst1 = Me.Columns("X836_S74CodEst1")
            Me.dcX836_S74CodEst2 = Me.Columns("X836_S74CodEst2")
            Me.dcX836_S74CodEst3 = Me.Columns("X836_S74CodEst3")
        End Sub

    End Class

End Class
