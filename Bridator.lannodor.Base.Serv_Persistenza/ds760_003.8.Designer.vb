Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_003
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

	

       Partial Public Class _760_003Row
           Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

		Public ReadOnly Property DivEsclusi_BlackList(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_003.DivEsclusi_BlackListColumn), Me.dt760_003.DivEsclusi_BlackListColumn.ColumnName, bolNegative)
			End Get
		End Property

           Public Property VarDimCod40() As String
               Get
                   Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod40Column), Me.dt760_003.VarDimCod40Column.ColumnName)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_003.VarDimCod40Column), value, Me.dt760_003.VarDimCod40Column.ColumnName)
               End Set
           End Property

           Public Property VarDimVal40() As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal40Column), Me.dt760_003.VarDimVal40Column.ColumnName, False)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_003.VarDimVal40Column), value, Me.dt760_003.VarDimVal40Column.ColumnName)
               End Set
           End Property

           Public ReadOnly Property VarDimVal40(ByVal bolNegative As Boolean) As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal40Column), Me.dt760_003.VarDimVal40Column.ColumnName, bolNegative)
               End Get
           End Property

           Public Property FlagDedArt66c5() As Short
               Get
                   Return Me.GetFieldShort(Me(Me.dt760_003.FlagDedArt66c5Column), Me.dt760_003.FlagDedArt66c5Column.ColumnName)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_003.FlagDedArt66c5Column), value, Me.dt760_003.FlagDedArt66c5Column.ColumnName)
               End Set
           End Property

           Public Property DedForfAut() As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_003.DedForfAutColumn), Me.dt760_003.DedForfAutColumn.ColumnName, False)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_003.DedForfAutColumn), value, Me.dt760_003.DedForfAutColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property DedForfAut(ByVal bolNegative As Boolean) As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_003.DedForfAutColumn), Me.dt760_003.DedForfAutColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property FlagDedRegione() As Short
               Get
                   Return Me.GetFieldShort(Me(Me.dt760_003.FlagDedRegioneColumn), Me.dt760_003.FlagDedRegioneColumn.ColumnName)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_003.FlagDedRegioneColumn), value, Me.dt760_003.FlagDedRegioneColumn.ColumnName)
               End Set
           End Property

           Public Property DedAutoRegione() As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_003.DedAutoRegioneColumn), Me.dt760_003.DedAutoRegioneColumn.ColumnName, False)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_003.DedAutoRegioneColumn), value, Me.dt760_003.DedAutoRegioneColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property DedAutoRegione(ByVal bolNegative As Boolean) As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_003.DedAutoRegioneColumn), Me.dt760_003.DedAutoRegioneColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property VarDimCod43() As String
               Get
                   Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod43Column), Me.dt760_003.VarDimCod43Column.ColumnName)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_003.VarDimCod43Column), value, Me.dt760_003.VarDimCod43Column.ColumnName)
               End Set
           End Property

           Public Property VarDimVal43() As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal43Column), Me.dt760_003.VarDimVal43Column.ColumnName, False)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_003.VarDimVal43Column), value, Me.dt760_003.VarDimVal43Column.ColumnName)
               End Set
           End Property

           Public ReadOnly Property VarDimVal43(ByVal bolNegative As Boolean) As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal43Column), Me.dt760_003.VarDimVal43Column.ColumnName, bolNegative)
               End Get
           End Property

           Public Property VarDimCod44() As String
               Get
                   Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod44Column), Me.dt760_003.VarDimCod44Column.ColumnName)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_003.VarDimCod44Column), value, Me.dt760_003.VarDimCod44Column.ColumnName)
               End Set
           End Property

           Public Property VarDimVal44() As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal44Column), Me.dt760_003.VarDimVal44Column.ColumnName, False)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_003.VarDimVal44Column), value, Me.dt760_003.VarDimVal44Column.ColumnName)
               End Set
           End Property

           Public ReadOnly Property VarDimVal44(ByVal bolNegative As Boolean) As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal44Column), Me.dt760_003.VarDimVal44Column.ColumnName, bolNegative)
               End Get
           End Property

           Public Property VarDimCod46() As String
               Get
                   Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod46Column), Me.dt760_003.VarDimCod46Column.ColumnName)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_003.VarDimCod46Column), value, Me.dt760_003.VarDimCod46Column.ColumnName)
               End Set
           End Property

           Public Property VarDimVal46() As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal46Column), Me.dt760_003.VarDimVal46Column.ColumnName, False)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_003.VarDimVal46Column), value, Me.dt760_003.VarDimVal46Column.ColumnName)
               End Set
           End Property

           Public ReadOnly Property VarDimVal46(ByVal bolNegative As Boolean) As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal46Column), Me.dt760_003.VarDimVal46Column.ColumnName, bolNegative)
               End Get
           End Property

           Public Property VarDimCod47() As String
               Get
                   Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod47Column), Me.dt760_003.VarDimCod47Column.ColumnName)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_003.VarDimCod47Column), value, Me.dt760_003.VarDimCod47Column.ColumnName)
               End Set
           End Property

           Public Property VarDimVal47() As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal47Column), Me.dt760_003.VarDimVal47Column.ColumnName, False)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_003.VarDimVal47Column), value, Me.dt760_003.VarDimVal47Column.ColumnName)
               End Set
           End Property

           Public ReadOnly Property VarDimVal47(ByVal bolNegative As Boolean) As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal47Column), Me.dt760_003.VarDimVal47Column.ColumnName, bolNegative)
               End Get
           End Property

           Public Property VarDimCod48() As String
               Get
                   Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod48Column), Me.dt760_003.VarDimCod48Column.ColumnName)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_003.VarDimCod48Column), value, Me.dt760_003.VarDimCod48Column.ColumnName)
               End Set
           End Property

           Public Property VarDimVal48() As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal48Column), Me.dt760_003.VarDimVal48Column.ColumnName, False)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_003.VarDimVal48Column), value, Me.dt760_003.VarDimVal48Column.ColumnName)
               End Set
           End Property

           Public ReadOnly Property VarDimVal48(ByVal bolNegative As Boolean) As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal48Column), Me.dt760_003.VarDimVal48Column.ColumnName, bolNegative)
               End Get
           End Property

           Public Property VarDimCod49() As String
               Get
                   Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod49Column), Me.dt760_003.VarDimCod49Column.ColumnName)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_003.VarDimCod49Column), value, Me.dt760_003.VarDimCod49Column.ColumnName)
               End Set
           End Property

           Public Property VarDimVal49() As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal49Column), Me.dt760_003.VarDimVal49Column.ColumnName, False)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_003.VarDimVal49Column), value, Me.dt760_003.VarDimVal49Column.ColumnName)
               End Set
           End Property

           Public ReadOnly Property VarDimVal49(ByVal bolNegative As Boolean) As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal49Column), Me.dt760_003.VarDimVal49Column.ColumnName, bolNegative)
               End Get
           End Property

           Public Property AV_ImpEstereC2() As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_003.AV_ImpEstereC2Column), Me.dt760_003.AV_ImpEstereC2Column.ColumnName, False)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_003.AV_ImpEstereC2Column), value, Me.dt760_003.AV_ImpEstereC2Column.ColumnName)
               End Set
           End Property

           Public ReadOnly Property AV_ImpEstereC2(ByVal bolNegative As Boolean) As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_003.AV_ImpEstereC2Column), Me.dt760_003.AV_ImpEstereC2Column.ColumnName, bolNegative)
               End Get
           End Property

           Public Property VarDimCod50() As String
               Get
                   Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod50Column), Me.dt760_003.VarDimCod50Column.ColumnName)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_003.VarDimCod50Column), value, Me.dt760_003.VarDimCod50Column.ColumnName)
               End Set
           End Property

           Public Property VarDimVal50() As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal50Column), Me.dt760_003.VarDimVal50Column.ColumnName, False)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_003.VarDimVal50Column), value, Me.dt760_003.VarDimVal50Column.ColumnName)
               End Set
           End Property

           Public ReadOnly Property VarDimVal50(ByVal bolNegative As Boolean) As Long
               Get
                   Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal50Column), Me.dt760_003.VarDimVal50Column.ColumnName, bolNegative)
               End Get
           End Property

           Public Property F130_Art167() As Short
               Get
                   Return Me.GetFieldShort(Me(Me.dt760_003.F130_Art167Column), Me.dt760_003.F130_Art167Column.ColumnName)
               End Get
               Set
                   If Not "0|1|2".Contains(value.ToString) Then
                       MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna F130_Art167 della tabella 760_003", value.ToString))
                       Exit Property
                   End If

                   Me.SetField(Me(Me.dt760_003.F130_Art167Column), value, Me.dt760_003.F130_Art167Column.ColumnName)
               End Set
           End Property

           Public Property F130_CodIdEst() As String
               Get
                   Return Me.GetFieldString(Me(Me.dt760_003.F130_CodIdEstColumn), Me.dt760_003.F130_CodIdEstColumn.ColumnName)
               End Get
               Set
                   Me.SetField(Me(Me.dt760_003.F130_CodIdEstColumn), value, Me.dt760_003.F130_CodIdEstColumn.ColumnName)
               End Set
           End Property

       End Class
    
End Class
