' Exposes the columns of a 760_049 row as typed properties on _760_049Row, which belongs to the
' ds760_049 dataset built on DataSetBase. Each getter reads the row's value through Me(column) and
' passes it, with that column's ColumnName, to a typed helper inherited from DataRowBase. Each
' setter passes the stored value, the new value and the column name to SetField. Long columns come
' in pairs: a read-write property whose getter always passes False as the helper's last argument,
' and a read-only overload that forwards the caller's flag. Short and String columns have a single
' property and no flag; Option Strict Off lets implicit narrowing conversions compile without
' explicit casts.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_049
    Inherits DataSetBase

    Partial Public Class _760_049Row
        Inherits DataRowBase

        ''' <summary>
        ''' Getter and setter both find the column through dt760_049.TotAbbattimentoColumn and name
        ''' it by that column's ColumnName. The name handed to the helpers therefore follows the
        ''' table's column definition and is not a separate string literal kept in step by hand.
        ''' </summary>
        Public Property TotAbbattimento() As Long
            Get
                Return GetFieldlong(Me(dt760_049.TotAbbattimentoColumn), dt760_049.TotAbbattimentoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives the row's current value for the column ahead of the new value
                ' and the column name, so it has both the old and new values in one call; the
                ' getter is not run first.
                SetField(Me(dt760_049.TotAbbattimentoColumn), Value, dt760_049.TotAbbattimentoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same column as the property above. Bridator flag goes to GetFieldlong
        ''' unchanged, while the parameterless getter always passes False, so the two reads agree
        ''' only when the caller passes False. It has no setter; writes go through the read-write
        ''' property.
        ''' </summary>
        Public ReadOnly Property TotAbbattimento(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_049.TotAbbattimentoColumn), dt760_049.TotAbbattimentoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pairing as TotAbbattimento. Because the overload below is ReadOnly, an assignment
        ''' such as row.TotImpCampione = x can only resolve to this parameterless property.
        ''' </summary>
        Public Property TotImpCampione() As Long
            Get
                Return GetFieldlong(Me(dt760_049.TotImpCampioneColumn), dt760_049.TotImpCampioneColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_049.TotImpCampioneColumn), Value, dt760_049.TotImpCampioneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' With a flag of False this makes the same GetFieldlong call with the same arguments as
        ''' the parameterless getter. For example, TotImpCampione(False) and TotImpCampione return
        ''' the same value, while TotImpCampione(True) differs only in the last argument.
        ''' </summary>
        Public ReadOnly Property TotImpCampione(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_049.TotImpCampioneColumn), dt760_049.TotImpCampioneColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short columns have no flag overload. GetFieldShort is called with only the value and the
        ''' column name, so NumModIS210 offers a single reading.
        ''' </summary>
        Public Property NumModIS210() As Short
            Get
                Return GetFieldShort(Me(dt760_049.NumModIS210Column), dt760_049.NumModIS210Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_049.NumModIS210Column), Value, dt760_049.NumModIS210Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Stored as Long, while NumModIS210 just above is Short. The two are separate columns, and
        ''' neither property reads or updates the other.
        ''' </summary>
        Public Property NumRighi1UltIS210() As Long
            Get
                Return GetFieldlong(Me(dt760_049.NumRighi1UltIS210Column), dt760_049.NumRighi1UltIS210Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_049.NumRighi1UltIS210Column), Value, dt760_049.NumRighi1UltIS210Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NumRighi1UltIS210(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_049.NumRighi1UltIS210Column), dt760_049.NumRighi1UltIS210Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IS90ValProdEsclDoc and IS90PlusvEsclDoc are independent columns. Each accessor pair
        ''' touches only its own column object, so writing one leaves the other unchanged.
        ''' </summary>
        Public Property IS90ValProdEsclDoc() As Long
            Get
                Return GetFieldlong(Me(dt760_049.IS90ValProdEsclDocColumn), dt760_049.IS90ValProdEsclDocColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_049.IS90ValProdEsclDocColumn), Value, dt760_049.IS90ValProdEsclDocColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IS90ValProdEsclDoc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_049.IS90ValProdEsclDocColumn), dt760_049.IS90ValProdEsclDocColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IS90PlusvEsclDoc() As Long
            Get
                Return GetFieldlong(Me(dt760_049.IS90PlusvEsclDocColumn), dt760_049.IS90PlusvEsclDocColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_049.IS90PlusvEsclDocColumn), Value, dt760_049.IS90PlusvEsclDocColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IS90PlusvEsclDoc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_049.IS90PlusvEsclDocColumn), dt760_049.IS90PlusvEsclDocColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like NumModIS210 and NumModIS231, this is a Short column read through GetFieldShort,
        ''' with no flag and no overload.
        ''' </summary>
        Public Property NumModIS211() As Short
            Get
                Return GetFieldShort(Me(dt760_049.NumModIS211Column), dt760_049.NumModIS211Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_049.NumModIS211Column), Value, dt760_049.NumModIS211Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String columns go through GetFieldString, which takes no flag. The setter hands SetField
        ''' a String, whereas elsewhere it receives Long and Short values, so SetField accepts all
        ''' three of these types.
        ''' </summary>
        Public Property CodAliCampione() As String
            Get
                Return GetFieldString(Me(dt760_049.CodAliCampioneColumn), dt760_049.CodAliCampioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_049.CodAliCampioneColumn), Value, dt760_049.CodAliCampioneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Euro and francs figures are separate columns. Nothing here converts one into the other,
        ''' so writing ProdEuroCampione leaves ProdFranchiCampione as it was, and each must be set
        ''' on bridator own.
        ''' </summary>
        Public Property ProdEuroCampione() As Long
            Get
                ' The getter fixes the flag at False. To read this column with the flag set, call
                ' ProdEuroCampione(True).
                Return GetFieldlong(Me(dt760_049.ProdEuroCampioneColumn), dt760_049.ProdEuroCampioneColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_049.ProdEuroCampioneColumn), Value, dt760_049.ProdEuroCampioneColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ProdEuroCampione(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_049.ProdEuroCampioneColumn), dt760_049.ProdEuroCampioneColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Goes through the same GetFieldlong and SetField calls as the euro column, with only the
        ''' column object changed. A value written here is stored as given.
        ''' </summary>
        Public Property ProdFranchiCampione() As Long
            Get
                Return GetFieldlong(Me(dt760_049.ProdFranchiCampioneColumn), dt760_049.ProdFranchiCampioneColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_049.ProdFranchiCampioneColumn), Value, dt760_049.ProdFranchiCampioneColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ProdFranchiCampione(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_049.ProdFranchiCampioneColumn), dt760_049.ProdFranchiCampioneColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Counterpart of NumRighi1UltIS210 for IS211. They are different columns, and nothing in
        ''' this class keeps the two in step.
        ''' </summary>
        Public Property NumRighi1UltIS211() As Long
            Get
                Return GetFieldlong(Me(dt760_049.NumRighi1UltIS211Column), dt760_049.NumRighi1UltIS211Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_049.NumRighi1UltIS211Column), Value, dt760_049.NumRighi1UltIS211Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NumRighi1UltIS211(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_049.NumRighi1UltIS211Column), dt760_049.NumRighi1UltIS211Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read-write accessor with the False-flag getter. Assigning here does not update the Prod
        ''' columns, which are read and written only through their own properties.
        ''' </summary>
        Public Property RipEuroCampione() As Long
            Get
                Return GetFieldlong(Me(dt760_049.RipEuroCampioneColumn), dt760_049.RipEuroCampioneColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_049.RipEuroCampioneColumn), Value, dt760_049.RipEuroCampioneColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RipEuroCampione(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_049.RipEuroCampioneColumn), dt760_049.RipEuroCampioneColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RipFranchiCampione() As Long
            Get
                Return GetFieldlong(Me(dt760_049.RipFranchiCampioneColumn), dt760_049.RipFranchiCampioneColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_049.RipFranchiCampioneColumn), Value, dt760_049.RipFranchiCampioneColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RipFranchiCampione(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_049.RipFranchiCampioneColumn), dt760_049.RipFranchiCampioneColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Nothing in this class computes IS220Residuo from other columns. Its value is whatever
        ''' was last written through this setter or was already in the row.
        ''' </summary>
        Public Property IS220Residuo() As Long
            Get
                Return GetFieldlong(Me(dt760_049.IS220ResiduoColumn), dt760_049.IS220ResiduoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_049.IS220ResiduoColumn), Value, dt760_049.IS220ResiduoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IS220Residuo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_049.IS220ResiduoColumn), dt760_049.IS220ResiduoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each credit has bridator own column. Setting CredImpAllogSoc does not touch CredRipAllogSoc,
        ''' and the reverse holds too.
        ''' </summary>
        Public Property CredImpAllogSoc() As Long
            Get
                ' The getter passes False, matching every other parameterless Long getter in the
                ' class. CredImpAllogSoc(True) is the only way to read this column with the flag
                ' set.
                Return GetFieldlong(Me(dt760_049.CredImpAllogSocColumn), dt760_049.CredImpAllogSocColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_049.CredImpAllogSocColumn), Value, dt760_049.CredImpAllogSocColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredImpAllogSoc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_049.CredImpAllogSocColumn), dt760_049.CredImpAllogSocColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CredRipAllogSoc() As Long
            Get
                Return GetFieldlong(Me(dt760_049.CredRipAllogSocColumn), dt760_049.CredRipAllogSocColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_049.CredRipAllogSocColumn), Value, dt760_049.CredRipAllogSocColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredRipAllogSoc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_049.CredRipAllogSocColumn), dt760_049.CredRipAllogSocColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A Short column without a flag overload, read through GetFieldShort like NumModIS210 and
        ''' NumModIS211.
        ''' </summary>
        Public Property NumModIS231() As Short
            Get
                Return GetFieldShort(Me(dt760_049.NumModIS231Column), dt760_049.NumModIS231Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_049.NumModIS231Column), Value, dt760_049.NumModIS231Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The usual Long pair. The overload AmmCompVerCOVID(bolNegative) is ReadOnly, so all
        ''' writes to this column go through this property.
        ''' </summary>
        Public Property AmmCompVerCOVID() As Long
            Get
                Return GetFieldlong(Me(dt760_049.AmmCompVerCOVIDColumn), dt760_049.AmmCompVerCOVIDColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_049.AmmCompVerCOVIDColumn), Value, dt760_049.AmmCompVerCOVIDColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AmmCompVerCOVID(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_049.AmmCompVerCOVIDColumn), dt760_049.AmmCompVerCOVIDColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A String column like CodAliCampione, with a single read-write property and no flag
        ''' overload; its value goes to SetField unchanged.
        ''' </summary>
        Public Property NumRifTransf() As String
            Get
                Return GetFieldString(Me(dt760_049.NumRifTransfColumn), dt760_049.NumRifTransfColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_049.NumRifTransfColumn), Value, dt760_049.NumRifTransfColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is a separate column from AmmCompVerCOVID. Setting one never changes the other, and
        ''' each has bridator own overload taking the flag.
        ''' </summary>
        Public Property AmmCompCOVID_RIP231() As Long
            Get
                Return GetFieldlong(Me(dt760_049.AmmCompCOVID_RIP231Column), dt760_049.AmmCompCOVID_RIP231Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_049.AmmCompCOVID_RIP231Column), Value, dt760_049.AmmCompCOVID_RIP231Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every other overload in the class, this differs from its parameterless getter only
        ''' in forwarding bolNegative where that getter passes False.
        ''' </summary>
        Public ReadOnly Property AmmCompCOVID_RIP231(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_049.AmmCompCOVID_RIP231Column), dt760_049.AmmCompCOVID_RIP231Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
