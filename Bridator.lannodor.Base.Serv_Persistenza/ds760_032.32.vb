Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_032
    Inherits DataSetBase
    
    Partial Public Class _760_032Row
        Inherits DataRowBase
        
        '''<summary>
        '''Represents the property for the column TR3IIRataTot_Ban_22.
        '''</summary>
        Public Property TR3IIRataTot_Ban_22() As Decimal
            Get
                ' The column object and the column name passed here must come from the same
                ' column, or the helper gets one column's value under another column's name.
                ' DataRow.Item throws ArgumentException if the column does not belong to this
                ' row's table, and DeletedRowInaccessibleException if the row has been deleted.
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.TR3IIRataTot_Ban_22Column), Me.dt760_032.TR3IIRataTot_Ban_22Column.ColumnName)
            End Get
            Set
                ' SetField receives the current cell value as well as the new value and the column
                ' name. The cell is not assigned here directly, so whatever happens to the old
                ' value is left to that helper.
                Me.SetField(Me.Item(Me.dt760_032.TR3IIRataTot_Ban_22Column), value, Me.dt760_032.TR3IIRataTot_Ban_22Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents the property for the column TR3IIRataTot_Ban_22 with a 'negative' flag.
        '''</summary>
        Public ReadOnly Property TR3IIRataTot_Ban_22(ByVal bolNegative as Boolean) As Decimal
            Get
                ' The flag goes to the three-argument GetFieldDec with the same column and name as
                ' the plain getter. Both overloads therefore read one stored value and differ only
                ' in what that helper does with the flag. This overload has no setter, so writes
                ' always go through the parameterless property of the same name.
                return Me.GetFieldDec(Me.Item(Me.dt760_032.TR3IIRataTot_Ban_22Column),         Me.dt760_032.TR3IIRataTot_Ban_22Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the property for the column TR3IIRataTot_Add_22.
        '''</summary>
        Public Property TR3IIRataTot_Add_22() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.TR3IIRataTot_Add_22Column), Me.dt760_032.TR3IIRataTot_Add_22Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.TR3IIRataTot_Add_22Column), value, Me.dt760_032.TR3IIRataTot_Add_22Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents the property for the column TR3IIRataTot_Add_22 with a 'negative' flag.
        '''</summary>
        Public ReadOnly Property TR3IIRataTot_Add_22(ByVal bolNegative as Boolean) As Decimal
            Get
                return Me.GetFieldDec(Me.Item(Me.dt760_032.TR3IIRataTot_Add_22Column),         Me.dt760_032.TR3IIRataTot_Add_22Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the property for the column TR3IIRataTot_Soc_22.
        '''</summary>
        Public Property TR3IIRataTot_Soc_22() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.TR3IIRataTot_Soc_22Column), Me.dt760_032.TR3IIRataTot_Soc_22Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.TR3IIRataTot_Soc_22Column), value, Me.dt760_032.TR3IIRataTot_Soc_22Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents the property for the column TR3IIRataTot_Soc_22 with a 'negative' flag.
        '''</summary>
        Public ReadOnly Property TR3IIRataTot_Soc_22(ByVal bolNegative as Boolean) As Decimal
            Get
                return Me.GetFieldDec(Me.Item(Me.dt760_032.TR3IIRataTot_Soc_22Column),         Me.dt760_032.TR3IIRataTot_Soc_22Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the property for the column ImpSos22_MII_3_Nov.
        '''</summary>
        Public Property ImpSos22_MII_3_Nov() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.ImpSos22_MII_3_NovColumn), Me.dt760_032.ImpSos22_MII_3_NovColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.ImpSos22_MII_3_NovColumn), value, Me.dt760_032.ImpSos22_MII_3_NovColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents the property for the column ImpSos22_MII_3_Nov with a 'negative' flag.
        '''</summary>
        Public ReadOnly Property ImpSos22_MII_3_Nov(ByVal bolNegative as Boolean) As Decimal
            Get
                return Me.GetFieldDec(Me.Item(Me.dt760_032.ImpSos22_MII_3_NovColumn),         Me.dt760_032.ImpSos22_MII_3_NovColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the property for the column RT105IIIRata_22_Nov.
        '''</summary>
        Public Property RT105IIIRata_22_Nov() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.RT105IIIRata_22_NovColumn), Me.dt760_032.RT105IIIRata_22_NovColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.RT105IIIRata_22_NovColumn), value, Me.dt760_032.RT105IIIRata_22_NovColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents the property for the column RT105IIIRata_22_Nov with a 'negative' flag.
        '''</summary>
        Public ReadOnly Property RT105IIIRata_22_Nov(ByVal bolNegative as Boolean) As Decimal
            Get
                return Me.GetFieldDec(Me.Item(Me.dt760_032.RT105IIIRata_22_NovColumn),         Me.dt760_032.RT105IIIRata_22_NovColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the property for the column Sys_NumArc.
        '''</summary>
        Public Property Sys_NumArc() As String
            Get
                ' Sys_NumArc, Sys_Identity, Sys_NumDic and FlagIncremento have no flag overload.
                ' Only the Decimal columns offer one.
                Return Me.GetFieldString(Me.Item(Me.dt760_032.Sys_NumArcColumn), Me.dt760_032.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.Sys_NumArcColumn), value, Me.dt760_032.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents the property for the column Sys_Identity.
        '''</summary>
        Public Property Sys_Identity() As Integer
            Get
                ' Read through GetFieldInt as Integer. The setter takes an Integer, so a value
                ' outside the Int32 range cannot be passed in through this property.
                Return Me.GetFieldInt(Me.Item(Me.dt760_032.Sys_IdentityColumn), Me.dt760_032.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.Sys_IdentityColumn), value, Me.dt760_032.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents the property for the column Sys_NumDic.
        '''</summary>
        Public Property Sys_NumDic() As Integer
            Get
                ' Sys_NumDic is read the same way as Sys_Identity. It gets the same Integer range
                ' limit on writes.
                Return Me.GetFieldInt(Me.Item(Me.dt760_032.Sys_NumDicColumn), Me.dt760_032.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.Sys_NumDicColumn), value, Me.dt760_032.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents the property for the column ImpSos22_Q19_2_Rid.
        '''</summary>
        Public Property ImpSos22_Q19_2_Rid() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.ImpSos22_Q19_2_RidColumn), Me.dt760_032.ImpSos22_Q19_2_RidColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.ImpSos22_Q19_2_RidColumn), value, Me.dt760_032.ImpSos22_Q19_2_RidColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents the property for the column ImpSos22_Q19_2_Rid with a 'negative' flag.
        '''</summary>
        Public ReadOnly Property ImpSos22_Q19_2_Rid(ByVal bolNegative as Boolean) As Decimal
            Get
                return Me.GetFieldDec(Me.Item(Me.dt760_032.ImpSos22_Q19_2_RidColumn),         Me.dt760_032.ImpSos22_Q19_2_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the property for the column DirIncrementato.
        '''</summary>
        Public Property DirIncrementato() As Decimal
            Get
                ' DirIncrementato, FlagIncremento and Incremento are separate columns. Each setter
                ' here writes only bridator own column, so a caller that changes one of them must set
                ' the related ones itself.
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.DirIncrementatoColumn), Me.dt760_032.DirIncrementatoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.DirIncrementatoColumn), value, Me.dt760_032.DirIncrementatoColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents the property for the column DirIncrementato with a 'negative' flag.
        '''</summary>
        Public ReadOnly Property DirIncrementato(ByVal bolNegative as Boolean) As Decimal
            Get
                return Me.GetFieldDec(Me.Item(Me.dt760_032.DirIncrementatoColumn),         Me.dt760_032.DirIncrementatoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the property for the column FlagIncremento.
        '''</summary>
        Public Property FlagIncremento() As Short
            Get
                ' FlagIncremento is typed Short, not Boolean, and is read with GetFieldShort. The
                ' setter accepts any Short, not only 0 and 1.
                Return Me.GetFieldShort(Me.Item(Me.dt760_032.FlagIncrementoColumn), Me.dt760_032.FlagIncrementoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.FlagIncrementoColumn), value, Me.dt760_032.FlagIncrementoColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents the property for the column Incremento.
        '''</summary>
        Public Property Incremento() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.IncrementoColumn), Me.dt760_032.IncrementoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.IncrementoColumn), value, Me.dt760_032.IncrementoColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents the property for the column Incremento with a 'negative' flag.
        '''</summary>
        Public ReadOnly Property Incremento(ByVal bolNegative as Boolean) As Decimal
            Get
                return Me.GetFieldDec(Me.Item(Me.dt760_032.IncrementoColumn),         Me.dt760_032.IncrementoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the property for the column ImpSost23_Q96.
        '''</summary>
        Public Property ImpSost23_Q96() As Decimal
            Get
                ' ImpSost23_Q96 and ImpSost23_Q97 follow the same pattern as the other amounts. A
                ' new amount column needs both the read-write property and the flag overload, each
                ' using one matching column and name.
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.ImpSost23_Q96Column), Me.dt760_032.ImpSost23_Q96Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.ImpSost23_Q96Column), value, Me.dt760_032.ImpSost23_Q96Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents the property for the column ImpSost23_Q96 with a 'negative' flag.
        '''</summary>
        Public ReadOnly Property ImpSost23_Q96(ByVal bolNegative as Boolean) As Decimal
            Get
                return Me.GetFieldDec(Me.Item(Me.dt760_032.ImpSost23_Q96Column),         Me.dt760_032.ImpSost23_Q96Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the property for the column ImpSost23_Q97.
        '''</summary>
        Public Property ImpSost23_Q97() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.ImpSost23_Q97Column), Me.dt760_032.ImpSost23_Q97Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.ImpSost23_Q97Column), value, Me.dt760_032.ImpSost23_Q97Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents the property for the column ImpSost23_Q97 with a 'negative' flag.
        '''</summary>
        Public ReadOnly Property ImpSost23_Q97(ByVal bolNegative as Boolean) As Decimal
            Get
                return Me.GetFieldDec(Me.Item(Me.dt760_032.ImpSost23_Q97Column),         Me.dt760_032.ImpSost23_Q97Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
