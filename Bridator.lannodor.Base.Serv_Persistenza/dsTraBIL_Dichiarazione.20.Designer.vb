Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase
    
        Partial Public Class _BIL_006Row
            Inherits DataRowBase
            
            Public Property EffettoFiscale() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtBIL_006.EffettoFiscaleColumn), Me.dtBIL_006.EffettoFiscaleColumn.ColumnName, False)
                End Get
                Set
                    Me.SetField(Me(Me.dtBIL_006.EffettoFiscaleColumn), value, Me.dtBIL_006.EffettoFiscaleColumn.ColumnName)
                End Set
            End Property
            
            Public ReadOnly Property EffettoFiscale(ByVal bolNegative As Boolean) As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtBIL_006.EffettoFiscaleColumn), Me.dtBIL_006.EffettoFiscaleColumn.ColumnName, bolNegative)
                End Get
            End Property
            
            Public Property CommFlussiFin() As String
                Get
                    Return Me.GetFieldString(Me(Me.dtBIL_006.CommFlussiFinColumn), Me.dtBIL_006.CommFlussiFinColumn.ColumnName)
                End Get
                Set
                    Me.SetField(Me(Me.dtBIL_006.CommFlussiFinColumn), value, Me.dtBIL_006.CommFlussiFinColumn.ColumnName)
                End Set
            End Property
            
            Public Property CommentoPN() As String
                Get
                    Return Me.GetFieldString(Me(Me.dtBIL_006.CommentoPNColumn), Me.dtBIL_006.CommentoPNColumn.ColumnName)
                End Get
                Set
                    Me.SetField(Me(Me.dtBIL_006.CommentoPNColumn), value, Me.dtBIL_006.CommentoPNColumn.ColumnName)
                End Set
            End Property
            
            Public Property IntroB() As String
                Get
                    Return Me.GetFieldString(Me(Me.dtBIL_006.IntroBColumn), Me.dtBIL_006.IntroBColumn.ColumnName)
                End Get
                Set
                    Me.SetField(Me(Me.dtBIL_006.IntroBColumn), value, Me.dtBIL_006.IntroBColumn.ColumnName)
                End Set
            End Property
            
            Public Property B1() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtBIL_006.B1Column), Me.dtBIL_006.B1Column.ColumnName, False)
                End Get
                Set
                    Me.SetField(Me(Me.dtBIL_006.B1Column), value, Me.dtBIL_006.B1Column.ColumnName)
                End Set
            End Property
            
            Public ReadOnly Property B1(ByVal bolNegative As Boolean) As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtBIL_006.B1Column), Me.dtBIL_006.B1Column.ColumnName, bolNegative)
                End Get
            End Property
            
            Public Property Q_B1() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_B1Column), Me.dtBIL_006.Q_B1Column.ColumnName, False)
                End Get
                Set
                    Me.SetField(Me(Me.dtBIL_006.Q_B1Column), value, Me.dtBIL_006.Q_B1Column.ColumnName)
                End Set
            End Property
            
            Public ReadOnly Property Q_B1(ByVal bolNegative As Boolean) As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_B1Column), Me.dtBIL_006.Q_B1Column.ColumnName, bolNegative)
                End Get
            End Property
            
            Public Property AccaB1() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtBIL_006.AccaB1Column), Me.dtBIL_006.AccaB1Column.ColumnName, False)
                End Get
                Set
                    Me.SetField(Me(Me.dtBIL_006.AccaB1Column), value, Me.dtBIL_006.AccaB1Column.ColumnName)
                End Set
            End Property
            
            Public ReadOnly Property AccaB1(ByVal bolNegative As Boolean) As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtBIL_006.AccaB1Column), Me.dtBIL_006.AccaB1Column.ColumnName, bolNegative)
                End Get
            End Property
            
            Public Property UtiB1() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtBIL_006.UtiB1Column), Me.dtBIL_006.UtiB1Column.ColumnName, False)
                End Get
                Set
                    Me.SetField(Me(Me.dtBIL_006.UtiB1Column), value, Me.dtBIL_006.UtiB1Column.ColumnName)
                End Set
            End Property
            
            Public ReadOnly Property UtiB1(ByVal bolNegative As Boolean) As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtBIL_006.UtiB1Column), Me.dtBIL_006.UtiB1Column.ColumnName, bolNegative)
                End Get
            End Property
            
            Public Property AltreVarB1() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtBIL_006.AltreVarB1Column), Me.dtBIL_006.AltreVarB1Column.ColumnName, False)
                End Get
                Set
                    Me.SetField(Me(Me.dtBIL_006.AltreVarB1Column), value, Me.dtBIL_006.AltreVarB1Column.ColumnName)
                End Set
            End Property
            
            Public ReadOnly Property AltreVarB1(ByVal bolNegative As Boolean) As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtBIL_006.AltreVarB1Column), Me.dtBIL_006.AltreVarB1Column.ColumnName, bolNegative)
                End Get
            End Property
            
            Public Property TotVarB1() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtBIL_006.TotVarB1Column), Me.dtBIL_006.TotVarB1Column.ColumnName, False)
                End Get
                Set
                    Me.SetField(Me(Me.dtBIL_006.TotVarB1Column), value, Me.dtBIL_006.TotVarB1Column.ColumnName)
                End Set
            End Property
            
            Public ReadOnly Property TotVarB1(ByVal bolNegative As Boolean) As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtBIL_006.TotVarB1Column), Me.dtBIL_006.TotVarB1Column.ColumnName, bolNegative)
                End Get
            End Property
            
            Public Property B2() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtBIL_006.B2Column), Me.dtBIL_006.B2Column.ColumnName, False)
                End Get
                Set
                    Me.SetField(Me(Me.dtBIL_006.B2Column), value, Me.dtBIL_006.B2Column.ColumnName)
                End Set
            End Property
            
            Public ReadOnly Property B2(ByVal bolNegative As Boolean) As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtBIL_006.B2Column), Me.dtBIL_006.B2Column.ColumnName, bolNegative)
                End Get
            End Property
            
            Public Property Q_B2() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_B2Column), Me.dtBIL_006.Q_B2Column.ColumnName, False)
                End Get
                Set
                    Me.SetField(Me(Me.dtBIL_006.Q_B2Column), value, Me.dtBIL_006.Q_B2Column.ColumnName)
                End Set
            End Property
            
            Public ReadOnly Property Q_B2(ByVal bolNegative As Boolean) As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_B2Column), Me.dtBIL_006.Q_B2Column.ColumnName, bolNegative)
                End Get
            End Property
            
            Public Property AccaB2() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtBIL_006.AccaB2Column), Me.dtBIL_006.AccaB2Column.ColumnName, False)
                End Get
                Set
                    Me.SetField(Me(Me.dtBIL_006.AccaB2Column), value, Me.dtBIL_006.AccaB2Column.ColumnName)
                End Set
            End Property
            
            Public ReadOnly Property AccaB2(ByVal bolNegative As Boolean) As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtBIL_006.AccaB2Column), Me.dtBIL_006.AccaB2Column.ColumnName, bolNegative)
                End Get
            End Property
            
            Public Property UtiB2() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtBIL_006.UtiB2Column), Me.dtBIL_006.UtiB2Column.ColumnName, False)
                End Get
                Set
                    Me.SetField(Me(Me.dtBIL_006.UtiB2Column), value, Me.dtBIL_006.UtiB2Column.ColumnName)
                End Set
            End Property
            
            Public ReadOnly Property UtiB2(ByVal bolNegative As Boolean) As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtBIL_006.UtiB2Column), Me.dtBIL_006.UtiB2Column.ColumnName, bolNegative)
                End Get
            End Property
            
            Public Property AltreVarB2() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtBIL_006.AltreVarB2Column), Me.dtBIL_006.AltreVarB2Column.ColumnName, False)
                End Get
                Set
                    Me.SetField(Me(Me.dtBIL_006.AltreVarB2Column), value, Me.dtBIL_006.AltreVarB2Column.ColumnName)
                End Set
            End Property
            
            Public ReadOnly Property AltreVarB2(ByVal bolNegative As Boolean) As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtBIL_006.AltreVarB2Column), Me.dtBIL_006.AltreVarB2Column.ColumnName, bolNegative)
                End Get
            End Property
            
            Public Property TotVarB2() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtBIL_006.TotVarB2Column), Me.dtBIL_006.TotVarB2Column.ColumnName, False)
                End Get
                Set
                    Me.SetField(Me(Me.dtBIL_006.TotVarB2Column), value, Me.dtBIL_006.TotVarB2Column.ColumnName)
                End Set
            End Property
            
            Public ReadOnly Property TotVarB2(ByVal bolNegative As Boolean) As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtBIL_006.TotVarB2Column), Me.dtBIL_006.TotVarB2Column.ColumnName, bolNegative)
                End Get
            End Property
            
            Public Property B3() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtBIL_006.B3Column), Me.dtBIL_006.B3Column.ColumnName, False)
                End Get
                Set
                    Me.SetField(Me(Me.dtBIL_006.B3Column), value, Me.dtBIL_006.B3Column.ColumnName)
                End Set
            End Property
            
            Public ReadOnly Property B3(ByVal bolNegative As Boolean) As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtBIL_006.B3Column), Me.dtBIL_006.B3Column.ColumnName, bolNegative)
                End Get
            End Property
            
            Public Property Q_B3() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_B3Column), Me.dtBIL_006.Q_B3Column.ColumnName, False)
                End Get
                Set
                    Me.SetField(Me(Me.dtBIL_006.Q_B3Column), value, Me.dtBIL_006.Q_B3Column.ColumnName)
                End Set
            End Property
            
            Public ReadOnly Property Q_B3(ByVal bolNegative As Boolean) As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_B3Column), Me.dtBIL_006.Q_B3Column.ColumnName, bolNegative)
                End Get
            End Property
            
            Public Property AccaB3() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dtBIL_006.AccaB3Column), Me.dtBIL_006.AccaB3Column.ColumnName, False)
                End Get
                Set
                    Me.SetField(Me(Me.dtBIL_006.AccaB3Column), value, Me.dtBIL_006.AccaB3Column.ColumnName)
                End Set
            End Property
            
        End Class
        
End Class
