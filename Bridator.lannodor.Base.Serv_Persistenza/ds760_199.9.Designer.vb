Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization
Imports System.Data
Imports System.ComponentModel

Partial Public Class ds760_199
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_199Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property S268_TipoEntitaB() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S268_TipoEntitaBColumn), Me.dt760_199.S268_TipoEntitaBColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S268_TipoEntitaBColumn), Value, Me.dt760_199.S268_TipoEntitaBColumn.ColumnName)
            End Set
        End Property
        
        Public Property S268_TipoEntitaC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S268_TipoEntitaCColumn), Me.dt760_199.S268_TipoEntitaCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S268_TipoEntitaCColumn), Value, Me.dt760_199.S268_TipoEntitaCColumn.ColumnName)
            End Set
        End Property
        
        Public Property S268_TipoEntitaD() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S268_TipoEntitaDColumn), Me.dt760_199.S268_TipoEntitaDColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S268_TipoEntitaDColumn), Value, Me.dt760_199.S268_TipoEntitaDColumn.ColumnName)
            End Set
        End Property
        
        Public Property S268_TipoEntitaE() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S268_TipoEntitaEColumn), Me.dt760_199.S268_TipoEntitaEColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S268_TipoEntitaEColumn), Value, Me.dt760_199.S268_TipoEntitaEColumn.ColumnName)
            End Set
        End Property
        
        Public Property S268_PaeseA() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S268_PaeseAColumn), Me.dt760_199.S268_PaeseAColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S268_PaeseAColumn), Value, Me.dt760_199.S268_PaeseAColumn.ColumnName)
            End Set
        End Property
        
        Public Property S268_PaeseB() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S268_PaeseBColumn), Me.dt760_199.S268_PaeseBColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S268_PaeseBColumn), Value, Me.dt760_199.S268_PaeseBColumn.ColumnName)
            End Set
        End Property
        
        Public Property S268_c1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S268_c1Column), Me.dt760_199.S268_c1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S268_c1Column), Value, Me.dt760_199.S268_c1Column.ColumnName)
            End Set
        End Property
        
        Public Property S268_c2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S268_c2Column), Me.dt760_199.S268_c2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S268_c2Column), Value, Me.dt760_199.S268_c2Column.ColumnName)
            End Set
        End Property
        
        Public Property S268_c3_ComLeg() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S268_c3_ComLegColumn), Me.dt760_199.S268_c3_ComLegColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S268_c3_ComLegColumn), Value, Me.dt760_199.S268_c3_ComLegColumn.ColumnName)
            End Set
        End Property
        
        Public Property S268_c3_ProLeg() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S268_c3_ProLegColumn), Me.dt760_199.S268_c3_ProLegColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S268_c3_ProLegColumn), Value, Me.dt760_199.S268_c3_ProLegColumn.ColumnName)
            End Set
        End Property
        
        Public Property S268_c3_IndLeg() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S268_c3_IndLegColumn), Me.dt760_199.S268_c3_IndLegColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S268_c3_IndLegColumn), Value, Me.dt760_199.S268_c3_IndLegColumn.ColumnName)
            End Set
        End Property
        
        Public Property S268_c4() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S268_c4Column), Me.dt760_199.S268_c4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S268_c4Column), Value, Me.dt760_199.S268_c4Column.ColumnName)
            End Set
        End Property
        
        Public Property S268_c5() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S268_c5Column), Me.dt760_199.S268_c5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S268_c5Column), Value, Me.dt760_199.S268_c5Column.ColumnName)
            End Set
        End Property
        
        Public Property S268_c6() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S268_c6Column), Me.dt760_199.S268_c6Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S268_c6Column), Value, Me.dt760_199.S268_c6Column.ColumnName)
            End Set
        End Property
        
        Public Property S268_c7_ComLeg() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S268_c7_ComLegColumn), Me.dt760_199.S268_c7_ComLegColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S268_c7_ComLegColumn), Value, Me.dt760_199.S268_c7_ComLegColumn.ColumnName)
            End Set
        End Property
        
        Public Property S268_c7_ProLeg() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S268_c7_ProLegColumn), Me.dt760_199.S268_c7_ProLegColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S268_c7_ProLegColumn), Value, Me.dt760_199.S268_c7_ProLegColumn.ColumnName)
            End Set
        End Property
        
        Public Property S268_c7_IndLeg() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S268_c7_IndLegColumn), Me.dt760_199.S268_c7_IndLegColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S268_c7_IndLegColumn), Value, Me.dt760_199.S268_c7_IndLegColumn.ColumnName)
            End Set
        End Property
        
        Public Property S268_c8() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S268_c8Column), Me.dt760_199.S268_c8Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S268_c8Column), Value, Me.dt760_199.S268_c8Column.ColumnName)
            End Set
        End Property
        
        Public Property S268_c9() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S268_c9Column), Me.dt760_199.S268_c9Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S268_c9Column), Value, Me.dt760_199.S268_c9Column.ColumnName)
            End Set
        End Property
        
        Public Property S269() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S269Column), Me.dt760_199.S269Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S269Column), Value, Me.dt760_199.S269Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property Filler10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.Filler10Column), Me.dt760_199.Filler10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.Filler10Column), Value, Me.dt760_199.Filler10Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Filler10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.Filler10Column), Me.dt760_199.Filler10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Filler11() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.Filler11Column), Me.dt760_199.Filler11Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.Filler11Column), Value, Me.dt760_199.Filler11Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Filler11(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.Filler11Column), Me.dt760_199.Filler11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler12() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.Filler12Column), Me.dt760_199.Filler12Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.Filler12Column), Value, Me.dt760_199.Filler12Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler13() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.Filler13Column), Me.dt760_199.Filler13Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.Filler13Column), Value, Me.dt760_199.Filler13Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler14() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.Filler14Column), Me.dt760_199.Filler14Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.Filler14Column), Value, Me.dt760_199.Filler14Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler15() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.Filler15Column), Me.dt760_199.Filler15Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.Filler15Column), Value, Me.dt760_199.Filler15Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler16() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.Filler16Column), Me.dt760_199.Filler16Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.Filler16Column), Value, Me.dt760_199.Filler16Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler17() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.Filler17Column), Me.dt760_199.Filler17Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.Filler17Column), Value, Me.dt760_199.Filler17Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler18() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.Filler18Column), Me.dt760_199.Filler18Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.Filler18Column), Value, Me.dt760_199.Filler18Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
