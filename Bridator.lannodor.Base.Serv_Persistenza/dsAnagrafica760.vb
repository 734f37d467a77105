' Defines a typed table and typed row for the 760_001 data inside the dsAnagrafica760 data set,
' built on the framework's DataSetBase, DataTableBase and DataRowBase. The table exposes each
' column through a read-only property, offers a typed indexer, and adds, removes, enumerates and
' finds rows by a two-part key. Row creation goes from New_760_001Row through NewRow into the
' NewRowFromBuilder override, whose constructor caches the owning table in dt760_001. Each row
' property then uses that cached table's column objects both to index the row and to pass the
' column name to the base get and set helpers. The SocEnte setter is the one property that checks
' its input, accepting only 0 or 1.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica760
    Inherits DataSetBase

    Partial Public Class _760_001DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region " Properties "
        ''' <summary>
        ''' Each column accessor returns the DataColumn held in its matching dc field. Rows and
        ''' callers use these objects, not column names, to index row values, so the fields must
        ''' point at this table's own columns.
        ''' </summary>
        Public ReadOnly Property E_OldZColumn() As DataColumn
            Get
                Return dcE_OldZ
            End Get
        End Property
        Public ReadOnly Property E_OldProOneriColumn() As DataColumn
            Get
                Return dcE_OldProOneri
            End Get
        End Property
        Public ReadOnly Property E_OldTColumn() As DataColumn
            Get
                Return dcE_OldT
            End Get
        End Property
        Public ReadOnly Property E_OldUColumn() As DataColumn
            Get
                Return dcE_OldU
            End Get
        End Property
        Public ReadOnly Property E_OldWColumn() As DataColumn
            Get
                Return dcE_OldW
            End Get
        End Property
        Public ReadOnly Property E_OldACColumn() As DataColumn
            Get
                Return dcE_OldAC
            End Get
        End Property
        Public ReadOnly Property E_OldFCColumn() As DataColumn
            Get
                Return dcE_OldFC
            End Get
        End Property
        Public ReadOnly Property E_OldECColumn() As DataColumn
            Get
                Return dcE_OldEC
            End Get
        End Property
        Public ReadOnly Property E_OldCEColumn() As DataColumn
            Get
                Return dcE_OldCE
            End Get
        End Property
        Public ReadOnly Property E_OldCompColumn() As DataColumn
            Get
                Return dcE_OldComp
            End Get
        End Property
        Public ReadOnly Property E_OldSocNoOpColumn() As DataColumn
            Get
                Return dcE_OldSocNoOp
            End Get
        End Property
        ''' <summary>
        ''' The Int accessors come in three parallel sets: no suffix, _CNM and _IRAP. Each set holds
        ''' the same five values (fiscal code, surname, name, signature, title), so a change to one
        ''' set usually means the same change in the other two.
        ''' </summary>
        Public ReadOnly Property CodFisIntColumn() As DataColumn
            Get
                Return dcCodFisInt
            End Get
        End Property
        Public ReadOnly Property CognomeIntColumn() As DataColumn
            Get
                Return dcCognomeInt
            End Get
        End Property
        Public ReadOnly Property NomeIntColumn() As DataColumn
            Get
                Return dcNomeInt
            End Get
        End Property
        Public ReadOnly Property FirmaIntColumn() As DataColumn
            Get
                Return dcFirmaInt
            End Get
        End Property
        Public ReadOnly Property TitoloIntColumn() As DataColumn
            Get
                Return dcTitoloInt
            End Get
        End Property
        Public ReadOnly Property CodFisInt_CNMColumn() As DataColumn
            Get
                Return dcCodFisInt_CNM
            End Get
        End Property
        Public ReadOnly Property CognomeInt_CNMColumn() As DataColumn
            Get
                Return dcCognomeInt_CNM
            End Get
        End Property
        Public ReadOnly Property NomeInt_CNMColumn() As DataColumn
            Get
                Return dcNomeInt_CNM
            End Get
        End Property
        Public ReadOnly Property FirmaInt_CNMColumn() As DataColumn
            Get
                Return dcFirmaInt_CNM
            End Get
        End Property
        Public ReadOnly Property TitoloInt_CNMColumn() As DataColumn
            Get
                Return dcTitoloInt_CNM
            End Get
        End Property
        Public ReadOnly Property CodFisInt_IRAPColumn() As DataColumn
            Get
                Return dcCodFisInt_IRAP
            End Get
        End Property
        Public ReadOnly Property CognomeInt_IRAPColumn() As DataColumn
            Get
                Return dcCognomeInt_IRAP
            End Get
        End Property
        Public ReadOnly Property NomeInt_IRAPColumn() As DataColumn
            Get
                Return dcNomeInt_IRAP
            End Get
        End Property
        Public ReadOnly Property FirmaInt_IRAPColumn() As DataColumn
            Get
                Return dcFirmaInt_IRAP
            End Get
        End Property
        Public ReadOnly Property TitoloInt_IRAPColumn() As DataColumn
            Get
                Return dcTitoloInt_IRAP
            End Get
        End Property
        ''' <summary>
        ''' The E_Old and S_Old accessors pair up on several suffixes, such as TR, Acconti, OP, DI,
        ''' VO and DirCam. Keep each pair in step when columns are added or renamed.
        ''' </summary>
        Public ReadOnly Property E_OldTRColumn() As DataColumn
            Get
                Return dcE_OldTR
            End Get
        End Property
        Public ReadOnly Property E_OldAccontiColumn() As DataColumn
            Get
                Return dcE_OldAcconti
            End Get
        End Property
        Public ReadOnly Property S_OldTRColumn() As DataColumn
            Get
                Return dcS_OldTR
            End Get
        End Property
        Public ReadOnly Property S_OldAccontiColumn() As DataColumn
            Get
                Return dcS_OldAcconti
            End Get
        End Property
        ''' <summary>
        ''' Plain column getter with no conversion or check. The value type comes from the column's
        ''' definition, not from this property.
        ''' </summary>
        Public ReadOnly Property ModVersEPColumn() As DataColumn
            Get
                Return dcModVersEP
            End Get
        End Property
        Public ReadOnly Property VarLegColumn() As DataColumn
            Get
                Return dcVarLeg
            End Get
        End Property
        Public ReadOnly Property VarFisColumn() As DataColumn
            Get
                Return dcVarFis
            End Get
        End Property
        Public ReadOnly Property S_OldI_2Column() As DataColumn
            Get
                Return dcS_OldI_2
            End Get
        End Property
        Public ReadOnly Property S_OldO_2Column() As DataColumn
            Get
                Return dcS_OldO_2
            End Get
        End Property
        Public ReadOnly Property S_OldV_2Column() As DataColumn
            Get
                Return dcS_OldV_2
            End Get
        End Property
        Public ReadOnly Property S_OldOPColumn() As DataColumn
            Get
                Return dcS_OldOP
            End Get
        End Property
        Public ReadOnly Property S_OldHColumn() As DataColumn
            Get
                Return dcS_OldH
            End Get
        End Property
        Public ReadOnly Property S_OldLColumn() As DataColumn
            Get
                Return dcS_OldL
            End Get
        End Property
        Public ReadOnly Property S_OldTColumn() As DataColumn
            Get
                Return dcS_OldT
            End Get
        End Property
        Public ReadOnly Property S_OldRSColumn() As DataColumn
            Get
                Return dcS_OldRS
            End Get
        End Property
        Public ReadOnly Property S_OldVOColumn() As DataColumn
            Get
                Return dcS_OldVO
            End Get
        End Property
        Public ReadOnly Property S_OldDIColumn() As DataColumn
            Get
                Return dcS_OldDI
            End Get
        End Property
        Public ReadOnly Property AddIRESColumn() As DataColumn
            Get
                Return dcAddIRES
            End Get
        End Property
        Public ReadOnly Property ImpresaSocialeColumn() As DataColumn
            Get
                Return dcImpresaSociale
            End Get
        End Property
        Public ReadOnly Property S_OldDirCamColumn() As DataColumn
            Get
                Return dcS_OldDirCam
            End Get
        End Property
        Public ReadOnly Property E_OldDirCamColumn() As DataColumn
            Get
                Return dcE_OldDirCam
            End Get
        End Property
        Public ReadOnly Property E_OldOPColumn() As DataColumn
            Get
                Return dcE_OldOP
            End Get
        End Property
        Public ReadOnly Property E_OldDIColumn() As DataColumn
            Get
                Return dcE_OldDI
            End Get
        End Property
        Public ReadOnly Property E_OldVOColumn() As DataColumn
            Get
                Return dcE_OldVO
            End Get
        End Property
        ''' <summary>
        ''' Like every accessor here, this exposes only the column object. Reading or writing the
        ''' value goes through a row's indexer with this column.
        ''' </summary>
        Public ReadOnly Property CodCafCassFiscColumn() As DataColumn
            Get
                Return dcCodCafCassFisc
            End Get
        End Property
        ''' <summary>
        ''' The three StatoOTPImpTel accessors share a prefix and differ only by Redd, Irap or CNM.
        ''' </summary>
        Public ReadOnly Property StatoOTPImpTelReddColumn() As DataColumn
            Get
                Return dcStatoOTPImpTelRedd
            End Get
        End Property
        Public ReadOnly Property StatoOTPImpTelIrapColumn() As DataColumn
            Get
                Return dcStatoOTPImpTelIrap
            End Get
        End Property
        Public ReadOnly Property StatoOTPImpTelCNMColumn() As DataColumn
            Get
                Return dcStatoOTPImpTelCNM
            End Get
        End Property
        ''' <summary>
        ''' Sys_NumArc is the second part of the key that FindByKey searches on.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property
        ''' <summary>
        ''' Returns the column only. Nothing in this table assigns or reads Sys_Identity values.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property


        ''' <summary>
        ''' Counts every row in the Rows collection, including rows still there in the Deleted
        ''' state. An empty table returns 0.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' A typed indexer over Rows. An index outside 0 to Count - 1 throws from the Rows
        ''' collection. The cast holds because every row this table builds comes from
        ''' NewRowFromBuilder.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_001Row
            Get
                Return CType(Rows(index), _760_001Row)
            End Get
        End Property

