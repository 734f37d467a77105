' Exposes each column of a data table as a typed Long property on the row class nested in this
' partial dataset class. Every column gets a read-write property and a read-only overload that
' takes a Boolean. The getter calls GetFieldlong with the row's cell for the column, the column's
' name and a fixed False. The setter calls SetField with the current cell, the new value and the
' same name. The overload passes the caller's Boolean in place of False. Nothing is cached on the
' row: each access looks up its column object on dt760_122 again, so those column objects must
' exist before any property is used.
Partial Public Class ds760_122
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_122Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "S291Periodo"

        ''' <summary>
        ''' Both accessors look up S291PeriodoColumn on dt760_122 on every call, so a replaced
        ''' column object is picked up by the next access without any reset on the row.
        ''' </summary>
        Public Property S291Periodo() As Long
            Get
                ' The row is indexed with the column object to get the cell, and the name goes
                ' along as text. The literal False here is the only thing that sets this getter
                ' apart from the overload further down.
                Return Me.GetFieldlong(Me(Me.dt760_122.S291PeriodoColumn), Me.dt760_122.S291PeriodoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField receives the cell's present content together with the new value and the
                ' column name, so it has both the old and the new value when it writes.
                Me.SetField(Me(Me.dt760_122.S291PeriodoColumn), value, Me.dt760_122.S291PeriodoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB accepts this overload only because bridator parameter list differs from the plain
        ''' property. It has no setter, so every write goes through the parameterless property and
        ''' never takes a flag.
        ''' </summary>
        Public ReadOnly Property S291Periodo(ByVal bolNegative As Boolean) As Long
            Get
                ' S291Periodo(False) makes exactly the same GetFieldlong call as the plain getter,
                ' so it returns the same result. Only True leads to a different call.
                Return Me.GetFieldlong(Me(Me.dt760_122.S291PeriodoColumn), Me.dt760_122.S291PeriodoColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "TN16DaRS462"

        ''' <summary>
        ''' This region repeats the S291Periodo pattern for TN16DaRS462Column. To add a column, copy
        ''' a whole region and rename the column in all six places it appears across the three
        ''' accessors.
        ''' </summary>
        Public Property TN16DaRS462() As Long
            Get
                ' The third argument is fixed at False. A caller that needs the other setting has
                ' to use the Boolean overload.
                Return Me.GetFieldlong(Me(Me.dt760_122.TN16DaRS462Column), Me.dt760_122.TN16DaRS462Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Only a Long value reaches SetField from here. This accessor does not compare it
                ' with the column's declared data type.
                Me.SetField(Me(Me.dt760_122.TN16DaRS462Column), value, Me.dt760_122.TN16DaRS462Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' With an argument, VB resolves TN16DaRS462 to this read-only overload; without one, it
        ''' resolves to the read-write property. An assignment written with an argument therefore
        ''' does not compile.
        ''' </summary>
        Public ReadOnly Property TN16DaRS462(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded unchanged as the third argument, which is the only
                ' difference from the getter above.
                Return Me.GetFieldlong(Me(Me.dt760_122.TN16DaRS462Column), Me.dt760_122.TN16DaRS462Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "TN16DaRF68c9"

        ''' <summary>
        ''' This property is bound to TN16DaRF68c9Column and follows the same getter, setter and
        ''' overload layout as the regions above.
        ''' </summary>
        Public Property TN16DaRF68c9() As Long
            Get
                ' With the flag fixed at False, TN16DaRF68c9 and TN16DaRF68c9(False) make the same
                ' GetFieldlong call.
                Return Me.GetFieldlong(Me(Me.dt760_122.TN16DaRF68c9Column), Me.dt760_122.TN16DaRF68c9Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The cell expression here must name the same column as the getter, or reads and
                ' writes would target different cells.
                Me.SetField(Me(Me.dt760_122.TN16DaRF68c9Column), value, Me.dt760_122.TN16DaRF68c9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TN16DaRF68c9(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's Boolean passes straight through, so True and False reach
                ' GetFieldlong as given.
                Return Me.GetFieldlong(Me(Me.dt760_122.TN16DaRF68c9Column), Me.dt760_122.TN16DaRF68c9Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "TN16RecImpSos"

        ''' <summary>
        ''' This property is bound to TN16RecImpSosColumn. It shares nothing with the other regions
        ''' apart from the row and dt760_122.
        ''' </summary>
        Public Property TN16RecImpSos() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN16RecImpSosColumn), Me.dt760_122.TN16RecImpSosColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter writes through SetField on TN16RecImpSosColumn only; no other column
                ' is touched by this assignment.
                Me.SetField(Me(Me.dt760_122.TN16RecImpSosColumn), value, Me.dt760_122.TN16RecImpSosColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TN16RecImpSos(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the read path for TN16RecImpSosColumn that takes a caller-chosen flag
                ' instead of the fixed False.
                Return Me.GetFieldlong(Me(Me.dt760_122.TN16RecImpSosColumn), Me.dt760_122.TN16RecImpSosColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "TN17DaRS411"

        ''' <summary>
        ''' This property is bound to TN17DaRS411Column, using the same three-accessor layout.
        ''' </summary>
        Public Property TN17DaRS411() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN17DaRS411Column), Me.dt760_122.TN17DaRS411Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' As in every setter here, the current cell is read first by indexing the row, and
                ' then handed to SetField along with the Long value.
                Me.SetField(Me(Me.dt760_122.TN17DaRS411Column), value, Me.dt760_122.TN17DaRS411Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TN17DaRS411(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing False reproduces the plain getter; passing True changes the third
                ' argument given to GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_122.TN17DaRS411Column), Me.dt760_122.TN17DaRS411Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "TN17DaRS493"

        ''' <summary>
        ''' This property is bound to TN17DaRS493Column.
        ''' </summary>
        Public Property TN17DaRS493() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN17DaRS493Column), Me.dt760_122.TN17DaRS493Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The column is looked up on dt760_122 anew for each assignment.
                Me.SetField(Me(Me.dt760_122.TN17DaRS493Column), value, Me.dt760_122.TN17DaRS493Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TN17DaRS493(ByVal bolNegative As Boolean) As Long
            Get
                ' The overload has no setter, so writing to TN17DaRS493 always goes through the
                ' parameterless property.
                Return Me.GetFieldlong(Me(Me.dt760_122.TN17DaRS493Column), Me.dt760_122.TN17DaRS493Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "TN17CampioneIta"

        ''' <summary>
        ''' This property is bound to TN17CampioneItaColumn.
        ''' </summary>
        Public Property TN17CampioneIta() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN17CampioneItaColumn), Me.dt760_122.TN17CampioneItaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The new value is passed as the second argument, between the cell and the column
                ' name, in the same order as every other setter here.
                Me.SetField(Me(Me.dt760_122.TN17CampioneItaColumn), value, Me.dt760_122.TN17CampioneItaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TN17CampioneIta(ByVal bolNegative As Boolean) As Long
            Get
                ' This forwards the flag for TN17CampioneItaColumn.
                Return Me.GetFieldlong(Me(Me.dt760_122.TN17CampioneItaColumn), Me.dt760_122.TN17CampioneItaColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "TN17ZES"

        ''' <summary>
        ''' This property is bound to TN17ZESColumn.
        ''' </summary>
        Public Property TN17ZES() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN17ZESColumn), Me.dt760_122.TN17ZESColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The assignment goes through SetField with TN17ZESColumn used in both the cell
                ' lookup and the name.
                Me.SetField(Me(Me.dt760_122.TN17ZESColumn), value, Me.dt760_122.TN17ZESColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TN17ZES(ByVal bolNegative As Boolean) As Long
            Get
                ' The overload reads TN17ZESColumn with the caller's flag.
                Return Me.GetFieldlong(Me(Me.dt760_122.TN17ZESColumn), Me.dt760_122.TN17ZESColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "TotSpeseElimBarr_III"

        ''' <summary>
        ''' From here on the regions follow the same pattern over the total columns. Each accessor
        ''' names bridator column twice, once as the column object and once through ColumnName, and both
        ''' must be edited together.
        ''' </summary>
        Public Property TotSpeseElimBarr_III() As Long
            Get
                ' The getter for TotSpeseElimBarr_IIIColumn passes False, like every parameterless
                ' getter in this class.
                Return Me.GetFieldlong(Me(Me.dt760_122.TotSpeseElimBarr_IIIColumn), Me.dt760_122.TotSpeseElimBarr_IIIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' This writes to TotSpeseElimBarr_IIIColumn through SetField.
                Me.SetField(Me(Me.dt760_122.TotSpeseElimBarr_IIIColumn), value, Me.dt760_122.TotSpeseElimBarr_IIIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotSpeseElimBarr_III(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag goes through to GetFieldlong for TotSpeseElimBarr_IIIColumn unchanged.
                Return Me.GetFieldlong(Me(Me.dt760_122.TotSpeseElimBarr_IIIColumn), Me.dt760_122.TotSpeseElimBarr_IIIColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Tot_S1_Cod2H"

        ''' <summary>
        ''' This property is bound to Tot_S1_Cod2HColumn.
        ''' </summary>
        Public Property Tot_S1_Cod2H() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_Cod2HColumn), Me.dt760_122.Tot_S1_Cod2HColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_122.Tot_S1_Cod2HColumn), value, Me.dt760_122.Tot_S1_Cod2HColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the flagged read of Tot_S1_Cod2HColumn.
        ''' </summary>
        Public ReadOnly Property Tot_S1_Cod2H(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_Cod2HColumn), Me.dt760_122.Tot_S1_Cod2HColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Tot_S1_Cod2L"

        ''' <summary>
        ''' This property is bound to Tot_S1_Cod2LColumn. The names differ from Tot_S1_Cod2H by one
        ''' letter, so check which column a copied region uses.
        ''' </summary>
        Public Property Tot_S1_Cod2L() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_Cod2LColumn), Me.dt760_122.Tot_S1_Cod2LColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_122.Tot_S1_Cod2LColumn), value, Me.dt760_122.Tot_S1_Cod2LColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the flagged read of Tot_S1_Cod2LColumn.
        ''' </summary>
        Public ReadOnly Property Tot_S1_Cod2L(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_Cod2LColumn), Me.dt760_122.Tot_S1_Cod2LColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Tot_S1_Cod3H"

        ''' <summary>
        ''' This property is bound to Tot_S1_Cod3HColumn.
        ''' </summary>
        Public Property Tot_S1_Cod3H() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_Cod3HColumn), Me.dt760_122.Tot_S1_Cod3HColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_122.Tot_S1_Cod3HColumn), value, Me.dt760_122.Tot_S1_Cod3HColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the flagged read of Tot_S1_Cod3HColumn.
        ''' </summary>
        Public ReadOnly Property Tot_S1_Cod3H(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_Cod3HColumn), Me.dt760_122.Tot_S1_Cod3HColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Tot_S1_Cod3L"

        ''' <summary>
        ''' This property is bound to Tot_S1_Cod3LColumn.
        ''' </summary>
        Public Property Tot_S1_Cod3L() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_Cod3LColumn), Me.dt760_122.Tot_S1_Cod3LColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_122.Tot_S1_Cod3LColumn), value, Me.dt760_122.Tot_S1_Cod3LColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the flagged read of Tot_S1_Cod3LColumn.
        ''' </summary>
        Public ReadOnly Property Tot_S1_Cod3L(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_Cod3LColumn), Me.dt760_122.Tot_S1_Cod3LColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Tot_S1_CodG5"

        ''' <summary>
        ''' This property is bound to Tot_S1_CodG5Column.
        ''' </summary>
        Public Property Tot_S1_CodG5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodG5Column), Me.dt760_122.Tot_S1_CodG5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodG5Column), value, Me.dt760_122.Tot_S1_CodG5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the flagged read of Tot_S1_CodG5Column.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodG5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodG5Column), Me.dt760_122.Tot_S1_CodG5Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Tot_S1_CodG6"

        ''' <summary>
        ''' This property is bound to Tot_S1_CodG6Column.
        ''' </summary>
        Public Property Tot_S1_CodG6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodG6Column), Me.dt760_122.Tot_S1_CodG6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodG6Column), value, Me.dt760_122.Tot_S1_CodG6Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the flagged read of Tot_S1_CodG6Column.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodG6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodG6Column), Me.dt760_122.Tot_S1_CodG6Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Tot_S1_CodG8"

        ''' <summary>
        ''' This property is bound to Tot_S1_CodG8Column.
        ''' </summary>
        Public Property Tot_S1_CodG8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodG8Column), Me.dt760_122.Tot_S1_CodG8Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodG8Column), value, Me.dt760_122.Tot_S1_CodG8Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the flagged read of Tot_S1_CodG8Column.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodG8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodG8Column), Me.dt760_122.Tot_S1_CodG8Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Tot_S1_CodH1"

        ''' <summary>
        ''' This property is bound to Tot_S1_CodH1Column.
        ''' </summary>
        Public Property Tot_S1_CodH1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodH1Column), Me.dt760_122.Tot_S1_CodH1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodH1Column), value, Me.dt760_122.Tot_S1_CodH1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the flagged read of Tot_S1_CodH1Column.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodH1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodH1Column), Me.dt760_122.Tot_S1_CodH1Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Tot_S1_CodH3"

        ''' <summary>
        ''' This is the last column in the row class, bound to Tot_S1_CodH3Column with the same
        ''' three accessors.
        ''' </summary>
        Public Property Tot_S1_CodH3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodH3Column), Me.dt760_122.Tot_S1_CodH3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' This writes to Tot_S1_CodH3Column through SetField, with the current cell, the
                ' new value and the name in that order.
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodH3Column), value, Me.dt760_122.Tot_S1_CodH3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodH3(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is forwarded unchanged for Tot_S1_CodH3Column. With False it gives the
                ' same call as the getter above.
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodH3Column), Me.dt760_122.Tot_S1_CodH3Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

    End Class

End Class
