' Extends a dataset with a typed row class in which each column of the row is exposed as a Long
' property. Each property reads by taking the raw cell through the row's default indexer with a
' column object from dt760_040, then passing that cell, the same column's name and a Boolean flag
' to GetFieldlong. Writes pass the cell, the new value and the column name to SetField. The class
' keeps no state of its own beyond the row's cells. The only thing callers must ensure is that
' dt760_040 exposes every column referenced here.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_040
    Inherits DataSetBase
    Partial Public Class _760_040Row
        Inherits DataRowBase

        ''' <summary>
        ''' Plain form of the first accessor pair. Reading returns GetFieldlong's result for the
        ''' CreResIV cell with the flag fixed at False, so a caller who wants the flag set must use
        ''' the overload below.
        ''' </summary>
        Public Property CreResIV() As Long
            Get
                ' Me(column) is the row's default indexer keyed by a DataColumn, so GetFieldlong
                ' receives the cell value already fetched. The column name travels as a separate
                ' argument, which is why both must come from the same column object.
                Return GetFieldlong(Me(dt760_040.CreResIVColumn), dt760_040.CreResIVColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes go through SetField instead of assigning Me(column) directly, so whatever
                ' SetField does with the value and column name applies to this field in the same
                ' way as to the others.
                SetField(Me(dt760_040.CreResIVColumn), Value, dt760_040.CreResIVColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Boolean overload reuses the property name as a read-only indexed property. VB tells
        ''' CreResIV from CreResIV(True) by argument count, and only the parameterless form can be
        ''' assigned.
        ''' </summary>
        Public ReadOnly Property CreResIV(ByVal bolNegative As Boolean) As Long
            Get
                ' On the same row, CreResIV(False) and CreResIV both read the same cell and pass
                ' False. They return the same value, and CreResIV(True) differs only in the flag
                ' handed to GetFieldlong.
                Return GetFieldlong(Me(dt760_040.CreResIVColumn), dt760_040.CreResIVColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same shape as CreResIV, bound to CreResIIIColumn in every call of the getter, setter and
        ''' overload.
        ''' </summary>
        Public Property CreResIII() As Long
            Get
                ' If this indexer column and the name column ever differed, GetFieldlong would
                ' report against one column while reading another's cell.
                Return GetFieldlong(Me(dt760_040.CreResIIIColumn), dt760_040.CreResIIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_040.CreResIIIColumn), Value, dt760_040.CreResIIIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CreResIII(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.CreResIIIColumn), dt760_040.CreResIIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter and setter both use CreResIIColumn. Changing one without the other would make
        ''' a write land in a cell that the getter does not read back.
        ''' </summary>
        Public Property CreResII() As Long
            Get
                Return GetFieldlong(Me(dt760_040.CreResIIColumn), dt760_040.CreResIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_040.CreResIIColumn), Value, dt760_040.CreResIIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CreResII(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.CreResIIColumn), dt760_040.CreResIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ResPrecDichIS and ResPresDichIS, below, differ by one letter and map to separate
        ''' columns. A mistyped name at a call site still compiles and silently uses the other cell.
        ''' </summary>
        Public Property ResPrecDichIS() As Long
            Get
                Return GetFieldlong(Me(dt760_040.ResPrecDichISColumn), dt760_040.ResPrecDichISColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_040.ResPrecDichISColumn), Value, dt760_040.ResPrecDichISColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The overload passes bolNegative through unchanged, so any handling of the flag happens
        ''' inside GetFieldlong, not here.
        ''' </summary>
        Public ReadOnly Property ResPrecDichIS(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.ResPrecDichISColumn), dt760_040.ResPrecDichISColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the counterpart of ResPrecDichIS. Bridator own column is used in all three places, in
        ''' the getter, the setter and the overload.
        ''' </summary>
        Public Property ResPresDichIS() As Long
            Get
                Return GetFieldlong(Me(dt760_040.ResPresDichISColumn), dt760_040.ResPresDichISColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_040.ResPresDichISColumn), Value, dt760_040.ResPresDichISColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ResPresDichIS(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.ResPresDichISColumn), dt760_040.ResPresDichISColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' No range or null checks happen in these accessors. Any limit on the stored Long, or
        ''' treatment of an empty cell, lives in GetFieldlong, SetField or the column definition.
        ''' </summary>
        Public Property CreResUti() As Long
            Get
                Return GetFieldlong(Me(dt760_040.CreResUtiColumn), dt760_040.CreResUtiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_040.CreResUtiColumn), Value, dt760_040.CreResUtiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CreResUti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.CreResUtiColumn), dt760_040.CreResUtiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CreResDaRip keeps the standard pairing: a read-write property with the flag False and a
        ''' read-only overload that forwards the caller's flag.
        ''' </summary>
        Public Property CreResDaRip() As Long
            Get
                Return GetFieldlong(Me(dt760_040.CreResDaRipColumn), dt760_040.CreResDaRipColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_040.CreResDaRipColumn), Value, dt760_040.CreResDaRipColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CreResDaRip(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.CreResDaRipColumn), dt760_040.CreResDaRipColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Despite its name, RecDedExtNeg's plain getter passes False like the others. Whether its
        ''' value reads as negative depends only on what the caller passes to the overload.
        ''' </summary>
        Public Property RecDedExtNeg() As Long
            Get
                Return GetFieldlong(Me(dt760_040.RecDedExtNegColumn), dt760_040.RecDedExtNegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_040.RecDedExtNegColumn), Value, dt760_040.RecDedExtNegColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RecDedExtNeg(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.RecDedExtNegColumn), dt760_040.RecDedExtNegColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ValProdEsclPat and ValProdEsclDoc, just below, are independent columns. Setting one
        ''' never touches the other, and neither accessor computes anything from a second field.
        ''' </summary>
        Public Property ValProdEsclPat() As Long
            Get
                Return GetFieldlong(Me(dt760_040.ValProdEsclPatColumn), dt760_040.ValProdEsclPatColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_040.ValProdEsclPatColumn), Value, dt760_040.ValProdEsclPatColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ValProdEsclPat(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.ValProdEsclPatColumn), dt760_040.ValProdEsclPatColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Second of the ValProdEscl pair, built from ValProdEsclDocColumn throughout.
        ''' </summary>
        Public Property ValProdEsclDoc() As Long
            Get
                Return GetFieldlong(Me(dt760_040.ValProdEsclDocColumn), dt760_040.ValProdEsclDocColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_040.ValProdEsclDocColumn), Value, dt760_040.ValProdEsclDocColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ValProdEsclDoc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.ValProdEsclDocColumn), dt760_040.ValProdEsclDocColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PlusvEsclPat follows the same pattern. Its setter and overload both refer to
        ''' PlusvEsclPatColumn, so the value written here is the value the overload later reads.
        ''' </summary>
        Public Property PlusvEsclPat() As Long
            Get
                Return GetFieldlong(Me(dt760_040.PlusvEsclPatColumn), dt760_040.PlusvEsclPatColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_040.PlusvEsclPatColumn), Value, dt760_040.PlusvEsclPatColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PlusvEsclPat(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.PlusvEsclPatColumn), dt760_040.PlusvEsclPatColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PlusvEsclDoc mirrors PlusvEsclPat above, with its own column in all three places.
        ''' </summary>
        Public Property PlusvEsclDoc() As Long
            Get
                Return GetFieldlong(Me(dt760_040.PlusvEsclDocColumn), dt760_040.PlusvEsclDocColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_040.PlusvEsclDocColumn), Value, dt760_040.PlusvEsclDocColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PlusvEsclDoc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.PlusvEsclDocColumn), dt760_040.PlusvEsclDocColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PatentAgevPrec and PatentRecTass, below, are separate Long cells. Any relation between
        ''' them must be enforced by callers, since this row class only stores and returns each one.
        ''' </summary>
        Public Property PatentAgevPrec() As Long
            Get
                Return GetFieldlong(Me(dt760_040.PatentAgevPrecColumn), dt760_040.PatentAgevPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_040.PatentAgevPrecColumn), Value, dt760_040.PatentAgevPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PatentAgevPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.PatentAgevPrecColumn), dt760_040.PatentAgevPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Second of the Patent pair, bound to PatentRecTassColumn.
        ''' </summary>
        Public Property PatentRecTass() As Long
            Get
                Return GetFieldlong(Me(dt760_040.PatentRecTassColumn), dt760_040.PatentRecTassColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_040.PatentRecTassColumn), Value, dt760_040.PatentRecTassColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PatentRecTass(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.PatentRecTassColumn), dt760_040.PatentRecTassColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The four accessors ending in Cre190 each read and write only their own column. Any total
        ''' or check across them is computed by code outside this row class.
        ''' </summary>
        Public Property EccPrDichCre190() As Long
            Get
                Return GetFieldlong(Me(dt760_040.EccPrDichCre190Column), dt760_040.EccPrDichCre190Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_040.EccPrDichCre190Column), Value, dt760_040.EccPrDichCre190Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EccPrDichCre190(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.EccPrDichCre190Column), dt760_040.EccPrDichCre190Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CompF24Cre190 uses CompF24Cre190Column for the indexer and the name in the getter, the
        ''' setter and the overload.
        ''' </summary>
        Public Property CompF24Cre190() As Long
            Get
                Return GetFieldlong(Me(dt760_040.CompF24Cre190Column), dt760_040.CompF24Cre190Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_040.CompF24Cre190Column), Value, dt760_040.CompF24Cre190Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CompF24Cre190(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.CompF24Cre190Column), dt760_040.CompF24Cre190Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CredUtilCompCre190 follows the same standard pattern.
        ''' </summary>
        Public Property CredUtilCompCre190() As Long
            Get
                Return GetFieldlong(Me(dt760_040.CredUtilCompCre190Column), dt760_040.CredUtilCompCre190Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_040.CredUtilCompCre190Column), Value, dt760_040.CredUtilCompCre190Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CredUtilCompCre190(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.CredUtilCompCre190Column), dt760_040.CredUtilCompCre190Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CreConsCre190 is the last of the Cre190 group. Its overload forwards bolNegative exactly
        ''' as the others do.
        ''' </summary>
        Public Property CreConsCre190() As Long
            Get
                Return GetFieldlong(Me(dt760_040.CreConsCre190Column), dt760_040.CreConsCre190Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_040.CreConsCre190Column), Value, dt760_040.CreConsCre190Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CreConsCre190(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.CreConsCre190Column), dt760_040.CreConsCre190Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' To add a field, follow the same pattern. Pass the column to the row indexer and bridator
        ''' ColumnName as the second argument. Pass False in the plain getter and bolNegative in the
        ''' overload. Mixing two columns in one accessor would read one cell while passing another
        ''' column's name.
        ''' </summary>
        Public Property ErroriContInte() As Long
            Get
                ' ErroriContInte is still read through GetFieldlong with the flag False, so it
                ' comes back as a Long like every other field. Nothing here treats it differently
                ' from the amount columns.
                Return GetFieldlong(Me(dt760_040.ErroriContInteColumn), dt760_040.ErroriContInteColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter accepts any Long and hands it to SetField unchanged. For example,
                ' assigning 3 stores whatever SetField writes for 3 in ErroriContInteColumn.
                SetField(Me(dt760_040.ErroriContInteColumn), Value, dt760_040.ErroriContInteColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The final overload closes the pattern. As everywhere in this class, the read-only form
        ''' has no setter, so writes must use the parameterless ErroriContInte.
        ''' </summary>
        Public ReadOnly Property ErroriContInte(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.ErroriContInteColumn), dt760_040.ErroriContInteColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class


End Class
