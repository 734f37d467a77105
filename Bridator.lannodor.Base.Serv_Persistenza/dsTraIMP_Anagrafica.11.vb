Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Anagrafica
    Inherits DataSetBase

#Region " Class _IMP_088Row "

    Partial Public Class _IMP_088Row
        Inherits DataRowBase

        ''' <summary>
        ''' Every property in this class follows the same shape and exposes bridator column as String. A
        ''' new field needs a matching column property on _IMP_088DataTable, used in all four places
        ''' of the block. A column mixed up in one spot would read one field and write another.
        ''' </summary>
        Public Property R_SoprAtt() As String
            Get
                ' Me(column) hands the helper the raw cell value. When the column holds no data,
                ' that value is DBNull.Value rather than Nothing. The column name is taken from
                ' ColumnName at call time, so it follows the name the table currently gives the
                ' column.
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_SoprAttColumn), Me.dtIMP_088.R_SoprAttColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The indexer argument is evaluated before SetField runs. On a row in the Deleted
                ' state this setter therefore throws DeletedRowInaccessibleException, just as the
                ' getter does, and nothing is written.
                Me.SetField(Me(Me.dtIMP_088.R_SoprAttColumn), Value, Me.dtIMP_088.R_SoprAttColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' R_SpeEs, R_SpeStu and R_SoprAtt each have a C_ namesake further down. Each pair reads
        ''' and writes two separate columns, so assigning one never changes the other.
        ''' </summary>
        Public Property R_SpeEs() As String
            Get
                ' The indexer takes the DataColumn object, not a name or ordinal. If that column
                ' object belongs to a table other than this row's own, ADO.NET throws
                ' ArgumentException instead of returning a value.
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_SpeEsColumn), Me.dtIMP_088.R_SpeEsColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Me(...) reads the cell before the write, so SetField receives the value
                ' currently held as well as the incoming Value, in that argument order. Swapping
                ' them would hand the new value in as the old one.
                Me.SetField(Me(Me.dtIMP_088.R_SpeEsColumn), Value, Me.dtIMP_088.R_SpeEsColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every property here, the type is String whatever DataType the column has. Nothing
        ''' in this block parses or formats, so any conversion lies inside GetFieldString and
        ''' SetField.
        ''' </summary>
        Public Property R_SpeStu() As String
            Get
                ' Without a version argument the indexer returns the Proposed value while the row
                ' is inside BeginEdit and the Current value otherwise, so this getter shows edits
                ' that are not yet committed.
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_SpeStuColumn), Me.dtIMP_088.R_SpeStuColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Value is forwarded untouched. An assignment of Nothing reaches SetField as
                ' Nothing, and whether it is stored as DBNull.Value is decided there.
                Me.SetField(Me(Me.dtIMP_088.R_SpeStuColumn), Value, Me.dtIMP_088.R_SpeStuColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' For example, after BeginEdit, assigning R_Manut and reading it back yields the proposed
        ''' value at once. CancelEdit then makes the getter return the earlier cell value again,
        ''' while EndEdit keeps the new one as Current.
        ''' </summary>
        Public Property R_Manut() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_ManutColumn), Me.dtIMP_088.R_ManutColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.R_ManutColumn), Value, Me.dtIMP_088.R_ManutColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This getter, like every other one here, never reads the Original version. To compare
        ''' with the value as loaded or last accepted, call Me(column, DataRowVersion.Original)
        ''' directly.
        ''' </summary>
        Public Property R_ContrLib() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_ContrLibColumn), Me.dtIMP_088.R_ContrLibColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.R_ContrLibColumn), Value, Me.dtIMP_088.R_ContrLibColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Arguments are evaluated left to right. If dtIMP_088 is Nothing, the
        ''' NullReferenceException is raised while the column is fetched, before GetFieldString is
        ''' reached.
        ''' </summary>
        Public Property R_CompAmm() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_CompAmmColumn), Me.dtIMP_088.R_CompAmmColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.R_CompAmmColumn), Value, Me.dtIMP_088.R_CompAmmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' R_CompAmmCorr and R_CompAmm share a prefix but map to distinct column properties. A
        ''' block copied from one to the other has to change both the indexer argument and the
        ''' ColumnName source.
        ''' </summary>
        Public Property R_CompAmmCorr() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_CompAmmCorrColumn), Me.dtIMP_088.R_CompAmmCorrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.R_CompAmmCorrColumn), Value, Me.dtIMP_088.R_CompAmmCorrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The column property is fetched twice per access. GetFieldString gets the cell from the
        ''' first fetch and the name from the second, so both must point at the same column or the
        ''' value is reported under the wrong name.
        ''' </summary>
        Public Property R_ImpNoPag() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_ImpNoPagColumn), Me.dtIMP_088.R_ImpNoPagColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.R_ImpNoPagColumn), Value, Me.dtIMP_088.R_ImpNoPagColumn.ColumnName)
            End Set
        End Property

        Public Property R_ImpCompFut() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_ImpCompFutColumn), Me.dtIMP_088.R_ImpCompFutColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.R_ImpCompFutColumn), Value, Me.dtIMP_088.R_ImpCompFutColumn.ColumnName)
            End Set
        End Property

        Public Property R_Quiescenza() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_QuiescenzaColumn), Me.dtIMP_088.R_QuiescenzaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.R_QuiescenzaColumn), Value, Me.dtIMP_088.R_QuiescenzaColumn.ColumnName)
            End Set
        End Property

        Public Property R_CompNeg() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_CompNegColumn), Me.dtIMP_088.R_CompNegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.R_CompNegColumn), Value, Me.dtIMP_088.R_CompNegColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each property call is independent, so reading several fields of one row gives no
        ''' snapshot. A write made between two reads, through this or any other property, shows up
        ''' in the later read.
        ''' </summary>
        Public Property R_RicGen() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_RicGenColumn), Me.dtIMP_088.R_RicGenColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.R_RicGenColumn), Value, Me.dtIMP_088.R_RicGenColumn.ColumnName)
            End Set
        End Property

        Public Property R_AmmAnt() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_AmmAntColumn), Me.dtIMP_088.R_AmmAntColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.R_AmmAntColumn), Value, Me.dtIMP_088.R_AmmAntColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' No locking is done here. Concurrent writes to the same row or table need outside
        ''' synchronization, since DataRow and DataTable only support concurrent reads.
        ''' </summary>
        Public Property R_UtPer() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_UtPerColumn), Me.dtIMP_088.R_UtPerColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.R_UtPerColumn), Value, Me.dtIMP_088.R_UtPerColumn.ColumnName)
            End Set
        End Property

        Public Property R_PerdFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_PerdFisColumn), Me.dtIMP_088.R_PerdFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.R_PerdFisColumn), Value, Me.dtIMP_088.R_PerdFisColumn.ColumnName)
            End Set
        End Property

        Public Property R_RiepFin() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_RiepFinColumn), Me.dtIMP_088.R_RiepFinColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.R_RiepFinColumn), Value, Me.dtIMP_088.R_RiepFinColumn.ColumnName)
            End Set
        End Property

        Public Property R_SocNoOp() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_SocNoOpColumn), Me.dtIMP_088.R_SocNoOpColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.R_SocNoOpColumn), Value, Me.dtIMP_088.R_SocNoOpColumn.ColumnName)
            End Set
        End Property

        Public Property R_RivCiv() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_RivCivColumn), Me.dtIMP_088.R_RivCivColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.R_RivCivColumn), Value, Me.dtIMP_088.R_RivCivColumn.ColumnName)
            End Set
        End Property

        Public Property R_FG() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_FGColumn), Me.dtIMP_088.R_FGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.R_FGColumn), Value, Me.dtIMP_088.R_FGColumn.ColumnName)
            End Set
        End Property

        Public Property R_IrapUni() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_IrapUniColumn), Me.dtIMP_088.R_IrapUniColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.R_IrapUniColumn), Value, Me.dtIMP_088.R_IrapUniColumn.ColumnName)
            End Set
        End Property

        Public Property R_ACE() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_ACEColumn), Me.dtIMP_088.R_ACEColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.R_ACEColumn), Value, Me.dtIMP_088.R_ACEColumn.ColumnName)
            End Set
        End Property

        Public Property R_AltroRS() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_AltroRSColumn), Me.dtIMP_088.R_AltroRSColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.R_AltroRSColumn), Value, Me.dtIMP_088.R_AltroRSColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The C_ block starts here. Each C_ property names bridator own column, distinct from any R_
        ''' column with a similar suffix.
        ''' </summary>
        Public Property C_PlusPatr() As String
            Get
                ' C_PlusPatr and C_LeaseBack have no R_ namesake in this class, so the C_ group is
                ' not a one-to-one mirror of the R_ group.
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_PlusPatrColumn), Me.dtIMP_088.C_PlusPatrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.C_PlusPatrColumn), Value, Me.dtIMP_088.C_PlusPatrColumn.ColumnName)
            End Set
        End Property

        Public Property C_LeaseBack() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_LeaseBackColumn), Me.dtIMP_088.C_LeaseBackColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.C_LeaseBackColumn), Value, Me.dtIMP_088.C_LeaseBackColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' C_SoprAtt and R_SoprAtt go through different column properties of the table. When
        ''' copying a block between the R_ and C_ groups, every column reference must be switched to
        ''' the other group's column.
        ''' </summary>
        Public Property C_SoprAtt() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_SoprAttColumn), Me.dtIMP_088.C_SoprAttColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.C_SoprAttColumn), Value, Me.dtIMP_088.C_SoprAttColumn.ColumnName)
            End Set
        End Property

        Public Property C_SpeEs() As String
            Get
                ' C_SpeEs reads C_SpeEsColumn, not R_SpeEsColumn, so a value written through
                ' R_SpeEs is not visible through this getter.
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_SpeEsColumn), Me.dtIMP_088.C_SpeEsColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.C_SpeEsColumn), Value, Me.dtIMP_088.C_SpeEsColumn.ColumnName)
            End Set
        End Property

        Public Property C_SpeStu() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_SpeStuColumn), Me.dtIMP_088.C_SpeStuColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Neither accessor in this class catches anything. An exception raised by the
                ' indexer or inside SetField therefore reaches the caller unchanged, and the
                ' assignment is not retried.
                Me.SetField(Me(Me.dtIMP_088.C_SpeStuColumn), Value, Me.dtIMP_088.C_SpeStuColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region

End Class
