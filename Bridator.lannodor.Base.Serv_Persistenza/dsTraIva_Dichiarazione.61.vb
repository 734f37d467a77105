' Gives rows of the IVA_088 table in dsTraIva_Dichiarazione typed read and write access, as part
' of a partial class whose column objects come from dtIVA_088. Every property follows one path:
' the getter indexes the row with a dtIVA_088 column and hands that cell, with the column's name,
' to GetFieldString or GetFieldShort from the base row class. The setter hands the new value and
' the same name to SetField. No state is kept here beyond the row itself, so properties can be
' read and written in any order, and Infedele is the one setter that filters its input before
' writing.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IVA_088Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each accessor takes the column object and bridator ColumnName from the same Column property.
        ''' When a property is copied or renamed, both arguments must still come from one column, in
        ''' the getter and in the setter.
        ''' </summary>
        Public Property ChkLst_PerdNo() As String
            Get
                ' The helper follows the property type: String properties use GetFieldString and
                ' Short ones use GetFieldShort, so changing a property's declared type means
                ' changing the helper in the getter as well.
                Return GetFieldString(Me(dtIVA_088.ChkLst_PerdNoColumn), dtIVA_088.ChkLst_PerdNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Infedele is the only setter here that checks bridator value. All other setters pass
                ' the value straight to SetField.
                SetField(Me(dtIVA_088.ChkLst_PerdNoColumn), Value, dtIVA_088.ChkLst_PerdNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChkLst_PerdUnNec maps to its own column, separate from ChkLst_PerdNo, so writing one
        ''' leaves the other as it was.
        ''' </summary>
        Public Property ChkLst_PerdUnNec() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_PerdUnNecColumn), dtIVA_088.ChkLst_PerdUnNecColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.ChkLst_PerdUnNecColumn), Value, dtIVA_088.ChkLst_PerdUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatVarPerd and OraVarPerd are two independent String columns; setting one never updates
        ''' the other, so a caller that changes both must set each property.
        ''' </summary>
        Public Property DatVarPerd() As String
            Get
                Return GetFieldString(Me(dtIVA_088.DatVarPerdColumn), dtIVA_088.DatVarPerdColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.DatVarPerdColumn), Value, dtIVA_088.DatVarPerdColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarPerd() As String
            Get
                Return GetFieldString(Me(dtIVA_088.OraVarPerdColumn), dtIVA_088.OraVarPerdColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.OraVarPerdColumn), Value, dtIVA_088.OraVarPerdColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TipoCont reads and writes a Short column with no range check, so any Short value,
        ''' negatives included, reaches SetField unchanged.
        ''' </summary>
        Public Property TipoCont() As Short
            Get
                Return GetFieldShort(Me(dtIVA_088.TipoContColumn), dtIVA_088.TipoContColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dtIVA_088.TipoContColumn), Value, dtIVA_088.TipoContColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodFisInt, CognomeInt, NomeInt and TitoloInt are String columns and FirmaInt is a Short
        ''' column; none of these setters checks length or content before calling SetField.
        ''' </summary>
        Public Property CodFisInt() As String
            Get
                Return GetFieldString(Me(dtIVA_088.CodFisIntColumn), dtIVA_088.CodFisIntColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.CodFisIntColumn), Value, dtIVA_088.CodFisIntColumn.ColumnName)
            End Set
        End Property

        Public Property CognomeInt() As String
            Get
                Return GetFieldString(Me(dtIVA_088.CognomeIntColumn), dtIVA_088.CognomeIntColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.CognomeIntColumn), Value, dtIVA_088.CognomeIntColumn.ColumnName)
            End Set
        End Property

        Public Property NomeInt() As String
            Get
                Return GetFieldString(Me(dtIVA_088.NomeIntColumn), dtIVA_088.NomeIntColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.NomeIntColumn), Value, dtIVA_088.NomeIntColumn.ColumnName)
            End Set
        End Property

        Public Property FirmaInt() As Short
            Get
                Return GetFieldShort(Me(dtIVA_088.FirmaIntColumn), dtIVA_088.FirmaIntColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dtIVA_088.FirmaIntColumn), Value, dtIVA_088.FirmaIntColumn.ColumnName)
            End Set
        End Property

        Public Property TitoloInt() As String
            Get
                Return GetFieldString(Me(dtIVA_088.TitoloIntColumn), dtIVA_088.TitoloIntColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.TitoloIntColumn), Value, dtIVA_088.TitoloIntColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calcolo_Altri is another unchecked Short column, read through GetFieldShort like
        ''' TipoCont and FirmaInt.
        ''' </summary>
        Public Property Calcolo_Altri() As Short
            Get
                Return GetFieldShort(Me(dtIVA_088.Calcolo_AltriColumn), dtIVA_088.Calcolo_AltriColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dtIVA_088.Calcolo_AltriColumn), Value, dtIVA_088.Calcolo_AltriColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DicCompilata is declared as String, unlike the Short columns on either side of it, so
        ''' its getter uses GetFieldString.
        ''' </summary>
        Public Property DicCompilata() As String
            Get
                Return GetFieldString(Me(dtIVA_088.DicCompilataColumn), dtIVA_088.DicCompilataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.DicCompilataColumn), Value, dtIVA_088.DicCompilataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The setter accepts only 0 to 3 because it looks for the value's text as a substring of
        ''' "0|1|2|3". For example, 2 gives "2", which is found, so it is written, while 12 gives
        ''' "12" and -1 gives "-1", and neither is found, so both are rejected. The separators
        ''' matter: no Short's text contains "|", whereas in an unseparated "0123" the values 12, 23
        ''' and 123 would match.
        ''' </summary>
        Public Property Infedele() As Short
            Get
                Return GetFieldShort(Me(dtIVA_088.InfedeleColumn), dtIVA_088.InfedeleColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Controllo associazione Combo Tabella colonna: 088/Infedele 
                If Not "0|1|2|3".Contains(Value.ToString()) Then
                    ' A rejected value is not written, so the column keeps bridator previous value, and
                    ' no exception is raised. The caller learns of the rejection only through this
                    ' modal message box, which blocks until it is dismissed.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Infedele della tabella IVA_088", Value.ToString()))
                Else
                    ' Reached only for values the check allows, so writes made through this
                    ' property leave the column at 0 to 3; assigning the cell directly through the
                    ' row indexer does not go through this check.
                    SetField(Me(dtIVA_088.InfedeleColumn), Value, dtIVA_088.InfedeleColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' StatoMessaggi, and the ANA, IMP and VA variants further down, are four separate Short
        ''' columns with no value check, unlike Infedele.
        ''' </summary>
        Public Property StatoMessaggi() As Short
            Get
                Return GetFieldShort(Me(dtIVA_088.StatoMessaggiColumn), dtIVA_088.StatoMessaggiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dtIVA_088.StatoMessaggiColumn), Value, dtIVA_088.StatoMessaggiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Var_DataAntiE and Var_OraAntiE, like DatVarVXdaF24 and OraVarVXdaF24 below, are separate
        ''' String columns that are set independently of each other.
        ''' </summary>
        Public Property Var_DataAntiE() As String
            Get
                Return GetFieldString(Me(dtIVA_088.Var_DataAntiEColumn), dtIVA_088.Var_DataAntiEColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.Var_DataAntiEColumn), Value, dtIVA_088.Var_DataAntiEColumn.ColumnName)
            End Set
        End Property

        Public Property Var_OraAntiE() As String
            Get
                Return GetFieldString(Me(dtIVA_088.Var_OraAntiEColumn), dtIVA_088.Var_OraAntiEColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.Var_OraAntiEColumn), Value, dtIVA_088.Var_OraAntiEColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' C_OldN, C_OldM, C_OldG, C_OldQ and C_OldP each map to their own String column through
        ''' dtIVA_088, with no conversion beyond what GetFieldString and SetField do.
        ''' </summary>
        Public Property C_OldN() As String
            Get
                Return GetFieldString(Me(dtIVA_088.C_OldNColumn), dtIVA_088.C_OldNColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.C_OldNColumn), Value, dtIVA_088.C_OldNColumn.ColumnName)
            End Set
        End Property

        Public Property C_OldM() As String
            Get
                Return GetFieldString(Me(dtIVA_088.C_OldMColumn), dtIVA_088.C_OldMColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.C_OldMColumn), Value, dtIVA_088.C_OldMColumn.ColumnName)
            End Set
        End Property

        Public Property C_OldG() As String
            Get
                Return GetFieldString(Me(dtIVA_088.C_OldGColumn), dtIVA_088.C_OldGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.C_OldGColumn), Value, dtIVA_088.C_OldGColumn.ColumnName)
            End Set
        End Property

        Public Property C_OldQ() As String
            Get
                Return GetFieldString(Me(dtIVA_088.C_OldQColumn), dtIVA_088.C_OldQColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.C_OldQColumn), Value, dtIVA_088.C_OldQColumn.ColumnName)
            End Set
        End Property

        Public Property C_OldP() As String
            Get
                Return GetFieldString(Me(dtIVA_088.C_OldPColumn), dtIVA_088.C_OldPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.C_OldPColumn), Value, dtIVA_088.C_OldPColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatVarVXdaF24 and OraVarVXdaF24 follow the same unchecked String pattern, so keeping the
        ''' two consistent is left to the caller.
        ''' </summary>
        Public Property DatVarVXdaF24() As String
            Get
                Return GetFieldString(Me(dtIVA_088.DatVarVXdaF24Column), dtIVA_088.DatVarVXdaF24Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.DatVarVXdaF24Column), Value, dtIVA_088.DatVarVXdaF24Column.ColumnName)
            End Set
        End Property

        Public Property OraVarVXdaF24() As String
            Get
                Return GetFieldString(Me(dtIVA_088.OraVarVXdaF24Column), dtIVA_088.OraVarVXdaF24Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_088.OraVarVXdaF24Column), Value, dtIVA_088.OraVarVXdaF24Column.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiANA() As Short
            Get
                Return GetFieldShort(Me(dtIVA_088.StatoMessaggiANAColumn), dtIVA_088.StatoMessaggiANAColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dtIVA_088.StatoMessaggiANAColumn), Value, dtIVA_088.StatoMessaggiANAColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiIMP() As Short
            Get
                Return GetFieldShort(Me(dtIVA_088.StatoMessaggiIMPColumn), dtIVA_088.StatoMessaggiIMPColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dtIVA_088.StatoMessaggiIMPColumn), Value, dtIVA_088.StatoMessaggiIMPColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last accessor of the row; a column in dtIVA_088 can be reached by name from this class
        ''' only once it has a property built on the same getter and setter pattern.
        ''' </summary>
        Public Property StatoMessaggiVA() As Short
            Get
                Return GetFieldShort(Me(dtIVA_088.StatoMessaggiVAColumn), dtIVA_088.StatoMessaggiVAColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dtIVA_088.StatoMessaggiVAColumn), Value, dtIVA_088.StatoMessaggiVAColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
