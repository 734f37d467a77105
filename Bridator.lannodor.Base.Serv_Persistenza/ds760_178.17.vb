' Exposes the columns of one ds760_178 row as typed properties, so callers read and write the
' S110, S111 and S112 values and the S500, S501 and S502 entry fields by name instead of by
' column. Every getter fetches the cell through the row indexer with a column object from
' dt760_178 and hands it, with that column's name, to a typed reader such as GetFieldlong,
' GetFieldShort or GetFieldString. Every setter hands the new value and the same column name to
' SetField. Most Long columns come in pairs: a read-write property that always passes False as the
' third GetFieldlong argument, and a read-only overload that lets the caller supply that argument.
' Short and String columns have a single form with no such argument.
Imports System
Imports System.Data.SqlClient
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_178
    Inherits DataSetBase

#Region "DataRowSupport"


    Partial Public Class _760_178Row
        Inherits DataRowBase

        ''' <summary>
        ''' The parameterless form fixes the third GetFieldlong argument to False, so it returns the
        ''' same as S110TotPassivo(False); writes go only through this form because the flagged
        ''' overload has no setter.
        ''' </summary>
        Public Overloads Property S110TotPassivo() As Long
            Get
                ' The cell and the name passed along both come from the same column object, so
                ' they cannot refer to different columns, and a rename of the column in dt760_178
                ' needs no change in this property.
                Return GetFieldlong(Me(dt760_178.S110TotPassivoColumn), dt760_178.S110TotPassivoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter takes no flag, so nothing in this property alters the value before it
                ' reaches SetField.
                SetField(Me(dt760_178.S110TotPassivoColumn), Value, dt760_178.S110TotPassivoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload: the caller's bolNegative goes straight to GetFieldlong, so passing
        ''' False gives the same result as the parameterless getter above. The same pairing repeats
        ''' for the Long columns of S111, S112 and the S500 and S501 entries.
        ''' </summary>
        Public Overloads ReadOnly Property S110TotPassivo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S110TotPassivoColumn), dt760_178.S110TotPassivoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S111Ric() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S111RicColumn), dt760_178.S111RicColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S111RicColumn), Value, dt760_178.S111RicColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S111Ric(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S111RicColumn), dt760_178.S111RicColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _c1 and _c2 suffixes mark two separate S112 columns, each with its own pair of
        ''' properties; nothing in this class combines or compares them.
        ''' </summary>
        Public Overloads Property S112_c1CostiDip() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S112_c1CostiDipColumn), dt760_178.S112_c1CostiDipColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S112_c1CostiDipColumn), Value, dt760_178.S112_c1CostiDipColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S112_c1CostiDip(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S112_c1CostiDipColumn), dt760_178.S112_c1CostiDipColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S112_c2Costi() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S112_c2CostiColumn), dt760_178.S112_c2CostiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S112_c2CostiColumn), Value, dt760_178.S112_c2CostiColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S112_c2Costi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S112_c2CostiColumn), dt760_178.S112_c2CostiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The year is read and written as a String through GetFieldString, with no flag and no
        ''' conversion to a number in this property, so any ordering or arithmetic on years is up to
        ''' the caller.
        ''' </summary>
        Public Property S500Anno() As String
            Get
                Return GetFieldString(Me(dt760_178.S500AnnoColumn), dt760_178.S500AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_178.S500AnnoColumn), Value, dt760_178.S500AnnoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Period, like the RateAnn and RataN counts below, is a Short read through GetFieldShort;
        ''' Short columns have only this one property form and no flagged overload.
        ''' </summary>
        Public Property S500Periodo() As Short
            Get
                Return GetFieldShort(Me(dt760_178.S500PeriodoColumn), dt760_178.S500PeriodoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_178.S500PeriodoColumn), Value, dt760_178.S500PeriodoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Start of the S500 entry of eight columns, Anno through ImpRata. S501 repeats the same
        ''' eight columns with the same accessor shapes, and S502 begins the same sequence with
        ''' Anno, Periodo and TotSpesa.
        ''' </summary>
        Public Overloads Property S500TotSpesa() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S500TotSpesaColumn), dt760_178.S500TotSpesaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S500TotSpesaColumn), Value, dt760_178.S500TotSpesaColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S500TotSpesa(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S500TotSpesaColumn), dt760_178.S500TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S500SpesaMan() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S500SpesaManColumn), dt760_178.S500SpesaManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S500SpesaManColumn), Value, dt760_178.S500SpesaManColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S500SpesaMan(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S500SpesaManColumn), dt760_178.S500SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S500Detraz() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S500DetrazColumn), dt760_178.S500DetrazColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S500DetrazColumn), Value, dt760_178.S500DetrazColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S500Detraz(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S500DetrazColumn), dt760_178.S500DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S500RateAnn() As Short
            Get
                Return GetFieldShort(Me(dt760_178.S500RateAnnColumn), dt760_178.S500RateAnnColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_178.S500RateAnnColumn), Value, dt760_178.S500RateAnnColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RataN and RateAnn are separate Short columns; nothing in these properties checks one
        ''' against the other, so each keeps whatever value its own setter was given.
        ''' </summary>
        Public Property S500RataN() As Short
            Get
                Return GetFieldShort(Me(dt760_178.S500RataNColumn), dt760_178.S500RataNColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_178.S500RataNColumn), Value, dt760_178.S500RataNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ImpRata is written only through its own setter; this class does not derive it from
        ''' TotSpesa, Detraz or RateAnn, so changing any of those leaves ImpRata as it was.
        ''' </summary>
        Public Overloads Property S500ImpRata() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S500ImpRataColumn), dt760_178.S500ImpRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S500ImpRataColumn), Value, dt760_178.S500ImpRataColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S500ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S500ImpRataColumn), dt760_178.S500ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Second deduction entry. Bridator year and period are set independently of the S500 entry, so
        ''' two entries can share the same year and period.
        ''' </summary>
        Public Property S501Anno() As String
            Get
                Return GetFieldString(Me(dt760_178.S501AnnoColumn), dt760_178.S501AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_178.S501AnnoColumn), Value, dt760_178.S501AnnoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S501Periodo is bound to its own column of dt760_178, so setting it never touches
        ''' S500Periodo or S502Periodo.
        ''' </summary>
        Public Property S501Periodo() As Short
            Get
                Return GetFieldShort(Me(dt760_178.S501PeriodoColumn), dt760_178.S501PeriodoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_178.S501PeriodoColumn), Value, dt760_178.S501PeriodoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The S501 Long accessors mirror S500 column for column, each with the False-default
        ''' getter, the setter and the flagged read-only overload; a change to the accessor shape of
        ''' one entry needs the same change in the others to keep callers consistent.
        ''' </summary>
        Public Overloads Property S501TotSpesa() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S501TotSpesaColumn), dt760_178.S501TotSpesaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S501TotSpesaColumn), Value, dt760_178.S501TotSpesaColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S501TotSpesa(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S501TotSpesaColumn), dt760_178.S501TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S501SpesaMan() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S501SpesaManColumn), dt760_178.S501SpesaManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S501SpesaManColumn), Value, dt760_178.S501SpesaManColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S501SpesaMan(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S501SpesaManColumn), dt760_178.S501SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S501Detraz() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S501DetrazColumn), dt760_178.S501DetrazColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S501DetrazColumn), Value, dt760_178.S501DetrazColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S501Detraz(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S501DetrazColumn), dt760_178.S501DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S501RateAnn() As Short
            Get
                Return GetFieldShort(Me(dt760_178.S501RateAnnColumn), dt760_178.S501RateAnnColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_178.S501RateAnnColumn), Value, dt760_178.S501RateAnnColumn.ColumnName)
            End Set
        End Property

        Public Property S501RataN() As Short
            Get
                Return GetFieldShort(Me(dt760_178.S501RataNColumn), dt760_178.S501RataNColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_178.S501RataNColumn), Value, dt760_178.S501RataNColumn.ColumnName)
            End Set
        End Property

        Public Overloads Property S501ImpRata() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S501ImpRataColumn), dt760_178.S501ImpRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S501ImpRataColumn), Value, dt760_178.S501ImpRataColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S501ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S501ImpRataColumn), dt760_178.S501ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S502 uses the same String year and Short period accessors as the other entries, each
        ''' bound to the S502 columns of dt760_178.
        ''' </summary>
        Public Property S502Anno() As String
            Get
                Return GetFieldString(Me(dt760_178.S502AnnoColumn), dt760_178.S502AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_178.S502AnnoColumn), Value, dt760_178.S502AnnoColumn.ColumnName)
            End Set
        End Property

        Public Property S502Periodo() As Short
            Get
                Return GetFieldShort(Me(dt760_178.S502PeriodoColumn), dt760_178.S502PeriodoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_178.S502PeriodoColumn), Value, dt760_178.S502PeriodoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S502TotSpesa has only the parameterless form and is declared without Overloads, so
        ''' callers always read it with False as the third GetFieldlong argument and cannot pass
        ''' their own flag.
        ''' </summary>
        Public Property S502TotSpesa() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S502TotSpesaColumn), dt760_178.S502TotSpesaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S502TotSpesaColumn), Value, dt760_178.S502TotSpesaColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region

End Class
