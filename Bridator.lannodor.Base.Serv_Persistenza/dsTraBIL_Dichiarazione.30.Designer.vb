Option Strict Off
Option Explicit On

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Var_DataContab() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Var_DataContabColumn), Me.dtBIL_088.Var_DataContabColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Var_DataContabColumn), Value, Me.dtBIL_088.Var_DataContabColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Var_OraContab() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Var_OraContabColumn), Me.dtBIL_088.Var_OraContabColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Var_OraContabColumn), Value, Me.dtBIL_088.Var_OraContabColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Var_Data() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Var_DataColumn), Me.dtBIL_088.Var_DataColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Var_DataColumn), Value, Me.dtBIL_088.Var_DataColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Var_Ora() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Var_OraColumn), Me.dtBIL_088.Var_OraColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Var_OraColumn), Value, Me.dtBIL_088.Var_OraColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Var_SiglaOp() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Var_SiglaOpColumn), Me.dtBIL_088.Var_SiglaOpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Var_SiglaOpColumn), Value, Me.dtBIL_088.Var_SiglaOpColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Var_DataCCIAA() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Var_DataCCIAAColumn), Me.dtBIL_088.Var_DataCCIAAColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Var_DataCCIAAColumn), Value, Me.dtBIL_088.Var_DataCCIAAColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Var_OraCCIAA() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Var_OraCCIAAColumn), Me.dtBIL_088.Var_OraCCIAAColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Var_OraCCIAAColumn), Value, Me.dtBIL_088.Var_OraCCIAAColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Var_SiglaOpCCIAA() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Var_SiglaOpCCIAAColumn), Me.dtBIL_088.Var_SiglaOpCCIAAColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Var_SiglaOpCCIAAColumn), Value, Me.dtBIL_088.Var_SiglaOpCCIAAColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumPratica() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.NumPraticaColumn), Me.dtBIL_088.NumPraticaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.NumPraticaColumn), Value, Me.dtBIL_088.NumPraticaColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ArcPratica() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.ArcPraticaColumn), Me.dtBIL_088.ArcPraticaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.ArcPraticaColumn), Value, Me.dtBIL_088.ArcPraticaColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompilaS3() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompilaS3Column), Me.dtBIL_088.CompilaS3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.CompilaS3Column), Value, Me.dtBIL_088.CompilaS3Column.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompilaModS() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompilaModSColumn), Me.dtBIL_088.CompilaModSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.CompilaModSColumn), Value, Me.dtBIL_088.CompilaModSColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConfermaSoci() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.ConfermaSociColumn), Me.dtBIL_088.ConfermaSociColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.ConfermaSociColumn), Value, Me.dtBIL_088.ConfermaSociColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Filler18() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Filler18Column), Me.dtBIL_088.Filler18Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Filler18Column), Value, Me.dtBIL_088.Filler18Column.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BarrTracont() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.BarrTracontColumn), Me.dtBIL_088.BarrTracontColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.BarrTracontColumn), Value, Me.dtBIL_088.BarrTracontColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LavDocWordFinito() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.LavDocWordFinitoColumn), Me.dtBIL_088.LavDocWordFinitoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.LavDocWordFinitoColumn), Value, Me.dtBIL_088.LavDocWordFinitoColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BilancioWGen() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.BilancioWGenColumn), Me.dtBIL_088.BilancioWGenColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.BilancioWGenColumn), Value, Me.dtBIL_088.BilancioWGenColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SituPatrWGen() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.SituPatrWGenColumn), Me.dtBIL_088.SituPatrWGenColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.SituPatrWGenColumn), Value, Me.dtBIL_088.SituPatrWGenColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RelaGestWGen() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.RelaGestWGenColumn), Me.dtBIL_088.RelaGestWGenColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.RelaGestWGenColumn), Value, Me.dtBIL_088.RelaGestWGenColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RelaCollWGen() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.RelaCollWGenColumn), Me.dtBIL_088.RelaCollWGenColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.RelaCollWGenColumn), Value, Me.dtBIL_088.RelaCollWGenColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RelaReviWGen() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.RelaReviWGenColumn), Me.dtBIL_088.RelaReviWGenColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.RelaReviWGenColumn), Value, Me.dtBIL_088.RelaReviWGenColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VerbApprWGen() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.VerbApprWGenColumn), Me.dtBIL_088.VerbApprWGenColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.VerbApprWGenColumn), Value, Me.dtBIL_088.VerbApprWGenColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Verb180gWGen() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Verb180gWGenColumn), Me.dtBIL_088.Verb180gWGenColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Verb180gWGenColumn), Value, Me.dtBIL_088.Verb180gWGenColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VerbNomiWGen() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.VerbNomiWGenColumn), Me.dtBIL_088.VerbNomiWGenColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.VerbNomiWGenColumn), Value, Me.dtBIL_088.VerbNomiWGenColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VerbAsseWGen() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.VerbAsseWGenColumn), Me.dtBIL_088.VerbAsseWGenColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.VerbAsseWGenColumn), Value, Me.dtBIL_088.VerbAsseWGenColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VerbRiunWGen() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.VerbRiunWGenColumn), Me.dtBIL_088.VerbRiunWGenColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.VerbRiunWGenColumn), Value, Me.dtBIL_088.VerbRiunWGenColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
