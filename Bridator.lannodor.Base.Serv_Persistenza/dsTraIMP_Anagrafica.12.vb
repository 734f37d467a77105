Option Strict Off
Option Explicit On

Partial Public Class dsTraIMP_Anagrafica
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IMP_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Every property has the same shape: it looks up the cell by the column object and passes
        ''' that same column's ColumnName alongside it. When copying a block for a new field, change
        ''' both references together, or a value is read from one column but reported under another
        ''' column's name.
        ''' </summary>
        Public Property C_Manut() As String
            Get
                ' The raw cell value goes to the base row's GetFieldString unchanged. This
                ' property applies no default or conversion of bridator own.
                Return Me.GetFieldString(Me(dtIMP_088.C_ManutColumn), dtIMP_088.C_ManutColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter reads the current cell value first, because Me(column) is evaluated
                ' as an argument before SetField runs. On a row in the Deleted state, that read
                ' throws DeletedRowInaccessibleException, so the write never happens.
                Me.SetField(Of String)(Me(dtIMP_088.C_ManutColumn), Value, dtIMP_088.C_ManutColumn.ColumnName)
            End Set
        End Property

        Public Property C_ContrLib() As String
            Get
                ' Me(column) reads the row's default version. Between BeginEdit and EndEdit, this
                ' getter therefore returns the proposed value, not the value last accepted.
                Return Me.GetFieldString(Me(dtIMP_088.C_ContrLibColumn), dtIMP_088.C_ContrLibColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField receives both the value being replaced and the new one. Anything that
                ' depends on the old value can only happen inside SetField, because this setter
                ' keeps no copy of it.
                Me.SetField(Of String)(Me(dtIMP_088.C_ContrLibColumn), Value, dtIMP_088.C_ContrLibColumn.ColumnName)
            End Set
        End Property

        Public Property C_CompAmm() As String
            Get
                ' Indexing by the DataColumn object instead of by its name skips a name lookup. It
                ' throws ArgumentException if that column does not belong to this row's table.
                Return Me.GetFieldString(Me(dtIMP_088.C_CompAmmColumn), dtIMP_088.C_CompAmmColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Under Option Strict Off, assigning a number to this property converts it
                ' implicitly. Setting it to 12 arrives here as the string "12".
                Me.SetField(Of String)(Me(dtIMP_088.C_CompAmmColumn), Value, dtIMP_088.C_CompAmmColumn.ColumnName)
            End Set
        End Property

        Public Property C_CompAmmCorr() As String
            Get
                ' A null cell comes back from Me(column) as DBNull.Value, not Nothing. What the
                ' property then returns for it is decided by GetFieldString, not by this line.
                Return Me.GetFieldString(Me(dtIMP_088.C_CompAmmCorrColumn), dtIMP_088.C_CompAmmCorrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Nothing passed as Value is handed on unchanged. This setter does not turn it
                ' into DBNull.Value itself.
                Me.SetField(Of String)(Me(dtIMP_088.C_CompAmmCorrColumn), Value, dtIMP_088.C_CompAmmCorrColumn.ColumnName)
            End Set
        End Property

        Public Property C_ImpNoPag() As String
            Get
                ' ColumnName is read on every call rather than cached. Renaming the DataColumn at
                ' run time therefore changes the name passed here without touching this code.
                Return Me.GetFieldString(Me(dtIMP_088.C_ImpNoPagColumn), dtIMP_088.C_ImpNoPagColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIMP_088.C_ImpNoPagColumn), Value, dtIMP_088.C_ImpNoPagColumn.ColumnName)
            End Set
        End Property

        Public Property C_ImpCompFut() As String
            Get
                ' Like the setters, this getter reads the cell before anything else. On a Deleted
                ' row it throws DeletedRowInaccessibleException instead of returning a value.
                Return Me.GetFieldString(Me(dtIMP_088.C_ImpCompFutColumn), dtIMP_088.C_ImpCompFutColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIMP_088.C_ImpCompFutColumn), Value, dtIMP_088.C_ImpCompFutColumn.ColumnName)
            End Set
        End Property

        Public Property C_Quiescenza() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.C_QuiescenzaColumn), dtIMP_088.C_QuiescenzaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIMP_088.C_QuiescenzaColumn), Value, dtIMP_088.C_QuiescenzaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The property name and the column's ColumnName are separate strings. Code that looks the
        ''' field up by name must use ColumnName, which is the text passed as the last argument in
        ''' both accessors.
        ''' </summary>
        Public Property C_CompNeg() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.C_CompNegColumn), dtIMP_088.C_CompNegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIMP_088.C_CompNegColumn), Value, dtIMP_088.C_CompNegColumn.ColumnName)
            End Set
        End Property

        Public Property C_RicGen() As String
            Get
                ' Only the default row version is reachable through this property. Reading the
                ' Original value after a change needs the DataRow indexer with
                ' DataRowVersion.Original directly.
                Return Me.GetFieldString(Me(dtIMP_088.C_RicGenColumn), dtIMP_088.C_RicGenColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField is called on every assignment, even when Value equals the current
                ' contents, because this setter makes no comparison of its own first.
                Me.SetField(Of String)(Me(dtIMP_088.C_RicGenColumn), Value, dtIMP_088.C_RicGenColumn.ColumnName)
            End Set
        End Property

        Public Property C_AmmAnt() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.C_AmmAntColumn), dtIMP_088.C_AmmAntColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIMP_088.C_AmmAntColumn), Value, dtIMP_088.C_AmmAntColumn.ColumnName)
            End Set
        End Property

        Public Property C_UtPer() As String
            Get
                ' Each read goes back to the row. A change made directly through Me(column)
                ' elsewhere is therefore visible here at once.
                Return Me.GetFieldString(Me(dtIMP_088.C_UtPerColumn), dtIMP_088.C_UtPerColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIMP_088.C_UtPerColumn), Value, dtIMP_088.C_UtPerColumn.ColumnName)
            End Set
        End Property

        Public Property C_PerdFis() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.C_PerdFisColumn), dtIMP_088.C_PerdFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Value can be any length at this point. No check against the column's MaxLength
                ' happens in this setter before the call.
                Me.SetField(Of String)(Me(dtIMP_088.C_PerdFisColumn), Value, dtIMP_088.C_PerdFisColumn.ColumnName)
            End Set
        End Property

        Public Property C_RiepFin() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.C_RiepFinColumn), dtIMP_088.C_RiepFinColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIMP_088.C_RiepFinColumn), Value, dtIMP_088.C_RiepFinColumn.ColumnName)
            End Set
        End Property

        Public Property C_SocNoOp() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.C_SocNoOpColumn), dtIMP_088.C_SocNoOpColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIMP_088.C_SocNoOpColumn), Value, dtIMP_088.C_SocNoOpColumn.ColumnName)
            End Set
        End Property

        Public Property C_RivCiv() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.C_RivCivColumn), dtIMP_088.C_RivCivColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIMP_088.C_RivCivColumn), Value, dtIMP_088.C_RivCivColumn.ColumnName)
            End Set
        End Property

        Public Property C_FG() As String
            Get
                ' As in every getter of this row, the result is exactly what GetFieldString
                ' returns for this cell. The property adds nothing before or after the call.
                Return Me.GetFieldString(Me(dtIMP_088.C_FGColumn), dtIMP_088.C_FGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIMP_088.C_FGColumn), Value, dtIMP_088.C_FGColumn.ColumnName)
            End Set
        End Property

        Public Property C_IrapUni() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.C_IrapUniColumn), dtIMP_088.C_IrapUniColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIMP_088.C_IrapUniColumn), Value, dtIMP_088.C_IrapUniColumn.ColumnName)
            End Set
        End Property

        Public Property C_ACE() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.C_ACEColumn), dtIMP_088.C_ACEColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIMP_088.C_ACEColumn), Value, dtIMP_088.C_ACEColumn.ColumnName)
            End Set
        End Property

        Public Property C_AltroRS() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.C_AltroRSColumn), dtIMP_088.C_AltroRSColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIMP_088.C_AltroRSColumn), Value, dtIMP_088.C_AltroRSColumn.ColumnName)
            End Set
        End Property

        Public Property TipoStampa() As String
            Get
                ' TipoStampa uses the same String helper pair as the C_ fields. Nothing in this
                ' accessor limits it to a fixed set of values.
                Return Me.GetFieldString(Me(dtIMP_088.TipoStampaColumn), dtIMP_088.TipoStampaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIMP_088.TipoStampaColumn), Value, dtIMP_088.TipoStampaColumn.ColumnName)
            End Set
        End Property

        Public Property DisplaySt() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.DisplayStColumn), dtIMP_088.DisplayStColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIMP_088.DisplayStColumn), Value, dtIMP_088.DisplayStColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the only numeric field in the row, so it goes through GetFieldShort and
        ''' SetField(Of Short) rather than the string helpers. Under Option Strict Off an Integer
        ''' argument is narrowed implicitly. A value outside -32768 to 32767, such as 40000,
        ''' therefore fails the conversion before the setter body runs.
        ''' </summary>
        Public Property Messaggi() As Short
            Get
                ' GetFieldShort receives the raw Object cell. A DBNull or a stored value of
                ' another numeric type reaches that helper unconverted, and the Short result is
                ' whatever it returns.
                Return Me.GetFieldShort(Me(dtIMP_088.MessaggiColumn), dtIMP_088.MessaggiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The type argument must stay in step with the property type. If this property
                ' were Integer while SetField stayed (Of Short), Option Strict Off would insert an
                ' implicit narrowing instead of a compile error, and 70000 would fail only at run
                ' time.
                Me.SetField(Of Short)(Me(dtIMP_088.MessaggiColumn), Value, dtIMP_088.MessaggiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' EseguiMes goes back to the String helpers. In this row, Messaggi is the only property
        ''' that uses the Short pair.
        ''' </summary>
        Public Property EseguiMes() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.EseguiMesColumn), dtIMP_088.EseguiMesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIMP_088.EseguiMesColumn), Value, dtIMP_088.EseguiMesColumn.ColumnName)
            End Set
        End Property

        Public Property CodTabRacc_Ires() As String
            Get
                ' CodTabRacc_Ires and CodTabRacc_Irap have near-identical names and are both
                ' strings. If one block's column were pasted into the other, values would be
                ' swapped with no type error to reveal it.
                Return Me.GetFieldString(Me(dtIMP_088.CodTabRacc_IresColumn), dtIMP_088.CodTabRacc_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIMP_088.CodTabRacc_IresColumn), Value, dtIMP_088.CodTabRacc_IresColumn.ColumnName)
            End Set
        End Property

        Public Property CodTabRacc_Irap() As String
            Get
                ' This block must reference only CodTabRacc_IrapColumn in all three places. Mixing
                ' in the Ires column would read one cell and name another.
                Return Me.GetFieldString(Me(dtIMP_088.CodTabRacc_IrapColumn), dtIMP_088.CodTabRacc_IrapColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIMP_088.CodTabRacc_IrapColumn), Value, dtIMP_088.CodTabRacc_IrapColumn.ColumnName)
            End Set
        End Property

        Public Property BlackOut() As String
            Get
                ' BlackOut is stored and returned as a String. Any flag-like meaning is not
                ' enforced here, so every string value passes through unchanged.
                Return Me.GetFieldString(Me(dtIMP_088.BlackOutColumn), dtIMP_088.BlackOutColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIMP_088.BlackOutColumn), Value, dtIMP_088.BlackOutColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ExpSc1NYes() As String
            Get
                ' The column accessor name ChkLst_ExpSc1NYesColumn must match character for
                ' character in both references. It is the longest name in the row and the easiest
                ' to mistype when copied.
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_ExpSc1NYesColumn), dtIMP_088.ChkLst_ExpSc1NYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' This is the last property of the row in this block. Any new column added after
                ' it should repeat the same column object in the indexer and in the ColumnName
                ' argument.
                Me.SetField(Of String)(Me(dtIMP_088.ChkLst_ExpSc1NYesColumn), Value, dtIMP_088.ChkLst_ExpSc1NYesColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
