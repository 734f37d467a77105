' Typed read and write access to the cells of one row of the dt760_199 table, in three parallel
' sets prefixed S502, S503 and S504. Each set has Anno as String, Periodo, RateAnn and RataN as
' Short, and TotSpesa, SpesaMan, Detraz and ImpRata as Long. Every getter passes the row's raw
' cell value and the column name to a base-class helper picked by the target type. Every setter
' passes the current cell value, the new value and the column name to SetField, so any conversion
' of the raw value happens in those helpers. Most Long fields also have a read-only form whose
' Boolean is forwarded to GetFieldlong. Option Strict Off lets an implicit narrowing conversion
' between a helper's result and the property type compile.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_199
    Inherits DataSetBase

    Partial Public Class _760_199Row
        Inherits DataRowBase

        ''' <summary>
        ''' Year of the S502 group, kept as text. The column name given to the helpers is read from
        ''' the column object at run time, not written here as a literal.
        ''' </summary>
        Public Property S502Anno() As String
            Get
                ' Me(column) indexes this row by its DataColumn and returns the stored cell value,
                ' which in ADO.NET is DBNull for an unset cell. GetFieldString receives that raw
                ' value together with the column's name.
                Return GetFieldString(Me(Me.dt760_199.S502AnnoColumn), Me.dt760_199.S502AnnoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The current cell value is passed alongside the new one, so SetField sees both
                ' before anything is stored. How it compares or writes them is decided in the base
                ' class.
                Me.SetField(Me(Me.dt760_199.S502AnnoColumn), value, Me.dt760_199.S502AnnoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Period of the S502 group, read as Short through GetFieldShort. Like every Short and
        ''' String field here, it has no Boolean overload.
        ''' </summary>
        Public Property S502Periodo() As Short
            Get
                ' This getter reaches the table through dt760_199 without the Me qualifier. Inside
                ' the row class this is the same member the setter reaches with Me.
                Return GetFieldShort(Me(dt760_199.S502PeriodoColumn), dt760_199.S502PeriodoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The Short value is passed to the same SetField used for String and Long columns,
                ' so one base method handles every column type in this class.
                Me.SetField(Me(Me.dt760_199.S502PeriodoColumn), value, Me.dt760_199.S502PeriodoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long amount accessor. Its getter and setter follow the same value-plus-name pattern as
        ''' the text and Short fields above.
        ''' </summary>
        Public Property S502TotSpesa() As Long

            Get
                ' The plain getter fixes the third argument of GetFieldlong at False, so reading
                ' S502TotSpesa gives the same call as S502TotSpesa(False).
                Return GetFieldlong(Me(Me.dt760_199.S502TotSpesaColumn), Me.dt760_199.S502TotSpesaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S502TotSpesaColumn), value, Me.dt760_199.S502TotSpesaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload differs from the property above only by bridator Boolean argument, which Visual
        ''' Basic allows for properties. It is read-only, so writes always go through the
        ''' parameterless form.
        ''' </summary>
        Public ReadOnly Property S502TotSpesa(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag goes straight through as the third argument. With False the
                ' call is identical to the parameterless getter, so only True can change what is
                ' returned.
                Return GetFieldlong(Me(dt760_199.S502TotSpesaColumn), dt760_199.S502TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SpesaMan has the same shape as TotSpesa: a read/write Long whose plain getter always
        ''' passes False.
        ''' </summary>
        Public Property S502SpesaMan() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S502SpesaManColumn), dt760_199.S502SpesaManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S502SpesaManColumn), value, Me.dt760_199.S502SpesaManColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only companion of S502SpesaMan. Writes must use the parameterless form, because
        ''' this form has no setter.
        ''' </summary>
        Public ReadOnly Property S502SpesaMan(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S502SpesaManColumn), dt760_199.S502SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Detraz follows the same Long pattern. The plain form passes False and the Boolean form
        ''' below forwards the caller's choice.
        ''' </summary>
        Public Property S502Detraz() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S502DetrazColumn), dt760_199.S502DetrazColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S502DetrazColumn), value, Me.dt760_199.S502DetrazColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S502Detraz(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S502DetrazColumn), dt760_199.S502DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RateAnn and RataN are both Short and read through GetFieldShort, so neither takes the
        ''' Boolean flag.
        ''' </summary>
        Public Property S502RateAnn() As Short
            Get
                Return GetFieldShort(Me(dt760_199.S502RateAnnColumn), dt760_199.S502RateAnnColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_199.S502RateAnnColumn), value, Me.dt760_199.S502RateAnnColumn.ColumnName)
            End Set
        End Property

        Public Property S502RataN() As Short
            Get
                Return GetFieldShort(Me(dt760_199.S502RataNColumn), dt760_199.S502RataNColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_199.S502RataNColumn), value, Me.dt760_199.S502RataNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Installment amount for the S502 group, stored as Long with the usual plain and Boolean
        ''' read paths.
        ''' </summary>
        Public Property S502ImpRata() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S502ImpRataColumn), dt760_199.S502ImpRataColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S502ImpRataColumn), value, Me.dt760_199.S502ImpRataColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S502ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S502ImpRataColumn), dt760_199.S502ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S503 set matches the S502 set column for column and type for type, with each
        ''' accessor bound to its own S503 column. A change to the conversion pattern in one group
        ''' has to be repeated in the others to keep them consistent.
        ''' </summary>
        Public Property S503Anno() As String
            Get
                Return GetFieldString(Me(dt760_199.S503AnnoColumn), dt760_199.S503AnnoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_199.S503AnnoColumn), value, Me.dt760_199.S503AnnoColumn.ColumnName)
            End Set
        End Property

        Public Property S503Periodo() As Short
            Get
                Return GetFieldShort(Me(dt760_199.S503PeriodoColumn), dt760_199.S503PeriodoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_199.S503PeriodoColumn), value, Me.dt760_199.S503PeriodoColumn.ColumnName)
            End Set
        End Property

        Public Property S503TotSpesa() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S503TotSpesaColumn), dt760_199.S503TotSpesaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S503TotSpesaColumn), value, Me.dt760_199.S503TotSpesaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Boolean read of S503TotSpesa works exactly like its S502 counterpart, only against
        ''' the S503 column.
        ''' </summary>
        Public ReadOnly Property S503TotSpesa(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S503TotSpesaColumn), dt760_199.S503TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S503SpesaMan() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S503SpesaManColumn), dt760_199.S503SpesaManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S503SpesaManColumn), value, Me.dt760_199.S503SpesaManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S503SpesaMan(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S503SpesaManColumn), dt760_199.S503SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S503Detraz() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S503DetrazColumn), dt760_199.S503DetrazColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S503DetrazColumn), value, Me.dt760_199.S503DetrazColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S503Detraz(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S503DetrazColumn), dt760_199.S503DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Installment count fields of the S503 group, read as Short without any flag.
        ''' </summary>
        Public Property S503RateAnn() As Short
            Get
                Return GetFieldShort(Me(dt760_199.S503RateAnnColumn), dt760_199.S503RateAnnColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_199.S503RateAnnColumn), value, Me.dt760_199.S503RateAnnColumn.ColumnName)
            End Set
        End Property

        Public Property S503RataN() As Short
            Get
                Return GetFieldShort(Me(dt760_199.S503RataNColumn), dt760_199.S503RataNColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_199.S503RataNColumn), value, Me.dt760_199.S503RataNColumn.ColumnName)
            End Set
        End Property

        Public Property S503ImpRata() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S503ImpRataColumn), dt760_199.S503ImpRataColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S503ImpRataColumn), value, Me.dt760_199.S503ImpRataColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S503ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S503ImpRataColumn), dt760_199.S503ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S504 set matches the S502 and S503 sets in column types and helpers.
        ''' </summary>
        Public Property S504Anno() As String
            Get
                Return GetFieldString(Me(dt760_199.S504AnnoColumn), dt760_199.S504AnnoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_199.S504AnnoColumn), value, Me.dt760_199.S504AnnoColumn.ColumnName)
            End Set
        End Property

        Public Property S504Periodo() As Short
            Get
                Return GetFieldShort(Me(dt760_199.S504PeriodoColumn), dt760_199.S504PeriodoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_199.S504PeriodoColumn), value, Me.dt760_199.S504PeriodoColumn.ColumnName)
            End Set
        End Property

        Public Property S504TotSpesa() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S504TotSpesaColumn), dt760_199.S504TotSpesaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S504TotSpesaColumn), value, Me.dt760_199.S504TotSpesaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S504TotSpesa(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S504TotSpesaColumn), dt760_199.S504TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S504SpesaMan() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S504SpesaManColumn), dt760_199.S504SpesaManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S504SpesaManColumn), value, Me.dt760_199.S504SpesaManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S504SpesaMan(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S504SpesaManColumn), dt760_199.S504SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S504Detraz() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S504DetrazColumn), dt760_199.S504DetrazColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S504DetrazColumn), value, Me.dt760_199.S504DetrazColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S504Detraz(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S504DetrazColumn), dt760_199.S504DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S504RateAnn() As Short
            Get
                Return GetFieldShort(Me(dt760_199.S504RateAnnColumn), dt760_199.S504RateAnnColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_199.S504RateAnnColumn), value, Me.dt760_199.S504RateAnnColumn.ColumnName)
            End Set
        End Property

        Public Property S504RataN() As Short
            Get
                Return GetFieldShort(Me(dt760_199.S504RataNColumn), dt760_199.S504RataNColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_199.S504RataNColumn), value, Me.dt760_199.S504RataNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S504ImpRata is the one Long field in this class with only the parameterless form. No
        ''' S504ImpRata(Boolean) overload exists here, so every read of this column passes False to
        ''' GetFieldlong.
        ''' </summary>
        Public Property S504ImpRata() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S504ImpRataColumn), dt760_199.S504ImpRataColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S504ImpRataColumn), value, Me.dt760_199.S504ImpRataColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
