Option Strict Off
Option Explicit On

Partial Public Class ds760_280
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_280Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' Each amount follows the same pattern. A read-write property with no arguments is paired
        ''' with a read-only overload of the same name that takes the flag. Both overloads read the
        ''' same column, so a value set here is what the flagged overload returns.
        ''' </summary>
        Public Property AltriOneriGest() As Long
            Get
                ' The plain getter always passes False. Reading AltriOneriGest is therefore the
                ' same call as reading AltriOneriGest(False).
                Return Me.GetFieldlong(Me(Me.dt760_280.AltriOneriGestColumn), Me.dt760_280.AltriOneriGestColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes go only through this setter because the flagged overload is ReadOnly.
                ' There is no setter that takes the flag, so the stored value is whatever is
                ' assigned here.
                Me.SetField(Me(Me.dt760_280.AltriOneriGestColumn), Value, Me.dt760_280.AltriOneriGestColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag is handed to GetFieldlong unchanged. This row applies no sign logic of bridator own,
        ''' so any difference between True and False comes from GetFieldlong.
        ''' </summary>
        Public ReadOnly Property AltriOneriGest(ByVal bolNegative As Boolean) As Long
            Get
                ' Under Option Strict Off the Boolean flag also accepts numbers by implicit
                ' conversion. AltriOneriGest(0) passes False and returns the same as the plain
                ' getter, while AltriOneriGest(1) or AltriOneriGest(-1) passes True.
                Return Me.GetFieldlong(Me(Me.dt760_280.AltriOneriGestColumn), Me.dt760_280.AltriOneriGestColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VB picks between the two AssSoloLavoro overloads by argument count. So row.AssSoloLavoro
        ''' = 10 reaches this setter, while row.AssSoloLavoro(True) = 10 does not compile because
        ''' the flagged overload has no setter.
        ''' </summary>
        Public Property AssSoloLavoro() As Long
            Get
                ' The cell is read by indexing the row with the column object, and the column name
                ' passed next comes from that same object. The value and the name handed to
                ' GetFieldlong therefore always refer to one column.
                Return Me.GetFieldlong(Me(Me.dt760_280.AssSoloLavoroColumn), Me.dt760_280.AssSoloLavoroColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' With Option Strict Off a non-Long value is converted before this setter runs.
                ' Assigning 12.5 stores 12 and assigning 13.5 stores 14, because the conversion to
                ' Long rounds halves to the even integer.
                Me.SetField(Me(Me.dt760_280.AssSoloLavoroColumn), Value, Me.dt760_280.AssSoloLavoroColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Being ReadOnly, this overload can appear inside expressions such as AssSoloLavoro(True)
        ''' - AssSoloLavoro(False) but can never be the target of an assignment.
        ''' </summary>
        Public ReadOnly Property AssSoloLavoro(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.AssSoloLavoroColumn), Me.dt760_280.AssSoloLavoroColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AltriCompNeg keeps the same two-overload shape. For any stored value its plain getter
        ''' and AltriCompNeg(False) make the identical GetFieldlong call.
        ''' </summary>
        Public Property AltriCompNeg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.AltriCompNegColumn), Me.dt760_280.AltriCompNegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives the current cell of AltriCompNeg, the new value and the column
                ' name. How a null cell or a change of value is handled is decided inside SetField
                ' and not in this row.
                Me.SetField(Me(Me.dt760_280.AltriCompNegColumn), Value, Me.dt760_280.AltriCompNegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltriCompNeg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.AltriCompNegColumn), Me.dt760_280.AltriCompNegColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AltroGestFin() As Long
            Get
                ' The plain read hard-codes False, so code that needs the flagged reading of
                ' AltroGestFin must call AltroGestFin(True) explicitly.
                Return Me.GetFieldlong(Me(Me.dt760_280.AltroGestFinColumn), Me.dt760_280.AltroGestFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_280.AltroGestFinColumn), Value, Me.dt760_280.AltroGestFinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltroGestFin(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.AltroGestFinColumn), Me.dt760_280.AltroGestFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AltriIntOneriFin() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.AltriIntOneriFinColumn), Me.dt760_280.AltriIntOneriFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' A value outside the Long range never reaches SetField. Assigning an oversized
                ' Double such as 1E+20 raises an OverflowException during the conversion at the
                ' assignment itself.
                Me.SetField(Me(Me.dt760_280.AltriIntOneriFinColumn), Value, Me.dt760_280.AltriIntOneriFinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltriIntOneriFin(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.AltriIntOneriFinColumn), Me.dt760_280.AltriIntOneriFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BeniLocFin() As Long
            Get
                ' The table's InitVars binds a column named exactly "BeniLocFin". If a schema
                ' lacked that name, the table's own field for it would be left Nothing.
                Return Me.GetFieldlong(Me(Me.dt760_280.BeniLocFinColumn), Me.dt760_280.BeniLocFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_280.BeniLocFinColumn), Value, Me.dt760_280.BeniLocFinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BeniLocFin(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.BeniLocFinColumn), Me.dt760_280.BeniLocFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AltriBeniStrum() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.AltriBeniStrumColumn), Me.dt760_280.AltriBeniStrumColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_280.AltriBeniStrumColumn), Value, Me.dt760_280.AltriBeniStrumColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag value is evaluated by the caller before the getter runs, so AltriBeniStrum(x
        ''' &gt; 0) forwards the result of that comparison unchanged.
        ''' </summary>
        Public ReadOnly Property AltriBeniStrum(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.AltriBeniStrumColumn), Me.dt760_280.AltriBeniStrumColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ContrAmmSoci() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.ContrAmmSociColumn), Me.dt760_280.ContrAmmSociColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_280.ContrAmmSociColumn), Value, Me.dt760_280.ContrAmmSociColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ContrAmmSoci(True) and ContrAmmSoci(False) read the same cell. Any difference between
        ''' the two results arises only inside GetFieldlong.
        ''' </summary>
        Public ReadOnly Property ContrAmmSoci(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.ContrAmmSociColumn), Me.dt760_280.ContrAmmSociColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CanoniB_Strum() As Long
            Get
                ' The underscore is part of the column name. The table's InitVars looks up the
                ' same string "CanoniB_Strum" when it binds its column fields.
                Return Me.GetFieldlong(Me(Me.dt760_280.CanoniB_StrumColumn), Me.dt760_280.CanoniB_StrumColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_280.CanoniB_StrumColumn), Value, Me.dt760_280.CanoniB_StrumColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CanoniB_Strum(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.CanoniB_StrumColumn), Me.dt760_280.CanoniB_StrumColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Ricavi and RicaviTot are separate columns. These getters only read the stored cell and
        ''' never add amounts together, so RicaviTot changes only when it is assigned.
        ''' </summary>
        Public Property Ricavi() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.RicaviColumn), Me.dt760_280.RicaviColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' As an example, setting Ricavi to 200 while RicaviTot holds 1000 leaves RicaviTot
                ' reading 1000 until its own setter is called with a new amount.
                Me.SetField(Me(Me.dt760_280.RicaviColumn), Value, Me.dt760_280.RicaviColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ricavi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.RicaviColumn), Me.dt760_280.RicaviColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RicaviTot() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.RicaviTotColumn), Me.dt760_280.RicaviTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_280.RicaviTotColumn), Value, Me.dt760_280.RicaviTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RicaviTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.RicaviTotColumn), Me.dt760_280.RicaviTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AltriProv() As Long
            Get
                ' AltriProv and AltriProvRic are separate entries in the table's column list.
                ' Reading or writing AltriProv here touches only the AltriProv cell.
                Return Me.GetFieldlong(Me(Me.dt760_280.AltriProvColumn), Me.dt760_280.AltriProvColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_280.AltriProvColumn), Value, Me.dt760_280.AltriProvColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltriProv(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.AltriProvColumn), Me.dt760_280.AltriProvColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AltriProvPosTot is stored in bridator own column like the other totals. Reading it does not
        ''' recompute it from AltriProv.
        ''' </summary>
        Public Property AltriProvPosTot() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.AltriProvPosTotColumn), Me.dt760_280.AltriProvPosTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Because the total is a plain stored column, this setter accepts a value that
                ' differs from AltriProv and compares it with nothing.
                Me.SetField(Me(Me.dt760_280.AltriProvPosTotColumn), Value, Me.dt760_280.AltriProvPosTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltriProvPosTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.AltriProvPosTotColumn), Me.dt760_280.AltriProvPosTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The opening amount (EsIniOpere) and the closing amount (RimFinOpere) are independent
        ''' columns. Nothing in this row keeps them in step, so each must be set separately.
        ''' </summary>
        Public Property EsIniOpere() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.EsIniOpereColumn), Me.dt760_280.EsIniOpereColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Setting EsIniOpere to 500 writes one column only. A following read of
                ' RimFinOpere returns whatever it held before, for example 300.
                Me.SetField(Me(Me.dt760_280.EsIniOpereColumn), Value, Me.dt760_280.EsIniOpereColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EsIniOpere(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.EsIniOpereColumn), Me.dt760_280.EsIniOpereColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RimFinOpere() As Long
            Get
                ' The closing amount is read with False like every plain getter here. Use
                ' RimFinOpere(True) for the flagged reading.
                Return Me.GetFieldlong(Me(Me.dt760_280.RimFinOpereColumn), Me.dt760_280.RimFinOpereColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_280.RimFinOpereColumn), Value, Me.dt760_280.RimFinOpereColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RimFinOpere(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.RimFinOpereColumn), Me.dt760_280.RimFinOpereColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EsIniMerci_Tot and RimFinMerci_Tot follow the same rule as the Opere pair. They are two
        ''' stored columns with no link between them in these accessors.
        ''' </summary>
        Public Property EsIniMerci_Tot() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.EsIniMerci_TotColumn), Me.dt760_280.EsIniMerci_TotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The table also binds EsIniMerci_Min and RimFinMerci_Min as separate columns, so
                ' writing the _Tot amounts through these setters leaves those columns as they
                ' were.
                Me.SetField(Me(Me.dt760_280.EsIniMerci_TotColumn), Value, Me.dt760_280.EsIniMerci_TotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EsIniMerci_Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.EsIniMerci_TotColumn), Me.dt760_280.EsIniMerci_TotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RimFinMerci_Tot() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.RimFinMerci_TotColumn), Me.dt760_280.RimFinMerci_TotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_280.RimFinMerci_TotColumn), Value, Me.dt760_280.RimFinMerci_TotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged RimFinMerci_Tot reads the same column as its plain overload. The flag
        ''' changes only the argument given to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property RimFinMerci_Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.RimFinMerci_TotColumn), Me.dt760_280.RimFinMerci_TotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter for SpeAcqServiziCalc returns the stored column as it is and performs no
        ''' calculation when read. The value must be assigned through the setter before it is
        ''' meaningful here.
        ''' </summary>
        Public Property SpeAcqServiziCalc() As Long
            Get
                ' Despite the Calc suffix, this getter has the same body as the plain amounts
                ' above: it reads the stored cell and passes False.
                Return Me.GetFieldlong(Me(Me.dt760_280.SpeAcqServiziCalcColumn), Me.dt760_280.SpeAcqServiziCalcColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_280.SpeAcqServiziCalcColumn), Value, Me.dt760_280.SpeAcqServiziCalcColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeAcqServiziCalc(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged SpeAcqServiziCalc overload follows the rule of every amount in this
                ' row and forwards bolNegative to GetFieldlong untouched.
                Return Me.GetFieldlong(Me(Me.dt760_280.SpeAcqServiziCalcColumn), Me.dt760_280.SpeAcqServiziCalcColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
