' Exposes one typed row of a dataset table as named properties, mostly in S505, S506 and S507
' sections with year, period, spend, deduction and instalment fields. Every getter finds the cell
' through a column object on dt760_199 and hands the cell value and the column's name to an
' inherited typed reader: GetFieldString, GetFieldShort or GetFieldlong. Every setter passes the
' current cell value, the new value and the column name to SetField. Most Long amounts come in
' pairs: a read-write form that always passes False to GetFieldlong, and a read-only overload that
' forwards the caller's Boolean flag.
#Region "Imports"

Imports Bridator.Framework.Base.Serv_DefBase

#End Region

Partial Public Class ds760_199
    Inherits DataSetBase
       
  
#Region "DataRow"
    Partial Public Class _760_199Row
        Inherits DataRowBase

        
        ''' <summary>
        ''' Read-only, with no setter of bridator own; the caller's flag goes straight to GetFieldlong,
        ''' as in the S505 and S506 instalment-amount overloads.
        ''' </summary>
        Public ReadOnly Property S504ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                ' The row is indexed by the DataColumn object, and bridator ColumnName is passed
                ' alongside, so both always come from the same column of the table.
                Return GetFieldlong(Me(dt760_199.S504ImpRataColumn), dt760_199.S504ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S505Anno is the only kind of field here stored as text, and like the Short fields it has
        ''' no overload taking bolNegative.
        ''' </summary>
        Public Property S505Anno() As String
            Get
                ' Reading goes through GetFieldString rather than casting Me(...) directly, so
                ' whatever conversion the raw cell value needs is done in one inherited helper
                ' that every string field in this row shares.
                Return GetFieldString(Me(dt760_199.S505AnnoColumn), dt760_199.S505AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField receives the cell's current value as its first argument, not the column
                ' itself; if that parameter is declared ByRef, Visual Basic copies the result back
                ' into Me(column) once the call returns.
                SetField(Me(dt760_199.S505AnnoColumn), Value, dt760_199.S505AnnoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Period, yearly instalment count and instalment number are typed Short and read through
        ''' GetFieldShort, which takes no sign flag, and none of them has a bolNegative overload.
        ''' </summary>
        Public Property S505Periodo() As Short
            Get
                Return GetFieldShort(Me(dt760_199.S505PeriodoColumn), dt760_199.S505PeriodoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The same SetField call shape serves the String, Short and Long setters: current
                ' cell value first, typed value second, column name third.
                SetField(Me(dt760_199.S505PeriodoColumn), Value, dt760_199.S505PeriodoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless read always passes False as the flag, so reading row.S505TotSpesa
        ''' gives the same result as calling row.S505TotSpesa(False).
        ''' </summary>
        Public Property S505TotSpesa() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S505TotSpesaColumn), dt760_199.S505TotSpesaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' An assignment such as row.S505TotSpesa = 1200 resolves to this setter, because
                ' the overload that takes bolNegative has no Set block.
                SetField(Me(dt760_199.S505TotSpesaColumn), Value, dt760_199.S505TotSpesaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic lets this read-only property share bridator name with the read-write one because
        ''' it takes a parameter; only the parameterless form can be assigned.
        ''' </summary>
        Public ReadOnly Property S505TotSpesa(ByVal bolNegative As Boolean) As Long
            Get
                ' Here the flag is the caller's choice: row.S505TotSpesa(True) forwards True to
                ' GetFieldlong, while the parameterless form above fixes it at False, and both
                ' read S505TotSpesaColumn.
                Return GetFieldlong(Me(dt760_199.S505TotSpesaColumn), dt760_199.S505TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S505SpesaMan follows the same Long pattern as S505TotSpesa: a fixed False flag on read
        ''' and SetField on write.
        ''' </summary>
        Public Property S505SpesaMan() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S505SpesaManColumn), dt760_199.S505SpesaManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S505SpesaManColumn), Value, dt760_199.S505SpesaManColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Choosing this read-only twin over the parameterless form changes only the flag given to
        ''' GetFieldlong, not the cell that is read.
        ''' </summary>
        Public ReadOnly Property S505SpesaMan(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S505SpesaManColumn), dt760_199.S505SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The setter and the overload of S505Detraz both bind to S505DetrazColumn, so the two
        ''' forms always act on the same cell.
        ''' </summary>
        Public Property S505Detraz() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S505DetrazColumn), dt760_199.S505DetrazColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S505DetrazColumn), Value, dt760_199.S505DetrazColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S505Detraz(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S505DetrazColumn), dt760_199.S505DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S505RateAnn and S505RataN are separate Short columns; neither accessor checks the
        ''' instalment number against the yearly count.
        ''' </summary>
        Public Property S505RateAnn() As Short
            Get
                Return GetFieldShort(Me(dt760_199.S505RateAnnColumn), dt760_199.S505RateAnnColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_199.S505RateAnnColumn), Value, dt760_199.S505RateAnnColumn.ColumnName)
            End Set
        End Property

        Public Property S505RataN() As Short
            Get
                Return GetFieldShort(Me(dt760_199.S505RataNColumn), dt760_199.S505RataNColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_199.S505RataNColumn), Value, dt760_199.S505RataNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S505ImpRata takes a Long on write and reads back through GetFieldlong with False,
        ''' matching the other amounts in this section.
        ''' </summary>
        Public Property S505ImpRata() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S505ImpRataColumn), dt760_199.S505ImpRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S505ImpRataColumn), Value, dt760_199.S505ImpRataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload gives S505 the same read-with-flag access that S504ImpRata offers for its
        ''' column.
        ''' </summary>
        Public ReadOnly Property S505ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S505ImpRataColumn), dt760_199.S505ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S506 section: same accessors and types as S505, each bound to bridator own S506 column.
        ''' </summary>
        Public Property S506Anno() As String
            Get
                Return GetFieldString(Me(dt760_199.S506AnnoColumn), dt760_199.S506AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S506AnnoColumn), Value, dt760_199.S506AnnoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As in S505, the period is a Short, so a value outside -32768 to 32767 cannot be passed
        ''' to this property.
        ''' </summary>
        Public Property S506Periodo() As Short
            Get
                Return GetFieldShort(Me(dt760_199.S506PeriodoColumn), dt760_199.S506PeriodoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_199.S506PeriodoColumn), Value, dt760_199.S506PeriodoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S506 amounts keep the two-form layout: read-write with a fixed False flag, and read-only
        ''' with the caller's flag.
        ''' </summary>
        Public Property S506TotSpesa() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S506TotSpesaColumn), dt760_199.S506TotSpesaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S506TotSpesaColumn), Value, dt760_199.S506TotSpesaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing True or False here changes only what GetFieldlong receives; the column is the
        ''' same S506TotSpesaColumn the setter above writes.
        ''' </summary>
        Public ReadOnly Property S506TotSpesa(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S506TotSpesaColumn), dt760_199.S506TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S506SpesaMan() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S506SpesaManColumn), dt760_199.S506SpesaManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S506SpesaManColumn), Value, dt760_199.S506SpesaManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S506SpesaMan(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S506SpesaManColumn), dt760_199.S506SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S506Detraz pairs the same way, with the setter and the flagged overload both tied to
        ''' S506DetrazColumn.
        ''' </summary>
        Public Property S506Detraz() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S506DetrazColumn), dt760_199.S506DetrazColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S506DetrazColumn), Value, dt760_199.S506DetrazColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S506Detraz(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S506DetrazColumn), dt760_199.S506DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S506RateAnn and S506RataN mirror the S505 pair, again with no check between the count
        ''' and the number.
        ''' </summary>
        Public Property S506RateAnn() As Short
            Get
                Return GetFieldShort(Me(dt760_199.S506RateAnnColumn), dt760_199.S506RateAnnColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_199.S506RateAnnColumn), Value, dt760_199.S506RateAnnColumn.ColumnName)
            End Set
        End Property

        Public Property S506RataN() As Short
            Get
                Return GetFieldShort(Me(dt760_199.S506RataNColumn), dt760_199.S506RataNColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_199.S506RataNColumn), Value, dt760_199.S506RataNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The setter here and the read-only overload that follows both use S506ImpRataColumn, so a
        ''' value assigned here is what that overload reads.
        ''' </summary>
        Public Property S506ImpRata() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S506ImpRataColumn), dt760_199.S506ImpRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S506ImpRataColumn), Value, dt760_199.S506ImpRataColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S506ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S506ImpRataColumn), dt760_199.S506ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S507 section: same pattern as the sections above, each accessor bound to bridator own S507
        ''' column.
        ''' </summary>
        Public Property S507Anno() As String
            Get
                ' Each S507 accessor names its column twice, once to index the row and once for
                ' ColumnName; editing only one of the two would send GetFieldString a name that no
                ' longer matches the cell it was given.
                Return GetFieldString(Me(dt760_199.S507AnnoColumn), dt760_199.S507AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S507AnnoColumn), Value, dt760_199.S507AnnoColumn.ColumnName)
            End Set
        End Property

        Public Property S507Periodo() As Short
            Get
                Return GetFieldShort(Me(dt760_199.S507PeriodoColumn), dt760_199.S507PeriodoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_199.S507PeriodoColumn), Value, dt760_199.S507PeriodoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S507 amounts follow the same two-form layout, the parameterless read fixing the flag at
        ''' False.
        ''' </summary>
        Public Property S507TotSpesa() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S507TotSpesaColumn), dt760_199.S507TotSpesaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S507TotSpesaColumn), Value, dt760_199.S507TotSpesaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' row.S507TotSpesa(True) forwards True to GetFieldlong for the same cell the parameterless
        ''' property reads with False.
        ''' </summary>
        Public ReadOnly Property S507TotSpesa(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S507TotSpesaColumn), dt760_199.S507TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S507SpesaMan() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S507SpesaManColumn), dt760_199.S507SpesaManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S507SpesaManColumn), Value, dt760_199.S507SpesaManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S507SpesaMan(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S507SpesaManColumn), dt760_199.S507SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S507Detraz keeps the pair layout, and both forms go to S507DetrazColumn.
        ''' </summary>
        Public Property S507Detraz() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S507DetrazColumn), dt760_199.S507DetrazColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S507DetrazColumn), Value, dt760_199.S507DetrazColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S507Detraz(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S507DetrazColumn), dt760_199.S507DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S507RateAnn is a Short column read with GetFieldShort and has no flag overload.
        ''' </summary>
        Public Property S507RateAnn() As Short
            Get
                Return GetFieldShort(Me(dt760_199.S507RateAnnColumn), dt760_199.S507RateAnnColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_199.S507RateAnnColumn), Value, dt760_199.S507RateAnnColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S507RataN is another Short column, read with GetFieldShort and written with SetField,
        ''' with no overload taking bolNegative.
        ''' </summary>
        Public Property S507RataN() As Short
            Get
                Return GetFieldShort(Me(dt760_199.S507RataNColumn), dt760_199.S507RataNColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The Short value goes to SetField together with the current cell value and
                ' S507RataNColumn's name, the same call shape as every other setter in this row.
                SetField(Me(dt760_199.S507RataNColumn), Value, dt760_199.S507RataNColumn.ColumnName)
            End Set
        End Property

               
    End Class

#End Region
          
End Class
