Option Strict Off
Option Explicit On

Partial Public Class ds760_100
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_100Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' The column given to the indexer and the column name given to the helper must be the same
        ''' column. When copying this block for a new field, change both references, or one column's
        ''' value is read or written under another column's name.
        ''' </summary>
        Public Property NumE_TSezPart() As Short
            Get
                ' The indexer Me(column) reads the current version of the field. On a row in the
                ' Deleted state it throws before GetFieldShort is reached.
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_TSezPartColumn), Me.dt760_100.NumE_TSezPartColumn.ColumnName)
            End Get
            Set
                ' The setter also reads the existing field through the indexer first, so writing
                ' to a Deleted row fails the same way. The value arrives already typed as Short.
                ' Under Option Strict Off a caller may assign a wider number implicitly, and
                ' anything outside -32768 to 32767 fails in that conversion, before SetField runs.
                Me.SetField(Me(Me.dt760_100.NumE_TSezPartColumn), value, Me.dt760_100.NumE_TSezPartColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' NumE_T8 has no backing field in this class. Both accessors go straight to the row's
        ''' column storage, so a value written by some other route, such as the row's indexer by
        ''' column name, shows up here on the next read.
        ''' </summary>
        Public Property NumE_T8() As Short
            Get
                ' dt760_100 is looked up again on every call. The DataColumn given to the row's
                ' indexer must belong to this row's own table; a column object from another table
                ' makes the indexer raise an ArgumentException.
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_T8Column), Me.dt760_100.NumE_T8Column.ColumnName)
            End Get
            Set
                ' Three things reach SetField in order: the field's stored value, then the new
                ' one, then the column name. So the old value is always read before the write is
                ' handed over.
                Me.SetField(Me(Me.dt760_100.NumE_T8Column), value, Me.dt760_100.NumE_T8Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The property returns a plain Short rather than a Nullable, so a caller gets a number
        ''' back in every case where the getter returns. Nothing converts to 0 in Visual Basic.
        ''' </summary>
        Public Property NumE_K() As Short
            Get
                ' The name passed to the helper comes from ColumnName at run time, not from a
                ' string literal. Renaming the column in the table therefore keeps the name and
                ' the column object in step without touching this line.
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_KColumn), Me.dt760_100.NumE_KColumn.ColumnName)
            End Get
            Set
                ' Assigning Nothing to this property stores 0. For example, row.NumE_K = Nothing
                ' reaches SetField with value 0, so this setter cannot clear the field to a
                ' database null.
                Me.SetField(Me(Me.dt760_100.NumE_KColumn), value, Me.dt760_100.NumE_KColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The order of these properties has no effect on column ordinals. Each property reaches
        ''' its column by the typed column object, not by position.
        ''' </summary>
        Public Property NumE_O() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_OColumn), Me.dt760_100.NumE_OColumn.ColumnName)
            End Get
            Set
                ' Under Option Strict Off, assigning DBNull.Value here tries to convert it to
                ' Short and raises InvalidCastException before SetField is called.
                Me.SetField(Me(Me.dt760_100.NumE_OColumn), value, Me.dt760_100.NumE_OColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumE_S() As Short
            Get
                ' A read never changes the row; only the setter's call to SetField is passed the
                ' new value.
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_SColumn), Me.dt760_100.NumE_SColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumE_SColumn), value, Me.dt760_100.NumE_SColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' NumE_S_CFCF and NumE_S_CFCG differ only in their last letter. When editing either block,
        ''' check that the getter and the setter each name the CFCF column in both places, not the
        ''' CFCG one.
        ''' </summary>
        Public Property NumE_S_CFCF() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_CFCFColumn), Me.dt760_100.NumE_S_CFCFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumE_S_CFCFColumn), value, Me.dt760_100.NumE_S_CFCFColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumE_S_CFCG() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_CFCGColumn), Me.dt760_100.NumE_S_CFCGColumn.ColumnName)
            End Get
            Set
                ' The value reaches SetField exactly as the caller gave it. This property does no
                ' range or cross-field check of its own.
                Me.SetField(Me(Me.dt760_100.NumE_S_CFCGColumn), value, Me.dt760_100.NumE_S_CFCGColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' AccCedRF, AccCedRG and AccCedRH are three separate columns. Setting one leaves the other
        ''' two as they were; no code here keeps them consistent.
        ''' </summary>
        Public Property NumE_S_AccCedRF() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_AccCedRFColumn), Me.dt760_100.NumE_S_AccCedRFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumE_S_AccCedRFColumn), value, Me.dt760_100.NumE_S_AccCedRFColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumE_S_AccCedRG() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_AccCedRGColumn), Me.dt760_100.NumE_S_AccCedRGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumE_S_AccCedRGColumn), value, Me.dt760_100.NumE_S_AccCedRGColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' AccCedRH is the last of the three and follows the same get/set pattern. A change to how
        ''' these fields are read must be made in every block, since none of them calls another.
        ''' </summary>
        Public Property NumE_S_AccCedRH() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_AccCedRHColumn), Me.dt760_100.NumE_S_AccCedRHColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumE_S_AccCedRHColumn), value, Me.dt760_100.NumE_S_AccCedRHColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Each _Qua property and the property without that suffix are separate columns with no
        ''' link in this class. Setting one never changes the other, so both must be written when
        ''' both are meant to change.
        ''' </summary>
        Public Property NumE_S_RC_Qua() As Short
            Get
                ' Reading this _Qua value never falls back to NumE_S_RC. Each getter reads only
                ' the column named in its own two arguments.
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_RC_QuaColumn), Me.dt760_100.NumE_S_RC_QuaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumE_S_RC_QuaColumn), value, Me.dt760_100.NumE_S_RC_QuaColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumE_S_RC() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_RCColumn), Me.dt760_100.NumE_S_RCColumn.ColumnName)
            End Get
            Set
                ' Each of RC, RD, RE, RF, RG and RN comes as a _Qua/plain pair. When adding a new
                ' pair, copy both blocks and change all four column references in each.
                Me.SetField(Me(Me.dt760_100.NumE_S_RCColumn), value, Me.dt760_100.NumE_S_RCColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumE_S_RD_Qua() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_RD_QuaColumn), Me.dt760_100.NumE_S_RD_QuaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumE_S_RD_QuaColumn), value, Me.dt760_100.NumE_S_RD_QuaColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumE_S_RD() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_RDColumn), Me.dt760_100.NumE_S_RDColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumE_S_RDColumn), value, Me.dt760_100.NumE_S_RDColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumE_S_RE_Qua() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_RE_QuaColumn), Me.dt760_100.NumE_S_RE_QuaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumE_S_RE_QuaColumn), value, Me.dt760_100.NumE_S_RE_QuaColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumE_S_RE() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_REColumn), Me.dt760_100.NumE_S_REColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumE_S_REColumn), value, Me.dt760_100.NumE_S_REColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' NumE_S_RH has no _Qua partner, unlike RC, RD, RE, RF, RG and RN. It stands alone, even
        ''' though it sits among the paired properties.
        ''' </summary>
        Public Property NumE_S_RH() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_RHColumn), Me.dt760_100.NumE_S_RHColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumE_S_RHColumn), value, Me.dt760_100.NumE_S_RHColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumE_S_RF_Qua() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_RF_QuaColumn), Me.dt760_100.NumE_S_RF_QuaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumE_S_RF_QuaColumn), value, Me.dt760_100.NumE_S_RF_QuaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' When RF_Qua and RF are written one after the other, each setter reads and writes only
        ''' its own column. The order of the two assignments therefore does not change the stored
        ''' values.
        ''' </summary>
        Public Property NumE_S_RF() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_RFColumn), Me.dt760_100.NumE_S_RFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumE_S_RFColumn), value, Me.dt760_100.NumE_S_RFColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumE_S_RG_Qua() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_RG_QuaColumn), Me.dt760_100.NumE_S_RG_QuaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumE_S_RG_QuaColumn), value, Me.dt760_100.NumE_S_RG_QuaColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumE_S_RG() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_RGColumn), Me.dt760_100.NumE_S_RGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumE_S_RGColumn), value, Me.dt760_100.NumE_S_RGColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumE_S_RN_Qua() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_RN_QuaColumn), Me.dt760_100.NumE_S_RN_QuaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumE_S_RN_QuaColumn), value, Me.dt760_100.NumE_S_RN_QuaColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumE_S_RN() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_RNColumn), Me.dt760_100.NumE_S_RNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumE_S_RNColumn), value, Me.dt760_100.NumE_S_RNColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' NumE_S_Energia, NumE_S_Estremi, NumE_S_Abruzzo and NumE_S_SocColl continue the NumE_S_
        ''' group. They do not follow the _Qua pairing, and each is an independent Short column.
        ''' </summary>
        Public Property NumE_S_Energia() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_EnergiaColumn), Me.dt760_100.NumE_S_EnergiaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumE_S_EnergiaColumn), value, Me.dt760_100.NumE_S_EnergiaColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumE_S_Estremi() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_EstremiColumn), Me.dt760_100.NumE_S_EstremiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumE_S_EstremiColumn), value, Me.dt760_100.NumE_S_EstremiColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' For example, row.NumE_S_Abruzzo = 300 passes 300 to SetField along with the column's
        ''' existing value and its name. A later read goes through GetFieldShort for the same
        ''' column.
        ''' </summary>
        Public Property NumE_S_Abruzzo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_AbruzzoColumn), Me.dt760_100.NumE_S_AbruzzoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumE_S_AbruzzoColumn), value, Me.dt760_100.NumE_S_AbruzzoColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumE_S_SocColl() As Short
            Get
                ' The getter gives GetFieldShort both the field's current value and the column
                ' name, so one helper can serve every Short column in this row class.
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_SocCollColumn), Me.dt760_100.NumE_S_SocCollColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumE_S_SocCollColumn), value, Me.dt760_100.NumE_S_SocCollColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The NumS_ properties use the same table and the same get/set pattern as the NumE_ ones;
        ''' only the name prefix differs.
        ''' </summary>
        Public Property NumS_ZFU() As Short
            Get
                ' NumS_ZFU reads from the same dt760_100 table as the NumE_ properties. No
                ' separate table or row type sits behind the NumS_ prefix.
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_ZFUColumn), Me.dt760_100.NumS_ZFUColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_ZFUColumn), value, Me.dt760_100.NumS_ZFUColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' NumS_ZES is the last property in the row class. A new field added after it should copy
        ''' one full block, then change the column reference and its ColumnName in both the getter
        ''' and the setter.
        ''' </summary>
        Public Property NumS_ZES() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_ZESColumn), Me.dt760_100.NumS_ZESColumn.ColumnName)
            End Get
            Set
                ' As with every setter here, the indexer read comes first, then SetField. An
                ' exception from either one leaves the property assignment unfinished.
                Me.SetField(Me(Me.dt760_100.NumS_ZESColumn), value, Me.dt760_100.NumS_ZESColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
