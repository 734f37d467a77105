' Adds typed accessors for the BIL_005 columns to the _BIL_005Row row class. Each property maps
' one column of dtBIL_005 to a VB property. Reads go through the base row helpers GetFieldLong,
' GetFieldDec or GetFieldString, which receive the cell from Me.Item and the column's name; writes
' go through SetField with the same pair. Most numeric columns come in two overloads: a
' parameterless read/write form that always passes False as the sign flag, and a read-only form
' that forwards the caller's bolNegative. Text columns have no flag. The properties hold no state
' of their own, so every read hits the row's current cell.
Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _BIL_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' This column only has a sign-selectable reader here. Pass False to get the figure with
        ''' bridator stored sign and True to get it reversed; for example, a stored 1200 comes back as
        ''' -1200.
        ''' </summary>
        Public ReadOnly Property CostoSer_Servi(ByVal bolNegative As Boolean) As Long
            Get
                ' The column object is taken from dtBIL_005 twice, once to index the row and once
                ' for its ColumnName. The helper therefore always receives the name of the same
                ' column it reads.
                Return Me.GetFieldLong(Me.Item(Me.dtBIL_005.CostoSer_ServiColumn), Me.dtBIL_005.CostoSer_ServiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This column is Decimal rather than Long, so it goes through GetFieldDec. The getter
        ''' hardcodes False, so a plain read returns the same result as the Boolean overload below
        ''' called with False.
        ''' </summary>
        Public Property Prevale_Servi() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dtBIL_005.Prevale_ServiColumn), Me.dtBIL_005.Prevale_ServiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The setter takes no sign flag, so the value handed in is passed to SetField as
                ' is. Reading through the True overload and assigning that result back writes
                ' whatever that overload returned. SetField's first argument is the Item
                ' expression itself; whether the cell changes through it depends on SetField's
                ' declaration, since VB copies a property argument back only for a ByRef
                ' parameter.
                Me.SetField(Me.Item(Me.dtBIL_005.Prevale_ServiColumn), value, Me.dtBIL_005.Prevale_ServiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB picks this overload when an argument is supplied: Prevale_Servi(True) lands here,
        ''' while plain Prevale_Servi uses the read/write form above. Because this form is ReadOnly,
        ''' an assignment like Prevale_Servi(False) = 5D does not compile; writes must use the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property Prevale_Servi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dtBIL_005.Prevale_ServiColumn), Me.dtBIL_005.Prevale_ServiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Decimal shape as Prevale_Servi, with its own column, so changing one never affects
        ''' the other.
        ''' </summary>
        Public Property Prevale_Miste() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dtBIL_005.Prevale_MisteColumn), Me.dtBIL_005.Prevale_MisteColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dtBIL_005.Prevale_MisteColumn), value, Me.dtBIL_005.Prevale_MisteColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The caller's flag is forwarded unchanged; the parameterless form above is equivalent to
        ''' calling this one with False.
        ''' </summary>
        Public ReadOnly Property Prevale_Miste(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dtBIL_005.Prevale_MisteColumn), Me.dtBIL_005.Prevale_MisteColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Text columns go through GetFieldString, which takes no sign flag, so each text column
        ''' has only a single read/write property.
        ''' </summary>
        Public Property IntroNotaAtti() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_005.IntroNotaAttiColumn), Me.dtBIL_005.IntroNotaAttiColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtBIL_005.IntroNotaAttiColumn), value, Me.dtBIL_005.IntroNotaAttiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Typed as String, not Boolean, so callers compare or convert whatever text the column
        ''' holds.
        ''' </summary>
        Public Property IncludiMutua() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_005.IncludiMutuaColumn), Me.dtBIL_005.IncludiMutuaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtBIL_005.IncludiMutuaColumn), value, Me.dtBIL_005.IncludiMutuaColumn.ColumnName)
            End Set
        End Property

        Public Property IntroA() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_005.IntroAColumn), Me.dtBIL_005.IntroAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtBIL_005.IntroAColumn), value, Me.dtBIL_005.IntroAColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long columns follow the same pattern as the Decimal ones but use GetFieldLong. A caller
        ''' wanting the flag-adjusted figure must use the overload below, because the setter and
        ''' this getter ignore it.
        ''' </summary>
        Public Property AII() As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dtBIL_005.AIIColumn), Me.dtBIL_005.AIIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtBIL_005.AIIColumn), value, Me.dtBIL_005.AIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload selected by passing an argument, for example AII(True). It reads the
        ''' same cell as the property above.
        ''' </summary>
        Public ReadOnly Property AII(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dtBIL_005.AIIColumn), Me.dtBIL_005.AIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Long pair as AII, bound to AParteDaRichColumn.
        ''' </summary>
        Public Property AParteDaRich() As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dtBIL_005.AParteDaRichColumn), Me.dtBIL_005.AParteDaRichColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtBIL_005.AParteDaRichColumn), value, Me.dtBIL_005.AParteDaRichColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AParteDaRich(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dtBIL_005.AParteDaRichColumn), Me.dtBIL_005.AParteDaRichColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Long pair as AII, bound to AIColumn; nothing ties AI to AII in this code.
        ''' </summary>
        Public Property AI() As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dtBIL_005.AIColumn), Me.dtBIL_005.AIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtBIL_005.AIColumn), value, Me.dtBIL_005.AIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AI(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dtBIL_005.AIColumn), Me.dtBIL_005.AIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Var columns have the same two-overload shape as their base columns. Nothing here
        ''' links AIIVar to AII, so keeping related figures consistent is left to callers.
        ''' </summary>
        Public Property AIIVar() As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dtBIL_005.AIIVarColumn), Me.dtBIL_005.AIIVarColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtBIL_005.AIIVarColumn), value, Me.dtBIL_005.AIIVarColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AIIVar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dtBIL_005.AIIVarColumn), Me.dtBIL_005.AIIVarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read/write form for AParteDaRichVar; it always passes False as the flag, like the other
        ''' parameterless getters.
        ''' </summary>
        Public Property AParteDaRichVar() As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dtBIL_005.AParteDaRichVarColumn), Me.dtBIL_005.AParteDaRichVarColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtBIL_005.AParteDaRichVarColumn), value, Me.dtBIL_005.AParteDaRichVarColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AParteDaRichVar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dtBIL_005.AParteDaRichVarColumn), Me.dtBIL_005.AParteDaRichVarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AIVar is stored in its own column; writing it leaves AI unchanged here.
        ''' </summary>
        Public Property AIVar() As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dtBIL_005.AIVarColumn), Me.dtBIL_005.AIVarColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtBIL_005.AIVarColumn), value, Me.dtBIL_005.AIVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag-taking read-only overload for AIVar mirrors the pairs above.
        ''' </summary>
        Public ReadOnly Property AIVar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dtBIL_005.AIVarColumn), Me.dtBIL_005.AIVarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Another text column with a single read/write accessor and no sign handling.
        ''' </summary>
        Public Property CommentoA() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_005.CommentoAColumn), Me.dtBIL_005.CommentoAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtBIL_005.CommentoAColumn), value, Me.dtBIL_005.CommentoAColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Intro text columns are independent strings; setting one does not touch the others.
        ''' </summary>
        Public Property IntroImmo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_005.IntroImmoColumn), Me.dtBIL_005.IntroImmoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtBIL_005.IntroImmoColumn), value, Me.dtBIL_005.IntroImmoColumn.ColumnName)
            End Set
        End Property

        Public Property IntroMovImmo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_005.IntroMovImmoColumn), Me.dtBIL_005.IntroMovImmoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtBIL_005.IntroMovImmoColumn), value, Me.dtBIL_005.IntroMovImmoColumn.ColumnName)
            End Set
        End Property

        Public Property IntroImmoimm() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_005.IntroImmoimmColumn), Me.dtBIL_005.IntroImmoimmColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtBIL_005.IntroImmoimmColumn), value, Me.dtBIL_005.IntroImmoimmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Text accessor for IntroBI; the Long columns that follow are separate cells with their
        ''' own accessors.
        ''' </summary>
        Public Property IntroBI() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtBIL_005.IntroBIColumn), Me.dtBIL_005.IntroBIColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtBIL_005.IntroBIColumn), value, Me.dtBIL_005.IntroBIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long pair for BI1; the parameterless getter passes False and the setter writes the value
        ''' unchanged.
        ''' </summary>
        Public Property BI1() As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dtBIL_005.BI1Column), Me.dtBIL_005.BI1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtBIL_005.BI1Column), value, Me.dtBIL_005.BI1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The read-only BI1 overload forwards bolNegative to GetFieldLong for the same BI1Column
        ''' cell.
        ''' </summary>
        Public ReadOnly Property BI1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dtBIL_005.BI1Column), Me.dtBIL_005.BI1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q_BI1 is also read as Long, so it gets the same two-overload treatment as the amount
        ''' columns.
        ''' </summary>
        Public Property Q_BI1() As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dtBIL_005.Q_BI1Column), Me.dtBIL_005.Q_BI1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtBIL_005.Q_BI1Column), value, Me.dtBIL_005.Q_BI1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_BI1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dtBIL_005.Q_BI1Column), Me.dtBIL_005.Q_BI1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BI1Incre keeps the standard pair; its column is separate from BI1, so an increment
        ''' stored here is not added to BI1 by this class.
        ''' </summary>
        Public Property BI1Incre() As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dtBIL_005.BI1IncreColumn), Me.dtBIL_005.BI1IncreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtBIL_005.BI1IncreColumn), value, Me.dtBIL_005.BI1IncreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BI1Incre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dtBIL_005.BI1IncreColumn), Me.dtBIL_005.BI1IncreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike the columns above, BI1Ricla has no bolNegative overload declared alongside it. A
        ''' call such as BI1Ricla(True) will not resolve to a property in this file, and only the
        ''' False path of GetFieldLong is used for it here.
        ''' </summary>
        Public Property BI1Ricla() As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dtBIL_005.BI1RiclaColumn), Me.dtBIL_005.BI1RiclaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtBIL_005.BI1RiclaColumn), value, Me.dtBIL_005.BI1RiclaColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
