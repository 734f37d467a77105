' Provides typed accessors for the _BIL_006 row of the dsTraBIL_Dichiarazione dataset, each tied
' to one column of the row's table dtBIL_006. Reads go through the inherited GetFieldlong and
' GetFieldString helpers, and writes go through SetField. Each helper receives both the current
' cell value, taken from the row indexer, and that column's name. Most numeric columns have two
' overloads: a read-write property whose getter passes False as the flag, and a read-only form
' where the caller picks the flag. Text columns have a single read-write property, and no accessor
' touches any column but its own.
Imports Bridator.Framework.Base.Def
Imports Bridator.Framework.Base.FWBase
Imports System.Data.SqlClient
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_006Row
        Inherits DataRowBase

#Region " Accessors "

        ''' <summary>
        ''' In this class DRetroTotale exists only in this flagged, read-only form, so callers must
        ''' choose the flag explicitly and cannot assign the column through this property.
        ''' </summary>
        Public ReadOnly Property DRetroTotale(ByVal bolNegative As Boolean) As Long
            Get
                ' The value argument is read through the row's default indexer with the column
                ' object, while the column name goes to GetFieldlong as a separate argument; both
                ' come from the same DRetroTotaleColumn, so renaming or swapping one without the
                ' other would mismatch them.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.DRetroTotaleColumn), _
                    Me.dtBIL_006.DRetroTotaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Text accessors have no flag overload, because GetFieldString takes no sign or negation
        ''' argument in any call here.
        ''' </summary>
        Public Property CommentoDRetro() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_006.CommentoDRetroColumn), _
                    Me.dtBIL_006.CommentoDRetroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter hands SetField the current cell value as well as the new value and
                ' the column name, so that value conversion and any change handling are left to
                ' the base helper rather than done here.
                Me.SetField(Me(Me.dtBIL_006.CommentoDRetroColumn), Value, Me.dtBIL_006.CommentoDRetroColumn.ColumnName)
            End Set
        End Property

        Public Property IntroFinaSoci() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_006.IntroFinaSociColumn), _
                    Me.dtBIL_006.IntroFinaSociColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_006.IntroFinaSociColumn), Value, Me.dtBIL_006.IntroFinaSociColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The plain getter reads the same stored value as the flagged overload below with False;
        ''' code that needs the other reading must call Q_D3(True).
        ''' </summary>
        Public Property Q_D3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_D3Column), Me.dtBIL_006.Q_D3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The assigned value is passed unchanged with no flag, so only the getters apply
                ' the bolNegative choice; a value read with True and written back goes through the
                ' setter as read.
                Me.SetField(Me(Me.dtBIL_006.Q_D3Column), Value, Me.dtBIL_006.Q_D3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB allows this parameterised ReadOnly overload next to the read-write one because the
        ''' parameter lists differ; writes must still go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property Q_D3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_D3Column), _
                    Me.dtBIL_006.Q_D3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' QuotaPostSca follows the same two-overload pattern as Q_D3 and is stored in its own
        ''' column.
        ''' </summary>
        Public Property QuotaPostSca() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.QuotaPostScaColumn), Me.dtBIL_006.QuotaPostScaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.QuotaPostScaColumn), Value, Me.dtBIL_006.QuotaPostScaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuotaPostSca(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.QuotaPostScaColumn), _
                    Me.dtBIL_006.QuotaPostScaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CommentoFinaSoci and IntroFinaSoci are separate text columns, and setting one leaves the
        ''' other as it was.
        ''' </summary>
        Public Property CommentoFinaSoci() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_006.CommentoFinaSociColumn), Me.dtBIL_006.CommentoFinaSociColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_006.CommentoFinaSociColumn), Value, Me.dtBIL_006.CommentoFinaSociColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CommentoD uses its own column and does not share storage with CommentoDRetro.
        ''' </summary>
        Public Property CommentoD() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_006.CommentoDColumn), Me.dtBIL_006.CommentoDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_006.CommentoDColumn), Value, Me.dtBIL_006.CommentoDColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' IntroE is free text, stored apart from the numeric E columns that follow.
        ''' </summary>
        Public Property IntroE() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_006.IntroEColumn), Me.dtBIL_006.IntroEColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_006.IntroEColumn), Value, Me.dtBIL_006.IntroEColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Ratei and VarRatei are independent columns: assigning Ratei does not recompute VarRatei,
        ''' so callers that keep them consistent must write both.
        ''' </summary>
        Public Property Ratei() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RateiColumn), Me.dtBIL_006.RateiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.RateiColumn), Value, Me.dtBIL_006.RateiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ratei(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RateiColumn), _
                    Me.dtBIL_006.RateiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter passes False like the other plain getters; VarRatei(True) is the flagged
        ''' alternative.
        ''' </summary>
        Public Property VarRatei() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.VarRateiColumn), Me.dtBIL_006.VarRateiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.VarRateiColumn), Value, Me.dtBIL_006.VarRateiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarRatei(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.VarRateiColumn), _
                    Me.dtBIL_006.VarRateiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AltriRisc and VarAltriRisc are linked in the same way as Ratei and VarRatei: they are
        ''' stored separately and are not derived from each other here.
        ''' </summary>
        Public Property AltriRisc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AltriRiscColumn), Me.dtBIL_006.AltriRiscColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.AltriRiscColumn), Value, Me.dtBIL_006.AltriRiscColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltriRisc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AltriRiscColumn), _
                    Me.dtBIL_006.AltriRiscColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Writing VarAltriRisc changes only its own column.
        ''' </summary>
        Public Property VarAltriRisc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.VarAltriRiscColumn), Me.dtBIL_006.VarAltriRiscColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.VarAltriRiscColumn), Value, Me.dtBIL_006.VarAltriRiscColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAltriRisc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.VarAltriRiscColumn), _
                    Me.dtBIL_006.VarAltriRiscColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E, Q_E and VarE are likewise independent columns. Writing E does not touch Q_E or VarE,
        ''' and each must be set on bridator own.
        ''' </summary>
        Public Property E() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.EColumn), Me.dtBIL_006.EColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.EColumn), Value, Me.dtBIL_006.EColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged read of E uses the same column as the read-write property above; only the
        ''' flag passed to GetFieldlong differs.
        ''' </summary>
        Public ReadOnly Property E(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.EColumn), _
                    Me.dtBIL_006.EColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q_E() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_EColumn), Me.dtBIL_006.Q_EColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.Q_EColumn), Value, Me.dtBIL_006.Q_EColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_E(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_EColumn), _
                    Me.dtBIL_006.Q_EColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter matches VarE(False), and the setter writes VarEColumn only.
        ''' </summary>
        Public Property VarE() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.VarEColumn), Me.dtBIL_006.VarEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.VarEColumn), Value, Me.dtBIL_006.VarEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarE(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.VarEColumn), _
                    Me.dtBIL_006.VarEColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IncludiDettE is stored as a string, not a Boolean; any value written is passed to
        ''' SetField as is, with no check against a fixed set of values.
        ''' </summary>
        Public Property IncludiDettE() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_006.IncludiDettEColumn), Me.dtBIL_006.IncludiDettEColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_006.IncludiDettEColumn), Value, Me.dtBIL_006.IncludiDettEColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TotDettE is a stored column, not a sum computed from other fields in this row, so it
        ''' keeps whatever was last assigned until written again.
        ''' </summary>
        Public Property TotDettE() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.TotDettEColumn), Me.dtBIL_006.TotDettEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.TotDettEColumn), Value, Me.dtBIL_006.TotDettEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotDettE(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.TotDettEColumn), _
                    Me.dtBIL_006.TotDettEColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q_TotDettE is independent of TotDettE in the same way that Q_E is independent of E.
        ''' </summary>
        Public Property Q_TotDettE() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_TotDettEColumn), Me.dtBIL_006.Q_TotDettEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.Q_TotDettEColumn), Value, Me.dtBIL_006.Q_TotDettEColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only flagged form; it calls the same helper as the plain getter, with bolNegative
        ''' in place of False.
        ''' </summary>
        Public ReadOnly Property Q_TotDettE(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_TotDettEColumn), _
                    Me.dtBIL_006.Q_TotDettEColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CommentoE goes through GetFieldString and SetField with the CommentoE column object and
        ''' its name, like the other text accessors.
        ''' </summary>
        Public Property CommentoE() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_006.CommentoEColumn), Me.dtBIL_006.CommentoEColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_006.CommentoEColumn), Value, Me.dtBIL_006.CommentoEColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CommentoPassivo is an ordinary text column with no derived value.
        ''' </summary>
        Public Property CommentoPassivo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_006.CommentoPassivoColumn), Me.dtBIL_006.CommentoPassivoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_006.CommentoPassivoColumn), Value, Me.dtBIL_006.CommentoPassivoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CommentoCO is the last accessor in the region and follows the same get and set pattern
        ''' as the other comment fields.
        ''' </summary>
        Public Property CommentoCO() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_006.CommentoCOColumn), Me.dtBIL_006.CommentoCOColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_006.CommentoCOColumn), Value, Me.dtBIL_006.CommentoCOColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class
