' Gives each row of the ds760_199 data set typed properties over the columns of dt760_199. Each
' getter indexes the row with a column object and passes the raw cell value, together with that
' column's ColumnName, to a base helper chosen by type: GetFieldlong for Int64, GetFieldShort for
' Int16 and GetFieldString for String. Each setter sends the new value to SetField with the same
' cell-and-name pair. Every Int64 column except S114_EccPreg_c1 has two properties: a read-write
' one that always passes False as the flag, and a read-only overload that forwards the caller's
' bolNegative unchanged.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_199
    Inherits DataSetBase

    Partial Public Class _760_199Row
        Inherits DataRowBase

        ''' <summary>
        ''' S114_EccPreg_c1 has only this flagged, read-only form. Unlike every other Int64 column
        ''' here, it has no parameterless property, so this class gives callers no way to assign it,
        ''' and every read must pick a flag value.
        ''' </summary>
        Public ReadOnly Property S114_EccPreg_c1(ByVal bolNegative As Boolean) As System.Int64
            Get
                ' The row is indexed with the column object, not its name. The name is still
                ' handed to GetFieldlong as a separate argument, and bolNegative passes through
                ' untouched.
                Return Me.GetFieldlong(Me(dt760_199.S114_EccPreg_c1Column), dt760_199.S114_EccPreg_c1Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' This is the parameterless read-write form. Reading row.S114_RendTot is the same as
        ''' reading row.S114_RendTot(False), because this getter hard-codes False.
        ''' </summary>
        Public Property S114_RendTot() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_199.S114_RendTotColumn), dt760_199.S114_RendTotColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                ' The setter addresses the same cell and name as the getter, so a value written
                ' here is the one read back through either overload. No sign or range check
                ' happens in this property.
                Me.SetField(Me(dt760_199.S114_RendTotColumn), value, dt760_199.S114_RendTotColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' This overload is declared As Long, while the read-write form uses System.Int64. In VB
        ''' these are the same type, so the two properties differ only in their parameter list. A
        ''' call with one Boolean argument picks this read-only version.
        ''' </summary>
        Public ReadOnly Property S114_RendTot(ByVal bolNegative As Boolean) As Long
            Get
                ' This reads the same cell as the getter above. The only difference is that the
                ' caller's flag reaches GetFieldlong instead of the fixed False.
                Return Me.GetFieldlong(Me(dt760_199.S114_RendTotColumn), dt760_199.S114_RendTotColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' S114EccRip repeats the same pair. The column reference appears in the getter, the setter
        ''' and the flagged overload, and all three must change together or they would read and
        ''' write different cells.
        ''' </summary>
        Public Property S114EccRip() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_199.S114EccRipColumn), dt760_199.S114EccRipColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me(dt760_199.S114EccRipColumn), value, dt760_199.S114EccRipColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' A caller that wants the flag applied must use this overload, because the parameterless
        ''' getter never passes True.
        ''' </summary>
        Public ReadOnly Property S114EccRip(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S114EccRipColumn), dt760_199.S114EccRipColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' S114_EccPreg_c4 has a read-write property and a flagged overload, unlike
        ''' S114_EccPreg_c1, which is read-only.
        ''' </summary>
        Public Property S114_EccPreg_c4() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_199.S114_EccPreg_c4Column), dt760_199.S114_EccPreg_c4Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me(dt760_199.S114_EccPreg_c4Column), value, dt760_199.S114_EccPreg_c4Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The flag is forwarded as given, so row.S114_EccPreg_c4(True) and
        ''' row.S114_EccPreg_c4(False) can differ only through what GetFieldlong does with it.
        ''' </summary>
        Public ReadOnly Property S114_EccPreg_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S114_EccPreg_c4Column), dt760_199.S114_EccPreg_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S114_RendTot_c5 is a column distinct from S114_RendTot. Setting one does not touch the
        ''' other, because each property indexes its own column object.
        ''' </summary>
        Public Property S114_RendTot_c5() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_199.S114_RendTot_c5Column), dt760_199.S114_RendTot_c5Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me(dt760_199.S114_RendTot_c5Column), value, dt760_199.S114_RendTot_c5Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property S114_RendTot_c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S114_RendTot_c5Column), dt760_199.S114_RendTot_c5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S114EcccreIRAP follows the standard Int64 pair: the getter passes a fixed False, and the
        ''' setter writes through SetField.
        ''' </summary>
        Public Property S114EcccreIRAP() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_199.S114EcccreIRAPColumn), dt760_199.S114EcccreIRAPColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me(dt760_199.S114EcccreIRAPColumn), value, dt760_199.S114EcccreIRAPColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the flagged read of S114EcccreIRAP. It has no setter, so assignments must go
        ''' through the parameterless property.
        ''' </summary>
        Public ReadOnly Property S114EcccreIRAP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S114EcccreIRAPColumn), dt760_199.S114EcccreIRAPColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S114AddBanche uses the same pattern: a read-write property plus a read-only overload
        ''' that takes the flag.
        ''' </summary>
        Public Property S114AddBanche() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_199.S114AddBancheColumn), dt760_199.S114AddBancheColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me(dt760_199.S114AddBancheColumn), value, dt760_199.S114AddBancheColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S114AddBanche(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S114AddBancheColumn), dt760_199.S114AddBancheColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' S115c1 is Int16 and is read through GetFieldShort, which takes no flag, so it has no
        ''' bolNegative overload. The setter accepts only Int16, which keeps wider values out of
        ''' this property.
        ''' </summary>
        Public Property S115c1() As System.Int16
            Get
                Return Me.GetFieldShort(Me(dt760_199.S115c1Column), dt760_199.S115c1Column.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                Me.SetField(Me(dt760_199.S115c1Column), value, dt760_199.S115c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S115c2 through S115c11 repeat the Int64 pair for each numbered column, and only the
        ''' column object changes between them. A further column in the series would need its own
        ''' dt760_199 column and both properties.
        ''' </summary>
        Public Property S115c2() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_199.S115c2Column), dt760_199.S115c2Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me(dt760_199.S115c2Column), value, dt760_199.S115c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the flagged read of S115c2, passing the caller's flag to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property S115c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S115c2Column), dt760_199.S115c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S115c3() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_199.S115c3Column), dt760_199.S115c3Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me(dt760_199.S115c3Column), value, dt760_199.S115c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S115c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S115c3Column), dt760_199.S115c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S115c4() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_199.S115c4Column), dt760_199.S115c4Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me(dt760_199.S115c4Column), value, dt760_199.S115c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S115c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S115c4Column), dt760_199.S115c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S115c5 follows the same pair, and its getter and setter share the S115c5Column
        ''' reference.
        ''' </summary>
        Public Property S115c5() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_199.S115c5Column), dt760_199.S115c5Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me(dt760_199.S115c5Column), value, dt760_199.S115c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S115c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S115c5Column), dt760_199.S115c5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S115c6() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_199.S115c6Column), dt760_199.S115c6Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me(dt760_199.S115c6Column), value, dt760_199.S115c6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S115c6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S115c6Column), dt760_199.S115c6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S115c7() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_199.S115c7Column), dt760_199.S115c7Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me(dt760_199.S115c7Column), value, dt760_199.S115c7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S115c7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S115c7Column), dt760_199.S115c7Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S115c8 uses the same pattern; both the getter and the setter pass S115c8Column and its
        ''' name.
        ''' </summary>
        Public Property S115c8() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_199.S115c8Column), dt760_199.S115c8Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me(dt760_199.S115c8Column), value, dt760_199.S115c8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S115c8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S115c8Column), dt760_199.S115c8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S115c9() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_199.S115c9Column), dt760_199.S115c9Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me(dt760_199.S115c9Column), value, dt760_199.S115c9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S115c9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S115c9Column), dt760_199.S115c9Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S115c10 follows S115c9 in the series. Its column object is separate from S115c1's,
        ''' despite the shared prefix in the name.
        ''' </summary>
        Public Property S115c10() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_199.S115c10Column), dt760_199.S115c10Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me(dt760_199.S115c10Column), value, dt760_199.S115c10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S115c10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S115c10Column), dt760_199.S115c10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S115c11 is the last numbered Int64 pair. Its flagged overload below is its only way to
        ''' pass True.
        ''' </summary>
        Public Property S115c11() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_199.S115c11Column), dt760_199.S115c11Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me(dt760_199.S115c11Column), value, dt760_199.S115c11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S115c11(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_199.S115c11Column), dt760_199.S115c11Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String columns are read with GetFieldString and take no flag. The setter hands the
        ''' string to SetField exactly as given, and this property itself does no trimming or length
        ''' check.
        ''' </summary>
        Public Property S116_StartUp() As System.String
            Get
                Return Me.GetFieldString(Me(dt760_199.S116_StartUpColumn), dt760_199.S116_StartUpColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Me(dt760_199.S116_StartUpColumn), value, dt760_199.S116_StartUpColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' S116_Impegno follows the same String pattern as S116_StartUp: one read-write property
        ''' and no overload.
        ''' </summary>
        Public Property S116_Impegno() As System.String
            Get
                Return Me.GetFieldString(Me(dt760_199.S116_ImpegnoColumn), dt760_199.S116_ImpegnoColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Me(dt760_199.S116_ImpegnoColumn), value, dt760_199.S116_ImpegnoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S116_CausaEscl is an Int16 read through GetFieldShort. Like S115c1, it has a single
        ''' read-write property and no flagged overload.
        ''' </summary>
        Public Property S116_CausaEscl() As System.Int16
            Get
                Return Me.GetFieldShort(Me(dt760_199.S116_CausaEsclColumn), dt760_199.S116_CausaEsclColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                Me.SetField(Me(dt760_199.S116_CausaEsclColumn), value, dt760_199.S116_CausaEsclColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S116_CausaDisap matches S116_CausaEscl. Its getter and setter share the
        ''' S116_CausaDisapColumn reference and its ColumnName.
        ''' </summary>
        Public Property S116_CausaDisap() As System.Int16
            Get
                Return Me.GetFieldShort(Me(dt760_199.S116_CausaDisapColumn), dt760_199.S116_CausaDisapColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                Me.SetField(Me(dt760_199.S116_CausaDisapColumn), value, dt760_199.S116_CausaDisapColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
