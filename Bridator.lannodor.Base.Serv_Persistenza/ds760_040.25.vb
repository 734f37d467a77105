' Exposes each column of a 760_040 table row as a typed property, so callers never index the row
' or convert values themselves. Reads pass the row's raw cell, taken from Me(column) with the
' column object supplied by Me.dt760_040, to a base-class helper along with the column name:
' GetFieldlong for amounts, GetFieldString for text and GetFieldShort for the one code column.
' Writes go through SetField with the same cell and name. Each Long column has a pair of
' accessors: a read-write property that passes False as the helper's flag, and a read-only
' overload that forwards the caller's bolNegative. The only setter that checks its input is
' SezPerDeduz.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_040
    Inherits DataSetBase
    Partial Public Class _760_040Row
        Inherits DataRowBase

        ''' <summary>
        ''' Every Long property below follows this shape, and each repeats its column reference
        ''' three times (getter, setter and the bolNegative overload). Renaming or retyping a column
        ''' means editing all three, or the overload will read a different column from the one the
        ''' setter writes.
        ''' </summary>
        Public Property ValProdS5C1() As Long
            Get
                ' Me(column) is the DataRow indexer and returns an Object. The helper receives
                ' that value, the column name and a hard-coded False, so this getter never lets a
                ' caller change the flag.
                Return GetFieldlong(Me(Me.dt760_040.ValProdS5C1Column), Me.dt760_040.ValProdS5C1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' No range or sign check is made here. Any Long goes straight to SetField, unlike
                ' the SezPerDeduz setter further down.
                SetField(Me(Me.dt760_040.ValProdS5C1Column), value, Me.dt760_040.ValProdS5C1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB lets a property be overloaded by a parameter list, so ValProdS5C1 and
        ''' ValProdS5C1(flag) share a name. This form is read-only and differs from the plain getter
        ''' only in forwarding bolNegative instead of False.
        ''' </summary>
        Public ReadOnly Property ValProdS5C1(ByVal bolNegative As Boolean) As Long
            Get

                Return GetFieldlong(Me(Me.dt760_040.ValProdS5C1Column), Me.dt760_040.ValProdS5C1Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same pattern as ValProdS5C1, bound to ValProdS5C2Column.
        ''' </summary>
        Public Property ValProdS5C2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_040.ValProdS5C2Column), Me.dt760_040.ValProdS5C2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_040.ValProdS5C2Column), value, Me.dt760_040.ValProdS5C2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ValProdS5C2(ByVal bolNegative As Boolean) As Long
            Get

                Return GetFieldlong(Me(Me.dt760_040.ValProdS5C2Column), Me.dt760_040.ValProdS5C2Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same pattern, bound to ValProdS5C3Column.
        ''' </summary>
        Public Property ValProdS5C3() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_040.ValProdS5C3Column), Me.dt760_040.ValProdS5C3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_040.ValProdS5C3Column), value, Me.dt760_040.ValProdS5C3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ValProdS5C3(ByVal bolNegative As Boolean) As Long
            Get

                Return GetFieldlong(Me(Me.dt760_040.ValProdS5C3Column), Me.dt760_040.ValProdS5C3Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' This total is stored in its own column. Nothing in this class derives it from the
        ''' ValProdS5C1 to C3 properties, so setting those leaves this value unchanged until
        ''' something assigns it.
        ''' </summary>
        Public Property TotValProdNetc_3() As Long
            Get
                ' As with every plain getter here, False is passed as the flag. Use
                ' TotValProdNetc_3(True) to get the helper's other behaviour.
                Return GetFieldlong(Me(Me.dt760_040.TotValProdNetc_3Column), Me.dt760_040.TotValProdNetc_3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_040.TotValProdNetc_3Column), value, Me.dt760_040.TotValProdNetc_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotValProdNetc_3(ByVal bolNegative As Boolean) As Long
            Get

                Return GetFieldlong(Me(Me.dt760_040.TotValProdNetc_3Column), Me.dt760_040.TotValProdNetc_3Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same Long pattern, bound to IS4DiCuiColumn.
        ''' </summary>
        Public Property IS4DiCui() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_040.IS4DiCuiColumn), Me.dt760_040.IS4DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_040.IS4DiCuiColumn), value, Me.dt760_040.IS4DiCuiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IS4DiCui(ByVal bolNegative As Boolean) As Long
            Get

                Return GetFieldlong(Me(Me.dt760_040.IS4DiCuiColumn), Me.dt760_040.IS4DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same Long pattern, bound to IS5PosColumn.
        ''' </summary>
        Public Property IS5Pos() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_040.IS5PosColumn), Me.dt760_040.IS5PosColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_040.IS5PosColumn), value, Me.dt760_040.IS5PosColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IS5Pos(ByVal bolNegative As Boolean) As Long
            Get

                Return GetFieldlong(Me(Me.dt760_040.IS5PosColumn), Me.dt760_040.IS5PosColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Text columns are read through GetFieldString, which takes no flag, so there is no
        ''' bolNegative overload for IS33Opzione.
        ''' </summary>
        Public Property IS33Opzione() As String
            Get
                Return GetFieldString(Me(Me.dt760_040.IS33OpzioneColumn), Me.dt760_040.IS33OpzioneColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The string is handed to SetField unchanged. No length or content check is made
                ' in this setter.
                SetField(Me(Me.dt760_040.IS33OpzioneColumn), value, Me.dt760_040.IS33OpzioneColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Same text pattern as IS33Opzione, bound to IS33RevocaColumn.
        ''' </summary>
        Public Property IS33Revoca() As String
            Get
                Return GetFieldString(Me(Me.dt760_040.IS33RevocaColumn), Me.dt760_040.IS33RevocaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_040.IS33RevocaColumn), value, Me.dt760_040.IS33RevocaColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Unlike the amount columns, this code is read as a Short, and bridator setter limits what can
        ''' be stored.
        ''' </summary>
        Public Property SezPerDeduz() As Short
            Get
                ' GetFieldShort takes only the value and the column name, so this column has no
                ' flag overload either.
                Return GetFieldShort(Me(Me.dt760_040.SezPerDeduzColumn), Me.dt760_040.SezPerDeduzColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The match is made on the value's decimal text. For example, 3 becomes "3" and is
                ' stored, while 7 becomes "7" and -1 becomes "-1"; neither is listed, so both fall
                ' to Case Else.
                Select Case value.ToString
                    Case "0", "1", "2", "3", "4", "5", "6"
                        ' This is the only branch that writes to the row, so the column can only
                        ' ever receive 0 through 6 via this property.
                        SetField(Me(Me.dt760_040.SezPerDeduzColumn), value, Me.dt760_040.SezPerDeduzColumn.ColumnName)
                    ' A rejected code is not stored, and the column keeps bridator previous value. The
                    ' user gets a modal message box that names the value, the column and the
                    ' table, and code execution waits until it is dismissed. No exception is
                    ' thrown and nothing is returned. A caller therefore cannot tell from the
                    ' assignment alone that it was refused; read the property back if that
                    ' matters.
                    Case Else
                        ' The text shown is built from value.ToString, so it names the rejected
                        ' number exactly as it was tested above.
                        MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SezPerDeduz della tabella 760_040", value.ToString))
                End Select

            End Set
        End Property


        ''' <summary>
        ''' Same Long pattern, bound to DedContrCons_PColumn. Its setter has no whitelist like
        ''' SezPerDeduz.
        ''' </summary>
        Public Property DedContrCons_P() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_040.DedContrCons_PColumn), Me.dt760_040.DedContrCons_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_040.DedContrCons_PColumn), value, Me.dt760_040.DedContrCons_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DedContrCons_P(ByVal bolNegative As Boolean) As Long
            Get

                Return GetFieldlong(Me(Me.dt760_040.DedContrCons_PColumn), Me.dt760_040.DedContrCons_PColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same Long pattern, bound to AltriceProvContColumn.
        ''' </summary>
        Public Property AltriceProvCont() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_040.AltriceProvContColumn), Me.dt760_040.AltriceProvContColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_040.AltriceProvContColumn), value, Me.dt760_040.AltriceProvContColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltriceProvCont(ByVal bolNegative As Boolean) As Long
            Get

                Return GetFieldlong(Me(Me.dt760_040.AltriceProvContColumn), Me.dt760_040.AltriceProvContColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same Long pattern, bound to AlRicContAumColumn.
        ''' </summary>
        Public Property AlRicContAum() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_040.AlRicContAumColumn), Me.dt760_040.AlRicContAumColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_040.AlRicContAumColumn), value, Me.dt760_040.AlRicContAumColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AlRicContAum(ByVal bolNegative As Boolean) As Long
            Get

                Return GetFieldlong(Me(Me.dt760_040.AlRicContAumColumn), Me.dt760_040.AlRicContAumColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same Long pattern, bound to AlRicImpAumColumn.
        ''' </summary>
        Public Property AlRicImpAum() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_040.AlRicImpAumColumn), Me.dt760_040.AlRicImpAumColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_040.AlRicImpAumColumn), value, Me.dt760_040.AlRicImpAumColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AlRicImpAum(ByVal bolNegative As Boolean) As Long
            Get

                Return GetFieldlong(Me(Me.dt760_040.AlRicImpAumColumn), Me.dt760_040.AlRicImpAumColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same Long pattern, bound to AlRicContDimColumn.
        ''' </summary>
        Public Property AlRicContDim() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_040.AlRicContDimColumn), Me.dt760_040.AlRicContDimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_040.AlRicContDimColumn), value, Me.dt760_040.AlRicContDimColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AlRicContDim(ByVal bolNegative As Boolean) As Long
            Get

                Return GetFieldlong(Me(Me.dt760_040.AlRicContDimColumn), Me.dt760_040.AlRicContDimColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same Long pattern, bound to CosServContColumn.
        ''' </summary>
        Public Property CosServCont() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_040.CosServContColumn), Me.dt760_040.CosServContColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_040.CosServContColumn), value, Me.dt760_040.CosServContColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CosServCont(ByVal bolNegative As Boolean) As Long
            Get

                Return GetFieldlong(Me(Me.dt760_040.CosServContColumn), Me.dt760_040.CosServContColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same Long pattern, bound to CosServImpAumColumn.
        ''' </summary>
        Public Property CosServImpAum() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_040.CosServImpAumColumn), Me.dt760_040.CosServImpAumColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_040.CosServImpAumColumn), value, Me.dt760_040.CosServImpAumColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CosServImpAum(ByVal bolNegative As Boolean) As Long
            Get

                Return GetFieldlong(Me(Me.dt760_040.CosServImpAumColumn), Me.dt760_040.CosServImpAumColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same Long pattern, bound to CosServAumColumn.
        ''' </summary>
        Public Property CosServAum() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_040.CosServAumColumn), Me.dt760_040.CosServAumColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_040.CosServAumColumn), value, Me.dt760_040.CosServAumColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CosServAum(ByVal bolNegative As Boolean) As Long
            Get

                Return GetFieldlong(Me(Me.dt760_040.CosServAumColumn), Me.dt760_040.CosServAumColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same Long pattern, bound to CosServImpDimColumn.
        ''' </summary>
        Public Property CosServImpDim() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_040.CosServImpDimColumn), Me.dt760_040.CosServImpDimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_040.CosServImpDimColumn), value, Me.dt760_040.CosServImpDimColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CosServImpDim(ByVal bolNegative As Boolean) As Long
            Get

                Return GetFieldlong(Me(Me.dt760_040.CosServImpDimColumn), Me.dt760_040.CosServImpDimColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same Long pattern, bound to CosServDimColumn.
        ''' </summary>
        Public Property CosServDim() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_040.CosServDimColumn), Me.dt760_040.CosServDimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_040.CosServDimColumn), value, Me.dt760_040.CosServDimColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CosServDim(ByVal bolNegative As Boolean) As Long
            Get

                Return GetFieldlong(Me(Me.dt760_040.CosServDimColumn), Me.dt760_040.CosServDimColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Last accessor pair, bound to CostservRfRgColumn. Note the lower-case "s" in the property
        ''' and column names; callers must use that exact spelling.
        ''' </summary>
        Public Property CostservRfRg() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_040.CostservRfRgColumn), Me.dt760_040.CostservRfRgColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_040.CostservRfRgColumn), value, Me.dt760_040.CostservRfRgColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As in every overload here, only the flag passed to GetFieldlong differs from the plain
        ''' getter; the cell and the column name are the same.
        ''' </summary>
        Public ReadOnly Property CostservRfRg(ByVal bolNegative As Boolean) As Long
            Get

                Return GetFieldlong(Me(Me.dt760_040.CostservRfRgColumn), Me.dt760_040.CostservRfRgColumn.ColumnName, bolNegative)
            End Get
        End Property


    End Class

End Class
