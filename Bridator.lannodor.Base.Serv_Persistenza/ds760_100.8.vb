' Gives the _760_100Row type of the ds760_100 dataset a typed property for each of its columns, so
' callers read and write cells by property name instead of through the untyped row indexer. Each
' getter fetches the raw cell with Me(column), using a column object taken from dt760_100, and
' hands it with that column's name to GetFieldString or GetFieldShort from DataRowBase, which
' produce the returned value. Each setter likewise reads the current cell first, then passes it,
' the new value and the column name to SetField. The row class declares no fields of its own.
Option Strict Off
Option Explicit On

Partial Public Class ds760_100
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_100Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Var_Data_CNM, Var_Ora_CNM and Var_SiglaOp_CNM form a triple, like the check and Sta
        ''' triples below. Each part is a separate string column, so updating one leaves the other
        ''' two as they were.
        ''' </summary>
        Public Property Var_Data_CNM() As String
            Get
                ' Me(column) returns the Current version of the cell. It returns DBNull.Value when
                ' the cell is null and throws DeletedRowInaccessibleException on a deleted row.
                ' Whatever GetFieldString makes of that raw value is what the caller receives.
                Return Me.GetFieldString(Me(dt760_100.Var_Data_CNMColumn), dt760_100.Var_Data_CNMColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter also reads the current cell through Me(column) for bridator first
                ' argument, so assigning a value on a deleted row fails the same way as reading
                ' it.
                SetField(Me(dt760_100.Var_Data_CNMColumn), value, dt760_100.Var_Data_CNMColumn.ColumnName)
            End Set
        End Property

        Public Property Var_Ora_CNM() As String
            Get
                ' The column object drives the lookup, and its ColumnName is only passed as a
                ' second argument. Renaming this property therefore leaves the stored column
                ' unchanged.
                Return Me.GetFieldString(Me(dt760_100.Var_Ora_CNMColumn), dt760_100.Var_Ora_CNMColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_100.Var_Ora_CNMColumn), value, dt760_100.Var_Ora_CNMColumn.ColumnName)
            End Set
        End Property

        Public Property Var_SiglaOp_CNM() As String
            Get
                Return Me.GetFieldString(Me(dt760_100.Var_SiglaOp_CNMColumn), dt760_100.Var_SiglaOp_CNMColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_100.Var_SiglaOp_CNMColumn), value, dt760_100.Var_SiglaOp_CNMColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The check step uses the same date, time and initials triple, with each part stored on
        ''' bridator own, so a caller recording a check must set all three.
        ''' </summary>
        Public Property DatCtrl_CNM() As String
            Get
                ' This reads through the same helper as every other string property. Nothing in
                ' the row checks that OraCtrl_CNM and SiglaOpCtrl_CNM are filled when this one is.
                Return Me.GetFieldString(Me(dt760_100.DatCtrl_CNMColumn), dt760_100.DatCtrl_CNMColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_100.DatCtrl_CNMColumn), value, dt760_100.DatCtrl_CNMColumn.ColumnName)
            End Set
        End Property

        Public Property OraCtrl_CNM() As String
            Get
                Return Me.GetFieldString(Me(dt760_100.OraCtrl_CNMColumn), dt760_100.OraCtrl_CNMColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_100.OraCtrl_CNMColumn), value, dt760_100.OraCtrl_CNMColumn.ColumnName)
            End Set
        End Property

        Public Property SiglaOpCtrl_CNM() As String
            Get
                Return Me.GetFieldString(Me(dt760_100.SiglaOpCtrl_CNMColumn), dt760_100.SiglaOpCtrl_CNMColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_100.SiglaOpCtrl_CNMColumn), value, dt760_100.SiglaOpCtrl_CNMColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Data_Sta_CNM, Ora_Sta_CNM and SiglaOp_Sta_CNM are a third triple. They are kept in
        ''' separate columns and read and written independently, like the others.
        ''' </summary>
        Public Property Data_Sta_CNM() As String
            Get
                Return Me.GetFieldString(Me(dt760_100.Data_Sta_CNMColumn), dt760_100.Data_Sta_CNMColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_100.Data_Sta_CNMColumn), value, dt760_100.Data_Sta_CNMColumn.ColumnName)
            End Set
        End Property

        Public Property Ora_Sta_CNM() As String
            Get
                Return Me.GetFieldString(Me(dt760_100.Ora_Sta_CNMColumn), dt760_100.Ora_Sta_CNMColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_100.Ora_Sta_CNMColumn), value, dt760_100.Ora_Sta_CNMColumn.ColumnName)
            End Set
        End Property

        Public Property SiglaOp_Sta_CNM() As String
            Get
                Return Me.GetFieldString(Me(dt760_100.SiglaOp_Sta_CNMColumn), dt760_100.SiglaOp_Sta_CNMColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_100.SiglaOp_Sta_CNMColumn), value, dt760_100.SiglaOp_Sta_CNMColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' From here on, Dat… and Ora… columns come in pairs (Forn, RERFRG, Ger, F24). Only
        ''' SiglaOp_Sca_CNM, declared right after the Forn pair, gives any of them a matching
        ''' initials column.
        ''' </summary>
        Public Property DatVarForn_CNM() As String
            Get
                Return Me.GetFieldString(Me(dt760_100.DatVarForn_CNMColumn), dt760_100.DatVarForn_CNMColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_100.DatVarForn_CNMColumn), value, dt760_100.DatVarForn_CNMColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarForn_CNM() As String
            Get
                Return Me.GetFieldString(Me(dt760_100.OraVarForn_CNMColumn), dt760_100.OraVarForn_CNMColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_100.OraVarForn_CNMColumn), value, dt760_100.OraVarForn_CNMColumn.ColumnName)
            End Set
        End Property

        Public Property SiglaOp_Sca_CNM() As String
            Get
                Return Me.GetFieldString(Me(dt760_100.SiglaOp_Sca_CNMColumn), dt760_100.SiglaOp_Sca_CNMColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_100.SiglaOp_Sca_CNMColumn), value, dt760_100.SiglaOp_Sca_CNMColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' These values are all typed String, so no date or time parsing happens in the row. Any
        ''' format rule belongs to the code that fills them.
        ''' </summary>
        Public Property DatVarRERFRG() As String
            Get
                Return Me.GetFieldString(Me(dt760_100.DatVarRERFRGColumn), dt760_100.DatVarRERFRGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_100.DatVarRERFRGColumn), value, dt760_100.DatVarRERFRGColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarRERFRG() As String
            Get
                Return Me.GetFieldString(Me(dt760_100.OraVarRERFRGColumn), dt760_100.OraVarRERFRGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_100.OraVarRERFRGColumn), value, dt760_100.OraVarRERFRGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarGer() As String
            Get
                Return Me.GetFieldString(Me(dt760_100.DatVarGerColumn), dt760_100.DatVarGerColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_100.DatVarGerColumn), value, dt760_100.DatVarGerColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarGer() As String
            Get
                Return Me.GetFieldString(Me(dt760_100.OraVarGerColumn), dt760_100.OraVarGerColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_100.OraVarGerColumn), value, dt760_100.OraVarGerColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter and setter use the same column object, so a value written through DatVarF24
        ''' is read back through it from the same cell.
        ''' </summary>
        Public Property DatVarF24() As String
            Get
                Return Me.GetFieldString(Me(dt760_100.DatVarF24Column), dt760_100.DatVarF24Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_100.DatVarF24Column), value, dt760_100.DatVarF24Column.ColumnName)
            End Set
        End Property

        Public Property OraVarF24() As String
            Get
                Return Me.GetFieldString(Me(dt760_100.OraVarF24Column), dt760_100.OraVarF24Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_100.OraVarF24Column), value, dt760_100.OraVarF24Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ImpTelem and the three DichStudi properties are also plain strings. The row class
        ''' applies no fixed set of allowed values, so any string a caller assigns reaches SetField
        ''' unchanged.
        ''' </summary>
        Public Property ImpTelem() As String
            Get
                Return Me.GetFieldString(Me(dt760_100.ImpTelemColumn), dt760_100.ImpTelemColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_100.ImpTelemColumn), value, dt760_100.ImpTelemColumn.ColumnName)
            End Set
        End Property

        Public Property DichStudiChiusa() As String
            Get
                Return Me.GetFieldString(Me(dt760_100.DichStudiChiusaColumn), dt760_100.DichStudiChiusaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_100.DichStudiChiusaColumn), value, dt760_100.DichStudiChiusaColumn.ColumnName)
            End Set
        End Property

        Public Property DichStudiAnamalia() As String
            Get
                Return Me.GetFieldString(Me(dt760_100.DichStudiAnamaliaColumn), dt760_100.DichStudiAnamaliaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_100.DichStudiAnamaliaColumn), value, dt760_100.DichStudiAnamaliaColumn.ColumnName)
            End Set
        End Property

        Public Property DichStudiStampata() As String
            Get
                Return Me.GetFieldString(Me(dt760_100.DichStudiStampataColumn), dt760_100.DichStudiStampataColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_100.DichStudiStampataColumn), value, dt760_100.DichStudiStampataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The NumM_ properties switch to Short and GetFieldShort. With Option Strict Off, a caller
        ''' may assign an Integer, which VB narrows implicitly. Assigning 40000 throws
        ''' OverflowException at the call site before the setter runs, while 32767 fits.
        ''' </summary>
        Public Property NumM_Base() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumM_BaseColumn), dt760_100.NumM_BaseColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' value is already a Short here, so SetField always receives a number between
                ' -32768 and 32767. The current cell is read first, exactly as in the string
                ' setters.
                SetField(Me(dt760_100.NumM_BaseColumn), value, dt760_100.NumM_BaseColumn.ColumnName)
            End Set
        End Property

        Public Property NumM_NF() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumM_NFColumn), dt760_100.NumM_NFColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumM_NFColumn), value, dt760_100.NumM_NFColumn.ColumnName)
            End Set
        End Property

        Public Property NumM_NR() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumM_NRColumn), dt760_100.NumM_NRColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumM_NRColumn), value, dt760_100.NumM_NRColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumM_MF, NumM_MR and NumM_MX follow the same Short pattern. Each reads only its own
        ''' column, and no sum or relation between the NumM_ values is kept by this class.
        ''' </summary>
        Public Property NumM_MF() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumM_MFColumn), dt760_100.NumM_MFColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumM_MFColumn), value, dt760_100.NumM_MFColumn.ColumnName)
            End Set
        End Property

        Public Property NumM_MR() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumM_MRColumn), dt760_100.NumM_MRColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumM_MRColumn), value, dt760_100.NumM_MRColumn.ColumnName)
            End Set
        End Property

        Public Property NumM_MX() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumM_MXColumn), dt760_100.NumM_MXColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumM_MXColumn), value, dt760_100.NumM_MXColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumM_MX_SezI has its own column, separate from NumM_MX. Setting one never updates the
        ''' other.
        ''' </summary>
        Public Property NumM_MX_SezI() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumM_MX_SezIColumn), dt760_100.NumM_MX_SezIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumM_MX_SezIColumn), value, dt760_100.NumM_MX_SezIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumM_CN is the last typed property of the row. Like every property here it goes through
        ''' Me(column), so reading or assigning it also fails on a deleted row.
        ''' </summary>
        Public Property NumM_CN() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumM_CNColumn), dt760_100.NumM_CNColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumM_CNColumn), value, dt760_100.NumM_CNColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