#End Region

#Region " Methods "



        ''' <summary>
        ''' DataTable.Clone copies the schema but no rows, and creates an instance of the same
        ''' runtime type. That is why the cast to _760_001DataTable succeeds.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_001DataTable = CType(MyBase.Clone, _760_001DataTable)
            ' InitVars runs on the copy after bridator columns exist, so that bridator column fields are
            ' prepared for the copy itself.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow calls the NewRowFromBuilder override, so the result is already a _760_001Row. It
        ''' stays detached, with no RowState in the table, until it is passed to Add_760_001Row.
        ''' </summary>
        Public Function New_760_001Row() As _760_001Row
            Return CType(NewRow, _760_001Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted. A
        ''' data adapter update therefore sees no deletion for it. Passing a row from another table
        ''' throws.
        ''' </summary>
        Public Sub Remove_760_001Row(ByVal row As _760_001Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Rows.Add attaches a detached row. It throws if the row already belongs to a table or
        ''' breaks a constraint, such as a duplicate key when a primary key is set.
        ''' </summary>
        Public Sub Add_760_001Row(ByVal row As _760_001Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the Rows collection directly, so a For Each over the table yields the same
        ''' rows as the indexer, typed as Object.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' This override is what makes NewRow, and any row the base class builds, produce
        ''' _760_001Row instead of a plain DataRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_001Row(builder)
        End Function

        ''' <summary>
        ''' DataTable uses this type when it builds row arrays. Arrays returned by members such as
        ''' Select can then be cast to _760_001Row().
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_001Row)
        End Function

        ''' <summary>
        ''' Rows.Find needs the table's PrimaryKey to be set. The array order must match the key
        ''' column order, here KeyDic then Sys_NumArc. Example: FindByKey("A1", "01") looks for the
        ''' row whose key columns hold "A1" and "01", and returns Nothing when no row matches. With
        ''' no primary key set, Find throws MissingPrimaryKeyException.
        ''' </summary>
        Public Function FindByKey(ByVal KeyDic As String, ByVal Sys_NumArc As String) As _760_001Row
            Return CType(Rows.Find(New Object() {KeyDic, Sys_NumArc}), _760_001Row)
        End Function


#End Region

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_001Row
        Inherits DataRowBase

        ''' <summary>
        ''' Friend scope keeps row creation inside this assembly. In practice rows arrive through
        ''' NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The builder has already tied the row to bridator table here. The cast throws if the
            ' table is not a _760_001DataTable.
            dt760_001 = CType(Me.Table, _760_001DataTable)
        End Sub

#Region " Properties "
        ''' <summary>
        ''' Each getter passes the current cell value and the column name to the base helper, and
        ''' each setter passes the new value, the column's cell and the name to SetField. All field
        ''' access goes through those helpers rather than writing the row indexer directly.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_001.FLAGColumn), dt760_001.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.FLAGColumn), Value, dt760_001.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_001.DatVarColumn), dt760_001.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.DatVarColumn), Value, dt760_001.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_001.OraVarColumn), dt760_001.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.OraVarColumn), Value, dt760_001.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_001.FlagEditColumn), dt760_001.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.FlagEditColumn), Value, dt760_001.FlagEditColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' KeyDic is the first part of the key that FindByKey searches on. Changing it on an
        ''' attached row changes the key that Find matches against.
        ''' </summary>
        Public Property KeyDic() As String
            Get
                Return GetFieldString(Me(dt760_001.KeyDicColumn), dt760_001.KeyDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.KeyDicColumn), Value, dt760_001.KeyDicColumn.ColumnName)
            End Set
        End Property
        Public Property KeyRagSoc() As String
            Get
                Return GetFieldString(Me(dt760_001.KeyRagSocColumn), dt760_001.KeyRagSocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.KeyRagSocColumn), Value, dt760_001.KeyRagSocColumn.ColumnName)
            End Set
        End Property
        Public Property KeyCodFis() As String
            Get
                Return GetFieldString(Me(dt760_001.KeyCodFisColumn), dt760_001.KeyCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.KeyCodFisColumn), Value, dt760_001.KeyCodFisColumn.ColumnName)
            End Set
        End Property
        Public Property SubIns() As String
            Get
                Return GetFieldString(Me(dt760_001.SubInsColumn), dt760_001.SubInsColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.SubInsColumn), Value, dt760_001.SubInsColumn.ColumnName)
            End Set
        End Property
        Public Property C_CodReg() As String
            Get
                Return GetFieldString(Me(dt760_001.C_CodRegColumn), dt760_001.C_CodRegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.C_CodRegColumn), Value, dt760_001.C_CodRegColumn.ColumnName)
            End Set
        End Property
        Public Property C_CodPro() As String
            Get
                Return GetFieldString(Me(dt760_001.C_CodProColumn), dt760_001.C_CodProColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.C_CodProColumn), Value, dt760_001.C_CodProColumn.ColumnName)
            End Set
        End Property
        Public Property C_CodCom() As String
            Get
                Return GetFieldString(Me(dt760_001.C_CodComColumn), dt760_001.C_CodComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.C_CodComColumn), Value, dt760_001.C_CodComColumn.ColumnName)
            End Set
        End Property
        Public Property C_CodZon() As String
            Get
                Return GetFieldString(Me(dt760_001.C_CodZonColumn), dt760_001.C_CodZonColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.C_CodZonColumn), Value, dt760_001.C_CodZonColumn.ColumnName)
            End Set
        End Property
        Public Property KEYCAF() As String
            Get
                Return GetFieldString(Me(dt760_001.KEYCAFColumn), dt760_001.KEYCAFColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.KEYCAFColumn), Value, dt760_001.KEYCAFColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' SocEnte is read as a short through GetFieldShort. SocEnteSav below uses the same
        ''' accessors but has no value check.
        ''' </summary>
        Public Property SocEnte() As Int16
            Get
                Return GetFieldShort(Me(dt760_001.SocEnteColumn), dt760_001.SocEnteColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                '*** verifica che sia un valore ammesso per un campo combo
                If Not "0|1".Contains(Value.ToString) Then
                    ' The check is a substring test on the number's text. An Int16 converts only
                    ' to digits with an optional minus sign, so only 0 and 1 pass. Example: Value
                    ' 2 gives "2", which "0|1" does not contain, so the message box appears. Value
                    ' 10 gives "10", which also fails.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SocEnte della tabella 760_001", Value.ToString))
                    ' Leaves the setter without calling SetField, so the stored value stays as it
                    ' was. The caller gets no exception, only the modal message box.
                    Exit Property
                End If

                ' Reached only for 0 or 1, which are written through SetField like the other
                ' properties.
                SetField(Me(dt760_001.SocEnteColumn), Value, dt760_001.SocEnteColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same read and write path as SocEnte without the 0-or-1 check, so any Int16 value is
        ''' stored.
        ''' </summary>
        Public Property SocEnteSav() As Int16
            Get
                Return GetFieldShort(Me(dt760_001.SocEnteSavColumn), dt760_001.SocEnteSavColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_001.SocEnteSavColumn), Value, dt760_001.SocEnteSavColumn.ColumnName)
            End Set
        End Property
        Public Property EntiPubblici() As String
            Get
                Return GetFieldString(Me(dt760_001.EntiPubbliciColumn), dt760_001.EntiPubbliciColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.EntiPubbliciColumn), Value, dt760_001.EntiPubbliciColumn.ColumnName)
            End Set
        End Property
        Public Property PrgForn() As String
            Get
                Return GetFieldString(Me(dt760_001.PrgFornColumn), dt760_001.PrgFornColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.PrgFornColumn), Value, dt760_001.PrgFornColumn.ColumnName)
            End Set
        End Property
        Public Property ScaForn() As String
            Get
                Return GetFieldString(Me(dt760_001.ScaFornColumn), dt760_001.ScaFornColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.ScaFornColumn), Value, dt760_001.ScaFornColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Uses the same GetFieldString and SetField pair with this column's name, so its read and
        ''' write behaviour matches every other string property here.
        ''' </summary>
        Public Property CodAnag() As String
            Get
                Return GetFieldString(Me(dt760_001.CodAnagColumn), dt760_001.CodAnagColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.CodAnagColumn), Value, dt760_001.CodAnagColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The _CNM properties at the end of the row follow the column set the table exposes with
        ''' the same suffix, and reach their cells through the same cached dt760_001.
        ''' </summary>
        Public Property KEYCAF_CNM() As String
            Get
                Return GetFieldString(Me(dt760_001.KEYCAF_CNMColumn), dt760_001.KEYCAF_CNMColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.KEYCAF_CNMColumn), Value, dt760_001.KEYCAF_CNMColumn.ColumnName)
            End Set
        End Property
        Public Property PrgForn_CNM() As String
            Get
                Return GetFieldString(Me(dt760_001.PrgForn_CNMColumn), dt760_001.PrgForn_CNMColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writes through the cached table's column. This stays valid only while the row
                ' remains in the table whose instance the constructor stored.
                SetField(Me(dt760_001.PrgForn_CNMColumn), Value, dt760_001.PrgForn_CNMColumn.ColumnName)
            End Set
        End Property
#End Region

    End Class

End Class
