' Compiled only when the TARGET_DB constant differs from "ORACLE". It adds string properties to
' the dataset's nested row class, one property for each column accessor shown. Each getter takes a
' column object from the table held in dtIMP_088, reads this row's cell through the default
' indexer, and passes that cell value with the column's name to the inherited GetFieldString. Each
' setter passes the current cell value, the new value and the column name to the inherited
' SetField. The only state the properties share is dtIMP_088, so none depends on another and they
' may be read or set in any order. When TARGET_DB is "ORACLE" these properties do not exist in
' that build, so code that uses them will not compile there.
#If TARGET_DB <> "ORACLE" Then

Imports System
Imports System.Data.SqlTypes
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraIMP_Anagrafica
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IMP_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Every accessor below finds bridator column through this table. It must point to the owning
        ''' table before any property is read or written, or each accessor fails with a
        ''' NullReferenceException.
        ''' </summary>
        Private dtIMP_088 As _IMP_088DataTable

#Region " Proprieta struttura NUMERIC "


        ''' <summary>
        ''' Every property in this region is declared As String, whatever the column stores.
        ''' GetFieldString receives the raw cell object, not a typed value, so turning the stored
        ''' object into text happens inside that inherited routine and not here.
        ''' </summary>
        Public Property TRAS_740() As String
            Get
                ' Indexing the row by a DataColumn requires that column to belong to this row's
                ' table, or ADO.NET throws an ArgumentException. The column and bridator name therefore
                ' have to come from the same table this row lives in.
                Return GetFieldString(Me(Me.dtIMP_088.TRAS_740Column), dtIMP_088.TRAS_740Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The first argument is the cell's current value, read through the same indexer
                ' the getter uses, so SetField gets the old value beside the new one. The column
                ' name is read from dtIMP_088 at run time, not held in a constant, so renaming the
                ' column in the table definition keeps this setter in step without editing it.
                SetField(Me(Me.dtIMP_088.TRAS_740Column), Value, dtIMP_088.TRAS_740Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Same pattern as TRAS_740: the column object is taken twice from dtIMP_088, once for the
        ''' indexer and once for its name. Pointing the two at different columns would hand
        ''' GetFieldString one column's value labelled with another column's name.
        ''' </summary>
        Public Property TRAS_750() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.TRAS_750Column), dtIMP_088.TRAS_750Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter mirrors the getter's column choice. If the getter and setter of one
                ' property named different columns, a value written here would not be the value
                ' read back.
                SetField(Me(Me.dtIMP_088.TRAS_750Column), Value, dtIMP_088.TRAS_750Column.ColumnName)
            End Set
        End Property


        Public Property TRAS_760() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.TRAS_760Column), dtIMP_088.TRAS_760Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIMP_088.TRAS_760Column), Value, dtIMP_088.TRAS_760Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The TRAS_F24 getter and setter touch only TRAS_F24Column, so changing this property's
        ''' column needs no change to the others.
        ''' </summary>
        Public Property TRAS_F24() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.TRAS_F24Column), dtIMP_088.TRAS_F24Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIMP_088.TRAS_F24Column), Value, dtIMP_088.TRAS_F24Column.ColumnName)
            End Set
        End Property


        Public Property TRAS_BIL() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.TRAS_BILColumn), dtIMP_088.TRAS_BILColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIMP_088.TRAS_BILColumn), Value, dtIMP_088.TRAS_BILColumn.ColumnName)
            End Set
        End Property


        Public Property TRAS_IVA() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.TRAS_IVAColumn), dtIMP_088.TRAS_IVAColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIMP_088.TRAS_IVAColumn), Value, dtIMP_088.TRAS_IVAColumn.ColumnName)
            End Set
        End Property


        Public Property TRAS_IMP() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.TRAS_IMPColumn), dtIMP_088.TRAS_IMPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIMP_088.TRAS_IMPColumn), Value, dtIMP_088.TRAS_IMPColumn.ColumnName)
            End Set
        End Property


        Public Property TRAS_STS() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.TRAS_STSColumn), dtIMP_088.TRAS_STSColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIMP_088.TRAS_STSColumn), Value, dtIMP_088.TRAS_STSColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' To add a column, copy one of these blocks and change all four column references in it.
        ''' The getter's indexer, the getter's name, the setter's indexer and the setter's name must
        ''' all name the same column, or the getter and setter disagree.
        ''' </summary>
        Public Property TRAS_CTB() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.TRAS_CTBColumn), dtIMP_088.TRAS_CTBColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIMP_088.TRAS_CTBColumn), Value, dtIMP_088.TRAS_CTBColumn.ColumnName)
            End Set
        End Property


        Public Property TRAS_ANA() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.TRAS_ANAColumn), dtIMP_088.TRAS_ANAColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIMP_088.TRAS_ANAColumn), Value, dtIMP_088.TRAS_ANAColumn.ColumnName)
            End Set
        End Property


        Public Property TRAS_IMM() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.TRAS_IMMColumn), dtIMP_088.TRAS_IMMColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIMP_088.TRAS_IMMColumn), Value, dtIMP_088.TRAS_IMMColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' PeriodoUtDal and PeriodoUtAl are stored in two separate columns. Nothing in these
        ''' accessors ties them together, so setting one leaves the other unchanged and no relation
        ''' between their values is checked here.
        ''' </summary>
        Public Property PeriodoUtDal() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.PeriodoUtDalColumn), dtIMP_088.PeriodoUtDalColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIMP_088.PeriodoUtDalColumn), Value, dtIMP_088.PeriodoUtDalColumn.ColumnName)
            End Set
        End Property


        Public Property PeriodoUtAl() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.PeriodoUtAlColumn), dtIMP_088.PeriodoUtAlColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIMP_088.PeriodoUtAlColumn), Value, dtIMP_088.PeriodoUtAlColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' SoloUnico is a plain String like the rest, so this accessor itself places no limit on
        ''' which texts it may hold.
        ''' </summary>
        Public Property SoloUnico() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.SoloUnicoColumn), dtIMP_088.SoloUnicoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIMP_088.SoloUnicoColumn), Value, dtIMP_088.SoloUnicoColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The C_Old properties repeat the same pattern, each with its own column. Copying a value
        ''' from one to another takes a separate get and set by the caller; nothing here links them.
        ''' </summary>
        Public Property C_OldImpostazioni() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.C_OldImpostazioniColumn), dtIMP_088.C_OldImpostazioniColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The cell is read for the first argument before SetField is entered. So if
                ' dtIMP_088 was never assigned, the NullReferenceException is raised while
                ' evaluating the arguments, and SetField is never reached.
                SetField(Me(Me.dtIMP_088.C_OldImpostazioniColumn), Value, dtIMP_088.C_OldImpostazioniColumn.ColumnName)
            End Set
        End Property


        Public Property C_OldAnagrafica() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.C_OldAnagraficaColumn), dtIMP_088.C_OldAnagraficaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIMP_088.C_OldAnagraficaColumn), Value, dtIMP_088.C_OldAnagraficaColumn.ColumnName)
            End Set
        End Property


        Public Property C_OldPlusPatr() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.C_OldPlusPatrColumn), dtIMP_088.C_OldPlusPatrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIMP_088.C_OldPlusPatrColumn), Value, dtIMP_088.C_OldPlusPatrColumn.ColumnName)
            End Set
        End Property


        Public Property C_OldSoprAtt() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.C_OldSoprAttColumn), dtIMP_088.C_OldSoprAttColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIMP_088.C_OldSoprAttColumn), Value, dtIMP_088.C_OldSoprAttColumn.ColumnName)
            End Set
        End Property


        Public Property C_OldSpeEs() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.C_OldSpeEsColumn), dtIMP_088.C_OldSpeEsColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIMP_088.C_OldSpeEsColumn), Value, dtIMP_088.C_OldSpeEsColumn.ColumnName)
            End Set
        End Property


        Public Property C_OldSpeStu() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.C_OldSpeStuColumn), dtIMP_088.C_OldSpeStuColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIMP_088.C_OldSpeStuColumn), Value, dtIMP_088.C_OldSpeStuColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' C_OldManut reads and writes only C_OldManutColumn; its getter and setter both look that
        ''' column up on dtIMP_088 each time they run, so no column object is cached in this row.
        ''' </summary>
        Public Property C_OldManut() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.C_OldManutColumn), dtIMP_088.C_OldManutColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIMP_088.C_OldManutColumn), Value, dtIMP_088.C_OldManutColumn.ColumnName)
            End Set
        End Property


        Public Property C_OldContrLib() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.C_OldContrLibColumn), dtIMP_088.C_OldContrLibColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIMP_088.C_OldContrLibColumn), Value, dtIMP_088.C_OldContrLibColumn.ColumnName)
            End Set
        End Property


        Public Property C_OldCompAmm() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.C_OldCompAmmColumn), dtIMP_088.C_OldCompAmmColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIMP_088.C_OldCompAmmColumn), Value, dtIMP_088.C_OldCompAmmColumn.ColumnName)
            End Set
        End Property


        Public Property C_OldCompAmmCorr() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.C_OldCompAmmCorrColumn), dtIMP_088.C_OldCompAmmCorrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIMP_088.C_OldCompAmmCorrColumn), Value, dtIMP_088.C_OldCompAmmCorrColumn.ColumnName)
            End Set
        End Property


        Public Property C_OldImpNoPag() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.C_OldImpNoPagColumn), dtIMP_088.C_OldImpNoPagColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIMP_088.C_OldImpNoPagColumn), Value, dtIMP_088.C_OldImpNoPagColumn.ColumnName)
            End Set
        End Property


        Public Property C_OldImpCompFut() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.C_OldImpCompFutColumn), dtIMP_088.C_OldImpCompFutColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtIMP_088.C_OldImpCompFutColumn), Value, dtIMP_088.C_OldImpCompFutColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The last property of the region follows the same rules, so a change to how values are
        ''' read or written belongs in GetFieldString or SetField rather than in each accessor.
        ''' </summary>
        Public Property C_OldQuiescenza() As String
            Get
                Return GetFieldString(Me(Me.dtIMP_088.C_OldQuiescenzaColumn), dtIMP_088.C_OldQuiescenzaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' A property setter returns nothing, so any result SetField might produce is not
                ' passed back to the caller. Only an exception it raises would reach the code that
                ' assigned the property.
                SetField(Me(Me.dtIMP_088.C_OldQuiescenzaColumn), Value, dtIMP_088.C_OldQuiescenzaColumn.ColumnName)
            End Set
        End Property


#End Region


    End Class

End Class
#End If
