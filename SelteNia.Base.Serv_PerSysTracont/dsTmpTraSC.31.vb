' Gives typed Decimal access to the columns of an X806RGEnti row and declares the X807REEnti table
' with its column fields and two constructors. Every row property uses one convention: a stored
' DBNull reads back as 0, and writing 0 stores DBNull, so zero and null are the same value in both
' directions. Each getter and setter goes through the row's dtX806RGEnti reference to pick its
' column, so that reference must be set before any property is used. The table's parameterless
' constructor names the table and calls InitClass, while the copy constructor keeps only the
' source table's name.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraSC
    Inherits DataSetBase

    Partial Public Class X806RGEntiRow
        Inherits DataRow
        ''' <summary>
        ''' Reads and writes the X806_CompPosZ904 column with the zero/DBNull rule: setting 12.5
        ''' stores 12.5 and reads back 12.5, while setting 0 stores DBNull and reads back 0.
        ''' </summary>
        Public Property X806_CompPosZ904() As Decimal
            Get
                ' Reading a DBNull cell into a Decimal throws InvalidCastException, so this Try
                ' turns an empty cell into 0. A missing column or an unset table reference throws
                ' a different exception, and that exception still reaches the caller.
                Try
                    Return CType(Me(Me.dtX806RGEnti.X806_CompPosZ904Column), Decimal)
                Catch e As InvalidCastException
                    ' Returning 0 makes a null cell and a stored zero look the same to the caller,
                    ' so HasVersion or IsNull checks on the row are the only way to tell them
                    ' apart.
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Decimal equality ignores scale, so 0, 0.00 and -0 all take this branch and store
                ' DBNull. If the column disallows nulls, the DataRow indexer will throw here
                ' instead.
                If value = 0 Then
                    ' Writing through the DataRow indexer raises the table's column-change events
                    ' and can move an Unchanged row to Modified, even when the cell was already
                    ' DBNull.
                    Me(Me.dtX806RGEnti.X806_CompPosZ904Column) = System.Convert.DBNull
                Else
                    ' Non-zero values, including negatives such as -3, are stored as they are.
                    ' There is no range or rounding check.
                    Me(Me.dtX806RGEnti.X806_CompPosZ904Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Uses the same zero/DBNull rule on X806_Filler08. For example, a row loaded with a null
        ''' in this column returns 0, and assigning that 0 back still writes DBNull.
        ''' </summary>
        Public Property X806_Filler08() As Decimal
            Get
                ' Only InvalidCastException is caught, so the fallback to 0 covers null cells and
                ' not other failures.
                Try
                    Return CType(Me(Me.dtX806RGEnti.X806_Filler08Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Setting 0 clears the cell to DBNull rather than storing a numeric zero, so the
                ' database sees a null for zero.
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_Filler08Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_Filler08Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Uses the same mapping for X806_Filler12: DBNull reads as 0, 0 writes as DBNull, and any
        ''' other Decimal passes through unchanged.
        ''' </summary>
        Public Property X806_Filler12() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX806RGEnti.X806_Filler12Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' A value such as 0.000 also counts as 0 here and clears the cell.
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_Filler12Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_Filler12Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Reads and writes X806_EsIniOpere with the zero/DBNull rule. Setting 250 and then reading
        ''' returns 250.
        ''' </summary>
        Public Property X806_EsIniOpere() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX806RGEnti.X806_EsIniOpereColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Zero becomes DBNull, so the round trip 0 → DBNull → 0 is lossless from the
                ' caller's side.
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_EsIniOpereColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_EsIniOpereColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Uses the same pattern for X806_EsistenzeIniAggi, where a null cell reads as 0.
        ''' </summary>
        Public Property X806_EsistenzeIniAggi() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX806RGEnti.X806_EsistenzeIniAggiColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Storing null instead of 0 keeps empty and zero cells identical when the row is
                ' saved.
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_EsistenzeIniAggiColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_EsistenzeIniAggiColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Uses the zero/DBNull mapping for X806_EsIniMerci_Tot. The getter never returns DBNull or
        ''' Nothing, because a null becomes 0.
        ''' </summary>
        Public Property X806_EsIniMerci_Tot() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX806RGEnti.X806_EsIniMerci_TotColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Setting 0 clears the cell. Setting 0.01 stores 0.01, because only an exact zero
                ' is treated as empty.
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_EsIniMerci_TotColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_EsIniMerci_TotColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Uses the same accessor pattern for X806_RicEno_Oleo.
        ''' </summary>
        Public Property X806_RicEno_Oleo() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX806RGEnti.X806_RicEno_OleoColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Zero is written as DBNull, so a later getter call yields 0 through the caught
                ' cast exception.
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_RicEno_OleoColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_RicEno_OleoColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' X806_VarDimVal44 follows the same zero/DBNull rule as the other properties of this row.
        ''' </summary>
        Public Property X806_VarDimVal44() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX806RGEnti.X806_VarDimVal44Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' A caller that needs a real stored zero cannot get one through this setter,
                ' because zero always becomes DBNull.
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_VarDimVal44Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_VarDimVal44Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' X806_VarDimVal45 is read and written the same way as X806_VarDimVal44.
        ''' </summary>
        Public Property X806_VarDimVal45() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX806RGEnti.X806_VarDimVal45Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Writing 0 replaces any earlier value with DBNull. Writing 7 replaces it with 7.
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_VarDimVal45Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_VarDimVal45Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Reads and writes X806_Documentazione_c3 as a Decimal with the zero/DBNull mapping.
        ''' </summary>
        Public Property X806_Documentazione_c3() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX806RGEnti.X806_Documentazione_c3Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' The exact test against 0 decides between clearing the cell and storing the
                ' value.
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_Documentazione_c3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_Documentazione_c3Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Uses the zero/DBNull rule on X806_RicVendPrest.
        ''' </summary>
        Public Property X806_RicVendPrest() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX806RGEnti.X806_RicVendPrestColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' For example, setting -1200 stores -1200 and setting 0 stores DBNull.
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_RicVendPrestColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_RicVendPrestColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Uses the same pattern for X806_AltriRicProv.
        ''' </summary>
        Public Property X806_AltriRicProv() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX806RGEnti.X806_AltriRicProvColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Zero clears the cell, so summing this property over rows treats null cells as 0.
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_AltriRicProvColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_AltriRicProvColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' X806_ProvPart uses the same accessor pattern.
        ''' </summary>
        Public Property X806_ProvPart() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX806RGEnti.X806_ProvPartColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Zero is written as DBNull, and non-zero values are written unchanged.
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_ProvPartColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_ProvPartColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Uses the zero/DBNull rule on X806_AltriProvFin.
        ''' </summary>
        Public Property X806_AltriProvFin() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX806RGEnti.X806_AltriProvFinColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' As with the other setters, 0 maps to DBNull before the write.
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_AltriProvFinColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_AltriProvFinColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Uses the same mapping on X806_Filler15.
        ''' </summary>
        Public Property X806_Filler15() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX806RGEnti.X806_Filler15Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' A zero assignment becomes DBNull here as well.
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_Filler15Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_Filler15Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' X806_Filler16 follows the same get and set rules.
        ''' </summary>
        Public Property X806_Filler16() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX806RGEnti.X806_Filler16Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Zero goes to DBNull, and anything else is stored directly.
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_Filler16Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_Filler16Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Uses the zero/DBNull rule on X806_VarDimVal47.
        ''' </summary>
        Public Property X806_VarDimVal47() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX806RGEnti.X806_VarDimVal47Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Setting 3.75 stores 3.75, and setting 0 stores DBNull.
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_VarDimVal47Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_VarDimVal47Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' X806_Filler17 uses the same pattern.
        ''' </summary>
        Public Property X806_Filler17() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX806RGEnti.X806_Filler17Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' The zero-to-DBNull step keeps this column consistent with the row's other
                ' Decimal columns.
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_Filler17Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_Filler17Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Uses the same accessor pattern for X806_VarDimVal48.
        ''' </summary>
        Public Property X806_VarDimVal48() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX806RGEnti.X806_VarDimVal48Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Zero is stored as DBNull.
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_VarDimVal48Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_VarDimVal48Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Uses the same accessor pattern for X806_VarDimVal49.
        ''' </summary>
        Public Property X806_VarDimVal49() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX806RGEnti.X806_VarDimVal49Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Zero is stored as DBNull, so reading it back gives 0 through the exception path.
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_VarDimVal49Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_VarDimVal49Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Uses the same accessor pattern for X806_VarDimVal50.
        ''' </summary>
        Public Property X806_VarDimVal50() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX806RGEnti.X806_VarDimVal50Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Zero is stored as DBNull, and any other value is written through the indexer
                ' unchanged.
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_VarDimVal50Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_VarDimVal50Column) = value
                End If
            End Set
        End Property

    End Class

    '  Definizione della DataTable 

    <System.Diagnostics.DebuggerStepThrough()> Partial Public Class X807REEntiDataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        ''' <summary>
        ''' These fields hold the table's DataColumn references. Neither constructor shown assigns
        ''' them, so each stays Nothing until InitClass or other code sets it.
        ''' </summary>
        Private dcX807_DB7602023TCO As System.Data.DataColumn
        Private dcX807_FLAG As System.Data.DataColumn
        Private dcX807_Chiave As System.Data.DataColumn
        Private dcX807_CodFis As System.Data.DataColumn
        Private dcX807_SubIns As System.Data.DataColumn
        Private dcX807_IniPer As System.Data.DataColumn
        Private dcX807_FinPer As System.Data.DataColumn
        Private dcX807_Simulazione As System.Data.DataColumn
        Private dcX807_TipoDich As System.Data.DataColumn
        Private dcX807_RipCodif As System.Data.DataColumn
        Private dcX807_DesAtNew As System.Data.DataColumn
        Private dcX807_CodifNew As System.Data.DataColumn
        Private dcX807_TraStudi As System.Data.DataColumn
        Private dcX807_CausaEsclStudi As System.Data.DataColumn
        Private dcX807_VarAtt As System.Data.DataColumn

        ''' <summary>
        ''' A separate group of column references, declared the same way as the group above.
        ''' </summary>
        Private dcX807_CodCom As System.Data.DataColumn
        Private dcX807_ComAt As System.Data.DataColumn
        Private dcX807_ProAt As System.Data.DataColumn
        Private dcX807_IndAt As System.Data.DataColumn
        Private dcX807_CapAt As System.Data.DataColumn

        ''' <summary>
        ''' Column references whose names share the E prefix. Some carry suffixes such as _29
        ''' alongside the unsuffixed form.
        ''' </summary>
        Private dcX807_E2 As System.Data.DataColumn
        Private dcX807_E3 As System.Data.DataColumn
        Private dcX807_E4 As System.Data.DataColumn
        Private dcX807_E5Perd As System.Data.DataColumn
        Private dcX807_E7Quote As System.Data.DataColumn
        Private dcX807_Filler04 As System.Data.DataColumn
        Private dcX807_Filler05 As System.Data.DataColumn
        Private dcX807_E7Magg As System.Data.DataColumn
        Private dcX807_E7Magg_29 As System.Data.DataColumn
        Private dcX807_Filler01 As System.Data.DataColumn
        Private dcX807_E8Oneri As System.Data.DataColumn
        Private dcX807_E8Magg As System.Data.DataColumn
        Private dcX807_E8Magg_29 As System.Data.DataColumn
        Private dcX807_Filler02 As System.Data.DataColumn
        Private dcX807_E9 As System.Data.DataColumn
        Private dcX807_E10AltreSpe As System.Data.DataColumn
        Private dcX807_E10DiCuiBeni As System.Data.DataColumn
        Private dcX807_E11 As System.Data.DataColumn
        Private dcX807_E11CoCoCo As System.Data.DataColumn
        Private dcX807_Filler09 As System.Data.DataColumn
        Private dcX807_E12 As System.Data.DataColumn
        Private dcX807_E12DiCui As System.Data.DataColumn

        ''' <summary>
        ''' Further E-prefixed column references, including paired names such as E17SpeAlbMan,
        ''' E17AltreSpe and E17SpeServizi.
        ''' </summary>
        Private dcX807_E13 As System.Data.DataColumn
        Private dcX807_E14 As System.Data.DataColumn
        Private dcX807_E15Altre As System.Data.DataColumn
        Private dcX807_E15SpeseAdd As System.Data.DataColumn
        Private dcX807_E16Man As System.Data.DataColumn
        Private dcX807_E16Altre As System.Data.DataColumn
        Private dcX807_E17SpeAlbMan As System.Data.DataColumn
        Private dcX807_E17AltreSpe As System.Data.DataColumn
        Private dcX807_E17SpeServizi As System.Data.DataColumn
        Private dcX807_E18 As System.Data.DataColumn
        Private dcX807_E19Altro As System.Data.DataColumn
        Private dcX807_E19Costi As System.Data.DataColumn
        Private dcX807_Filler07 As System.Data.DataColumn
        Private dcX807_Filler08 As System.Data.DataColumn
        Private dcX807_E19IMU As System.Data.DataColumn
        Private dcX807_E24 As System.Data.DataColumn

        ''' <summary>
        ''' Three parallel series of column references, GGPeriodo, Cos5 and Spe5, each with numeric
        ''' suffixes. Cos5 and Spe5 run to _22, and GGPeriodo stops at _21.
        ''' </summary>
        Private dcX807_C_GGPeriodo_17 As System.Data.DataColumn
        Private dcX807_C_GGPeriodo_18 As System.Data.DataColumn
        Private dcX807_C_GGPeriodo_19 As System.Data.DataColumn
        Private dcX807_C_GGPeriodo_20 As System.Data.DataColumn
        Private dcX807_C_GGPeriodo_21 As System.Data.DataColumn
        Private dcX807_C_Cos5_17 As System.Data.DataColumn
        Private dcX807_C_Cos5_18 As System.Data.DataColumn
        Private dcX807_C_Cos5_19 As System.Data.DataColumn
        Private dcX807_C_Cos5_20 As System.Data.DataColumn
        Private dcX807_C_Cos5_21 As System.Data.DataColumn
        Private dcX807_C_Cos5_22 As System.Data.DataColumn
        Private dcX807_C_Spe5_17 As System.Data.DataColumn
        Private dcX807_C_Spe5_18 As System.Data.DataColumn
        Private dcX807_C_Spe5_19 As System.Data.DataColumn
        Private dcX807_C_Spe5_20 As System.Data.DataColumn
        Private dcX807_C_Spe5_21 As System.Data.DataColumn
        Private dcX807_C_Spe5_22 As System.Data.DataColumn

        ''' <summary>
        ''' S14 and S15 each have four columns that alternate between Num and Imp names, followed by
        ''' S44 to S46 and two fillers.
        ''' </summary>
        Private dcX807_S14_c1Num As System.Data.DataColumn
        Private dcX807_S14_c2Imp As System.Data.DataColumn
        Private dcX807_S14_c3Num As System.Data.DataColumn
        Private dcX807_S14_c4Imp As System.Data.DataColumn
        Private dcX807_S15_c1Num As System.Data.DataColumn
        Private dcX807_S15_c2Imp As System.Data.DataColumn
        Private dcX807_S15_c3Num As System.Data.DataColumn
        Private dcX807_S15_c4Imp As System.Data.DataColumn
        Private dcX807_S44 As System.Data.DataColumn
        Private dcX807_S45 As System.Data.DataColumn
        Private dcX807_S46 As System.Data.DataColumn
        Private dcX807_Filler10 As System.Data.DataColumn
        Private dcX807_Filler11 As System.Data.DataColumn

        ''' <summary>
        ''' Column references grouped under VAT-style names such as Iva, SplitPayment and VolAff.
        ''' </summary>
        Private dcX807_EsenteIva As System.Data.DataColumn
        Private dcX807_VolAff As System.Data.DataColumn
        Private dcX807_AltreOp As System.Data.DataColumn
        Private dcX807_G17_StudiB As System.Data.DataColumn
        Private dcX807_Iva As System.Data.DataColumn
        Private dcX807_SplitPayment As System.Data.DataColumn
        Private dcX807_IvaDiCuiAnniPrec As System.Data.DataColumn
        Private dcX807_IvaDiCuiAnnoCorr As System.Data.DataColumn
        Private dcX807_G19_StudiC As System.Data.DataColumn
        Private dcX807_AltraIva As System.Data.DataColumn
        Private dcX807_Filler03 As System.Data.DataColumn
        Private dcX807_Filler06 As System.Data.DataColumn

        ''' <summary>
        ''' Column for the value of foreign assets, with bridator own filler.
        ''' </summary>
        Private dcX807_H_ValBeniStr As System.Data.DataColumn
        ''' <summary>
        ''' The last column reference declared in this table.
        ''' </summary>
        Private dcX807_Filler12 As System.Data.DataColumn

        ''' <summary>
        ''' Builds an empty table named X807REEnti and then has InitClass set up bridator columns.
        ''' </summary>
        Friend Sub New()
            ' A DataTable's TableName is bridator key in DataSet.Tables, so this string is the name the
            ' table is found by.
            MyBase.New("X807REEnti")
            '
            '  configura la classe 
            '
            Me.InitClass()

            ' These run after InitClass, so any database name or update order that InitClass might
            ' set is overwritten with an empty string and 0.
            MyBase.NomeDatabase = ""
            ' Every table built by this constructor gets update order 0.
            MyBase.OrdineAggiornamento = 0
        End Sub

        ''' <summary>
        ''' Takes only the TableName of the given table. Neither bridator columns nor bridator rows are read
        ''' here, and InitClass is not called.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' A Nothing argument fails here with a NullReferenceException, because TableName is
            ' read before the base constructor runs.
            MyBase.New(table.TableName)

            ' Sets the same defaults as the parameterless constructor, but the column fields stay
            ' unassigned because InitClass is not run on this path.
            MyBase.NomeDatabase = ""
            ' Update order 0, matching the other constructor.
            MyBase.OrdineAggiornamento = 0
        End Sub

    End Class

End Class
