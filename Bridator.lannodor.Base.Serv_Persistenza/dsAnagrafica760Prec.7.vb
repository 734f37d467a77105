' Extends the dataset class with typed properties on its nested _760_001Row, each reading or
' writing one column of the table reached through dt760_001. Every accessor finds its cell through
' the row's default indexer with that table's column object. It then hands the cell value and the
' column name to a helper inherited from DataRowBase, so the reading and writing logic lives in
' those helpers rather than here. The properties share no state beyond the row's own cells and can
' be called in any order.
Partial Public Class dsAnagrafica760Prec
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Class _760_001Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region " Table columns "


        ''' <summary>
        ''' All accessors in this region follow one pattern. The getter passes the current cell
        ''' value and the column name to a typed read helper. The setter passes the current cell
        ''' value, the new value and the column name to SetField. A new column needs bridator column
        ''' property on the table and this same pattern with the helper that matches bridator type.
        ''' </summary>
        Public Property S_OldH() As String
            Get
                ' The indexer returns the raw cell contents, and the column name is passed as a
                ' second argument because the helper receives only that value, not the column
                ' itself. The helper's name fixes the return type, here GetFieldString for a
                ' String property.
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldHColumn), Me.dt760_001.S_OldHColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField receives the cell's present value before anything is assigned, together
                ' with the incoming Value, so it sees the old and new contents side by side. The
                ' same SetField name serves the String, Short and Integer properties below.
                Me.SetField(Me(Me.dt760_001.S_OldHColumn), Value, Me.dt760_001.S_OldHColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each S_Old and E_Old property maps to its own column object. Assigning one leaves every
        ''' other cell of the row untouched, because the accessor references only that column.
        ''' </summary>
        Public Property S_OldL() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldLColumn), Me.dt760_001.S_OldLColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.S_OldLColumn), Value, Me.dt760_001.S_OldLColumn.ColumnName)
            End Set
        End Property

        Public Property S_OldT() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldTColumn), Me.dt760_001.S_OldTColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.S_OldTColumn), Value, Me.dt760_001.S_OldTColumn.ColumnName)
            End Set
        End Property

        Public Property S_OldRS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldRSColumn), Me.dt760_001.S_OldRSColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.S_OldRSColumn), Value, Me.dt760_001.S_OldRSColumn.ColumnName)
            End Set
        End Property

        Public Property S_OldVO() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldVOColumn), Me.dt760_001.S_OldVOColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.S_OldVOColumn), Value, Me.dt760_001.S_OldVOColumn.ColumnName)
            End Set
        End Property

        Public Property S_OldDI() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldDIColumn), Me.dt760_001.S_OldDIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.S_OldDIColumn), Value, Me.dt760_001.S_OldDIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' AddIRES is the first Short accessor, so the read helper switches to GetFieldShort. Any
        ''' assigned value must fit a Short, from -32,768 to 32,767; for example, 40000 lies outside
        ''' that range and cannot be stored through this property.
        ''' </summary>
        Public Property AddIRES() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.AddIRESColumn), Me.dt760_001.AddIRESColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The setter's Value is typed Short, so SetField receives a Short here rather than
                ' a String. The column name argument still comes from the same column object used
                ' in the indexer.
                Me.SetField(Me(Me.dt760_001.AddIRESColumn), Value, Me.dt760_001.AddIRESColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ImpresaSociale goes back to the String pattern with GetFieldString, even though it sits
        ''' between Short and String accessors.
        ''' </summary>
        Public Property ImpresaSociale() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.ImpresaSocialeColumn), Me.dt760_001.ImpresaSocialeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.ImpresaSocialeColumn), Value, Me.dt760_001.ImpresaSocialeColumn.ColumnName)
            End Set
        End Property

        Public Property S_OldDirCam() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldDirCamColumn), Me.dt760_001.S_OldDirCamColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.S_OldDirCamColumn), Value, Me.dt760_001.S_OldDirCamColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S_OldDirCam and E_OldDirCam share a suffix but are separate columns with separate column
        ''' objects, so writing one never changes the other.
        ''' </summary>
        Public Property E_OldDirCam() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldDirCamColumn), Me.dt760_001.E_OldDirCamColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.E_OldDirCamColumn), Value, Me.dt760_001.E_OldDirCamColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldOP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldOPColumn), Me.dt760_001.E_OldOPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.E_OldOPColumn), Value, Me.dt760_001.E_OldOPColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldDI() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldDIColumn), Me.dt760_001.E_OldDIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.E_OldDIColumn), Value, Me.dt760_001.E_OldDIColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldVO() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldVOColumn), Me.dt760_001.E_OldVOColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.E_OldVOColumn), Value, Me.dt760_001.E_OldVOColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodCafCassFisc follows the String pattern unchanged, reading through GetFieldString and
        ''' writing through SetField with its own column.
        ''' </summary>
        Public Property CodCafCassFisc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CodCafCassFiscColumn), Me.dt760_001.CodCafCassFiscColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.CodCafCassFiscColumn), Value, Me.dt760_001.CodCafCassFiscColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' StatoOTPImpTelRedd, StatoOTPImpTelIrap and StatoOTPImpTelCNM are all Short and each
        ''' reads its own column. If the type of one of them changes, its getter helper and its
        ''' setter's Value type must change with it.
        ''' </summary>
        Public Property StatoOTPImpTelRedd() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.StatoOTPImpTelReddColumn), Me.dt760_001.StatoOTPImpTelReddColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_001.StatoOTPImpTelReddColumn), Value, Me.dt760_001.StatoOTPImpTelReddColumn.ColumnName)
            End Set
        End Property

        Public Property StatoOTPImpTelIrap() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.StatoOTPImpTelIrapColumn), Me.dt760_001.StatoOTPImpTelIrapColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_001.StatoOTPImpTelIrapColumn), Value, Me.dt760_001.StatoOTPImpTelIrapColumn.ColumnName)
            End Set
        End Property

        Public Property StatoOTPImpTelCNM() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.StatoOTPImpTelCNMColumn), Me.dt760_001.StatoOTPImpTelCNMColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_001.StatoOTPImpTelCNMColumn), Value, Me.dt760_001.StatoOTPImpTelCNMColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumArc is typed String and read with GetFieldString, so callers get text back, not a
        ''' number.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.Sys_NumArcColumn), Me.dt760_001.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.Sys_NumArcColumn), Value, Me.dt760_001.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_Identity is the only Integer accessor and is read with GetFieldInt. Its range is
        ''' that of a 32-bit signed integer, from -2,147,483,648 to 2,147,483,647.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_001.Sys_IdentityColumn), Me.dt760_001.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' The same column object supplies both the indexer argument and the name argument.
                ' A block copied from another property must update both references, or it will
                ' write one column's cell while passing another column's name.
                Me.SetField(Me(Me.dt760_001.Sys_IdentityColumn), Value, Me.dt760_001.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class
