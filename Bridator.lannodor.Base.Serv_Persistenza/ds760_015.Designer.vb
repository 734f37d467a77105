Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_015
    Inherits DataSetBase
    Partial Public Class _760_015Row
        Inherits DataRowBase

        Private dt760_015 As _760_015DataTable

        Public ReadOnly Property E15(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E15Column), dt760_015.E15Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E16Man() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E16ManColumn), dt760_015.E16ManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_015.E16ManColumn), value, dt760_015.E16ManColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E16Man(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E16ManColumn), dt760_015.E16ManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E16() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E16Column), dt760_015.E16Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_015.E16Column), value, dt760_015.E16Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E16(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E16Column), dt760_015.E16Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E16Altre() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E16AltreColumn), dt760_015.E16AltreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_015.E16AltreColumn), value, dt760_015.E16AltreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E16Altre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E16AltreColumn), dt760_015.E16AltreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E16Ded() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E16DedColumn), dt760_015.E16DedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_015.E16DedColumn), value, dt760_015.E16DedColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E16Ded(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E16DedColumn), dt760_015.E16DedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E17SpeAlbMan() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E17SpeAlbManColumn), dt760_015.E17SpeAlbManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_015.E17SpeAlbManColumn), value, dt760_015.E17SpeAlbManColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E17SpeAlbMan(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E17SpeAlbManColumn), dt760_015.E17SpeAlbManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E17AltreSpe() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E17AltreSpeColumn), dt760_015.E17AltreSpeColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_015.E17AltreSpeColumn), value, dt760_015.E17AltreSpeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E17AltreSpe(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E17AltreSpeColumn), dt760_015.E17AltreSpeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E17SpeAlb() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E17SpeAlbColumn), dt760_015.E17SpeAlbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_015.E17SpeAlbColumn), value, dt760_015.E17SpeAlbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E17SpeAlb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E17SpeAlbColumn), dt760_015.E17SpeAlbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E17SpeForm() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E17SpeFormColumn), dt760_015.E17SpeFormColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_015.E17SpeFormColumn), value, dt760_015.E17SpeFormColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E17SpeForm(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E17SpeFormColumn), dt760_015.E17SpeFormColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E17SpeServizi() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E17SpeServiziColumn), dt760_015.E17SpeServiziColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_015.E17SpeServiziColumn), value, dt760_015.E17SpeServiziColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E17SpeServizi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E17SpeServiziColumn), dt760_015.E17SpeServiziColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E17SpeServiziCalc() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E17SpeServiziCalcColumn), dt760_015.E17SpeServiziCalcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_015.E17SpeServiziCalcColumn), value, dt760_015.E17SpeServiziCalcColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E17SpeServiziCalc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E17SpeServiziCalcColumn), dt760_015.E17SpeServiziCalcColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E17() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E17Column), dt760_015.E17Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_015.E17Column), value, dt760_015.E17Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E17(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E17Column), dt760_015.E17Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E18() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E18Column), dt760_015.E18Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_015.E18Column), value, dt760_015.E18Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E18(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E18Column), dt760_015.E18Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E19Altro() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E19AltroColumn), dt760_015.E19AltroColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_015.E19AltroColumn), value, dt760_015.E19AltroColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E19Altro(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E19AltroColumn), dt760_015.E19AltroColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E19Costi() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E19CostiColumn), dt760_015.E19CostiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_015.E19CostiColumn), value, dt760_015.E19CostiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E19Costi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E19CostiColumn), dt760_015.E19CostiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E19FlagIrap() As Short
            Get
                Return GetFieldShort(Me(dt760_015.E19FlagIrapColumn), dt760_015.E19FlagIrapColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_015.E19FlagIrapColumn), value, dt760_015.E19FlagIrapColumn.ColumnName)
            End Set
        End Property

        Public Property E19IrapDed() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E19IrapDedColumn), dt760_015.E19IrapDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_015.E19IrapDedColumn), value, dt760_015.E19IrapDedColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E19IrapDed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E19IrapDedColumn), dt760_015.E19IrapDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E19FlagIrapDip() As Short
            Get
                Return GetFieldShort(Me(dt760_015.E19FlagIrapDipColumn), dt760_015.E19FlagIrapDipColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_015.E19FlagIrapDipColumn), value, dt760_015.E19FlagIrapDipColumn.ColumnName)
            End Set
        End Property

        Public Property E19IrapDip() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E19IrapDipColumn), dt760_015.E19IrapDipColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_015.E19IrapDipColumn), value, dt760_015.E19IrapDipColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E19IrapDip(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E19IrapDipColumn), dt760_015.E19IrapDipColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E19IMU() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E19IMUColumn), dt760_015.E19IMUColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_015.E19IMUColumn), value, dt760_015.E19IMUColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E19IMU(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E19IMUColumn), dt760_015.E19IMUColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E19() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E19Column), dt760_015.E19Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_015.E19Column), value, dt760_015.E19Column.ColumnName)
            End Set
        End Property
    End Class
End Class
