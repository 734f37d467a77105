Option Strict Off
Option Explicit On

Imports System

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_027
    Inherits DataSetBase

    ''' <summary>
    '''Unità di Voto: Record del DB Conferma/Paragrafo 027
    ''' </summary>
    Partial Public Class _760_027Row
        Inherits DataRowBase

#Region "N26RitNonUt_Ires"
        ''' <summary>
        '''Unità di Voto: Importo Elemento 02.6
        ''' </summary>
        Public ReadOnly Property N26RitNonUt_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' This field has only the sign-aware read. There is no parameterless form and no
                ' setter, so callers must always pass bolNegative and cannot assign the amount
                ' through this property.
                Return GetFieldlong(Me(dt760_027.N26RitNonUt_IresColumn), dt760_027.N26RitNonUt_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "N26_Ires"
        ''' <summary>
        ''' Each field is a pair of properties overloaded by parameter. The parameterless one reads
        ''' and writes, and the Boolean overload only reads. Both must refer to the same column;
        ''' otherwise a value written here would be read back from a different field.
        ''' </summary>
        Public Property N26_Ires() As Long
            Get
                ' The plain getter always passes False, so it returns exactly what the overload
                ' below returns for bolNegative = False. Call the overload when the sign of
                ' negative amounts has to be taken into account.
                Return GetFieldlong(Me(dt760_027.N26_IresColumn), dt760_027.N26_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' With Option Strict Off, a Double or Decimal assigned here is converted to Long
                ' implicitly, rounding half to even (2.5 becomes 2, 3.5 becomes 4, -2.5 becomes
                ' -2). A value beyond the Long range throws an OverflowException. Round explicitly
                ' before assigning if amounts need another rounding rule.
                SetField(Me(dt760_027.N26_IresColumn), Value, dt760_027.N26_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Because this overload is ReadOnly, an assignment such as row.N26_Ires = x always binds
        ''' to the parameterless property above.
        ''' </summary>
        Public ReadOnly Property N26_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' The column is named twice in each call, once to fetch the cell and once for bridator
                ' ColumnName. When copying a block for a new field, change both references, and
                ' the ones in the setter, together.
                Return GetFieldlong(Me(dt760_027.N26_IresColumn), dt760_027.N26_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "N27_Ires"
        ''' <summary>
        '''Unità di Voto: Importo Elemento 02.7
        ''' </summary>
        Public Property N27_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N27_IresColumn), dt760_027.N27_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter takes no sign option and passes the value to SetField as given. The
                ' bolNegative flag therefore affects reads only, never what is stored.
                SetField(Me(dt760_027.N27_IresColumn), Value, dt760_027.N27_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N27_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N27_IresColumn), dt760_027.N27_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "N28_Ires"
        ''' <summary>
        '''Unità di Voto: Importo Elemento 02.8
        ''' </summary>
        Public Property N28_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_027.N28_IresColumn), dt760_027.N28_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.N28_IresColumn), Value, dt760_027.N28_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N28_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.N28_IresColumn), dt760_027.N28_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "Q62DaRC_Ires"
        ''' <summary>
        '''Unità di Voto: Importo Imposta 63.01.C oppure 64.01.C da trasportare dal mod. 760/CP
        ''' </summary>
        Public Property Q62DaRC_Ires() As Long
            Get
                ' The lettered Q62DaR* amounts (C, D, F, G, H) are five independent columns.
                ' Writing one of them leaves the others and Q62Imposta_Ires unchanged.
                Return GetFieldlong(Me(dt760_027.Q62DaRC_IresColumn), dt760_027.Q62DaRC_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.Q62DaRC_IresColumn), Value, dt760_027.Q62DaRC_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62DaRC_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62DaRC_IresColumn), dt760_027.Q62DaRC_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "Q62DaRD_Ires"
        ''' <summary>
        '''Unità di Voto: Importo Imposta 63.01.D oppure 64.01.D da trasportare dal mod. 760/CP
        ''' </summary>
        Public Property Q62DaRD_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62DaRD_IresColumn), dt760_027.Q62DaRD_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.Q62DaRD_IresColumn), Value, dt760_027.Q62DaRD_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62DaRD_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62DaRD_IresColumn), dt760_027.Q62DaRD_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "Q62DaRF_Ires"
        ''' <summary>
        '''Unità di Voto: Importo Imposta 63.01.F oppure 64.01.F da trasportare dal mod. 760/CP
        ''' </summary>
        Public Property Q62DaRF_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62DaRF_IresColumn), dt760_027.Q62DaRF_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.Q62DaRF_IresColumn), Value, dt760_027.Q62DaRF_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62DaRF_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62DaRF_IresColumn), dt760_027.Q62DaRF_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "Q62DaRG_Ires"
        ''' <summary>
        '''Unità di Voto: Importo Imposta 63.01.G oppure 64.01.G da trasportare dal mod. 760/CP
        ''' </summary>
        Public Property Q62DaRG_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62DaRG_IresColumn), dt760_027.Q62DaRG_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.Q62DaRG_IresColumn), Value, dt760_027.Q62DaRG_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62DaRG_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62DaRG_IresColumn), dt760_027.Q62DaRG_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "Q62DaRH_Ires"
        ''' <summary>
        '''Unità di Voto: Importo Imposta 63.01.H oppure 64.01.H da trasportare dal mod. 760/CP
        ''' </summary>
        Public Property Q62DaRH_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62DaRH_IresColumn), dt760_027.Q62DaRH_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.Q62DaRH_IresColumn), Value, dt760_027.Q62DaRH_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62DaRH_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62DaRH_IresColumn), dt760_027.Q62DaRH_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "Q62ReddCompl_Ires"
        ''' <summary>
        '''Unità di Voto: Importo Imposta 61.03 oppure 63.03 oppure 64.03 da trasportare dal mod. 760/CP
        ''' </summary>
        Public Property Q62ReddCompl_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62ReddCompl_IresColumn), dt760_027.Q62ReddCompl_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.Q62ReddCompl_IresColumn), Value, dt760_027.Q62ReddCompl_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62ReddCompl_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62ReddCompl_IresColumn), dt760_027.Q62ReddCompl_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "Q62Fondi_Ires"
        ''' <summary>
        '''Unità di Voto: Importo Imposta 61.04 oppure 63.04 oppure 64.04 da trasportare dal mod. 760/CP
        ''' </summary>
        Public Property Q62Fondi_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62Fondi_IresColumn), dt760_027.Q62Fondi_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.Q62Fondi_IresColumn), Value, dt760_027.Q62Fondi_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62Fondi_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62Fondi_IresColumn), dt760_027.Q62Fondi_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "Q62Redd_Ires"
        ''' <summary>
        '''Unità di Voto: Importo Imposta 61.07 oppure 63.07 oppure 64.07 da trasportare dal mod. 760/CP
        ''' </summary>
        Public Property Q62Redd_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62Redd_IresColumn), dt760_027.Q62Redd_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.Q62Redd_IresColumn), Value, dt760_027.Q62Redd_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62Redd_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62Redd_IresColumn), dt760_027.Q62Redd_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "Q62StartUp_Ires"
        ''' <summary>
        '''Unità di Voto: Importo Imposta 61.08.C oppure 63.08.C oppure 64.08.C da trasportare dal mod. 760/CP
        ''' </summary>
        Public Property Q62StartUp_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62StartUp_IresColumn), dt760_027.Q62StartUp_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.Q62StartUp_IresColumn), Value, dt760_027.Q62StartUp_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62StartUp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62StartUp_IresColumn), dt760_027.Q62StartUp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "Q62ACE_Ires"
        ''' <summary>
        '''Unità di Voto: Importo Imposta 61.09.C oppure 63.09.C oppure 64.09.C da trasportare dal mod. 760/CP
        ''' </summary>
        Public Property Q62ACE_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62ACE_IresColumn), dt760_027.Q62ACE_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.Q62ACE_IresColumn), Value, dt760_027.Q62ACE_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62ACE_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62ACE_IresColumn), dt760_027.Q62ACE_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "Q62TerzoSettore_Ires"
        ''' <summary>
        '''Unità di Voto: Importo Imposta 63.23 oppure 64.23 da trasportare dal mod. 760/CP
        ''' </summary>
        Public Property Q62TerzoSettore_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62TerzoSettore_IresColumn), dt760_027.Q62TerzoSettore_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.Q62TerzoSettore_IresColumn), Value, dt760_027.Q62TerzoSettore_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62TerzoSettore_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62TerzoSettore_IresColumn), dt760_027.Q62TerzoSettore_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "Q62Imponibile_Ires"
        ''' <summary>
        '''Unità di Voto: Imponibile da tabella imposta
        ''' </summary>
        Public Property Q62Imponibile_Ires() As Long
            Get
                ' The taxable base is stored on bridator own. Nothing in this row derives it from the
                ' line items above or derives the tax from it, so setting one amount never updates
                ' another and each must be assigned explicitly.
                Return GetFieldlong(Me(dt760_027.Q62Imponibile_IresColumn), dt760_027.Q62Imponibile_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.Q62Imponibile_IresColumn), Value, dt760_027.Q62Imponibile_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62Imponibile_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62Imponibile_IresColumn), dt760_027.Q62Imponibile_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "Q62Imposta_Ires"
        ''' <summary>
        '''Unità di Voto: Importo Imposta da tabella imposta
        ''' </summary>
        Public Property Q62Imposta_Ires() As Long
            Get
                ' The tax amount is read and written like every other field, with no link to
                ' Q62Imponibile_Ires. Keeping the two consistent is left to whoever sets them.
                Return GetFieldlong(Me(dt760_027.Q62Imposta_IresColumn), dt760_027.Q62Imposta_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.Q62Imposta_IresColumn), Value, dt760_027.Q62Imposta_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62Imposta_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62Imposta_IresColumn), dt760_027.Q62Imposta_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "Q62Startup2_Ires"
        ''' <summary>
        '''Unità di Voto: Importo Imposta 61.50 oppure 63.50 oppure 64.50 da trasportare dal mod. 760/CP
        ''' </summary>
        Public Property Q62Startup2_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62Startup2_IresColumn), dt760_027.Q62Startup2_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.Q62Startup2_IresColumn), Value, dt760_027.Q62Startup2_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62Startup2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62Startup2_IresColumn), dt760_027.Q62Startup2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "Q62AltrDet_Ires"
        ''' <summary>
        ''' This field follows the same pair pattern. Bridator parameterless getter reads with
        ''' bolNegative = False, and bridator overload lets callers choose the sign handling.
        ''' </summary>
        Public Property Q62AltrDet_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62AltrDet_IresColumn), dt760_027.Q62AltrDet_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.Q62AltrDet_IresColumn), Value, dt760_027.Q62AltrDet_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62AltrDet_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62AltrDet_IresColumn), dt760_027.Q62AltrDet_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

    End Class

End Class
