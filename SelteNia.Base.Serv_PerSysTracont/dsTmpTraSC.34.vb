' Defines a typed DataTable nested in the dataset class, with a matching DataRow class, so callers
' reach each column and cell through named, typed members instead of string lookups. The table's
' column properties return DataColumn objects held in fields, and the row's properties pass those
' same objects to the DataRow indexer to read and write cells. Rows are created through
' NewX807REEntiRow, which goes through NewRowFromBuilder, and the new row caches its typed table
' so its properties can reach the column fields. A new row stays detached until AddX807REEntiRow
' puts it in the table. The Ext* members read metadata stored in each column's ExtendedProperties,
' keyed by the property's own name.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraSC
    Inherits DataSetBase

    Partial Public Class X807REEntiDataTable
        Inherits DataTableBase
        Implements IEnumerable

#Region "Property"
        ''' <summary>
        ''' Each column accessor from here down returns a field rather than looking the column up by
        ''' name. Callers and the row properties therefore share the same DataColumn instance, and
        ''' renaming a column in the schema does not change which object comes back.
        ''' </summary>
        Public ReadOnly Property X807_DB7602023TCOColumn() As DataColumn
            Get
                Return Me.dcX807_DB7602023TCO
            End Get
        End Property
        Public ReadOnly Property X807_FLAGColumn() As DataColumn
            Get
                Return Me.dcX807_FLAG
            End Get
        End Property
        Public ReadOnly Property X807_ChiaveColumn() As DataColumn
            Get
                Return Me.dcX807_Chiave
            End Get
        End Property
        Public ReadOnly Property X807_CodFisColumn() As DataColumn
            Get
                Return Me.dcX807_CodFis
            End Get
        End Property
        Public ReadOnly Property X807_SubInsColumn() As DataColumn
            Get
                Return Me.dcX807_SubIns
            End Get
        End Property
        Public ReadOnly Property X807_IniPerColumn() As DataColumn
            Get
                Return Me.dcX807_IniPer
            End Get
        End Property
        Public ReadOnly Property X807_FinPerColumn() As DataColumn
            Get
                Return Me.dcX807_FinPer
            End Get
        End Property
        Public ReadOnly Property X807_SimulazioneColumn() As DataColumn
            Get
                Return Me.dcX807_Simulazione
            End Get
        End Property
        Public ReadOnly Property X807_TipoDichColumn() As DataColumn
            Get
                Return Me.dcX807_TipoDich
            End Get
        End Property
        Public ReadOnly Property X807_RipCodifColumn() As DataColumn
            Get
                Return Me.dcX807_RipCodif
            End Get
        End Property
        Public ReadOnly Property X807_DesAtNewColumn() As DataColumn
            Get
                Return Me.dcX807_DesAtNew
            End Get
        End Property
        Public ReadOnly Property X807_CodifNewColumn() As DataColumn
            Get
                Return Me.dcX807_CodifNew
            End Get
        End Property
        Public ReadOnly Property X807_TraStudiColumn() As DataColumn
            Get
                Return Me.dcX807_TraStudi
            End Get
        End Property
        Public ReadOnly Property X807_CausaEsclStudiColumn() As DataColumn
            Get
                Return Me.dcX807_CausaEsclStudi
            End Get
        End Property
        Public ReadOnly Property X807_VarAttColumn() As DataColumn
            Get
                Return Me.dcX807_VarAtt
            End Get
        End Property
        Public ReadOnly Property X807_CodComColumn() As DataColumn
            Get
                Return Me.dcX807_CodCom
            End Get
        End Property
        Public ReadOnly Property X807_ComAtColumn() As DataColumn
            Get
                Return Me.dcX807_ComAt
            End Get
        End Property
        Public ReadOnly Property X807_ProAtColumn() As DataColumn
            Get
                Return Me.dcX807_ProAt
            End Get
        End Property
        Public ReadOnly Property X807_IndAtColumn() As DataColumn
            Get
                Return Me.dcX807_IndAt
            End Get
        End Property
        Public ReadOnly Property X807_CapAtColumn() As DataColumn
            Get
                Return Me.dcX807_CapAt
            End Get
        End Property
        Public ReadOnly Property X807_E2Column() As DataColumn
            Get
                Return Me.dcX807_E2
            End Get
        End Property
        Public ReadOnly Property X807_E3Column() As DataColumn
            Get
                Return Me.dcX807_E3
            End Get
        End Property
        Public ReadOnly Property X807_E4Column() As DataColumn
            Get
                Return Me.dcX807_E4
            End Get
        End Property
        Public ReadOnly Property X807_E5PerdColumn() As DataColumn
            Get
                Return Me.dcX807_E5Perd
            End Get
        End Property
        Public ReadOnly Property X807_E7QuoteColumn() As DataColumn
            Get
                Return Me.dcX807_E7Quote
            End Get
        End Property
        Public ReadOnly Property X807_Filler04Column() As DataColumn
            Get
                Return Me.dcX807_Filler04
            End Get
        End Property
        Public ReadOnly Property X807_Filler05Column() As DataColumn
            Get
                Return Me.dcX807_Filler05
            End Get
        End Property
        Public ReadOnly Property X807_E7MaggColumn() As DataColumn
            Get
                Return Me.dcX807_E7Magg
            End Get
        End Property
        Public ReadOnly Property X807_E7Magg_29Column() As DataColumn
            Get
                Return Me.dcX807_E7Magg_29
            End Get
        End Property
        Public ReadOnly Property X807_Filler01Column() As DataColumn
            Get
                Return Me.dcX807_Filler01
            End Get
        End Property
        Public ReadOnly Property X807_E8OneriColumn() As DataColumn
            Get
                Return Me.dcX807_E8Oneri
            End Get
        End Property
        Public ReadOnly Property X807_E8MaggColumn() As DataColumn
            Get
                Return Me.dcX807_E8Magg
            End Get
        End Property
        Public ReadOnly Property X807_E8Magg_29Column() As DataColumn
            Get
                Return Me.dcX807_E8Magg_29
            End Get
        End Property
        Public ReadOnly Property X807_Filler02Column() As DataColumn
            Get
                Return Me.dcX807_Filler02
            End Get
        End Property
        Public ReadOnly Property X807_E9Column() As DataColumn
            Get
                Return Me.dcX807_E9
            End Get
        End Property
        Public ReadOnly Property X807_E10AltreSpeColumn() As DataColumn
            Get
                Return Me.dcX807_E10AltreSpe
            End Get
        End Property
        Public ReadOnly Property X807_E10DiCuiBeniColumn() As DataColumn
            Get
                Return Me.dcX807_E10DiCuiBeni
            End Get
        End Property
        Public ReadOnly Property X807_E11Column() As DataColumn
            Get
                Return Me.dcX807_E11
            End Get
        End Property
        Public ReadOnly Property X807_E11CoCoCoColumn() As DataColumn
            Get
                Return Me.dcX807_E11CoCoCo
            End Get
        End Property
        Public ReadOnly Property X807_Filler09Column() As DataColumn
            Get
                Return Me.dcX807_Filler09
            End Get
        End Property
        Public ReadOnly Property X807_E12Column() As DataColumn
            Get
                Return Me.dcX807_E12
            End Get
        End Property
        Public ReadOnly Property X807_E12DiCuiColumn() As DataColumn
            Get
                Return Me.dcX807_E12DiCui
            End Get
        End Property
        Public ReadOnly Property X807_E13Column() As DataColumn
            Get
                Return Me.dcX807_E13
            End Get
        End Property
        Public ReadOnly Property X807_E14Column() As DataColumn
            Get
                Return Me.dcX807_E14
            End Get
        End Property
        Public ReadOnly Property X807_E15AltreColumn() As DataColumn
            Get
                Return Me.dcX807_E15Altre
            End Get
        End Property
        Public ReadOnly Property X807_E15SpeseAddColumn() As DataColumn
            Get
                Return Me.dcX807_E15SpeseAdd
            End Get
        End Property
        Public ReadOnly Property X807_E16ManColumn() As DataColumn
            Get
                Return Me.dcX807_E16Man
            End Get
        End Property
        Public ReadOnly Property X807_E16AltreColumn() As DataColumn
            Get
                Return Me.dcX807_E16Altre
            End Get
        End Property
        Public ReadOnly Property X807_E17SpeAlbManColumn() As DataColumn
            Get
                Return Me.dcX807_E17SpeAlbMan
            End Get
        End Property
        Public ReadOnly Property X807_E17AltreSpeColumn() As DataColumn
            Get
                Return Me.dcX807_E17AltreSpe
            End Get
        End Property
        Public ReadOnly Property X807_E17SpeServiziColumn() As DataColumn
            Get
                Return Me.dcX807_E17SpeServizi
            End Get
        End Property
        Public ReadOnly Property X807_E18Column() As DataColumn
            Get
                Return Me.dcX807_E18
            End Get
        End Property
        Public ReadOnly Property X807_E19AltroColumn() As DataColumn
            Get
                Return Me.dcX807_E19Altro
            End Get
        End Property
        Public ReadOnly Property X807_E19CostiColumn() As DataColumn
            Get
                Return Me.dcX807_E19Costi
            End Get
        End Property
        Public ReadOnly Property X807_Filler07Column() As DataColumn
            Get
                Return Me.dcX807_Filler07
            End Get
        End Property
        Public ReadOnly Property X807_Filler08Column() As DataColumn
            Get
                Return Me.dcX807_Filler08
            End Get
        End Property
        Public ReadOnly Property X807_E19IMUColumn() As DataColumn
            Get
                Return Me.dcX807_E19IMU
            End Get
        End Property
        Public ReadOnly Property X807_E24Column() As DataColumn
            Get
                Return Me.dcX807_E24
            End Get
        End Property
        ''' <summary>
        ''' The GGPeriodo series runs from suffix 17 to 21, while the Cos5 and Spe5 series below run
        ''' from 17 to 22. Each suffix is a separate column with its own field, so extending a
        ''' series means adding both a field and an accessor.
        ''' </summary>
        Public ReadOnly Property X807_C_GGPeriodo_17Column() As DataColumn
            Get
                Return Me.dcX807_C_GGPeriodo_17
            End Get
        End Property
        Public ReadOnly Property X807_C_GGPeriodo_18Column() As DataColumn
            Get
                Return Me.dcX807_C_GGPeriodo_18
            End Get
        End Property
        Public ReadOnly Property X807_C_GGPeriodo_19Column() As DataColumn
            Get
                Return Me.dcX807_C_GGPeriodo_19
            End Get
        End Property
        Public ReadOnly Property X807_C_GGPeriodo_20Column() As DataColumn
            Get
                Return Me.dcX807_C_GGPeriodo_20
            End Get
        End Property
        Public ReadOnly Property X807_C_GGPeriodo_21Column() As DataColumn
            Get
                Return Me.dcX807_C_GGPeriodo_21
            End Get
        End Property
        Public ReadOnly Property X807_C_Cos5_17Column() As DataColumn
            Get
                Return Me.dcX807_C_Cos5_17
            End Get
        End Property
        Public ReadOnly Property X807_C_Cos5_18Column() As DataColumn
            Get
                Return Me.dcX807_C_Cos5_18
            End Get
        End Property
        Public ReadOnly Property X807_C_Cos5_19Column() As DataColumn
            Get
                Return Me.dcX807_C_Cos5_19
            End Get
        End Property
        Public ReadOnly Property X807_C_Cos5_20Column() As DataColumn
            Get
                Return Me.dcX807_C_Cos5_20
            End Get
        End Property
        Public ReadOnly Property X807_C_Cos5_21Column() As DataColumn
            Get
                Return Me.dcX807_C_Cos5_21
            End Get
        End Property
        Public ReadOnly Property X807_C_Cos5_22Column() As DataColumn
            Get
                Return Me.dcX807_C_Cos5_22
            End Get
        End Property
        Public ReadOnly Property X807_C_Spe5_17Column() As DataColumn
            Get
                Return Me.dcX807_C_Spe5_17
            End Get
        End Property
        Public ReadOnly Property X807_C_Spe5_18Column() As DataColumn
            Get
                Return Me.dcX807_C_Spe5_18
            End Get
        End Property
        Public ReadOnly Property X807_C_Spe5_19Column() As DataColumn
            Get
                Return Me.dcX807_C_Spe5_19
            End Get
        End Property
        Public ReadOnly Property X807_C_Spe5_20Column() As DataColumn
            Get
                Return Me.dcX807_C_Spe5_20
            End Get
        End Property
        Public ReadOnly Property X807_C_Spe5_21Column() As DataColumn
            Get
                Return Me.dcX807_C_Spe5_21
            End Get
        End Property
        Public ReadOnly Property X807_C_Spe5_22Column() As DataColumn
            Get
                Return Me.dcX807_C_Spe5_22
            End Get
        End Property
        ''' <summary>
        ''' The S14 and S15 groups each have four columns, c1Num, c2Imp, c3Num and c4Imp, which
        ''' gives eight accessors in all, each backed by its own field.
        ''' </summary>
        Public ReadOnly Property X807_S14_c1NumColumn() As DataColumn
            Get
                Return Me.dcX807_S14_c1Num
            End Get
        End Property
        Public ReadOnly Property X807_S14_c2ImpColumn() As DataColumn
            Get
                Return Me.dcX807_S14_c2Imp
            End Get
        End Property
        Public ReadOnly Property X807_S14_c3NumColumn() As DataColumn
            Get
                Return Me.dcX807_S14_c3Num
            End Get
        End Property
        Public ReadOnly Property X807_S14_c4ImpColumn() As DataColumn
            Get
                Return Me.dcX807_S14_c4Imp
            End Get
        End Property
        Public ReadOnly Property X807_S15_c1NumColumn() As DataColumn
            Get
                Return Me.dcX807_S15_c1Num
            End Get
        End Property
        Public ReadOnly Property X807_S15_c2ImpColumn() As DataColumn
            Get
                Return Me.dcX807_S15_c2Imp
            End Get
        End Property
        Public ReadOnly Property X807_S15_c3NumColumn() As DataColumn
            Get
                Return Me.dcX807_S15_c3Num
            End Get
        End Property
        Public ReadOnly Property X807_S15_c4ImpColumn() As DataColumn
            Get
                Return Me.dcX807_S15_c4Imp
            End Get
        End Property
        Public ReadOnly Property X807_S44Column() As DataColumn
            Get
                Return Me.dcX807_S44
            End Get
        End Property
        Public ReadOnly Property X807_S45Column() As DataColumn
            Get
                Return Me.dcX807_S45
            End Get
        End Property
        Public ReadOnly Property X807_S46Column() As DataColumn
            Get
                Return Me.dcX807_S46
            End Get
        End Property
        Public ReadOnly Property X807_Filler10Column() As DataColumn
            Get
                Return Me.dcX807_Filler10
            End Get
        End Property
        Public ReadOnly Property X807_Filler11Column() As DataColumn
            Get
                Return Me.dcX807_Filler11
            End Get
        End Property
        Public ReadOnly Property X807_EsenteIvaColumn() As DataColumn
            Get
                Return Me.dcX807_EsenteIva
            End Get
        End Property
        Public ReadOnly Property X807_VolAffColumn() As DataColumn
            Get
                Return Me.dcX807_VolAff
            End Get
        End Property
        Public ReadOnly Property X807_AltreOpColumn() As DataColumn
            Get
                Return Me.dcX807_AltreOp
            End Get
        End Property
        Public ReadOnly Property X807_G17_StudiBColumn() As DataColumn
            Get
                Return Me.dcX807_G17_StudiB
            End Get
        End Property
        Public ReadOnly Property X807_IvaColumn() As DataColumn
            Get
                Return Me.dcX807_Iva
            End Get
        End Property
        Public ReadOnly Property X807_SplitPaymentColumn() As DataColumn
            Get
                Return Me.dcX807_SplitPayment
            End Get
        End Property
        Public ReadOnly Property X807_IvaDiCuiAnniPrecColumn() As DataColumn
            Get
                Return Me.dcX807_IvaDiCuiAnniPrec
            End Get
        End Property
        Public ReadOnly Property X807_IvaDiCuiAnnoCorrColumn() As DataColumn
            Get
                Return Me.dcX807_IvaDiCuiAnnoCorr
            End Get
        End Property
        Public ReadOnly Property X807_G19_StudiCColumn() As DataColumn
            Get
                Return Me.dcX807_G19_StudiC
            End Get
        End Property
        Public ReadOnly Property X807_AltraIvaColumn() As DataColumn
            Get
                Return Me.dcX807_AltraIva
            End Get
        End Property
        Public ReadOnly Property X807_Filler03Column() As DataColumn
            Get
                Return Me.dcX807_Filler03
            End Get
        End Property
        Public ReadOnly Property X807_Filler06Column() As DataColumn
            Get
                Return Me.dcX807_Filler06
            End Get
        End Property
        Public ReadOnly Property X807_H_ValBeniStrColumn() As DataColumn
            Get
                Return Me.dcX807_H_ValBeniStr
            End Get
        End Property
        Public ReadOnly Property X807_Filler12Column() As DataColumn
            Get
                Return Me.dcX807_Filler12
            End Get
        End Property
        ''' <summary>
        ''' Rows.Count counts every row held in the collection, including rows marked Deleted that
        ''' have not yet been accepted. Detached rows made by NewX807REEntiRow are not counted until
        ''' they are added.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' The index is passed straight to the row collection, so an index below 0 or at or above
        ''' Count throws from the base collection instead of returning Nothing. The cast cannot
        ''' fail, because NewRowFromBuilder only ever builds X807REEntiRow instances.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As X807REEntiRow
            Get
                Return CType(Me.Rows(index), X807REEntiRow)
            End Get
        End Property
        ''' <summary>
        ''' The base clone copies the schema but no rows. InitVars runs on the copy before it is
        ''' returned, so callers never see the copy before bridator column fields are set.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' The base Clone creates the new table from the runtime type of this instance, so the
            ' cast to the typed table holds for this class.
            Dim cln As X807REEntiDataTable = CType(MyBase.Clone, X807REEntiDataTable)
            cln.InitVars()
            Return cln
        End Function
        ''' <summary>
        ''' NewRow creates the row through NewRowFromBuilder, so the cast always succeeds. The row
        ''' gets the table's schema and defaults but stays detached, and Count does not change until
        ''' AddX807REEntiRow is called.
        ''' </summary>
        Public Function NewX807REEntiRow() As X807REEntiRow
            Return CType(Me.NewRow, X807REEntiRow)
        End Function
        ''' <summary>
        ''' Rows.Remove detaches the row outright instead of marking it Deleted, so no pending
        ''' deletion is left for a later update to send. To record a deletion, call Delete on the
        ''' row instead.
        ''' </summary>
        Public Sub RemoveX807REEntiRow(ByVal row As X807REEntiRow)
            Me.Rows.Remove(row)
        End Sub
        ''' <summary>
        ''' Rows.Add throws if the row already belongs to this table or to another one, and it
        ''' applies the table's constraints at the moment of adding.
        ''' </summary>
        Public Sub AddX807REEntiRow(ByVal row As X807REEntiRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' The enumerator returns the rows typed as Object, so a For Each loop has to declare or
        ''' cast bridator variable as X807REEntiRow. Deleted rows are included, just as in Count.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' This is the one place where the base table turns a builder into a row object, so
            ' every row in this table, including rows created during loading or merging, is an
            ' X807REEntiRow.
            Return New X807REEntiRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Type
            ' The base table uses this type when it creates row arrays, so arrays it returns hold
            ' X807REEntiRow elements.
            Return GetType(X807REEntiRow)
        End Function
        ''' <summary>
        ''' The value is a fixed constant that does not depend on the rows or columns, so adding,
        ''' removing or resizing a column does not change it.
        ''' </summary>
        Public ReadOnly Property RetLenTab() As Integer
            Get
                Return 1058
            End Get
        End Property

