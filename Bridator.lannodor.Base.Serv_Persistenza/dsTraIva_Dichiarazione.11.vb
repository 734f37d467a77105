Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IVA_001Row
        Inherits DataRowBase

        '''<summary>
        '''Represents the property for the column [CodComResInc5].
        '''</summary>
        Public Property CodComResInc5() As String
            Get
                ' The row is indexed by the column object rather than by bridator name, so the read is
                ' tied to this table's own column instance. The column name is passed separately
                ' to the base helper.
                Return Me.GetFieldString(Me(dtIVA_001.CodComResInc5Column), dtIVA_001.CodComResInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writes go through the base SetField instead of assigning Me(...) directly, so
                ' every column of this row shares one write path. New properties should follow the
                ' same pattern.
                Me.SetField(Me(dtIVA_001.CodComResInc5Column), Value, dtIVA_001.CodComResInc5Column.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents the property for the column [ComResInc5].
        '''</summary>
        Public Property ComResInc5() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_001.ComResInc5Column), dtIVA_001.ComResInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_001.ComResInc5Column), Value, dtIVA_001.ComResInc5Column.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents the property for the column [ProResInc5].
        '''</summary>
        Public Property ProResInc5() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_001.ProResInc5Column), dtIVA_001.ProResInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_001.ProResInc5Column), Value, dtIVA_001.ProResInc5Column.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents the property for the column [IndResInc5].
        '''</summary>
        Public Property IndResInc5() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_001.IndResInc5Column), dtIVA_001.IndResInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_001.IndResInc5Column), Value, dtIVA_001.IndResInc5Column.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents the property for the column [CapResInc5].
        '''</summary>
        Public Property CapResInc5() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_001.CapResInc5Column), dtIVA_001.CapResInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_001.CapResInc5Column), Value, dtIVA_001.CapResInc5Column.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents the property for the column [TelefonoInc5].
        '''</summary>
        Public Property TelefonoInc5() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_001.TelefonoInc5Column), dtIVA_001.TelefonoInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_001.TelefonoInc5Column), Value, dtIVA_001.TelefonoInc5Column.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents the property for the column [CodAnaSocD].
        '''</summary>
        Public Property CodAnaSocD() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_001.CodAnaSocDColumn), dtIVA_001.CodAnaSocDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_001.CodAnaSocDColumn), Value, dtIVA_001.CodAnaSocDColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents the property for the column [DenSocDic].
        '''</summary>
        Public Property DenSocDic() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_001.DenSocDicColumn), dtIVA_001.DenSocDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_001.DenSocDicColumn), Value, dtIVA_001.DenSocDicColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents the property for the column [MailInviataSaldo].
        '''</summary>
        Public Property MailInviataSaldo() As String
            Get
                ' The mail status columns are String, not Boolean, so any test on them has to
                ' compare the stored text.
                Return Me.GetFieldString(Me(dtIVA_001.MailInviataSaldoColumn), dtIVA_001.MailInviataSaldoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_001.MailInviataSaldoColumn), Value, dtIVA_001.MailInviataSaldoColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents the property for the column [MailInviataCirc].
        '''</summary>
        Public Property MailInviataCirc() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_001.MailInviataCircColumn), dtIVA_001.MailInviataCircColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_001.MailInviataCircColumn), Value, dtIVA_001.MailInviataCircColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents the property for the column [ForzaDati].
        '''</summary>
        Public Property ForzaDati() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_001.ForzaDatiColumn), dtIVA_001.ForzaDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_001.ForzaDatiColumn), Value, dtIVA_001.ForzaDatiColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents the property for the column [VariazioneCF].
        '''</summary>
        Public Property VariazioneCF() As Short
            Get
                ' This column is typed Short, unlike the String flags around it. Only values from
                ' -32768 to 32767 can be stored through this property.
                Return Me.GetFieldShort(Me(dtIVA_001.VariazioneCFColumn), dtIVA_001.VariazioneCFColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dtIVA_001.VariazioneCFColumn), Value, dtIVA_001.VariazioneCFColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents the property for the column [StartUp].
        '''</summary>
        Public Property StartUp() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_001.StartUpColumn), dtIVA_001.StartUpColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_001.StartUpColumn), Value, dtIVA_001.StartUpColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents the property for the column [StatoTelDichIva].
        '''</summary>
        Public Property StatoTelDichIva() As Short
            Get
                ' The three StatoTelDichIva columns are separate Short fields. Setting one never
                ' changes the other two.
                Return Me.GetFieldShort(Me(dtIVA_001.StatoTelDichIvaColumn), dtIVA_001.StatoTelDichIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dtIVA_001.StatoTelDichIvaColumn), Value, dtIVA_001.StatoTelDichIvaColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents the property for the column [StatoTelDichIva26].
        '''</summary>
        Public Property StatoTelDichIva26() As Short
            Get
                Return Me.GetFieldShort(Me(dtIVA_001.StatoTelDichIva26Column), dtIVA_001.StatoTelDichIva26Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dtIVA_001.StatoTelDichIva26Column), Value, dtIVA_001.StatoTelDichIva26Column.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents the property for the column [StatoTelDichIva74].
        '''</summary>
        Public Property StatoTelDichIva74() As Short
            Get
                Return Me.GetFieldShort(Me(dtIVA_001.StatoTelDichIva74Column), dtIVA_001.StatoTelDichIva74Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dtIVA_001.StatoTelDichIva74Column), Value, dtIVA_001.StatoTelDichIva74Column.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents the property for the column [MailInviataVers].
        '''</summary>
        Public Property MailInviataVers() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_001.MailInviataVersColumn), dtIVA_001.MailInviataVersColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_001.MailInviataVersColumn), Value, dtIVA_001.MailInviataVersColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents the property for the column [CodCafCassFisc].
        '''</summary>
        Public Property CodCafCassFisc() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_001.CodCafCassFiscColumn), dtIVA_001.CodCafCassFiscColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_001.CodCafCassFiscColumn), Value, dtIVA_001.CodCafCassFiscColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents the property for the column [StatoOTPImpTelIva].
        '''</summary>
        Public Property StatoOTPImpTelIva() As Short
            Get
                Return Me.GetFieldShort(Me(dtIVA_001.StatoOTPImpTelIvaColumn), dtIVA_001.StatoOTPImpTelIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dtIVA_001.StatoOTPImpTelIvaColumn), Value, dtIVA_001.StatoOTPImpTelIvaColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents the property for the column [Sys_NumArc].
        '''</summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_001.Sys_NumArcColumn), dtIVA_001.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_001.Sys_NumArcColumn), Value, dtIVA_001.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Represents the property for the column [Sys_Identity].
        '''</summary>
        Public Property Sys_Identity() As Integer
            Get
                ' This is the only Integer column of the row; the other numeric columns are Short.
                Return Me.GetFieldInt(Me(dtIVA_001.Sys_IdentityColumn), dtIVA_001.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dtIVA_001.Sys_IdentityColumn), Value, dtIVA_001.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The cast to the typed array works only while the child table builds bridator rows as
        ''' _IVA_011Row. If that table produced plain DataRow arrays, this conversion would throw
        ''' InvalidCastException.
        ''' </summary>
        Public Function GetIVA_011Rows() As _IVA_011Row()
            ' The relation is looked up by name at run time, so this string has to match the
            ' relation name registered on the dataset exactly. A rename there is not caught by the
            ' compiler. When the row has no children, GetChildRows returns an empty array rather
            ' than Nothing, so callers can loop over the result without a check.
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("IVA_001IVA_011")), _IVA_011Row())
        End Function
        Public Function GetIVA_016Rows() As _IVA_016Row()
            ' Each child accessor depends on bridator own relation name in the same way. When relations
            ' are added or renamed in the dataset, keep these strings in step.
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("IVA_001IVA_016")), _IVA_016Row())
        End Function
        Public Function GetIVA_017Rows() As _IVA_017Row()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("IVA_001IVA_017")), _IVA_017Row())
        End Function
        Public Function GetIVA_019Rows() As _IVA_019Row()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("IVA_001IVA_019")), _IVA_019Row())
        End Function
        Public Function GetIVA_055Rows() As _IVA_055Row()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("IVA_001IVA_055")), _IVA_055Row())
        End Function
        Public Function GetIVA_088Rows() As _IVA_088Row()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("IVA_001IVA_088")), _IVA_088Row())
        End Function

    End Class

End Class
