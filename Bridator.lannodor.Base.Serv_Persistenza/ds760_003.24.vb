' Adds strongly typed properties to a typed DataSet's row class, each tied to one column of the
' row's table and exposed as a String, Long or Int16. Reads take the raw cell value from the row's
' default indexer, keyed by the column object, and hand it with the column name to the base row's
' typed getter helpers. Writes hand the current cell, the new value and the column name to the
' base SetField instead of assigning the indexer directly. Most Long columns appear twice: a
' read/write property that always passes False as the sign flag, and a read-only overload that
' takes the flag from the caller. No property keeps a field of its own, so every value lives in
' the underlying DataRow and depends on the row's dt760_003 reference exposing the matching column
' object.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_003
    Inherits DataSetBase


#Region "    DataRowClass    "

    Partial Public Class _760_003Row
        Inherits DataRowBase

        '****************************
        Public Property AgevTerrPr_3() As String
            Get
                ' The String getter is the only one that goes through GetFieldString, and it takes
                ' no sign flag. Both the cell object and the column name are passed, so the helper
                ' receives the value and knows which column it came from.
                Return Me.GetFieldString(Me(Me.dt760_003.AgevTerrPr_3Column), Me.dt760_003.AgevTerrPr_3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Assignment goes through SetField rather than Me(column) = Value, so the base
                ' class gets the current cell, the new value and the column name together for
                ' every write.
                Me.SetField(Me(Me.dt760_003.AgevTerrPr_3Column), Value, Me.dt760_003.AgevTerrPr_3Column.ColumnName)
            End Set
        End Property
        '****************************
        Public Property AgevTerrTotReddito() As Long
            Get
                ' The parameterless Long getter always passes False as the last argument of
                ' GetFieldlong. Callers that need the other setting must use the read-only
                ' overload that takes the flag.
                Return Me.GetFieldlong(Me(Me.dt760_003.AgevTerrTotRedditoColumn), Me.dt760_003.AgevTerrTotRedditoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.AgevTerrTotRedditoColumn), Value, Me.dt760_003.AgevTerrTotRedditoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic picks this overload by argument list, so AgevTerrTotReddito(True) lands
        ''' here while AgevTerrTotReddito with no arguments lands on the read/write form. This form
        ''' has no setter, so every write to the column goes through the parameterless property.
        ''' </summary>
        Public ReadOnly Property AgevTerrTotReddito(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag is forwarded unchanged. AgevTerrTotReddito(False) therefore
                ' returns exactly what the parameterless getter returns, since both reach
                ' GetFieldlong with the same cell, name and False.
                Return Me.GetFieldlong(Me(Me.dt760_003.AgevTerrTotRedditoColumn), Me.dt760_003.AgevTerrTotRedditoColumn.ColumnName, bolNegative)
            End Get
        End Property
        '****************************
        Public Property RicProv_S24() As Long
            Get
                ' Same read path as the other Long columns, keyed by RicProv_S24Column for both
                ' the cell lookup and the name passed to the helper.
                Return Me.GetFieldlong(Me(Me.dt760_003.RicProv_S24Column), Me.dt760_003.RicProv_S24Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The Long value reaches SetField without conversion; the column object supplies
                ' both the cell being replaced and its name.
                Me.SetField(Me(Me.dt760_003.RicProv_S24Column), Value, Me.dt760_003.RicProv_S24Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RicProv_S24(ByVal bolNegative As Boolean) As Long
            Get
                ' Only the flag differs from the parameterless getter, so comparing
                ' RicProv_S24(True) with RicProv_S24 shows the effect GetFieldlong gives that
                ' flag.
                Return Me.GetFieldlong(Me(Me.dt760_003.RicProv_S24Column), Me.dt760_003.RicProv_S24Column.ColumnName, bolNegative)
            End Get
        End Property
        '****************************
        Public Property RicProvAttIst_S25() As Long
            Get
                ' The cell and the name both come from RicProvAttIst_S25Column. Replacing one
                ' without the other would hand the helper a value from one column under another
                ' column's name.
                Return Me.GetFieldlong(Me(Me.dt760_003.RicProvAttIst_S25Column), Me.dt760_003.RicProvAttIst_S25Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.RicProvAttIst_S25Column), Value, Me.dt760_003.RicProvAttIst_S25Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload; assignments to this column must use the parameterless
        ''' RicProvAttIst_S25.
        ''' </summary>
        Public ReadOnly Property RicProvAttIst_S25(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.RicProvAttIst_S25Column), Me.dt760_003.RicProvAttIst_S25Column.ColumnName, bolNegative)
            End Get
        End Property
        '****************************
        Public Property SpeseCompNeg_S26() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.SpeseCompNeg_S26Column), Me.dt760_003.SpeseCompNeg_S26Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes to SpeseCompNeg_S26 take the same SetField route as every other column
                ' here, whatever the sign of Value.
                Me.SetField(Me(Me.dt760_003.SpeseCompNeg_S26Column), Value, Me.dt760_003.SpeseCompNeg_S26Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeseCompNeg_S26(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.SpeseCompNeg_S26Column), Me.dt760_003.SpeseCompNeg_S26Column.ColumnName, bolNegative)
            End Get
        End Property
        '****************************
        Public Property RisAnteTrasf_S44() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.RisAnteTrasf_S44Column), Me.dt760_003.RisAnteTrasf_S44Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.RisAnteTrasf_S44Column), Value, Me.dt760_003.RisAnteTrasf_S44Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag-taking overload for RisAnteTrasf_S44 has no setter; the parameterless property
        ''' above is the only way to write the column.
        ''' </summary>
        Public ReadOnly Property RisAnteTrasf_S44(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.RisAnteTrasf_S44Column), Me.dt760_003.RisAnteTrasf_S44Column.ColumnName, bolNegative)
            End Get
        End Property
        '****************************
        Public Property RisDivCopPerd_S45() As Long
            Get
                ' Reads of RisDivCopPerd_S45 through the plain property always use False for the
                ' flag.
                Return Me.GetFieldlong(Me(Me.dt760_003.RisDivCopPerd_S45Column), Me.dt760_003.RisDivCopPerd_S45Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.RisDivCopPerd_S45Column), Value, Me.dt760_003.RisDivCopPerd_S45Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RisDivCopPerd_S45(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.RisDivCopPerd_S45Column), Me.dt760_003.RisDivCopPerd_S45Column.ColumnName, bolNegative)
            End Get
        End Property
        '****************************
        Public Property RisSenzaOrigine_S46() As Long
            Get
                ' RisSenzaOrigine_S46 and RisConOrigine_S47 are separate columns with separate
                ' column objects, and each property reads only its own cell.
                Return Me.GetFieldlong(Me(Me.dt760_003.RisSenzaOrigine_S46Column), Me.dt760_003.RisSenzaOrigine_S46Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.RisSenzaOrigine_S46Column), Value, Me.dt760_003.RisSenzaOrigine_S46Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RisSenzaOrigine_S46(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.RisSenzaOrigine_S46Column), Me.dt760_003.RisSenzaOrigine_S46Column.ColumnName, bolNegative)
            End Get
        End Property
        '****************************
        Public Property RisConOrigine_S47() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.RisConOrigine_S47Column), Me.dt760_003.RisConOrigine_S47Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.RisConOrigine_S47Column), Value, Me.dt760_003.RisConOrigine_S47Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RisConOrigine_S47(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.RisConOrigine_S47Column), Me.dt760_003.RisConOrigine_S47Column.ColumnName, bolNegative)
            End Get
        End Property
        '****************************
        Public Property NumModAccCeduto() As Int16
            Get
                ' Int16 columns go through GetFieldShort, which takes no sign flag, so
                ' NumModAccCeduto has no flag-taking overload.
                Return Me.GetFieldShort(Me(Me.dt760_003.NumModAccCedutoColumn), Me.dt760_003.NumModAccCedutoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The setter accepts only Int16. Where a caller's file allows implicit narrowing,
                ' assigning an Integer such as 40000 throws an OverflowException at the
                ' conversion, before SetField runs.
                Me.SetField(Me(Me.dt760_003.NumModAccCedutoColumn), Value, Me.dt760_003.NumModAccCedutoColumn.ColumnName)
            End Set
        End Property
        '****************************
        Public Property TotAccontoCeduto() As Long
            Get
                ' TotAccontoCeduto follows the Long pattern: False from the plain getter, the
                ' caller's flag from the overload below.
                Return Me.GetFieldlong(Me(Me.dt760_003.TotAccontoCedutoColumn), Me.dt760_003.TotAccontoCedutoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.TotAccontoCedutoColumn), Value, Me.dt760_003.TotAccontoCedutoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotAccontoCeduto(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.TotAccontoCedutoColumn), Me.dt760_003.TotAccontoCedutoColumn.ColumnName, bolNegative)
            End Get
        End Property
        '****************************
        Public Property SpNewCostEsPrec() As Long
            Get
                ' SpNewCostEsPrec, SpNewCostEsCorr, SpNewCostImpDed and SpNewCostResiduo each map
                ' to a distinct column and share the same read and write path.
                Return Me.GetFieldlong(Me(Me.dt760_003.SpNewCostEsPrecColumn), Me.dt760_003.SpNewCostEsPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.SpNewCostEsPrecColumn), Value, Me.dt760_003.SpNewCostEsPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpNewCostEsPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.SpNewCostEsPrecColumn), Me.dt760_003.SpNewCostEsPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        '****************************
        Public Property SpNewCostEsCorr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.SpNewCostEsCorrColumn), Me.dt760_003.SpNewCostEsCorrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Setting SpNewCostEsCorr writes only its own cell. No other property in this
                ' class recomputes or updates a related column in response.
                Me.SetField(Me(Me.dt760_003.SpNewCostEsCorrColumn), Value, Me.dt760_003.SpNewCostEsCorrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpNewCostEsCorr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.SpNewCostEsCorrColumn), Me.dt760_003.SpNewCostEsCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
        '****************************
        Public Property SpNewCostImpDed() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.SpNewCostImpDedColumn), Me.dt760_003.SpNewCostImpDedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' A write here leaves SpNewCostResiduo unchanged; any link between the two values
                ' has to be kept by the calling code.
                Me.SetField(Me(Me.dt760_003.SpNewCostImpDedColumn), Value, Me.dt760_003.SpNewCostImpDedColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpNewCostImpDed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.SpNewCostImpDedColumn), Me.dt760_003.SpNewCostImpDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        '****************************
        Public Property SpNewCostResiduo() As Long
            Get
                ' SpNewCostResiduo is read from its own stored cell rather than derived from the
                ' neighbouring SpNewCost columns.
                Return Me.GetFieldlong(Me(Me.dt760_003.SpNewCostResiduoColumn), Me.dt760_003.SpNewCostResiduoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.SpNewCostResiduoColumn), Value, Me.dt760_003.SpNewCostResiduoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpNewCostResiduo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.SpNewCostResiduoColumn), Me.dt760_003.SpNewCostResiduoColumn.ColumnName, bolNegative)
            End Get
        End Property
        '****************************
        Public Property NumModUtiliEst() As Int16
            Get
                ' NumModUtiliEst is the second Int16 column, read through GetFieldShort with no
                ' flag.
                Return Me.GetFieldShort(Me(Me.dt760_003.NumModUtiliEstColumn), Me.dt760_003.NumModUtiliEstColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Same Int16-only setter as NumModAccCeduto, with the same overflow behaviour when
                ' a wider integer is narrowed implicitly.
                Me.SetField(Me(Me.dt760_003.NumModUtiliEstColumn), Value, Me.dt760_003.NumModUtiliEstColumn.ColumnName)
            End Set
        End Property
        '****************************
        Public Property TotUtiliDistribuiti() As Long
            Get
                ' The plain read of TotUtiliDistribuiti passes False, like every parameterless
                ' Long getter in the class.
                Return Me.GetFieldlong(Me(Me.dt760_003.TotUtiliDistribuitiColumn), Me.dt760_003.TotUtiliDistribuitiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.TotUtiliDistribuitiColumn), Value, Me.dt760_003.TotUtiliDistribuitiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotUtiliDistribuiti(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.TotUtiliDistribuitiColumn), Me.dt760_003.TotUtiliDistribuitiColumn.ColumnName, bolNegative)
            End Get
        End Property
        '****************************
        Public Property TotCredRedditi() As Long
            Get
                ' TotCredRedditi and TotCredReddPN are separate columns with their own column
                ' objects.
                Return Me.GetFieldlong(Me(Me.dt760_003.TotCredRedditiColumn), Me.dt760_003.TotCredRedditiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.TotCredRedditiColumn), Value, Me.dt760_003.TotCredRedditiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotCredRedditi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.TotCredRedditiColumn), Me.dt760_003.TotCredRedditiColumn.ColumnName, bolNegative)
            End Get
        End Property
        '****************************
        Public Property TotCredReddPN() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.TotCredReddPNColumn), Me.dt760_003.TotCredReddPNColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.TotCredReddPNColumn), Value, Me.dt760_003.TotCredReddPNColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Forwards bolNegative unchanged for TotCredReddPN, matching the other read-only
        ''' overloads.
        ''' </summary>
        Public ReadOnly Property TotCredReddPN(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.TotCredReddPNColumn), Me.dt760_003.TotCredReddPNColumn.ColumnName, bolNegative)
            End Get
        End Property
        '****************************
        Public Property TotCredUtiliDist() As Long
            Get
                ' TotCredUtiliDist has only the parameterless read/write form, so every read of it
                ' through this class passes False as the flag.
                Return Me.GetFieldlong(Me(Me.dt760_003.TotCredUtiliDistColumn), Me.dt760_003.TotCredUtiliDistColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The last setter in the class follows the same SetField call shape, with the
                ' current cell, the new Long and the column name.
                Me.SetField(Me(Me.dt760_003.TotCredUtiliDistColumn), Value, Me.dt760_003.TotCredUtiliDistColumn.ColumnName)
            End Set
        End Property
    End Class

#End Region

End Class