#End Region
#Region "Extend Property"
        ''' <summary>
        ''' Each Ext property takes any DataColumn, not only columns of this table, and reads the
        ''' entry stored under its own name in that column's ExtendedProperties. If the entry is
        ''' missing, the lookup yields Nothing and CInt turns it into 0, so a missing entry cannot
        ''' be told apart from a stored 0.
        ''' </summary>
        Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                Return CInt(dc.ExtendedProperties("ExtTipoCampoOrg"))
            End Get
        End Property
        ''' <summary>
        ''' This follows the same lookup rule as ExtTipoCampoOrg. A stored value that is text, such
        ''' as "11", is converted by CInt, while text that is not a number throws an
        ''' InvalidCastException.
        ''' </summary>
        Public ReadOnly Property ExtLenCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                Return CInt(dc.ExtendedProperties("ExtLenCampoOrg"))
            End Get
        End Property
        ''' <summary>
        ''' This uses the same key-equals-name lookup. A missing entry reads as 0, just like a
        ''' column whose stored value is 0.
        ''' </summary>
        Public ReadOnly Property ExtLenDec(ByVal dc As DataColumn) As Integer
            Get
                Return CInt(dc.ExtendedProperties("ExtLenDec"))
            End Get
        End Property
        ''' <summary>
        ''' This uses the same lookup under the key ExtTipoValidita. Only the stored value is
        ''' converted, and no range is checked here.
        ''' </summary>
        Public ReadOnly Property ExtTipoValidita(ByVal dc As DataColumn) As Integer
            Get
                Return CInt(dc.ExtendedProperties("ExtTipoValidita"))
            End Get
        End Property
        ''' <summary>
        ''' CStr converts whatever object is stored under the key. If the key is missing, the result
        ''' is Nothing instead of an empty string.
        ''' </summary>
        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As DataColumn) As String
            Get
                Return CStr(dc.ExtendedProperties("ExtDescrizioneOrg"))
            End Get
        End Property
#End Region

    End Class
#Region "X807REEntiRow defunzioni di riga "
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class X807REEntiRow
        Inherits DataRow

        ''' <summary>
        ''' This field is set once in the constructor and never changes afterwards. Every property
        ''' below reaches its column through it, so a row always uses the column objects of the
        ''' table that created it.
        ''' </summary>
        Private dtX807REEnti As X807REEntiDataTable

        ''' <summary>
        ''' Rows are only created through NewRowFromBuilder, which is why this constructor is
        ''' Friend. The base constructor binds the row to bridator table, and the typed table is cached
        ''' so that each property access avoids a new cast.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dtX807REEnti = CType(Me.Table, X807REEntiDataTable)

        End Sub

