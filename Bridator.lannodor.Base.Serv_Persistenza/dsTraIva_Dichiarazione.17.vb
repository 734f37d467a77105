' Typed accessors for one row of the IVA_011 table in this dataset, part of a partial class whose
' other pieces hold the table (dtIVA_011) and its columns. Each property reads the row's cell
' through the DataRow indexer and hands it, with the column name, to a base-class helper
' (GetFieldlong, GetFieldString or GetFieldShort), and writes through SetField. Every Long column
' comes as a read/write property plus a read-only overload taking bolNegative. String and Short
' columns have only the read/write form. The properties share no state beyond the row itself and
' can be called in any order.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IVA_011Row
        Inherits DataRowBase

        ''' <summary>
        ''' The parameterless getter always passes False as the third GetFieldlong argument, so
        ''' S5_c1 reads the same as S5_c1(False).
        ''' </summary>
        Public Property S5_c1() As Long
            Get
                ' Me(column) indexes the row by DataColumn object. If the row does not belong to
                ' the table that owns S5_c1Column, the DataRow indexer throws ArgumentException,
                ' so this row must come from dtIVA_011.
                Return GetFieldlong(Me(Me.dtIVA_011.S5_c1Column), dtIVA_011.S5_c1Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' The write goes through SetField with the current cell value, the new value and
                ' the column name, not straight into the indexer. That keeps SetField the single
                ' write path for every setter in this class.
                SetField(Me(Me.dtIVA_011.S5_c1Column), value, dtIVA_011.S5_c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB picks this overload when an argument is given: row.S5_c1(True) sends True to
        ''' GetFieldlong, and row.S5_c1(False) matches the plain getter. It has no setter, so writes
        ''' always use the parameterless form.
        ''' </summary>
        Public ReadOnly Property S5_c1(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_011.S5_c1Column), dtIVA_011.S5_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as S5_c1, bound to S6_c1Column. Each property pair maps to exactly one
        ''' column.
        ''' </summary>
        Public Property S6_c1() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_011.S6_c1Column), dtIVA_011.S6_c1Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dtIVA_011.S6_c1Column), value, dtIVA_011.S6_c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only sign-flag overload for S6_c1. It returns whatever GetFieldlong yields for the
        ''' given flag.
        ''' </summary>
        Public ReadOnly Property S6_c1(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_011.S6_c1Column), dtIVA_011.S6_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S7 has c2 and c3 columns here, with no c1 accessor in this file, unlike S5 and S6.
        ''' </summary>
        Public Property S7_c2() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_011.S7_c2Column), dtIVA_011.S7_c2Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dtIVA_011.S7_c2Column), value, dtIVA_011.S7_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S7_c2(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_011.S7_c2Column), dtIVA_011.S7_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S7_c3 is separate from S7_c2, and writing one does not touch the other's column.
        ''' </summary>
        Public Property S7_c3() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_011.S7_c3Column), dtIVA_011.S7_c3Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dtIVA_011.S7_c3Column), value, dtIVA_011.S7_c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S7_c3(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_011.S7_c3Column), dtIVA_011.S7_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RicPresIPerPrec and RicPresIIPerPrec are two distinct columns, each with its own
        ''' read/write property and flag overload.
        ''' </summary>
        Public Property RicPresIPerPrec() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_011.RicPresIPerPrecColumn), dtIVA_011.RicPresIPerPrecColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dtIVA_011.RicPresIPerPrecColumn), value, dtIVA_011.RicPresIPerPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RicPresIPerPrec(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_011.RicPresIPerPrecColumn), dtIVA_011.RicPresIPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to RicPresIIPerPrecColumn, and otherwise the same as RicPresIPerPrec.
        ''' </summary>
        Public Property RicPresIIPerPrec() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_011.RicPresIIPerPrecColumn), dtIVA_011.RicPresIIPerPrecColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dtIVA_011.RicPresIIPerPrecColumn), value, dtIVA_011.RicPresIIPerPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RicPresIIPerPrec(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_011.RicPresIIPerPrecColumn), dtIVA_011.RicPresIIPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String columns use GetFieldString, which takes no sign flag, so there is no bolNegative
        ''' overload for NoAdeg.
        ''' </summary>
        Public Property NoAdeg() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_011.NoAdegColumn), dtIVA_011.NoAdegColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dtIVA_011.NoAdegColumn), value, dtIVA_011.NoAdegColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same string pattern as NoAdeg, bound to NoAdegIPerPrecColumn.
        ''' </summary>
        Public Property NoAdegIPerPrec() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_011.NoAdegIPerPrecColumn), dtIVA_011.NoAdegIPerPrecColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dtIVA_011.NoAdegIPerPrecColumn), value, dtIVA_011.NoAdegIPerPrecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Third string column in the NoAdeg group. Setting it goes through the same SetField path
        ''' as the Long setters.
        ''' </summary>
        Public Property NoAdegIIPerPrec() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_011.NoAdegIIPerPrecColumn), dtIVA_011.NoAdegIIPerPrecColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dtIVA_011.NoAdegIIPerPrecColumn), value, dtIVA_011.NoAdegIIPerPrecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VolAffPerCorr, VolAffIPerPrec and VolAffIIPerPrec are three separate Long columns, each
        ''' exposed the same way.
        ''' </summary>
        Public Property VolAffPerCorr() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_011.VolAffPerCorrColumn), dtIVA_011.VolAffPerCorrColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dtIVA_011.VolAffPerCorrColumn), value, dtIVA_011.VolAffPerCorrColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only flag overload for VolAffPerCorr. The plain getter equals calling this with
        ''' False.
        ''' </summary>
        Public ReadOnly Property VolAffPerCorr(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_011.VolAffPerCorrColumn), dtIVA_011.VolAffPerCorrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to VolAffIPerPrecColumn.
        ''' </summary>
        Public Property VolAffIPerPrec() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_011.VolAffIPerPrecColumn), dtIVA_011.VolAffIPerPrecColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dtIVA_011.VolAffIPerPrecColumn), value, dtIVA_011.VolAffIPerPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VolAffIPerPrec(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_011.VolAffIPerPrecColumn), dtIVA_011.VolAffIPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to VolAffIIPerPrecColumn.
        ''' </summary>
        Public Property VolAffIIPerPrec() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_011.VolAffIIPerPrecColumn), dtIVA_011.VolAffIIPerPrecColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dtIVA_011.VolAffIIPerPrecColumn), value, dtIVA_011.VolAffIIPerPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VolAffIIPerPrec(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_011.VolAffIIPerPrecColumn), dtIVA_011.VolAffIIPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short columns go through GetFieldShort with only the cell and the name, so RipSezVer has
        ''' no sign-flag overload.
        ''' </summary>
        Public Property RipSezVer() As Short
            Get
                Return GetFieldShort(Me(Me.dtIVA_011.RipSezVerColumn), dtIVA_011.RipSezVerColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(Me.dtIVA_011.RipSezVerColumn), value, dtIVA_011.RipSezVerColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A Short column separate from the Long VolAffPerCorr. Nothing in these accessors updates
        ''' either one when the other is set.
        ''' </summary>
        Public Property Flag_VolAffPerCorr() As Short
            Get
                Return GetFieldShort(Me(Me.dtIVA_011.Flag_VolAffPerCorrColumn), dtIVA_011.Flag_VolAffPerCorrColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(Me.dtIVA_011.Flag_VolAffPerCorrColumn), value, dtIVA_011.Flag_VolAffPerCorrColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Long column with the usual pair: this read/write form fixes the flag at False.
        ''' </summary>
        Public Property TotVersCovid19() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_011.TotVersCovid19Column), dtIVA_011.TotVersCovid19Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dtIVA_011.TotVersCovid19Column), value, dtIVA_011.TotVersCovid19Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload passing the caller's bolNegative through to GetFieldlong for
        ''' TotVersCovid19Column.
        ''' </summary>
        Public ReadOnly Property TotVersCovid19(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_011.TotVersCovid19Column), dtIVA_011.TotVersCovid19Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F24_Studi follows the Long pattern, with both the read/write property and the flag
        ''' overload.
        ''' </summary>
        Public Property F24_Studi() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_011.F24_StudiColumn), dtIVA_011.F24_StudiColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dtIVA_011.F24_StudiColumn), value, dtIVA_011.F24_StudiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F24_Studi(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_011.F24_StudiColumn), dtIVA_011.F24_StudiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F25_Studi_c1 and F25_Studi_c2 each have both forms. F25_Studi_c3 below has only one.
        ''' </summary>
        Public Property F25_Studi_c1() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_011.F25_Studi_c1Column), dtIVA_011.F25_Studi_c1Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dtIVA_011.F25_Studi_c1Column), value, dtIVA_011.F25_Studi_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F25_Studi_c1(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_011.F25_Studi_c1Column), dtIVA_011.F25_Studi_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to F25_Studi_c2Column. Its overload follows directly below.
        ''' </summary>
        Public Property F25_Studi_c2() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_011.F25_Studi_c2Column), dtIVA_011.F25_Studi_c2Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dtIVA_011.F25_Studi_c2Column), value, dtIVA_011.F25_Studi_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F25_Studi_c2(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_011.F25_Studi_c2Column), dtIVA_011.F25_Studi_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike F25_Studi_c1 and F25_Studi_c2, this column has only the parameterless read/write
        ''' property. Callers cannot pass a sign flag for it, and bridator reads always hand False to
        ''' GetFieldlong.
        ''' </summary>
        Public Property F25_Studi_c3() As Long
            Get
                ' The literal False here is the only sign flag this column ever gets, since no
                ' overload exists to pass another.
                Return GetFieldlong(Me(Me.dtIVA_011.F25_Studi_c3Column), dtIVA_011.F25_Studi_c3Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' Writes use the same SetField call shape as every other setter, so F25_Studi_c3
                ' stores values like the columns that do have overloads.
                SetField(Me(Me.dtIVA_011.F25_Studi_c3Column), value, dtIVA_011.F25_Studi_c3Column.ColumnName)
            End Set
        End Property

    End Class

End Class
