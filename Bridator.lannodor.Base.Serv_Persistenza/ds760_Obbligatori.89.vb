' Exposes the columns of the dt760_032 table as typed properties on its row class, so callers read
' and write amounts without handling the raw row cells. Every getter reads the cell through
' Me(column) and hands it, with the column name, to GetFieldShort or GetFieldDec. The setters pass
' the new value and column name to SetField, and only VerificaAcconti filters the value first.
' Each decimal column comes as a pair: a read/write property whose getter always passes False, and
' a read-only overload that forwards the caller's flag. Option Strict Off lets the Object returned
' by the row indexer flow into these helpers without explicit casts.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_032Row
        Inherits DataRowBase

        ''' <summary>
        ''' VerificaAcconti is the only Short column in this row and the only one whose writes are
        ''' filtered. It also has no bolNegative overload.
        ''' </summary>
        Public Property VerificaAcconti() As Short
            Get
                ' The 0/1 rule is enforced only by the setter below; this getter applies no check
                ' of its own and returns whatever GetFieldShort yields.
                Return GetFieldShort(Me(dt760_032.VerificaAccontiColumn), dt760_032.VerificaAccontiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Contains looks for a substring of "0|1", so only the texts "0" and "1" pass. For
                ' example, 1 gives "1" and is found, 10 gives "10" and is not, -1 gives "-1" and
                ' is not, and 2 fails. The "|" can never match because a Short's text never
                ' contains it.
                If "0|1".Contains(Value.ToString) Then
                    ' Reached only for 0 or 1, so this is the single path by which VerificaAcconti
                    ' changes through this property.
                    SetField(Me(dt760_032.VerificaAccontiColumn), Value, dt760_032.VerificaAccontiColumn.ColumnName)
                Else
                    ' A rejected value leaves the column unchanged and raises no exception, so the
                    ' calling code carries on as if the assignment had happened. The only signal
                    ' is this modal message box naming the value, the column and the table.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna VerificaAcconti della tabella 760_032", Value.ToString))
                End If
            End Set
        End Property
        ''' <summary>
        ''' Reading this property gives the same result as reading Ac1_IresDovOld(False). Use the
        ''' overload when the caller must choose the flag passed to GetFieldDec.
        ''' </summary>
        Public Property Ac1_IresDovOld() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.Ac1_IresDovOldColumn), dt760_032.Ac1_IresDovOldColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The setter stores Value exactly as given, whatever bridator sign. bolNegative affects
                ' only reads, so there is no matching write-side option.
                SetField(Me(dt760_032.Ac1_IresDovOldColumn), Value, dt760_032.Ac1_IresDovOldColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB tells this overload apart from the parameterless property by its Boolean argument. So
        ''' row.Ac1_IresDovOld(True) reads through here, while row.Ac1_IresDovOld = x goes to the
        ''' setter above.
        ''' </summary>
        Public ReadOnly Property Ac1_IresDovOld(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.Ac1_IresDovOldColumn), dt760_032.Ac1_IresDovOldColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same shape as Ac1_IresDovOld; the only difference is the column object,
        ''' Ac1_IresVerOldColumn, used in all three accessors.
        ''' </summary>
        Public Property Ac1_IresVerOld() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.Ac1_IresVerOldColumn), dt760_032.Ac1_IresVerOldColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.Ac1_IresVerOldColumn), Value, dt760_032.Ac1_IresVerOldColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Forwards bolNegative unchanged; this class never inspects the flag itself.
        ''' </summary>
        Public ReadOnly Property Ac1_IresVerOld(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.Ac1_IresVerOldColumn), dt760_032.Ac1_IresVerOldColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Ac2 properties repeat the Ac1 shape for a second set of columns. Nothing in this
        ''' class links Ac1 and Ac2 values, so any agreement between them is left to the callers.
        ''' </summary>
        Public Property Ac2_IresDovOld() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.Ac2_IresDovOldColumn), dt760_032.Ac2_IresDovOldColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.Ac2_IresDovOldColumn), Value, dt760_032.Ac2_IresDovOldColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ac2_IresDovOld(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.Ac2_IresDovOldColumn), dt760_032.Ac2_IresDovOldColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Reads and writes only Ac2_IresVerOldColumn; assigning here does not touch the Ac1 or Dov
        ''' columns.
        ''' </summary>
        Public Property Ac2_IresVerOld() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.Ac2_IresVerOldColumn), dt760_032.Ac2_IresVerOldColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.Ac2_IresVerOldColumn), Value, dt760_032.Ac2_IresVerOldColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ac2_IresVerOld(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.Ac2_IresVerOldColumn), dt760_032.Ac2_IresVerOldColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Irap block repeats the Ires block with four Old columns of its own and the same
        ''' False default on the plain getters.
        ''' </summary>
        Public Property Ac1_IrapDovOld() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.Ac1_IrapDovOldColumn), dt760_032.Ac1_IrapDovOldColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.Ac1_IrapDovOldColumn), Value, dt760_032.Ac1_IrapDovOldColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ac1_IrapDovOld(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.Ac1_IrapDovOldColumn), dt760_032.Ac1_IrapDovOldColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Like every setter in this block, the one below stores the value without range or sign
        ''' checks, unlike VerificaAcconti.
        ''' </summary>
        Public Property Ac1_IrapVerOld() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.Ac1_IrapVerOldColumn), dt760_032.Ac1_IrapVerOldColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.Ac1_IrapVerOldColumn), Value, dt760_032.Ac1_IrapVerOldColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ac1_IrapVerOld(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.Ac1_IrapVerOldColumn), dt760_032.Ac1_IrapVerOldColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Second-group Irap amount, again a getter/setter pair plus a read-only overload on its
        ''' own column object.
        ''' </summary>
        Public Property Ac2_IrapDovOld() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.Ac2_IrapDovOldColumn), dt760_032.Ac2_IrapDovOldColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.Ac2_IrapDovOldColumn), Value, dt760_032.Ac2_IrapDovOldColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ac2_IrapDovOld(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.Ac2_IrapDovOldColumn), dt760_032.Ac2_IrapDovOldColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Last of the Old columns; the Corr columns that follow use the same accessor pair.
        ''' </summary>
        Public Property Ac2_IrapVerOld() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.Ac2_IrapVerOldColumn), dt760_032.Ac2_IrapVerOldColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.Ac2_IrapVerOldColumn), Value, dt760_032.Ac2_IrapVerOldColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ac2_IrapVerOld(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.Ac2_IrapVerOldColumn), dt760_032.Ac2_IrapVerOldColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Corr columns follow the same two-accessor pattern as the Old columns above. Each
        ''' name maps to bridator own column object, so a copied block must be renamed in all three
        ''' places: getter, setter and overload.
        ''' </summary>
        Public Property Ac1_IresCorr() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.Ac1_IresCorrColumn), dt760_032.Ac1_IresCorrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.Ac1_IresCorrColumn), Value, dt760_032.Ac1_IresCorrColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' As with the Old overloads, the flag goes straight to GetFieldDec, and there is no write
        ''' counterpart taking it.
        ''' </summary>
        Public ReadOnly Property Ac1_IresCorr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.Ac1_IresCorrColumn), dt760_032.Ac1_IresCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Ac2 Corr properties touch only their own columns, so updating a Corr amount leaves
        ''' the matching Old amount unchanged.
        ''' </summary>
        Public Property Ac2_IresCorr() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.Ac2_IresCorrColumn), dt760_032.Ac2_IresCorrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.Ac2_IresCorrColumn), Value, dt760_032.Ac2_IresCorrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ac2_IresCorr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.Ac2_IresCorrColumn), dt760_032.Ac2_IresCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Irap Corr pair mirrors the Ires Corr pair above, column for column.
        ''' </summary>
        Public Property Ac1_IrapCorr() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.Ac1_IrapCorrColumn), dt760_032.Ac1_IrapCorrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.Ac1_IrapCorrColumn), Value, dt760_032.Ac1_IrapCorrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ac1_IrapCorr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.Ac1_IrapCorrColumn), dt760_032.Ac1_IrapCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Last Corr column. Its plain getter passes False, like every other parameterless getter
        ''' in this class.
        ''' </summary>
        Public Property Ac2_IrapCorr() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.Ac2_IrapCorrColumn), dt760_032.Ac2_IrapCorrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.Ac2_IrapCorrColumn), Value, dt760_032.Ac2_IrapCorrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ac2_IrapCorr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.Ac2_IrapCorrColumn), dt760_032.Ac2_IrapCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The TR3VIRataTot columns keep the _18 suffix in both property and column names. Each
        ''' accessor names a fixed column property on dt760_032 rather than building a name, so
        ''' adding another suffix means adding matching column objects there too.
        ''' </summary>
        Public Property TR3VIRataTot_18() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3VIRataTot_18Column), dt760_032.TR3VIRataTot_18Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.TR3VIRataTot_18Column), Value, dt760_032.TR3VIRataTot_18Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload for the total instalment column; the caller's flag reaches GetFieldDec
        ''' unchanged.
        ''' </summary>
        Public ReadOnly Property TR3VIRataTot_18(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3VIRataTot_18Column), dt760_032.TR3VIRataTot_18Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Com variant sits beside the plain total. Nothing here computes one from the other,
        ''' so callers must keep them consistent if they need to.
        ''' </summary>
        Public Property TR3VIRataTot_Com_18() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3VIRataTot_Com_18Column), dt760_032.TR3VIRataTot_Com_18Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.TR3VIRataTot_Com_18Column), Value, dt760_032.TR3VIRataTot_Com_18Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3VIRataTot_Com_18(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3VIRataTot_Com_18Column), dt760_032.TR3VIRataTot_Com_18Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Ban variant uses TR3VIRataTot_Ban_18Column in all three accessors, with the same
        ''' read/write and read-only split.
        ''' </summary>
        Public Property TR3VIRataTot_Ban_18() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3VIRataTot_Ban_18Column), dt760_032.TR3VIRataTot_Ban_18Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.TR3VIRataTot_Ban_18Column), Value, dt760_032.TR3VIRataTot_Ban_18Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3VIRataTot_Ban_18(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3VIRataTot_Ban_18Column), dt760_032.TR3VIRataTot_Ban_18Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Add variant completes the four TR3VIRataTot columns; as with the rest, writes store
        ''' the value exactly as given.
        ''' </summary>
        Public Property TR3VIRataTot_Add_18() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3VIRataTot_Add_18Column), dt760_032.TR3VIRataTot_Add_18Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.TR3VIRataTot_Add_18Column), Value, dt760_032.TR3VIRataTot_Add_18Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Last read-only overload in the row class. It follows the same forwarding rule as the
        ''' others, so any sign handling rests entirely with GetFieldDec.
        ''' </summary>
        Public ReadOnly Property TR3VIRataTot_Add_18(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3VIRataTot_Add_18Column), dt760_032.TR3VIRataTot_Add_18Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
