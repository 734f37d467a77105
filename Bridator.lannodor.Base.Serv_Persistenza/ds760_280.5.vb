Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_280
Inherits DataSetBase

    Partial Public Class _760_280Row
    Inherits DataRowBase

        ''' <summary>
        ''' Long column backed by the DataRowBase helpers. The row itself does no conversion, range
        ''' check or null test, so those rules sit entirely in GetFieldLong and SetField, and the
        ''' same holds for every column below.
        ''' </summary>
        Public Property ErogLibDaContab() As Long
            Get
                ' The parameterless getter passes False as the negative switch, so
                ' ErogLibDaContab() returns the same as ErogLibDaContab(False). Me(column) yields
                ' DBNull.Value for a null cell, and turning that into a Long is left to
                ' GetFieldLong.
                Return GetFieldLong(Me(dt760_280.ErogLibDaContabColumn), dt760_280.ErogLibDaContabColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The current cell value from Me(column) goes to SetField together with the new
                ' value and the column name. If SetField declares that first parameter ByRef,
                ' Visual Basic copies the result back into the row through the default indexer
                ' after the call. Writes take no negative switch.
                SetField(Me(dt760_280.ErogLibDaContabColumn), Value, dt760_280.ErogLibDaContabColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic tells this read-only overload apart from the settable property by bridator
        ''' Boolean argument, so writes always go through the parameterless form. The flag is passed
        ''' unchanged to GetFieldLong, which decides how negative amounts come back.
        ''' </summary>
        Public ReadOnly Property ErogLibDaContab(ByVal bolNegative As Boolean) As Long
            Get
                ' For a cell holding 1200, ErogLibDaContab(False) follows exactly the same path as
                ' the plain getter. ErogLibDaContab(True) reads the same cell, and only what
                ' GetFieldLong does with the switch turned on can make its result differ.
                Return GetFieldLong(Me(dt760_280.ErogLibDaContabColumn), dt760_280.ErogLibDaContabColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair as ErogLibDaContab. The plain getter fixes the switch at False, and the
        ''' overload below forwards the caller's flag. A change to how one column is read has to be
        ''' made in both getters.
        ''' </summary>
        Public Property ErogLibInded() As Long
            Get
                ' The cell and the name both come from the one column object, so if the table's
                ' column is renamed, the name passed here follows without any edit to this line.
                Return GetFieldLong(Me(dt760_280.ErogLibIndedColumn), dt760_280.ErogLibIndedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter changes only its own cell. Nothing here touches ErogLibDaContab or
                ' ErogLibDed, so writing one of these amounts never adjusts the others.
                SetField(Me(dt760_280.ErogLibIndedColumn), Value, dt760_280.ErogLibIndedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload has a parameter and no setter, so an assignment such as
        ''' row.ErogLibInded(True) = 5 does not compile. Writes must use the plain form,
        ''' row.ErogLibInded = 5.
        ''' </summary>
        Public ReadOnly Property ErogLibInded(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_280.ErogLibIndedColumn), dt760_280.ErogLibIndedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLibDed() As Long
            Get
                ' The row is indexed by the column object rather than a name string. Because of
                ' that, a typo in a column name cannot occur here, and the only link to the table
                ' is dt760_280.
                Return GetFieldLong(Me(dt760_280.ErogLibDedColumn), dt760_280.ErogLibDedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_280.ErogLibDedColumn), Value, dt760_280.ErogLibDedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as ErogLibInded(bolNegative). The two getters for this column stay
        ''' separate, so a change to one does not reach the other.
        ''' </summary>
        Public ReadOnly Property ErogLibDed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_280.ErogLibDedColumn), dt760_280.ErogLibDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Flag column read through GetFieldShort, which takes no negative switch, so this column
        ''' has no Boolean overload.
        ''' </summary>
        Public Property IntPass_Ind_Flag() As Short
            Get
                ' Only the cell and its name reach GetFieldShort. How a null flag cell reads back
                ' is decided there, and no call here passes any extra switch.
                Return GetFieldShort(Me(dt760_280.IntPass_Ind_FlagColumn), dt760_280.IntPass_Ind_FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Value is typed Short, so anything assigned through this property already fits
                ' -32768 to 32767 before SetField is reached. That range is narrower than the Long
                ' columns around it.
                SetField(Me(dt760_280.IntPass_Ind_FlagColumn), Value, dt760_280.IntPass_Ind_FlagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Stored independently of BeniDistrTot. Changing this amount does not recompute or check
        ''' the total column, so the two can disagree unless callers set both.
        ''' </summary>
        Public Property BeniDistrAggio() As Long
            Get
                Return GetFieldLong(Me(dt760_280.BeniDistrAggioColumn), dt760_280.BeniDistrAggioColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_280.BeniDistrAggioColumn), Value, dt760_280.BeniDistrAggioColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BeniDistrAggio(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_280.BeniDistrAggioColumn), dt760_280.BeniDistrAggioColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' No code in this row derives BeniDistrTot from BeniDistrAggio or any other column. The
        ''' value is whatever was last written through the setter or loaded into the cell.
        ''' </summary>
        Public Property BeniDistrTot() As Long
            Get
                Return GetFieldLong(Me(dt760_280.BeniDistrTotColumn), dt760_280.BeniDistrTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_280.BeniDistrTotColumn), Value, dt760_280.BeniDistrTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BeniDistrTot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_280.BeniDistrTotColumn), dt760_280.BeniDistrTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Plain getter with the switch fixed at False. A caller that wants the other behaviour has
        ''' to pick the overload that takes a Boolean.
        ''' </summary>
        Public Property Maggiorazioni() As Long
            Get
                Return GetFieldLong(Me(dt760_280.MaggiorazioniColumn), dt760_280.MaggiorazioniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_280.MaggiorazioniColumn), Value, dt760_280.MaggiorazioniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Maggiorazioni(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_280.MaggiorazioniColumn), dt760_280.MaggiorazioniColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Trasferimenti follows the common Long pattern: one settable property with the switch
        ''' fixed at False, plus a read-only overload that forwards the caller's switch.
        ''' </summary>
        Public Property Trasferimenti() As Long
            Get
                Return GetFieldLong(Me(dt760_280.TrasferimentiColumn), dt760_280.TrasferimentiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_280.TrasferimentiColumn), Value, dt760_280.TrasferimentiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Trasferimenti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_280.TrasferimentiColumn), dt760_280.TrasferimentiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reading this column with the parameterless getter always passes False, whatever sign the
        ''' stored amount has. Only MinusvalenzeF23(True) hands GetFieldLong the other setting.
        ''' </summary>
        Public Property MinusvalenzeF23() As Long
            Get
                Return GetFieldLong(Me(dt760_280.MinusvalenzeF23Column), dt760_280.MinusvalenzeF23Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_280.MinusvalenzeF23Column), Value, dt760_280.MinusvalenzeF23Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property MinusvalenzeF23(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_280.MinusvalenzeF23Column), dt760_280.MinusvalenzeF23Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Independent Long cell. Writing it leaves every other column of the row as it was.
        ''' </summary>
        Public Property AccTFRFondi() As Long
            Get
                Return GetFieldLong(Me(dt760_280.AccTFRFondiColumn), dt760_280.AccTFRFondiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_280.AccTFRFondiColumn), Value, dt760_280.AccTFRFondiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AccTFRFondi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_280.AccTFRFondiColumn), dt760_280.AccTFRFondiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Text column read through GetFieldString, which also takes no negative switch. What a
        ''' null cell returns is decided by GetFieldString.
        ''' </summary>
        Public Property EsenteIva() As String
            Get
                Return GetFieldString(Me(dt760_280.EsenteIvaColumn), dt760_280.EsenteIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' A String Value may be Nothing. What ends up in the cell in that case is up to
                ' SetField, since the setter forwards it unchanged.
                SetField(Me(dt760_280.EsenteIvaColumn), Value, dt760_280.EsenteIvaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VolAff is read and written exactly like the other Long amounts, and no rule here links
        ''' it to AltreOp or the Iva columns.
        ''' </summary>
        Public Property VolAff() As Long
            Get
                Return GetFieldLong(Me(dt760_280.VolAffColumn), dt760_280.VolAffColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_280.VolAffColumn), Value, dt760_280.VolAffColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VolAff(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_280.VolAffColumn), dt760_280.VolAffColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same getter pair as VolAff. A value written here affects no other property of the row.
        ''' </summary>
        Public Property AltreOp() As Long
            Get
                Return GetFieldLong(Me(dt760_280.AltreOpColumn), dt760_280.AltreOpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_280.AltreOpColumn), Value, dt760_280.AltreOpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltreOp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_280.AltreOpColumn), dt760_280.AltreOpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter stores the amount without comparing it to IvaDiCuiAnniPrec or
        ''' IvaDiCuiAnnoCorr. Any relation between these three columns is not enforced in this row.
        ''' </summary>
        Public Property Iva() As Long
            Get
                Return GetFieldLong(Me(dt760_280.IvaColumn), dt760_280.IvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_280.IvaColumn), Value, dt760_280.IvaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative unchanged. With a cell of 500, Iva(False) equals Iva(), and
        ''' Iva(True) returns whatever GetFieldLong gives for 500 with the switch on.
        ''' </summary>
        Public ReadOnly Property Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_280.IvaColumn), dt760_280.IvaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Separate cell from Iva and IvaDiCuiAnnoCorr. Setting it to 300 while Iva holds 200 is
        ''' accepted here without complaint.
        ''' </summary>
        Public Property IvaDiCuiAnniPrec() As Long
            Get
                Return GetFieldLong(Me(dt760_280.IvaDiCuiAnniPrecColumn), dt760_280.IvaDiCuiAnniPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_280.IvaDiCuiAnniPrecColumn), Value, dt760_280.IvaDiCuiAnniPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IvaDiCuiAnniPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_280.IvaDiCuiAnniPrecColumn), dt760_280.IvaDiCuiAnniPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read and written on its own column only. It pairs with IvaDiCuiAnniPrec by name alone,
        ''' since no code ties the two together.
        ''' </summary>
        Public Property IvaDiCuiAnnoCorr() As Long
            Get
                Return GetFieldLong(Me(dt760_280.IvaDiCuiAnnoCorrColumn), dt760_280.IvaDiCuiAnnoCorrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_280.IvaDiCuiAnnoCorrColumn), Value, dt760_280.IvaDiCuiAnnoCorrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IvaDiCuiAnnoCorr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_280.IvaDiCuiAnnoCorrColumn), dt760_280.IvaDiCuiAnnoCorrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Standard Long column with a switch-taking overload. As with every getter here, a null
        ''' cell reaches GetFieldLong as DBNull.Value.
        ''' </summary>
        Public Property IvaIntrattenimento() As Long
            Get
                Return GetFieldLong(Me(dt760_280.IvaIntrattenimentoColumn), dt760_280.IvaIntrattenimentoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_280.IvaIntrattenimentoColumn), Value, dt760_280.IvaIntrattenimentoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IvaIntrattenimento(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_280.IvaIntrattenimentoColumn), dt760_280.IvaIntrattenimentoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as IvaIntrattenimento. Both getters of this pair must be changed together
        ''' if the read rule for this column changes.
        ''' </summary>
        Public Property AltraIva() As Long
            Get
                Return GetFieldLong(Me(dt760_280.AltraIvaColumn), dt760_280.AltraIvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_280.AltraIvaColumn), Value, dt760_280.AltraIvaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltraIva(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_280.AltraIvaColumn), dt760_280.AltraIvaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F32_StudiB still has the Boolean overload below, unlike F35_StudiC at the end of the
        ''' class.
        ''' </summary>
        Public Property F32_StudiB() As Long
            Get
                Return GetFieldLong(Me(dt760_280.F32_StudiBColumn), dt760_280.F32_StudiBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_280.F32_StudiBColumn), Value, dt760_280.F32_StudiBColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only, so writes to this column go only through F32_StudiB() = value.
        ''' </summary>
        Public ReadOnly Property F32_StudiB(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_280.F32_StudiBColumn), dt760_280.F32_StudiBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike the other Long columns, F35_StudiC has no overload taking bolNegative, so reading
        ''' this column always passes False to GetFieldLong.
        ''' </summary>
        Public Property F35_StudiC() As Long
            Get
                Return GetFieldLong(Me(dt760_280.F35_StudiCColumn), dt760_280.F35_StudiCColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes work like every other Long column. Only the read side lacks a
                ' switch-taking overload.
                SetField(Me(dt760_280.F35_StudiCColumn), Value, dt760_280.F35_StudiCColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
