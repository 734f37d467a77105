Imports Bridator.Framework.Base.Serv_DefBase.DataSetBase
Imports System.Data.SqlClient

Partial Public Class ds760_100
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


#Region " _760_100Row "

    Partial Public Class _760_100Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "Proprietà dei campi"

        ''' <summary>
        ''' TIPO CAMPO: DataTypeEnum.Int16;
        ''' CAMPO DB:  760_100.NumE_ZES;
        ''' CAMPO UI: &lt;..&gt;;
        ''' </summary>
        ''' <value>Numero esplicito</value>
        ''' <returns>Numero esplicito</returns>
        Public Property NumE_ZES() As Int16
            Get
                ' Me(column) reads the Current version of the value before GetFieldShort is
                ' entered. On a row in the Deleted state this getter therefore throws
                ' DeletedRowInaccessibleException, whatever the helper would do. The same holds
                ' for every getter below.
                Return Me.GetFieldShort(Me(dt760_100.NumE_ZESColumn), dt760_100.NumE_ZESColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The current value is read through the indexer first and handed to SetField
                ' together with the new one. A write to a deleted row therefore throws before
                ' SetField runs. The parameter is Int16, so a wider number from a caller must fit
                ' in -32768 to 32767. For example, CShort(40000) throws OverflowException at the
                ' call site, before this setter is entered. The same holds for every setter below.
                Me.SetField(Me(dt760_100.NumE_ZESColumn), Value, _
                    dt760_100.NumE_ZESColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TIPO CAMPO: DataTypeEnum.Int16;
        ''' CAMPO DB:  760_100.NumE_S_CanoneRAI;
        ''' CAMPO UI: &lt;..&gt;;
        ''' </summary>
        ''' <value>Numero esplicito</value>
        ''' <returns>Numero esplicito</returns>
        Public Property NumE_S_CanoneRAI() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_S_CanoneRAIColumn), dt760_100.NumE_S_CanoneRAIColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt760_100.NumE_S_CanoneRAIColumn), Value, _
                    dt760_100.NumE_S_CanoneRAIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TIPO CAMPO: DataTypeEnum.Int16;
        ''' CAMPO DB:  760_100.NumE_S_consorzi;
        ''' CAMPO UI: &lt;..&gt;;
        ''' </summary>
        ''' <value>Numero esplicito</value>
        ''' <returns>Numero esplicito</returns>
        Public Property NumE_S_consorzi() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_S_consorziColumn), dt760_100.NumE_S_consorziColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt760_100.NumE_S_consorziColumn), Value, _
                    dt760_100.NumE_S_consorziColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TIPO CAMPO: DataTypeEnum.Int16;
        ''' CAMPO DB:  760_100.NumE_S_ACE;
        ''' CAMPO UI: &lt;..&gt;;
        ''' </summary>
        ''' <value>Numero esplicito</value>
        ''' <returns>Numero esplicito</returns>
        Public Property NumE_S_ACE() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_S_ACEColumn), dt760_100.NumE_S_ACEColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt760_100.NumE_S_ACEColumn), Value, _
                    dt760_100.NumE_S_ACEColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TIPO CAMPO: DataTypeEnum.Int16;
        ''' CAMPO DB:  760_100.NumE_S150;
        ''' CAMPO UI: &lt;..&gt;;
        ''' </summary>
        ''' <value>Numero esplicito</value>
        ''' <returns>Numero esplicito</returns>
        Public Property NumE_S150() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_S150Column), dt760_100.NumE_S150Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt760_100.NumE_S150Column), Value, _
                    dt760_100.NumE_S150Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TIPO CAMPO: DataTypeEnum.Int16;
        ''' CAMPO DB:  760_100.NumE_S153;
        ''' CAMPO UI: &lt;..&gt;;
        ''' </summary>
        ''' <value>Numero esplicito</value>
        ''' <returns>Numero esplicito</returns>
        Public Property NumE_S153() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_S153Column), dt760_100.NumE_S153Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt760_100.NumE_S153Column), Value, _
                    dt760_100.NumE_S153Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TIPO CAMPO: DataTypeEnum.Int16;
        ''' CAMPO DB:  760_100.NumE_S155;
        ''' CAMPO UI: &lt;..&gt;;
        ''' </summary>
        ''' <value>Numero esplicito</value>
        ''' <returns>Numero esplicito</returns>
        Public Property NumE_S155() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_S155Column), dt760_100.NumE_S155Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt760_100.NumE_S155Column), Value, _
                    dt760_100.NumE_S155Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TIPO CAMPO: DataTypeEnum.Int16;
        ''' CAMPO DB:  760_100.NumE_S160;
        ''' CAMPO UI: &lt;..&gt;;
        ''' </summary>
        ''' <value>Numero esplicito</value>
        ''' <returns>Numero esplicito</returns>
        Public Property NumE_S160() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_S160Column), dt760_100.NumE_S160Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt760_100.NumE_S160Column), Value, _
                    dt760_100.NumE_S160Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TIPO CAMPO: DataTypeEnum.Int16;
        ''' CAMPO DB:  760_100.NumE_ErrCont;
        ''' CAMPO UI: &lt;..&gt;;
        ''' </summary>
        ''' <value>Numero esplicito</value>
        ''' <returns>Numero esplicito</returns>
        Public Property NumE_ErrCont() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_ErrContColumn), dt760_100.NumE_ErrContColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt760_100.NumE_ErrContColumn), Value, _
                    dt760_100.NumE_ErrContColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TIPO CAMPO: DataTypeEnum.Int16;
        ''' CAMPO DB:  760_100.NumE_W;
        ''' CAMPO UI: &lt;..&gt;;
        ''' </summary>
        ''' <value>Numero esplicito</value>
        ''' <returns>Numero esplicito</returns>
        Public Property NumE_W() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_WColumn), dt760_100.NumE_WColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt760_100.NumE_WColumn), Value, _
                    dt760_100.NumE_WColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TIPO CAMPO: DataTypeEnum.Int16;
        ''' CAMPO DB:  760_100.NumE_Z;
        ''' CAMPO UI: &lt;..&gt;;
        ''' </summary>
        ''' <value>Numero esplicito</value>
        ''' <returns>Numero esplicito</returns>
        Public Property NumE_Z() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_ZColumn), dt760_100.NumE_ZColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt760_100.NumE_ZColumn), Value, _
                    dt760_100.NumE_ZColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TIPO CAMPO: DataTypeEnum.Int16;
        ''' CAMPO DB:  760_100.NumE_AC;
        ''' CAMPO UI: &lt;..&gt;;
        ''' </summary>
        ''' <value>Numero esplicito</value>
        ''' <returns>Numero esplicito</returns>
        Public Property NumE_AC() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_ACColumn), dt760_100.NumE_ACColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt760_100.NumE_ACColumn), Value, _
                    dt760_100.NumE_ACColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TIPO CAMPO: DataTypeEnum.Int16;
        ''' CAMPO DB:  760_100.NumE_FC;
        ''' CAMPO UI: &lt;..&gt;;
        ''' </summary>
        ''' <value>Numero esplicito</value>
        ''' <returns>Numero esplicito</returns>
        Public Property NumE_FC() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_FCColumn), dt760_100.NumE_FCColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt760_100.NumE_FCColumn), Value, _
                    dt760_100.NumE_FCColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TIPO CAMPO: DataTypeEnum.Int16;
        ''' CAMPO DB:  760_100.NumE_DI;
        ''' CAMPO UI: &lt;..&gt;;
        ''' </summary>
        ''' <value>Numero esplicito</value>
        ''' <returns>Numero esplicito</returns>
        Public Property NumE_DI() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_DIColumn), dt760_100.NumE_DIColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt760_100.NumE_DIColumn), Value, _
                    dt760_100.NumE_DIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TIPO CAMPO: DataTypeEnum.Int16;
        ''' CAMPO DB:  760_100.NumE_Irap;
        ''' CAMPO UI: &lt;..&gt;;
        ''' </summary>
        ''' <value>Numero esplicito</value>
        ''' <returns>Numero esplicito</returns>
        Public Property NumE_Irap() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_IrapColumn), dt760_100.NumE_IrapColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt760_100.NumE_IrapColumn), Value, _
                    dt760_100.NumE_IrapColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TIPO CAMPO: DataTypeEnum.Int16;
        ''' CAMPO DB:  760_100.NumE_Irap_5;
        ''' CAMPO UI: &lt;..&gt;;
        ''' </summary>
        ''' <value>Numero esplicito</value>
        ''' <returns>Numero esplicito</returns>
        Public Property NumE_Irap_5() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_Irap_5Column), dt760_100.NumE_Irap_5Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt760_100.NumE_Irap_5Column), Value, _
                    dt760_100.NumE_Irap_5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TIPO CAMPO: DataTypeEnum.Int16;
        ''' CAMPO DB:  760_100.NumE_Irap_6;
        ''' CAMPO UI: &lt;..&gt;;
        ''' </summary>
        ''' <value>Numero esplicito</value>
        ''' <returns>Numero esplicito</returns>
        Public Property NumE_Irap_6() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_Irap_6Column), dt760_100.NumE_Irap_6Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt760_100.NumE_Irap_6Column), Value, _
                    dt760_100.NumE_Irap_6Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TIPO CAMPO: DataTypeEnum.Int16;
        ''' CAMPO DB:  760_100.NumE_Irap_7;
        ''' CAMPO UI: &lt;..&gt;;
        ''' </summary>
        ''' <value>Numero esplicito</value>
        ''' <returns>Numero esplicito</returns>
        Public Property NumE_Irap_7() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_Irap_7Column), dt760_100.NumE_Irap_7Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt760_100.NumE_Irap_7Column), Value, _
                    dt760_100.NumE_Irap_7Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TIPO CAMPO: DataTypeEnum.Int16;
        ''' CAMPO DB:  760_100.NumE_Irap_8;
        ''' CAMPO UI: &lt;..&gt;;
        ''' </summary>
        ''' <value>Numero esplicito</value>
        ''' <returns>Numero esplicito</returns>
        Public Property NumE_Irap_8() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_Irap_8Column), dt760_100.NumE_Irap_8Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt760_100.NumE_Irap_8Column), Value, _
                    dt760_100.NumE_Irap_8Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TIPO CAMPO: DataTypeEnum.Int16;
        ''' CAMPO DB:  760_100.NumE_Irap_Funz;
        ''' CAMPO UI: &lt;..&gt;;
        ''' </summary>
        ''' <value>Numero esplicito</value>
        ''' <returns>Numero esplicito</returns>
        Public Property NumE_Irap_Funz() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_Irap_FunzColumn), dt760_100.NumE_Irap_FunzColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt760_100.NumE_Irap_FunzColumn), Value, _
                    dt760_100.NumE_Irap_FunzColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TIPO CAMPO: DataTypeEnum.Int16;
        ''' CAMPO DB:  760_100.NumE_Irap_Pubb;
        ''' CAMPO UI: &lt;..&gt;;
        ''' </summary>
        ''' <value>Numero esplicito</value>
        ''' <returns>Numero esplicito</returns>
        Public Property NumE_Irap_Pubb() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_Irap_PubbColumn), dt760_100.NumE_Irap_PubbColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt760_100.NumE_Irap_PubbColumn), Value, _
                    dt760_100.NumE_Irap_PubbColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TIPO CAMPO: DataTypeEnum.Int16;
        ''' CAMPO DB:  760_100.NumE_Irap_SezV;
        ''' CAMPO UI: &lt;..&gt;;
        ''' </summary>
        ''' <value>Numero esplicito</value>
        ''' <returns>Numero esplicito</returns>
        Public Property NumE_Irap_SezV() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_Irap_SezVColumn), dt760_100.NumE_Irap_SezVColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt760_100.NumE_Irap_SezVColumn), Value, _
                    dt760_100.NumE_Irap_SezVColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TIPO CAMPO: DataTypeEnum.Int16;
        ''' CAMPO DB:  760_100.NumE_IrapIS;
        ''' CAMPO UI: &lt;..&gt;;
        ''' </summary>
        ''' <value>Numero esplicito</value>
        ''' <returns>Numero esplicito</returns>
        Public Property NumE_IrapIS() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_IrapISColumn), dt760_100.NumE_IrapISColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt760_100.NumE_IrapISColumn), Value, _
                    dt760_100.NumE_IrapISColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TIPO CAMPO: DataTypeEnum.Int16;
        ''' CAMPO DB:  760_100.NumE_IrapIK;
        ''' CAMPO UI: &lt;..&gt;;
        ''' </summary>
        ''' <value>Numero esplicito</value>
        ''' <returns>Numero esplicito</returns>
        Public Property NumE_IrapIK() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_IrapIKColumn), dt760_100.NumE_IrapIKColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt760_100.NumE_IrapIKColumn), Value, _
                    dt760_100.NumE_IrapIKColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TIPO CAMPO: DataTypeEnum.Int16;
        ''' CAMPO DB:  760_100.NumE_IrapIR;
        ''' CAMPO UI: &lt;..&gt;;
        ''' </summary>
        ''' <value>Numero esplicito</value>
        ''' <returns>Numero esplicito</returns>
        Public Property NumE_IrapIR() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_IrapIRColumn), dt760_100.NumE_IrapIRColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt760_100.NumE_IrapIRColumn), Value, _
                    dt760_100.NumE_IrapIRColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TIPO CAMPO: DataTypeEnum.Int16;
        ''' CAMPO DB:  760_100.NumE_IrapIR_Amm;
        ''' CAMPO UI: &lt;..&gt;;
        ''' </summary>
        ''' <value>Numero esplicito</value>
        ''' <returns>Numero esplicito</returns>
        Public Property NumE_IrapIR_Amm() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_IrapIR_AmmColumn), dt760_100.NumE_IrapIR_AmmColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt760_100.NumE_IrapIR_AmmColumn), Value, _
                    dt760_100.NumE_IrapIR_AmmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TIPO CAMPO: DataTypeEnum.Int16;
        ''' CAMPO DB:  760_100.NumE_IrapIS_Amm;
        ''' CAMPO UI: &lt;..&gt;;
        ''' </summary>
        ''' <value>Numero esplicito</value>
        ''' <returns>Numero esplicito</returns>
        Public Property NumE_IrapIS_Amm() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_IrapIS_AmmColumn), dt760_100.NumE_IrapIS_AmmColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt760_100.NumE_IrapIS_AmmColumn), Value, _
                    dt760_100.NumE_IrapIS_AmmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TIPO CAMPO: DataTypeEnum.Int16;
        ''' CAMPO DB:  760_100.NumE_IrapIR_Funz;
        ''' CAMPO UI: &lt;..&gt;;
        ''' </summary>
        ''' <value>Numero esplicito</value>
        ''' <returns>Numero esplicito</returns>
        Public Property NumE_IrapIR_Funz() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_IrapIR_FunzColumn), dt760_100.NumE_IrapIR_FunzColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt760_100.NumE_IrapIR_FunzColumn), Value, _
                    dt760_100.NumE_IrapIR_FunzColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TIPO CAMPO: DataTypeEnum.Int16;
        ''' CAMPO DB:  760_100.NumE_TR;
        ''' CAMPO UI: &lt;..&gt;;
        ''' </summary>
        ''' <value>Numero esplicito</value>
        ''' <returns>Numero esplicito</returns>
        Public Property NumE_TR() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_TRColumn), dt760_100.NumE_TRColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt760_100.NumE_TRColumn), Value, _
                    dt760_100.NumE_TRColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TIPO CAMPO: DataTypeEnum.Int16;
        ''' CAMPO DB:  760_100.NumE_OP;
        ''' CAMPO UI: &lt;..&gt;;
        ''' </summary>
        ''' <value>Numero esplicito</value>
        ''' <returns>Numero esplicito</returns>
        Public Property NumE_OP() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_OPColumn), dt760_100.NumE_OPColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt760_100.NumE_OPColumn), Value, _
                    dt760_100.NumE_OPColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class
#End Region

End Class
