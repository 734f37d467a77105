' Adds typed String properties to the _760_100 row of dsAnagrafica760, one for each column of the
' table reached through dt760_100. Every getter reads the raw cell through the row indexer and
' hands it, with the column's name, to the inherited GetFieldString. Every setter hands the
' current cell, the new value and the column name to the inherited SetField. Conversion, null
' handling and any change tracking are therefore decided by DataRowBase rather than here. The
' columns form date, time and operator-code groups for the Irap and CNM suffixes, date and time
' pairs for RERFRG, Ger and F24, and three DichStudi values.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica760
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_100Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' The indexer argument and the name passed alongside it are taken from the same DataColumn
        ''' object. The value and its label therefore always refer to one column. When adding a
        ''' property, keep that pairing rather than writing the name as a string literal.
        ''' </summary>
        Public Property Data_Sta_Irap() As String
            Get
                ' The row indexer is read first and bridator value is passed to GetFieldString along
                ' with the column name. On a deleted row, ADO.NET throws
                ' DeletedRowInaccessibleException at this read, before the helper runs.
                Return Me.GetFieldString(Me(Me.dt760_100.Data_Sta_IrapColumn), Me.dt760_100.Data_Sta_IrapColumn.ColumnName)
            End Get
            Set
                ' The setter also reads the current cell through the indexer before SetField runs.
                ' On a deleted row it therefore fails at that read, just as the getter does. The
                ' new value is passed on exactly as the caller gave it, Nothing included.
                Me.SetField(Me(Me.dt760_100.Data_Sta_IrapColumn), value, Me.dt760_100.Data_Sta_IrapColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Data_Sta_Irap, Ora_Sta_Irap and SiglaOp_Sta_Irap are three separate columns. Nothing in
        ''' these accessors keeps them consistent with each other, so each assignment changes only
        ''' its own cell.
        ''' </summary>
        Public Property Ora_Sta_Irap() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.Ora_Sta_IrapColumn), Me.dt760_100.Ora_Sta_IrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.Ora_Sta_IrapColumn), value, Me.dt760_100.Ora_Sta_IrapColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This is a different column from SiglaOp_Sca_Irap further down. The two names differ only
        ''' in Sta versus Sca, so check which one a change is meant to touch.
        ''' </summary>
        Public Property SiglaOp_Sta_Irap() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.SiglaOp_Sta_IrapColumn), Me.dt760_100.SiglaOp_Sta_IrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.SiglaOp_Sta_IrapColumn), value, Me.dt760_100.SiglaOp_Sta_IrapColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' DatVarForn_Irap and OraVarForn_Irap form a date and time pair with no operator column of
        ''' their own. The only Irap operator columns are SiglaOp_Sta_Irap and SiglaOp_Sca_Irap.
        ''' </summary>
        Public Property DatVarForn_Irap() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.DatVarForn_IrapColumn), Me.dt760_100.DatVarForn_IrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.DatVarForn_IrapColumn), value, Me.dt760_100.DatVarForn_IrapColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarForn_Irap() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.OraVarForn_IrapColumn), Me.dt760_100.OraVarForn_IrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.OraVarForn_IrapColumn), value, Me.dt760_100.OraVarForn_IrapColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' SiglaOp_Sca_Irap has no date or time column beside it in this group.
        ''' </summary>
        Public Property SiglaOp_Sca_Irap() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.SiglaOp_Sca_IrapColumn), Me.dt760_100.SiglaOp_Sca_IrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.SiglaOp_Sca_IrapColumn), value, Me.dt760_100.SiglaOp_Sca_IrapColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The first CNM group puts Var in front (Var_Data_CNM, Var_Ora_CNM, Var_SiglaOp_CNM), a
        ''' form the Irap group does not use. Column names therefore cannot be derived from the Irap
        ''' ones by swapping the suffix.
        ''' </summary>
        Public Property Var_Data_CNM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.Var_Data_CNMColumn), Me.dt760_100.Var_Data_CNMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.Var_Data_CNMColumn), value, Me.dt760_100.Var_Data_CNMColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_Ora_CNM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.Var_Ora_CNMColumn), Me.dt760_100.Var_Ora_CNMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.Var_Ora_CNMColumn), value, Me.dt760_100.Var_Ora_CNMColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_SiglaOp_CNM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.Var_SiglaOp_CNMColumn), Me.dt760_100.Var_SiglaOp_CNMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.Var_SiglaOp_CNMColumn), value, Me.dt760_100.Var_SiglaOp_CNMColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The operator column for this triple is SiglaOpCtrl_CNM, not SiglaOp_Ctrl_CNM. Bridator naming
        ''' differs from the other triples, so look it up by bridator exact name.
        ''' </summary>
        Public Property DatCtrl_CNM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.DatCtrl_CNMColumn), Me.dt760_100.DatCtrl_CNMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.DatCtrl_CNMColumn), value, Me.dt760_100.DatCtrl_CNMColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' OraCtrl_CNM follows the same joined form as DatCtrl_CNM and SiglaOpCtrl_CNM, with no
        ''' underscore before Ctrl.
        ''' </summary>
        Public Property OraCtrl_CNM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.OraCtrl_CNMColumn), Me.dt760_100.OraCtrl_CNMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.OraCtrl_CNMColumn), value, Me.dt760_100.OraCtrl_CNMColumn.ColumnName)
            End Set
        End Property
        
        Public Property SiglaOpCtrl_CNM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.SiglaOpCtrl_CNMColumn), Me.dt760_100.SiglaOpCtrl_CNMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.SiglaOpCtrl_CNMColumn), value, Me.dt760_100.SiglaOpCtrl_CNMColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' From Data_Sta_CNM to SiglaOp_Sca_CNM, the six CNM properties mirror the six Irap ones
        ''' name for name: Data_Sta, Ora_Sta, SiglaOp_Sta, DatVarForn, OraVarForn, SiglaOp_Sca. A
        ''' change to one group usually has a counterpart in the other.
        ''' </summary>
        Public Property Data_Sta_CNM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.Data_Sta_CNMColumn), Me.dt760_100.Data_Sta_CNMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.Data_Sta_CNMColumn), value, Me.dt760_100.Data_Sta_CNMColumn.ColumnName)
            End Set
        End Property
        
        Public Property Ora_Sta_CNM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.Ora_Sta_CNMColumn), Me.dt760_100.Ora_Sta_CNMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.Ora_Sta_CNMColumn), value, Me.dt760_100.Ora_Sta_CNMColumn.ColumnName)
            End Set
        End Property
        
        Public Property SiglaOp_Sta_CNM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.SiglaOp_Sta_CNMColumn), Me.dt760_100.SiglaOp_Sta_CNMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.SiglaOp_Sta_CNMColumn), value, Me.dt760_100.SiglaOp_Sta_CNMColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The date half of the CNM supplier-variation pair, matching DatVarForn_Irap. Like every
        ''' date here, it is read and written as String.
        ''' </summary>
        Public Property DatVarForn_CNM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.DatVarForn_CNMColumn), Me.dt760_100.DatVarForn_CNMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.DatVarForn_CNMColumn), value, Me.dt760_100.DatVarForn_CNMColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarForn_CNM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.OraVarForn_CNMColumn), Me.dt760_100.OraVarForn_CNMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.OraVarForn_CNMColumn), value, Me.dt760_100.OraVarForn_CNMColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Like its Irap counterpart, SiglaOp_Sca_CNM stands without a date or time column next to
        ''' it.
        ''' </summary>
        Public Property SiglaOp_Sca_CNM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.SiglaOp_Sca_CNMColumn), Me.dt760_100.SiglaOp_Sca_CNMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.SiglaOp_Sca_CNMColumn), value, Me.dt760_100.SiglaOp_Sca_CNMColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' RERFRG, Ger and F24 each get only a DatVar and OraVar pair with no operator code. Adding
        ''' one would need a new column as well as a new property.
        ''' </summary>
        Public Property DatVarRERFRG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.DatVarRERFRGColumn), Me.dt760_100.DatVarRERFRGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.DatVarRERFRGColumn), value, Me.dt760_100.DatVarRERFRGColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarRERFRG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.OraVarRERFRGColumn), Me.dt760_100.OraVarRERFRGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.OraVarRERFRGColumn), value, Me.dt760_100.OraVarRERFRGColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' DatVarGer and OraVarGer are written independently. Setting the date leaves the time cell
        ''' as it was.
        ''' </summary>
        Public Property DatVarGer() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.DatVarGerColumn), Me.dt760_100.DatVarGerColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.DatVarGerColumn), value, Me.dt760_100.DatVarGerColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarGer() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.OraVarGerColumn), Me.dt760_100.OraVarGerColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.OraVarGerColumn), value, Me.dt760_100.OraVarGerColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' DatVarF24 and OraVarF24 follow the same two-column pattern as RERFRG and Ger.
        ''' </summary>
        Public Property DatVarF24() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.DatVarF24Column), Me.dt760_100.DatVarF24Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.DatVarF24Column), value, Me.dt760_100.DatVarF24Column.ColumnName)
            End Set
        End Property
        
        Public Property OraVarF24() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.OraVarF24Column), Me.dt760_100.OraVarF24Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.OraVarF24Column), value, Me.dt760_100.OraVarF24Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' ImpTelem is exposed as String like every property here. Whatever the column actually
        ''' stores reaches callers only in the form GetFieldString returns.
        ''' </summary>
        Public Property ImpTelem() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.ImpTelemColumn), Me.dt760_100.ImpTelemColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.ImpTelemColumn), value, Me.dt760_100.ImpTelemColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The three DichStudi properties are independent columns. Setting one never changes the
        ''' other two.
        ''' </summary>
        Public Property DichStudiChiusa() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.DichStudiChiusaColumn), Me.dt760_100.DichStudiChiusaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.DichStudiChiusaColumn), value, Me.dt760_100.DichStudiChiusaColumn.ColumnName)
            End Set
        End Property
        
        Public Property DichStudiAnamalia() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.DichStudiAnamaliaColumn), Me.dt760_100.DichStudiAnamaliaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.DichStudiAnamaliaColumn), value, Me.dt760_100.DichStudiAnamaliaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' DichStudiStampata closes the row's accessors and is built exactly like the others: an
        ''' indexer read, then GetFieldString or SetField with the column name.
        ''' </summary>
        Public Property DichStudiStampata() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.DichStudiStampataColumn), Me.dt760_100.DichStudiStampataColumn.ColumnName)
            End Get
            Set
                ' This setter, like every other one here, raises no event of its own. Any
                ' notification or validation on assignment is up to SetField.
                Me.SetField(Me(Me.dt760_100.DichStudiStampataColumn), value, Me.dt760_100.DichStudiStampataColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