#Region "Properties"
        Public Property X807_DB7602023TCO() As String
            Get
                ' Every getter below follows this pattern. A DBNull cell makes the VB conversion
                ' throw InvalidCastException, which is caught and turned into the type's default
                ' value. Other exceptions are not caught, so reading a row marked Deleted still
                ' throws from the DataRow indexer.
                Try
                    Return CStr(Me(Me.dtX807REEnti.X807_DB7602023TCOColumn))
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                ' In VB, comparing a string to "" with = is also True for Nothing, so both Nothing
                ' and an empty string store DBNull. The getter then reads the cell back as "".
                If Value = "" Then
                    Me(Me.dtX807REEnti.X807_DB7602023TCOColumn) = Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_DB7602023TCOColumn) = Left(Value, 0)
                End If
            End Set
        End Property
        ''' <summary>
        ''' This is a one-character text column. When the cell is null, the getter returns "".
        ''' </summary>
        Public Property X807_FLAG() As String
            Get
                Try
                    Return CStr(Me(Me.dtX807REEnti.X807_FLAGColumn))
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX807REEnti.X807_FLAGColumn) = Convert.DBNull
                Else
                    ' Left keeps the first character. "X" is stored as "X", "XY" as "X", and
                    ' nothing signals that the rest was dropped.
                    Me(Me.dtX807REEnti.X807_FLAGColumn) = Left(Value, 1)
                End If
            End Set
        End Property
        ''' <summary>
        ''' This is a two-character text column with the same null-to-empty rule as the others.
        ''' </summary>
        Public Property X807_Chiave() As String
            Get
                Try
                    Return CStr(Me(Me.dtX807REEnti.X807_ChiaveColumn))
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX807REEnti.X807_ChiaveColumn) = Convert.DBNull
                Else
                    ' "ABC" is stored as "AB", and "A" is stored as "A" because Left never pads a
                    ' shorter value.
                    Me(Me.dtX807REEnti.X807_ChiaveColumn) = Left(Value, 2)
                End If
            End Set
        End Property
        Public Property X807_CodFis() As String
            Get
                Try
                    ' A DBNull cell reads as "". Since an empty setter value is stored as DBNull,
                    ' writing "" and reading it back gives "".
                    Return CStr(Me(Me.dtX807REEnti.X807_CodFisColumn))
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX807REEnti.X807_CodFisColumn) = Convert.DBNull
                Else
                    ' The value is cut to 11 characters. A 16-character input keeps only bridator first
                    ' 11, and no error is raised for the characters that are dropped.
                    Me(Me.dtX807REEnti.X807_CodFisColumn) = Left(Value, 11)
                End If
            End Set
        End Property
        ''' <summary>
        ''' This is a one-character text column, cut the same way as X807_FLAG.
        ''' </summary>
        Public Property X807_SubIns() As String
            Get
                Try
                    Return CStr(Me(Me.dtX807REEnti.X807_SubInsColumn))
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX807REEnti.X807_SubInsColumn) = Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_SubInsColumn) = Left(Value, 1)
                End If
            End Set
        End Property
        Public Property X807_IniPer() As Date
            Get
                Try
                    ' CDate throws InvalidCastException on DBNull, so a null cell comes back as
                    ' the default Date value. A caller therefore tests for New Date instead of
                    ' checking for null.
                    Return CDate(Me(Me.dtX807REEnti.X807_IniPerColumn))
                Catch e As InvalidCastException
                    Return New Date
                End Try
            End Get
            Set(ByVal Value As Date)
                ' The default Date value is the null marker in both directions. Writing New Date
                ' stores DBNull, so that exact date can never be stored as a real value.
                If Value = New Date Then
                    Me(Me.dtX807REEnti.X807_IniPerColumn) = Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_IniPerColumn) = Value
                End If
            End Set
        End Property
        Public Property X807_FinPer() As Date
            Get
                Try
                    ' This getter maps a null cell to New Date in the same way as X807_IniPer.
                    Return CDate(Me(Me.dtX807REEnti.X807_FinPerColumn))
                Catch e As InvalidCastException
                    Return New Date
                End Try
            End Get
            Set(ByVal Value As Date)
                ' The same rule applies as for the start date, so each date can be null on bridator
                ' own. No check here makes sure that this date falls after the start date.
                If Value = New Date Then
                    Me(Me.dtX807REEnti.X807_FinPerColumn) = Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_FinPerColumn) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Because False is stored as DBNull, a cell can only ever hold True or null through this
        ''' property, and both False and null read back as False.
        ''' </summary>
        Public Property X807_Simulazione() As Boolean
            Get
                Try
                    Return CBool(Me(Me.dtX807REEnti.X807_SimulazioneColumn))
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal Value As Boolean)
                ' Writing False clears the cell instead of storing False. Code that filters or
                ' selects on this column needs to test for null, not for False.
                If Value = False Then
                    Me(Me.dtX807REEnti.X807_SimulazioneColumn) = Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_SimulazioneColumn) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' This is a one-character text column. "AB" is stored as "A".
        ''' </summary>
        Public Property X807_TipoDich() As String
            Get
                Try
                    Return CStr(Me(Me.dtX807REEnti.X807_TipoDichColumn))
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX807REEnti.X807_TipoDichColumn) = Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_TipoDichColumn) = Left(Value, 1)
                End If
            End Set
        End Property
        ''' <summary>
        ''' This follows the same rule as X807_Simulazione. A null cell and False are the same to
        ''' callers, and setting False stores DBNull.
        ''' </summary>
        Public Property X807_RipCodif() As Boolean
            Get
                Try
                    Return CBool(Me(Me.dtX807REEnti.X807_RipCodifColumn))
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal Value As Boolean)
                If Value = False Then
                    Me(Me.dtX807REEnti.X807_RipCodifColumn) = Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_RipCodifColumn) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' This is a free-text column kept to 46 characters by the setter below.
        ''' </summary>
        Public Property X807_DesAtNew() As String
            Get
                Try
                    Return CStr(Me(Me.dtX807REEnti.X807_DesAtNewColumn))
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX807REEnti.X807_DesAtNewColumn) = Convert.DBNull
                Else
                    ' A 50-character value keeps only its first 46 characters. A value of 46
                    ' characters or fewer is stored unchanged, with no padding.
                    Me(Me.dtX807REEnti.X807_DesAtNewColumn) = Left(Value, 46)
                End If
            End Set
        End Property
        ''' <summary>
        ''' This is a text column of up to 6 characters, with the same null rules as the other
        ''' string properties.
        ''' </summary>
        Public Property X807_CodifNew() As String
            Get
                Try
                    Return CStr(Me(Me.dtX807REEnti.X807_CodifNewColumn))
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX807REEnti.X807_CodifNewColumn) = Convert.DBNull
                Else
                    ' "1234567" is stored as "123456". Left counts characters, so spaces at the
                    ' end are kept and count toward the 6.
                    Me(Me.dtX807REEnti.X807_CodifNewColumn) = Left(Value, 6)
                End If
            End Set
        End Property
        ''' <summary>
        ''' This Boolean column uses the same False-as-null mapping as the other Boolean properties.
        ''' </summary>
        Public Property X807_TraStudi() As Boolean
            Get
                Try
                    Return CBool(Me(Me.dtX807REEnti.X807_TraStudiColumn))
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal Value As Boolean)
                If Value = False Then
                    Me(Me.dtX807REEnti.X807_TraStudiColumn) = Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_TraStudiColumn) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' A null cell reads as 0, because CDec throws InvalidCastException on DBNull and the catch
        ''' returns 0.
        ''' </summary>
        Public Property X807_CausaEsclStudi() As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX807REEnti.X807_CausaEsclStudiColumn))
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Zero is the null marker for this column. Setting 0 stores DBNull, while any
                ' other value, including a negative one such as -1, is stored as it is with no
                ' range check.
                If Value = 0 Then
                    Me(Me.dtX807REEnti.X807_CausaEsclStudiColumn) = Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_CausaEsclStudiColumn) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' This Boolean column also uses the same False-as-null rule, so a row that was never set
        ''' and a row set to False read the same.
        ''' </summary>
        Public Property X807_VarAtt() As Boolean
            Get
                Try
                    Return CBool(Me(Me.dtX807REEnti.X807_VarAttColumn))
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal Value As Boolean)
                If Value = False Then
                    Me(Me.dtX807REEnti.X807_VarAttColumn) = Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_VarAttColumn) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' This is a four-character text column, the last typed property on the row.
        ''' </summary>
        Public Property X807_CodCom() As String
            Get
                Try
                    Return CStr(Me(Me.dtX807REEnti.X807_CodComColumn))
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX807REEnti.X807_CodComColumn) = Convert.DBNull
                Else
                    ' "A1234" is stored as "A123", and a shorter value such as "A1" is stored
                    ' unchanged.
                    Me(Me.dtX807REEnti.X807_CodComColumn) = Left(Value, 4)
                End If
            End Set
        End Property

#End Region

    End Class
#End Region


End Class
