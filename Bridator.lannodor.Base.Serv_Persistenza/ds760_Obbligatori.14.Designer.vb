Option Strict Off
Option Explicit On

Partial Public Class ds760_Obbligatori
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_027Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        '''<summary>
        '''Represents strongly named DataColumn .</summary>
        Public ReadOnly Property N19_S174c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N19_S174c2Column), Me.dt760_027.N19_S174c2Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N19_S174c5() As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N19_S174c5Column), Me.dt760_027.N19_S174c5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_027.N19_S174c5Column), value, Me.dt760_027.N19_S174c5Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents strongly named DataColumn .</summary>
        Public ReadOnly Property N19_S174c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N19_S174c5Column), Me.dt760_027.N19_S174c5Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N19() As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N19Column), Me.dt760_027.N19Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_027.N19Column), value, Me.dt760_027.N19Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents strongly named DataColumn .</summary>
        Public ReadOnly Property N19(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N19Column), Me.dt760_027.N19Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N20_S184c5() As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N20_S184c5Column), Me.dt760_027.N20_S184c5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_027.N20_S184c5Column), value, Me.dt760_027.N20_S184c5Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents strongly named DataColumn .</summary>
        Public ReadOnly Property N20_S184c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N20_S184c5Column), Me.dt760_027.N20_S184c5Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N20_S520() As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N20_S520Column), Me.dt760_027.N20_S520Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_027.N20_S520Column), value, Me.dt760_027.N20_S520Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents strongly named DataColumn .</summary>
        Public ReadOnly Property N20_S520(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N20_S520Column), Me.dt760_027.N20_S520Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N20_S523() As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N20_S523Column), Me.dt760_027.N20_S523Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_027.N20_S523Column), value, Me.dt760_027.N20_S523Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents strongly named DataColumn .</summary>
        Public ReadOnly Property N20_S523(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N20_S523Column), Me.dt760_027.N20_S523Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N20_S152() As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N20_S152Column), Me.dt760_027.N20_S152Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_027.N20_S152Column), value, Me.dt760_027.N20_S152Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents strongly named DataColumn .</summary>
        Public ReadOnly Property N20_S152(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N20_S152Column), Me.dt760_027.N20_S152Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N20_S422() As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N20_S422Column), Me.dt760_027.N20_S422Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_027.N20_S422Column), value, Me.dt760_027.N20_S422Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents strongly named DataColumn .</summary>
        Public ReadOnly Property N20_S422(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N20_S422Column), Me.dt760_027.N20_S422Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N20Erog() As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N20ErogColumn), Me.dt760_027.N20ErogColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_027.N20ErogColumn), value, Me.dt760_027.N20ErogColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents strongly named DataColumn .</summary>
        Public ReadOnly Property N20Erog(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N20ErogColumn), Me.dt760_027.N20ErogColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N20RipRS() As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N20RipRSColumn), Me.dt760_027.N20RipRSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_027.N20RipRSColumn), value, Me.dt760_027.N20RipRSColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents strongly named DataColumn .</summary>
        Public ReadOnly Property N20RipRS(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N20RipRSColumn), Me.dt760_027.N20RipRSColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N20RipRS171() As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N20RipRS171Column), Me.dt760_027.N20RipRS171Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_027.N20RipRS171Column), value, Me.dt760_027.N20RipRS171Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents strongly named DataColumn .</summary>
        Public ReadOnly Property N20RipRS171(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N20RipRS171Column), Me.dt760_027.N20RipRS171Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N20daTrasp() As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N20daTraspColumn), Me.dt760_027.N20daTraspColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_027.N20daTraspColumn), value, Me.dt760_027.N20daTraspColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents strongly named DataColumn .</summary>
        Public ReadOnly Property N20daTrasp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N20daTraspColumn), Me.dt760_027.N20daTraspColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N20RipRS172() As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N20RipRS172Column), Me.dt760_027.N20RipRS172Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_027.N20RipRS172Column), value, Me.dt760_027.N20RipRS172Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents strongly named DataColumn .</summary>
        Public ReadOnly Property N20RipRS172(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N20RipRS172Column), Me.dt760_027.N20RipRS172Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N20Comp() As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N20CompColumn), Me.dt760_027.N20CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_027.N20CompColumn), value, Me.dt760_027.N20CompColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents strongly named DataColumn .</summary>
        Public ReadOnly Property N20Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N20CompColumn), Me.dt760_027.N20CompColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N20c2() As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N20c2Column), Me.dt760_027.N20c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_027.N20c2Column), value, Me.dt760_027.N20c2Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents strongly named DataColumn .</summary>
        Public ReadOnly Property N20c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N20c2Column), Me.dt760_027.N20c2Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N20c3() As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N20c3Column), Me.dt760_027.N20c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_027.N20c3Column), value, Me.dt760_027.N20c3Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents strongly named DataColumn .</summary>
        Public ReadOnly Property N20c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N20c3Column), Me.dt760_027.N20c3Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N20c4() As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N20c4Column), Me.dt760_027.N20c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_027.N20c4Column), value, Me.dt760_027.N20c4Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents strongly named DataColumn .</summary>
        Public ReadOnly Property N20c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N20c4Column), Me.dt760_027.N20c4Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N20c5() As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N20c5Column), Me.dt760_027.N20c5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_027.N20c5Column), value, Me.dt760_027.N20c5Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents strongly named DataColumn .</summary>
        Public ReadOnly Property N20c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N20c5Column), Me.dt760_027.N20c5Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N20() As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N20Column), Me.dt760_027.N20Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_027.N20Column), value, Me.dt760_027.N20Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents strongly named DataColumn .</summary>
        Public ReadOnly Property N20(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Of Object)(Me(Me.dt760_027.N20Column), Me.dt760_027.N20Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
