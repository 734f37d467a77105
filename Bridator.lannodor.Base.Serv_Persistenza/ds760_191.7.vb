' Exposes one row of the 760_191 table as typed properties, each tied to a single column of the
' typed table reached through dt760_191. Every getter passes the row's current cell value and the
' column name to a base-class reader picked by type: GetFieldShort, GetFieldlong or
' GetFieldString. Every setter hands SetField the same cell, the new value and the column name.
' Long-valued amounts come in pairs: a read-write property that reads with bolNegative set to
' False, and a read-only overload that forwards the caller's bolNegative. The S510, S511 and S512
' groups repeat this layout over different columns, and S511Periodo is the one setter that checks
' its value before writing.
Partial Public Class ds760_191
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_191Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' The column object and its ColumnName both come from dt760_191, so the cell and the name
        ''' given to the base helpers always refer to the same column. Renaming the column in the
        ''' table changes both together.
        ''' </summary>
        Public Property S510RateAnn() As Short
            Get
                ' Me(column) reads the cell through the DataRow indexer, so the helper receives
                ' the raw stored value, which is DBNull.Value when the column is empty. How that
                ' case becomes a Short is decided by GetFieldShort, not here.
                Return Me.GetFieldShort(Me(Me.dt760_191.S510RateAnnColumn), Me.dt760_191.S510RateAnnColumn.ColumnName)
            End Get
            Set
                ' SetField is given the current cell value as well as the new one, so the base
                ' class sees both before the column is written.
                Me.SetField(Me(Me.dt760_191.S510RateAnnColumn), value, Me.dt760_191.S510RateAnnColumn.ColumnName)
            End Set
        End Property
        
        Public Property S510RataN() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_191.S510RataNColumn), Me.dt760_191.S510RataNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_191.S510RataNColumn), value, Me.dt760_191.S510RataNColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The parameterless form fixes bolNegative at False. A caller that needs GetFieldlong's
        ''' other behaviour must use the overload below, which is read-only.
        ''' </summary>
        Public Property S510ImpRata() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S510ImpRataColumn), Me.dt760_191.S510ImpRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_191.S510ImpRataColumn), value, Me.dt760_191.S510ImpRataColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic allows this overload beside the read-write property because the parameter
        ''' lists differ. It reads the same column as S510ImpRata, so the two forms can return
        ''' different results only through what GetFieldlong does with bolNegative.
        ''' </summary>
        Public ReadOnly Property S510ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S510ImpRataColumn), Me.dt760_191.S510ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Anno is held as a String, so no numeric conversion happens on this path. The stored text
        ''' is returned through GetFieldString.
        ''' </summary>
        Public Property S511Anno() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_191.S511AnnoColumn), Me.dt760_191.S511AnnoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_191.S511AnnoColumn), value, Me.dt760_191.S511AnnoColumn.ColumnName)
            End Set
        End Property
        
        Public Property S511Periodo() As Short
            Get
                ' Reads are not filtered: a value outside the accepted set, if already stored in
                ' the column by other means, is returned as it is.
                Return Me.GetFieldShort(Me(Me.dt760_191.S511PeriodoColumn), Me.dt760_191.S511PeriodoColumn.ColumnName)
            End Get
            Set
                ' The check is a substring test of the value's text against "0|1|4". For example,
                ' 1 gives "1", which is found, so it is written; 2 gives "2", which is not found;
                ' 10 gives "10" and -1 gives "-1", and neither appears. Because each piece between
                ' the separators is a single digit, only 0, 1 and 4 pass.
                If Not "0|1|4".Contains(value.ToString()) Then
                    ' A rejected value does not throw. The user sees this message and the column
                    ' keeps bridator previous value, so a caller cannot detect the refusal from the
                    ' return of the setter.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S511Periodo della tabella 760_191", value.ToString()))
                Else
                    ' Only accepted values reach the row. This is the only setter in the class
                    ' that filters bridator input; every other setter writes whatever it is given.
                    Me.SetField(Me(Me.dt760_191.S511PeriodoColumn), value, Me.dt760_191.S511PeriodoColumn.ColumnName)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' TotSpesa, SpesaMan and Detraz in the S511 group follow the same pair pattern as
        ''' S510ImpRata. The read-write form reads with bolNegative set to False, and the read-only
        ''' overload passes the caller's flag.
        ''' </summary>
        Public Property S511TotSpesa() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S511TotSpesaColumn), Me.dt760_191.S511TotSpesaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_191.S511TotSpesaColumn), value, Me.dt760_191.S511TotSpesaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S511TotSpesa(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload has no setter, so writes always go through the parameterless
                ' S511TotSpesa, whatever flag is used for reading.
                Return Me.GetFieldlong(Me(Me.dt760_191.S511TotSpesaColumn), Me.dt760_191.S511TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S511SpesaMan() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S511SpesaManColumn), Me.dt760_191.S511SpesaManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_191.S511SpesaManColumn), value, Me.dt760_191.S511SpesaManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S511SpesaMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S511SpesaManColumn), Me.dt760_191.S511SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S511Detraz() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S511DetrazColumn), Me.dt760_191.S511DetrazColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_191.S511DetrazColumn), value, Me.dt760_191.S511DetrazColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S511Detraz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S511DetrazColumn), Me.dt760_191.S511DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' S511RateAnn and S511RataN, like their S510 counterparts, are Short columns written
        ''' without any range check.
        ''' </summary>
        Public Property S511RateAnn() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_191.S511RateAnnColumn), Me.dt760_191.S511RateAnnColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_191.S511RateAnnColumn), value, Me.dt760_191.S511RateAnnColumn.ColumnName)
            End Set
        End Property
        
        Public Property S511RataN() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_191.S511RataNColumn), Me.dt760_191.S511RataNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_191.S511RataNColumn), value, Me.dt760_191.S511RataNColumn.ColumnName)
            End Set
        End Property
        
        Public Property S511ImpRata() As Long
            Get
                ' Reading with False here and with a caller's flag in the overload below both go
                ' to the same S511ImpRata column.
                Return Me.GetFieldlong(Me(Me.dt760_191.S511ImpRataColumn), Me.dt760_191.S511ImpRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_191.S511ImpRataColumn), value, Me.dt760_191.S511ImpRataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S511ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S511ImpRataColumn), Me.dt760_191.S511ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Unlike S511, the S512 group has no period property. Its other members repeat the S511
        ''' layout on the S512 columns.
        ''' </summary>
        Public Property S512Anno() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_191.S512AnnoColumn), Me.dt760_191.S512AnnoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_191.S512AnnoColumn), value, Me.dt760_191.S512AnnoColumn.ColumnName)
            End Set
        End Property
        
        Public Property S512TotSpesa() As Long
            Get
                ' As in the other groups, the amount is read through GetFieldlong with bolNegative
                ' set to False.
                Return Me.GetFieldlong(Me(Me.dt760_191.S512TotSpesaColumn), Me.dt760_191.S512TotSpesaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_191.S512TotSpesaColumn), value, Me.dt760_191.S512TotSpesaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S512TotSpesa(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag goes unchanged to GetFieldlong, and the column is never
                ' written through this path.
                Return Me.GetFieldlong(Me(Me.dt760_191.S512TotSpesaColumn), Me.dt760_191.S512TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S512SpesaMan() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S512SpesaManColumn), Me.dt760_191.S512SpesaManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_191.S512SpesaManColumn), value, Me.dt760_191.S512SpesaManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S512SpesaMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S512SpesaManColumn), Me.dt760_191.S512SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S512Detraz() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S512DetrazColumn), Me.dt760_191.S512DetrazColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_191.S512DetrazColumn), value, Me.dt760_191.S512DetrazColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S512Detraz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S512DetrazColumn), Me.dt760_191.S512DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S512RateAnn() As Short
            Get
                ' Each Short getter here takes no flag, so rate counts and rate numbers are read
                ' the same way in every group.
                Return Me.GetFieldShort(Me(Me.dt760_191.S512RateAnnColumn), Me.dt760_191.S512RateAnnColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_191.S512RateAnnColumn), value, Me.dt760_191.S512RateAnnColumn.ColumnName)
            End Set
        End Property
        
        Public Property S512RataN() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_191.S512RataNColumn), Me.dt760_191.S512RataNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_191.S512RataNColumn), value, Me.dt760_191.S512RataNColumn.ColumnName)
            End Set
        End Property
        
        Public Property S512ImpRata() As Long
            Get
                ' S512ImpRata is the last amount pair; every Long column in the class has both a
                ' read-write form and a read-only overload taking bolNegative.
                Return Me.GetFieldlong(Me(Me.dt760_191.S512ImpRataColumn), Me.dt760_191.S512ImpRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_191.S512ImpRataColumn), value, Me.dt760_191.S512ImpRataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S512ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_191.S512ImpRataColumn), Me.dt760_191.S512ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Each of S501 to S507 has bridator own NoConvRate column, stored as a string. Writing one flag
        ''' never touches the others.
        ''' </summary>
        Public Property S501NoConvRate() As String
            Get
                ' Each flag getter returns the text stored in its own column. The setter writes
                ' any string, with no check against an allowed set like the one applied to
                ' S511Periodo.
                Return Me.GetFieldString(Me(Me.dt760_191.S501NoConvRateColumn), Me.dt760_191.S501NoConvRateColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_191.S501NoConvRateColumn), value, Me.dt760_191.S501NoConvRateColumn.ColumnName)
            End Set
        End Property
        
        Public Property S502NoConvRate() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_191.S502NoConvRateColumn), Me.dt760_191.S502NoConvRateColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_191.S502NoConvRateColumn), value, Me.dt760_191.S502NoConvRateColumn.ColumnName)
            End Set
        End Property
        
        Public Property S503NoConvRate() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_191.S503NoConvRateColumn), Me.dt760_191.S503NoConvRateColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_191.S503NoConvRateColumn), value, Me.dt760_191.S503NoConvRateColumn.ColumnName)
            End Set
        End Property
        
        Public Property S504NoConvRate() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_191.S504NoConvRateColumn), Me.dt760_191.S504NoConvRateColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_191.S504NoConvRateColumn), value, Me.dt760_191.S504NoConvRateColumn.ColumnName)
            End Set
        End Property
        
        Public Property S505NoConvRate() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_191.S505NoConvRateColumn), Me.dt760_191.S505NoConvRateColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_191.S505NoConvRateColumn), value, Me.dt760_191.S505NoConvRateColumn.ColumnName)
            End Set
        End Property
        
        Public Property S506NoConvRate() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_191.S506NoConvRateColumn), Me.dt760_191.S506NoConvRateColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_191.S506NoConvRateColumn), value, Me.dt760_191.S506NoConvRateColumn.ColumnName)
            End Set
        End Property
        
        Public Property S507NoConvRate() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_191.S507NoConvRateColumn), Me.dt760_191.S507NoConvRateColumn.ColumnName)
            End Get
            Set
                ' The last flag follows the same pattern as S501 to S506: read through
                ' GetFieldString and written through SetField with the column's own name.
                Me.SetField(Me(Me.dt760_191.S507NoConvRateColumn), value, Me.dt760_191.S507NoConvRateColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
