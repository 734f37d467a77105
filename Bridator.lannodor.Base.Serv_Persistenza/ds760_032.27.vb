' Typed accessors for one row of table 760_032, built on the framework's DataRowBase. Every getter
' passes the column's cell value and the column's name to a base helper (GetFieldString,
' GetFieldShort, GetFieldlong or GetFieldDec), and every setter passes them to SetField. The
' column objects come from the row's dt760_032 table member. TipoImpresa, TipoCateg and TipoSogg
' check the new value against a fixed list before writing. Each Long and Decimal column also has a
' read-only overload that forwards a Boolean flag to its getter helper.
Partial Public Class ds760_032
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _760_032Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
       
        '#Region " StartUp "
        Public Property StartUp() As String
            Get
                ' The row does no conversion of its own. The raw cell, found by indexing the row
                ' with the column object, is handed to GetFieldString along with the column name,
                ' so the base class decides how a stored value or an empty cell becomes a String.
                Return Me.GetFieldString(Me(Me.dt760_032.StartUpColumn), Me.dt760_032.StartUpColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField gets the cell's current value, the new value and the column name, so
                ' any comparison, conversion or change tracking happens in the base class rather
                ' than in this property.
                Me.SetField(Me(Me.dt760_032.StartUpColumn), Value, Me.dt760_032.StartUpColumn.ColumnName)
            End Set
        End Property
       
        '#Region " DataRegImprese "
        Public Property DataRegImprese() As String
            Get
                ' Stored and returned as a String, with no parsing or format check here, so
                ' whatever text the caller supplies is passed to SetField unchanged.
                Return Me.GetFieldString(Me(Me.dt760_032.DataRegImpreseColumn), Me.dt760_032.DataRegImpreseColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_032.DataRegImpreseColumn), Value, Me.dt760_032.DataRegImpreseColumn.ColumnName)
            End Set
        End Property
       
        '#Region " Iscritto "
        Public Property Iscritto() As String
            Get
                ' Plain String column. Unlike the Short combo columns below, there is no list of
                ' allowed values, so any text, including an empty string, reaches SetField.
                Return Me.GetFieldString(Me(Me.dt760_032.IscrittoColumn), Me.dt760_032.IscrittoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_032.IscrittoColumn), Value, Me.dt760_032.IscrittoColumn.ColumnName)
            End Set
        End Property
       
        '#Region " IscrittoREA "
        Public Property IscrittoREA() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_032.IscrittoREAColumn), Me.dt760_032.IscrittoREAColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_032.IscrittoREAColumn), Value, Me.dt760_032.IscrittoREAColumn.ColumnName)
            End Set
        End Property
       
        '#Region " TipoImpresa "
        Public Property TipoImpresa() As Short
            Get
                ' Only the setter enforces the 0 to 5 list. A value already in the cell, for
                ' example one loaded from storage, is returned as GetFieldShort produces it, even
                ' if it is outside that range.
                Return Me.GetFieldShort(Me(Me.dt760_032.TipoImpresaColumn), Me.dt760_032.TipoImpresaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Value is a Short, so bridator text never contains "|". The substring test therefore
                ' accepts exactly 0 to 5, and a negative or multi-digit value such as -1 or 10
                ' never matches. Widening the allowed set means editing this string to match the
                ' combo it mirrors.
                If "0|1|2|3|4|5".Contains(Value.ToString) = False Then
                    ' A rejected value only raises a modal message box. The cell keeps bridator
                    ' previous value and the caller gets no exception, so code setting this
                    ' property cannot tell from the call whether the write took place. Because of
                    ' the box, this path needs an interactive UI.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoImpresa della tabella 760_032", Value.ToString))
                Else
                    ' Reached only when Value is 0, 1, 2, 3, 4 or 5.
                    Me.SetField(Me(Me.dt760_032.TipoImpresaColumn), Value, Me.dt760_032.TipoImpresaColumn.ColumnName)
                End If
            End Set
        End Property
       
        '#Region " CodEnteLoc "
        Public Property CodEnteLoc() As String
            Get
                ' String column with no validation, read and written through the same base helpers
                ' as the other text fields.
                Return Me.GetFieldString(Me(Me.dt760_032.CodEnteLocColumn), Me.dt760_032.CodEnteLocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_032.CodEnteLocColumn), Value, Me.dt760_032.CodEnteLocColumn.ColumnName)
            End Set
        End Property
       
        '#Region " TipoCateg "
        Public Property TipoCateg() As Short
            Get
                ' As with TipoImpresa, the getter applies no range check, so an out-of-list value
                ' already stored is still returned.
                Return Me.GetFieldShort(Me(Me.dt760_032.TipoCategColumn), Me.dt760_032.TipoCategColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Same 0 to 5 rule as TipoImpresa, but kept in bridator own string, so changing one
                ' list does not change the other.
                If "0|1|2|3|4|5".Contains(Value.ToString) = False Then
                    ' Like TipoImpresa, a rejected value leaves the cell untouched and raises no
                    ' exception, so the caller gets no failure signal.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoCateg della tabella 760_032", Value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_032.TipoCategColumn), Value, Me.dt760_032.TipoCategColumn.ColumnName)
                End If
            End Set
        End Property
       
        '#Region " TipoSogg "
        Public Property TipoSogg() As Short
            Get
                ' The getter returns whatever GetFieldShort yields. The 0 to 4 rule below applies
                ' only to writes.
                Return Me.GetFieldShort(Me(Me.dt760_032.TipoSoggColumn), Me.dt760_032.TipoSoggColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The allowed set here is 0 to 4, one shorter than for TipoImpresa and TipoCateg.
                ' For Value = 5, "5" does not occur in "0|1|2|3|4", so the message box is shown
                ' and nothing is written.
                If "0|1|2|3|4".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSogg della tabella 760_032", Value.ToString))
                Else
                    ' Reached only for 0 to 4. Any other Short takes the message-box branch.
                    Me.SetField(Me(Me.dt760_032.TipoSoggColumn), Value, Me.dt760_032.TipoSoggColumn.ColumnName)
                End If
            End Set
        End Property
       
        '#Region " ConfFatt "
        Public Property ConfFatt() As String
            Get
                ' Free-text String column, with no list check unlike the Short combo columns.
                Return Me.GetFieldString(Me(Me.dt760_032.ConfFattColumn), Me.dt760_032.ConfFattColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_032.ConfFattColumn), Value, Me.dt760_032.ConfFattColumn.ColumnName)
            End Set
        End Property
       
        '#Region " Calc_Fatt "
        Public Property Calc_Fatt() As Short
            Get
                ' Although this is a Short like the combo columns, it has no allowed-value check,
                ' so any Short, negative ones included, is written by the setter.
                Return Me.GetFieldShort(Me(Me.dt760_032.Calc_FattColumn), Me.dt760_032.Calc_FattColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_032.Calc_FattColumn), Value, Me.dt760_032.Calc_FattColumn.ColumnName)
            End Set
        End Property
       
        '#Region " E_Fatturato "
        Public Property E_Fatturato() As Long
            Get
                ' The parameterless getter always passes False as the flag, so E_Fatturato gives
                ' the same result as E_Fatturato(False).
                Return Me.GetFieldlong(Me(Me.dt760_032.E_FatturatoColumn), Me.dt760_032.E_FatturatoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The Long is passed to SetField unchanged. The flag used by the read overload
                ' plays no part in writes.
                Me.SetField(Me(Me.dt760_032.E_FatturatoColumn), Value, Me.dt760_032.E_FatturatoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload. The flag is forwarded unchanged to GetFieldlong, so bridator effect is
        ''' decided there. Writes go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property E_Fatturato(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.E_FatturatoColumn), Me.dt760_032.E_FatturatoColumn.ColumnName, bolNegative)
            End Get
        End Property
         
        '#Region " DirCamDovuto "
        Public Property DirCamDovuto() As Decimal
            Get
                ' Decimal columns follow the same pattern as E_Fatturato, but call GetFieldDec.
                ' The plain getter hard-codes False for the flag.
                Return Me.GetFieldDec(Me(Me.dt760_032.DirCamDovutoColumn), Me.dt760_032.DirCamDovutoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_032.DirCamDovutoColumn), Value, Me.dt760_032.DirCamDovutoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' DirCamDovuto(False) reads the same value as the plain DirCamDovuto property. Only a True
        ''' flag can give a different result, and that depends on GetFieldDec.
        ''' </summary>
        Public ReadOnly Property DirCamDovuto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.DirCamDovutoColumn), Me.dt760_032.DirCamDovutoColumn.ColumnName, bolNegative)
            End Get
        End Property
         
        '#Region " Pagato "
        Public Property Pagato() As String
            Get
                ' String column with no validation.
                Return Me.GetFieldString(Me(Me.dt760_032.PagatoColumn), Me.dt760_032.PagatoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_032.PagatoColumn), Value, Me.dt760_032.PagatoColumn.ColumnName)
            End Set
        End Property
       
        '#Region " DirCamVers "
        Public Property DirCamVers() As Decimal
            Get
                ' Same GetFieldDec pattern with the flag fixed to False. The row does not check or
                ' round the stored amount.
                Return Me.GetFieldDec(Me(Me.dt760_032.DirCamVersColumn), Me.dt760_032.DirCamVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_032.DirCamVersColumn), Value, Me.dt760_032.DirCamVersColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only flag overload for DirCamVers. The flag is forwarded to GetFieldDec unchanged.
        ''' </summary>
        Public ReadOnly Property DirCamVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.DirCamVersColumn), Me.dt760_032.DirCamVersColumn.ColumnName, bolNegative)
            End Get
        End Property
         
        '#Region " DirAnnuo "
        Public Property DirAnnuo() As Decimal
            Get
                ' DirAnnuo is stored as its own column. It is not computed from the other amounts
                ' in this row, so keeping it consistent with them is up to the code that sets it.
                Return Me.GetFieldDec(Me(Me.dt760_032.DirAnnuoColumn), Me.dt760_032.DirAnnuoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_032.DirAnnuoColumn), Value, Me.dt760_032.DirAnnuoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DirAnnuo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.DirAnnuoColumn), Me.dt760_032.DirAnnuoColumn.ColumnName, bolNegative)
            End Get
        End Property
         
        '#Region " DirAnnuoTot "
        Public Property DirAnnuoTot() As Decimal
            Get
                ' DirAnnuoTot is also an independent stored column. No total is derived here from
                ' DirAnnuo or other fields.
                Return Me.GetFieldDec(Me(Me.dt760_032.DirAnnuoTotColumn), Me.dt760_032.DirAnnuoTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_032.DirAnnuoTotColumn), Value, Me.dt760_032.DirAnnuoTotColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag overload. DirAnnuoTot(False) equals DirAnnuoTot.
        ''' </summary>
        Public ReadOnly Property DirAnnuoTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.DirAnnuoTotColumn), Me.dt760_032.DirAnnuoTotColumn.ColumnName, bolNegative)
            End Get
        End Property
         
        '#Region " PercMagg "
        Public Property PercMagg() As Decimal
            Get
                ' No range check is applied, so values such as 150 or -3 are stored exactly as
                ' given by the setter.
                Return Me.GetFieldDec(Me(Me.dt760_032.PercMaggColumn), Me.dt760_032.PercMaggColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_032.PercMaggColumn), Value, Me.dt760_032.PercMaggColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PercMagg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.PercMaggColumn), Me.dt760_032.PercMaggColumn.ColumnName, bolNegative)
            End Get
        End Property
         
        '#Region " ImpMagg "
        Public Property ImpMagg() As Decimal
            Get
                ' ImpMagg is not recalculated when PercMagg changes. The two columns are written
                ' independently through their own setters.
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpMaggColumn), Me.dt760_032.ImpMaggColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_032.ImpMaggColumn), Value, Me.dt760_032.ImpMaggColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same read-only flag overload as the other Decimal columns.
        ''' </summary>
        Public ReadOnly Property ImpMagg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpMaggColumn), Me.dt760_032.ImpMaggColumn.ColumnName, bolNegative)
            End Get
        End Property
         
        '#Region " DirCamVersSede "
        Public Property DirCamVersSede() As Decimal
            Get
                ' Decimal column read through GetFieldDec with the flag set to False, written
                ' through SetField without checks.
                Return Me.GetFieldDec(Me(Me.dt760_032.DirCamVersSedeColumn), Me.dt760_032.DirCamVersSedeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_032.DirCamVersSedeColumn), Value, Me.dt760_032.DirCamVersSedeColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag goes straight to GetFieldDec. Writes still go through the parameterless
        ''' DirCamVersSede.
        ''' </summary>
        Public ReadOnly Property DirCamVersSede(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.DirCamVersSedeColumn), Me.dt760_032.DirCamVersSedeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '#Region " DirCamAnnoRif "
        Public Property DirCamAnnoRif() As String
            Get
                ' Kept as a String, with no check of its length or content before SetField.
                Return Me.GetFieldString(Me(Me.dt760_032.DirCamAnnoRifColumn), Me.dt760_032.DirCamAnnoRifColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_032.DirCamAnnoRifColumn), Value, Me.dt760_032.DirCamAnnoRifColumn.ColumnName)
            End Set
        End Property
       
        '#Region " NumUniLoc "
        Public Property NumUniLoc() As Short
            Get
                ' Short column with no allowed-value list. Only the Short type bounds the value,
                ' from -32768 to 32767.
                Return Me.GetFieldShort(Me(Me.dt760_032.NumUniLocColumn), Me.dt760_032.NumUniLocColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Any Short is accepted and written, zero and negatives included.
                Me.SetField(Me(Me.dt760_032.NumUniLocColumn), Value, Me.dt760_032.NumUniLocColumn.ColumnName)
            End Set
        End Property
       
        '#Region " DirCamDovLoc "
        Public Property DirCamDovLoc() As Decimal
            Get
                ' Decimal column using the same paired getter and overload scheme as DirCamDovuto.
                Return Me.GetFieldDec(Me(Me.dt760_032.DirCamDovLocColumn), Me.dt760_032.DirCamDovLocColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_032.DirCamDovLocColumn), Value, Me.dt760_032.DirCamDovLocColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' DirCamDovLoc(False) gives the same value as the plain property.
        ''' </summary>
        Public ReadOnly Property DirCamDovLoc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.DirCamDovLocColumn), Me.dt760_032.DirCamDovLocColumn.ColumnName, bolNegative)
            End Get
        End Property
         
        '#Region " Irap_Cred "
        Public Property Irap_Cred() As Long
            Get
                ' Second Long column. Like E_Fatturato, it is read through GetFieldlong with a
                ' hard-coded False flag.
                Return Me.GetFieldlong(Me(Me.dt760_032.Irap_CredColumn), Me.dt760_032.Irap_CredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The Long is written through SetField without conversion or range checks in this
                ' class.
                Me.SetField(Me(Me.dt760_032.Irap_CredColumn), Value, Me.dt760_032.Irap_CredColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only flag overload for Irap_Cred, matching the one on E_Fatturato. The flag's
        ''' effect is decided inside GetFieldlong.
        ''' </summary>
        Public ReadOnly Property Irap_Cred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Irap_CredColumn), Me.dt760_032.Irap_CredColumn.ColumnName, bolNegative)
            End Get
        End Property
         
    End Class
    
End Class
