Option Strict Off
Option Explicit On

Partial Public Class dsAnagrafica760
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_100Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Typed as Short, so callers read and write this number only within -32768 to 32767.
        ''' </summary>
        Public Property NumS_PNSezVII() As Short
            Get
                ' The column object supplies both the cell value and bridator name at run time, so a
                ' column renamed in the table needs no edit here.
                Return Me.GetFieldShort(Me.Item(Me.dt760_100.NumS_PNSezVIIColumn), Me.dt760_100.NumS_PNSezVIIColumn.ColumnName)
            End Get
            Set
                ' SetField receives the current cell, the new value and the column name. The
                ' getter reads through the same NumS_PNSezVIIColumn object, so a value written
                ' here is read back from the same cell. Because the parameter is already a Short,
                ' the range limit is applied by the property type before SetField is reached.
                Me.SetField(Me.Item(Me.dt760_100.NumS_PNSezVIIColumn), value, Me.dt760_100.NumS_PNSezVIIColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The number is stored as a Long. VB tells this property and the read-only overload below
        ''' apart by their parameter lists, so S_NumTer with no arguments always selects this
        ''' read-write form.
        ''' </summary>
        Public Property S_NumTer() As Long
            Get
                ' The flag is fixed to False here. Callers needing the other behaviour use the
                ' overload that takes bolNegative.
                Return Me.GetFieldlong(Me.Item(Me.dt760_100.S_NumTerColumn), Me.dt760_100.S_NumTerColumn.ColumnName, False)
            End Get
            Set
                ' The setter takes no flag. bolNegative is passed only on reads, so SetField
                ' stores the value the same way whichever overload is later used to read it.
                Me.SetField(Me.Item(Me.dt760_100.S_NumTerColumn), value, Me.dt760_100.S_NumTerColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only overload that passes the caller's flag to GetFieldlong. The parameterless
        ''' property is the same read with the flag fixed to False, so S_NumTer and S_NumTer(False)
        ''' return the same value. Only the parameterless form can be written.
        ''' </summary>
        Public ReadOnly Property S_NumTer(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_100.S_NumTerColumn), Me.dt760_100.S_NumTerColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' S_NumFab works like S_NumTer but on its own column, S_NumFabColumn. The two numbers are
        ''' independent, and writing one never changes the other.
        ''' </summary>
        Public Property S_NumFab() As Long
            Get
                ' The column is fetched from dt760_100 on each read rather than held in the row.
                ' Every access therefore goes through the table's column property again.
                Return Me.GetFieldlong(Me.Item(Me.dt760_100.S_NumFabColumn), Me.dt760_100.S_NumFabColumn.ColumnName, False)
            End Get
            Set
                ' SetField gets its arguments in the order current cell, new value, column name.
                ' Every setter in this row passes them in that same order.
                Me.SetField(Me.Item(Me.dt760_100.S_NumFabColumn), value, Me.dt760_100.S_NumFabColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This follows the same pairing as S_NumTer. S_NumFab(False) returns the same value as
        ''' S_NumFab, and only the parameterless form has a setter.
        ''' </summary>
        Public ReadOnly Property S_NumFab(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_100.S_NumFabColumn), Me.dt760_100.S_NumFabColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Dates and times in this row are plain strings. Nothing here parses or checks their
        ''' format, so whatever text a caller writes is what is stored and read back.
        ''' </summary>
        Public Property Var_Data() As String
            Get
                ' The cell value is read with Me.Item using the column object, and the column's
                ' own name is passed alongside it. The name GetFieldString receives therefore
                ' always matches the column it was given.
                Return Me.GetFieldString(Me.Item(Me.dt760_100.Var_DataColumn), Me.dt760_100.Var_DataColumn.ColumnName)
            End Get
            Set
                ' The text reaches SetField as is, with no trimming, length check or conversion in
                ' between. An empty string is passed to SetField unchanged.
                Me.SetField(Me.Item(Me.dt760_100.Var_DataColumn), value, Me.dt760_100.Var_DataColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Var_Data, Var_Ora and Var_SiglaOp form one date, time and initials group. Each field is
        ''' set on bridator own, so a caller recording a change has to set all three to keep the group
        ''' consistent.
        ''' </summary>
        Public Property Var_Ora() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_100.Var_OraColumn), Me.dt760_100.Var_OraColumn.ColumnName)
            End Get
            Set
                ' Writing the time alone leaves Var_Data and Var_SiglaOp as they were. For
                ' example, setting only Var_Ora puts a new time in the row beside the earlier date
                ' and initials.
                Me.SetField(Me.Item(Me.dt760_100.Var_OraColumn), value, Me.dt760_100.Var_OraColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' These initials use Var_SiglaOpColumn. That column is separate from the _Studi, _Red and
        ''' _Irap initials columns further down.
        ''' </summary>
        Public Property Var_SiglaOp() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_100.Var_SiglaOpColumn), Me.dt760_100.Var_SiglaOpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_100.Var_SiglaOpColumn), value, Me.dt760_100.Var_SiglaOpColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The same three-field pattern repeats for the Studi, Red, Ctrl, Sta, VarForn and Irap
        ''' groups below. Writing one group never touches the others.
        ''' </summary>
        Public Property Var_Data_Studi() As String
            Get
                ' The Studi group reads and writes through columns whose names carry the _Studi
                ' suffix. Setting these leaves the unsuffixed Var_Data, Var_Ora and Var_SiglaOp
                ' untouched.
                Return Me.GetFieldString(Me.Item(Me.dt760_100.Var_Data_StudiColumn), Me.dt760_100.Var_Data_StudiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_100.Var_Data_StudiColumn), value, Me.dt760_100.Var_Data_StudiColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_Ora_Studi() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_100.Var_Ora_StudiColumn), Me.dt760_100.Var_Ora_StudiColumn.ColumnName)
            End Get
            Set
                ' The Studi time is stored as text like the others. Nothing here ties it to
                ' Var_Data_Studi, so a caller must write both to keep them in step.
                Me.SetField(Me.Item(Me.dt760_100.Var_Ora_StudiColumn), value, Me.dt760_100.Var_Ora_StudiColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_SiglaOp_Studi() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_100.Var_SiglaOp_StudiColumn), Me.dt760_100.Var_SiglaOp_StudiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_100.Var_SiglaOp_StudiColumn), value, Me.dt760_100.Var_SiglaOp_StudiColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' All three Red columns end in _Red, so a search for that suffix finds the whole group.
        ''' </summary>
        Public Property Var_Data_Red() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_100.Var_Data_RedColumn), Me.dt760_100.Var_Data_RedColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_100.Var_Data_RedColumn), value, Me.dt760_100.Var_Data_RedColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_Ora_Red() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_100.Var_Ora_RedColumn), Me.dt760_100.Var_Ora_RedColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_100.Var_Ora_RedColumn), value, Me.dt760_100.Var_Ora_RedColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The Red initials setter is independent of Var_SiglaOp and Var_SiglaOp_Studi. Each writes
        ''' to its own column.
        ''' </summary>
        Public Property Var_SiglaOp_Red() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_100.Var_SiglaOp_RedColumn), Me.dt760_100.Var_SiglaOp_RedColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_100.Var_SiglaOp_RedColumn), value, Me.dt760_100.Var_SiglaOp_RedColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The control group drops the Var_ prefix and uses DatCtrl, OraCtrl and SiglaOpCtrl
        ''' instead. It keeps the same getter and setter shape.
        ''' </summary>
        Public Property DatCtrl() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_100.DatCtrlColumn), Me.dt760_100.DatCtrlColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_100.DatCtrlColumn), value, Me.dt760_100.DatCtrlColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraCtrl() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_100.OraCtrlColumn), Me.dt760_100.OraCtrlColumn.ColumnName)
            End Get
            Set
                ' Setting OraCtrl changes only OraCtrlColumn. DatCtrl and SiglaOpCtrl keep their
                ' earlier values until written separately.
                Me.SetField(Me.Item(Me.dt760_100.OraCtrlColumn), value, Me.dt760_100.OraCtrlColumn.ColumnName)
            End Set
        End Property
        
        Public Property SiglaOpCtrl() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_100.SiglaOpCtrlColumn), Me.dt760_100.SiglaOpCtrlColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_100.SiglaOpCtrlColumn), value, Me.dt760_100.SiglaOpCtrlColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The Sta group uses the names Data_Sta, Ora_Sta and SiglaOp_Sta. Its date property starts
        ''' with Data_, not Dat or Var_Data.
        ''' </summary>
        Public Property Data_Sta() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_100.Data_StaColumn), Me.dt760_100.Data_StaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_100.Data_StaColumn), value, Me.dt760_100.Data_StaColumn.ColumnName)
            End Set
        End Property
        
        Public Property Ora_Sta() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_100.Ora_StaColumn), Me.dt760_100.Ora_StaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_100.Ora_StaColumn), value, Me.dt760_100.Ora_StaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' SiglaOp_Sta has its own column. Writing it does not affect the control or variation
        ''' initials above.
        ''' </summary>
        Public Property SiglaOp_Sta() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_100.SiglaOp_StaColumn), Me.dt760_100.SiglaOp_StaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_100.SiglaOp_StaColumn), value, Me.dt760_100.SiglaOp_StaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Only two properties carry the VarForn suffix, DatVarForn and OraVarForn.
        ''' </summary>
        Public Property DatVarForn() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_100.DatVarFornColumn), Me.dt760_100.DatVarFornColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_100.DatVarFornColumn), value, Me.dt760_100.DatVarFornColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarForn() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_100.OraVarFornColumn), Me.dt760_100.OraVarFornColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_100.OraVarFornColumn), value, Me.dt760_100.OraVarFornColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This property follows the VarForn pair but has an _Sca suffix, so a search for VarForn
        ''' will not find it. It reads and writes SiglaOp_ScaColumn like any other string field
        ''' here.
        ''' </summary>
        Public Property SiglaOp_Sca() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_100.SiglaOp_ScaColumn), Me.dt760_100.SiglaOp_ScaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_100.SiglaOp_ScaColumn), value, Me.dt760_100.SiglaOp_ScaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The Irap group returns to the Var_ prefix with an _Irap suffix on date, time and
        ''' initials.
        ''' </summary>
        Public Property Var_Data_Irap() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_100.Var_Data_IrapColumn), Me.dt760_100.Var_Data_IrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_100.Var_Data_IrapColumn), value, Me.dt760_100.Var_Data_IrapColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_Ora_Irap() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_100.Var_Ora_IrapColumn), Me.dt760_100.Var_Ora_IrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_100.Var_Ora_IrapColumn), value, Me.dt760_100.Var_Ora_IrapColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The Irap initials setter writes only Var_SiglaOp_IrapColumn. The other Irap fields keep
        ''' whatever was last stored in them.
        ''' </summary>
        Public Property Var_SiglaOp_Irap() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_100.Var_SiglaOp_IrapColumn), Me.dt760_100.Var_SiglaOp_IrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_100.Var_SiglaOp_IrapColumn), value, Me.dt760_100.Var_SiglaOp_IrapColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' These Irap control fields are separate columns from DatCtrl, OraCtrl and SiglaOpCtrl.
        ''' Setting one set leaves the other unchanged.
        ''' </summary>
        Public Property DatCtrl_Irap() As String
            Get
                ' The control date for Irap is read from DatCtrl_IrapColumn, not DatCtrlColumn.
                ' The two getters can therefore return different dates for the same row.
                Return Me.GetFieldString(Me.Item(Me.dt760_100.DatCtrl_IrapColumn), Me.dt760_100.DatCtrl_IrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_100.DatCtrl_IrapColumn), value, Me.dt760_100.DatCtrl_IrapColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraCtrl_Irap() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_100.OraCtrl_IrapColumn), Me.dt760_100.OraCtrl_IrapColumn.ColumnName)
            End Get
            Set
                ' Writing the Irap control time leaves DatCtrl_Irap and SiglaOpCtrl_Irap
                ' unchanged. A caller recording an Irap control sets all three.
                Me.SetField(Me.Item(Me.dt760_100.OraCtrl_IrapColumn), value, Me.dt760_100.OraCtrl_IrapColumn.ColumnName)
            End Set
        End Property
        
        Public Property SiglaOpCtrl_Irap() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_100.SiglaOpCtrl_IrapColumn), Me.dt760_100.SiglaOpCtrl_IrapColumn.ColumnName)
            End Get
            Set
                ' This last setter uses the same pattern as the others. The column object and its
                ' name both come from SiglaOpCtrl_IrapColumn, so the cell written and the name
                ' passed always agree.
                Me.SetField(Me.Item(Me.dt760_100.SiglaOpCtrl_IrapColumn), value, Me.dt760_100.SiglaOpCtrl_IrapColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
