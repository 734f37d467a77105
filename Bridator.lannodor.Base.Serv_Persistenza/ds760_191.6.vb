Imports System
Imports System.Data


Partial Public Class ds760_191
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


#Region "Definizione della DataTable '760_191'"

    '''<summary>
    '''Classe che definisce una riga della tabella '760_191'
    '''</summary>
    Partial Public Class _760_191Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "Proprieta'/Metodi per la colonna 'S508Periodo'"

        ''' <summary>
        ''' Property di accesso alla colonna 'S508Periodo'
        ''' </summary>
        ''' <value>Valore da inserire</value>
        ''' <returns>Valore corrente nella riga corrente</returns>
        Public Property S508Periodo() As Int16
            Get
                ' Every accessor of this row dereferences dt760_191, so it must be assigned before
                ' any property is read or written. While it is Nothing the first access throws
                ' NullReferenceException.
                Return Me.GetFieldShort(Me(dt760_191.S508PeriodoColumn), dt760_191.S508PeriodoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The value is looked up as a substring of this pipe-separated list, so only the
                ' single digits 0, 1, 2, 3, 5, 6 and 7 pass. 4 is refused, and so are negatives
                ' and multi-digit values such as 12, because no two digits in the list sit next to
                ' each other.
                If Not "0|1|2|3|5|6|7".Contains(Value.ToString) Then
                    ' A refused value shows a modal message box and leaves the setter without
                    ' touching the column. No exception reaches the caller, so the row keeps bridator
                    ' previous value and the calling code cannot tell from the call that the
                    ' assignment was ignored.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S508Periodo della tabella 760_191", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(dt760_191.S508PeriodoColumn), Value, dt760_191.S508PeriodoColumn.ColumnName)
            End Set
        End Property

#End Region

#Region "Proprieta'/Metodi per la colonna 'S508_2A'"

        ''' <summary>
        ''' Property di accesso alla colonna 'S508_2A'
        ''' </summary>
        ''' <value>Valore da inserire</value>
        ''' <returns>Valore corrente nella riga corrente</returns>
        Public Property S508_2A() As String
            Get
                Return Me.GetFieldString(Me(dt760_191.S508_2AColumn), dt760_191.S508_2AColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' S508_2A is stored as given, with no length or content check in this setter.
                Me.SetField(Me(dt760_191.S508_2AColumn), Value, dt760_191.S508_2AColumn.ColumnName)
            End Set
        End Property

#End Region

#Region "Proprieta'/Metodi per la colonna 'S508TotSpesa'"

        ''' <summary>
        ''' Property di accesso alla colonna 'S508TotSpesa'
        ''' </summary>
        ''' <value>Valore da inserire</value>
        ''' <returns>Valore corrente nella riga corrente</returns>
        Public Property S508TotSpesa() As Int64
            Get
                ' The parameterless form always passes False as the third argument, so reading
                ' S508TotSpesa gives the same result as S508TotSpesa(False).
                Return Me.GetFieldlong(Me(dt760_191.S508TotSpesaColumn), dt760_191.S508TotSpesaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' No allowed-value list or sign check is applied to the amount columns, so any
                ' Int64 reaches SetField.
                Me.SetField(Me(dt760_191.S508TotSpesaColumn), Value, dt760_191.S508TotSpesaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Property di accesso alla colonna 'S508TotSpesa'
        ''' </summary>
        ''' <returns>Valore corrente nella riga corrente</returns>
        Public ReadOnly Property S508TotSpesa(ByVal bolNegative As Boolean) As Int64
            Get
                ' This read-only overload forwards bolNegative to GetFieldlong unchanged. It has
                ' no setter, so writes must go through the parameterless property.
                Return Me.GetFieldlong(Me(dt760_191.S508TotSpesaColumn), dt760_191.S508TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Proprieta'/Metodi per la colonna 'S508SpesaMan'"

        ''' <summary>
        ''' Property di accesso alla colonna 'S508SpesaMan'
        ''' </summary>
        ''' <value>Valore da inserire</value>
        ''' <returns>Valore corrente nella riga corrente</returns>
        Public Property S508SpesaMan() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_191.S508SpesaManColumn), dt760_191.S508SpesaManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_191.S508SpesaManColumn), Value, dt760_191.S508SpesaManColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Property di accesso alla colonna 'S508SpesaMan'
        ''' </summary>
        ''' <returns>Valore corrente nella riga corrente</returns>
        Public ReadOnly Property S508SpesaMan(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_191.S508SpesaManColumn), dt760_191.S508SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Proprieta'/Metodi per la colonna 'S508Perc'"

        ''' <summary>
        ''' Property di accesso alla colonna 'S508Perc'
        ''' </summary>
        ''' <value>Valore da inserire</value>
        ''' <returns>Valore corrente nella riga corrente</returns>
        Public Property S508Perc() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_191.S508PercColumn), dt760_191.S508PercColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' This is the same substring test as for S508Periodo, with a different list: 0, 2,
                ' 3, 4 and 5 pass, while 1, negatives and values of two or more digits are
                ' refused.
                If Not "0|2|3|4|5".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S508Perc della tabella 760_191", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(dt760_191.S508PercColumn), Value, dt760_191.S508PercColumn.ColumnName)
            End Set
        End Property

#End Region

#Region "Proprieta'/Metodi per la colonna 'S508Detraz'"

        ''' <summary>
        ''' Property di accesso alla colonna 'S508Detraz'
        ''' </summary>
        ''' <value>Valore da inserire</value>
        ''' <returns>Valore corrente nella riga corrente</returns>
        Public Property S508Detraz() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_191.S508DetrazColumn), dt760_191.S508DetrazColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_191.S508DetrazColumn), Value, dt760_191.S508DetrazColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Property di accesso alla colonna 'S508Detraz'
        ''' </summary>
        ''' <returns>Valore corrente nella riga corrente</returns>
        Public ReadOnly Property S508Detraz(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_191.S508DetrazColumn), dt760_191.S508DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Proprieta'/Metodi per la colonna 'S508RateAnn'"

        ''' <summary>
        ''' Property di accesso alla colonna 'S508RateAnn'
        ''' </summary>
        ''' <value>Valore da inserire</value>
        ''' <returns>Valore corrente nella riga corrente</returns>
        Public Property S508RateAnn() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_191.S508RateAnnColumn), dt760_191.S508RateAnnColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Unlike the period and percentage columns, S508RateAnn has no allowed-value list,
                ' so any Int16, including zero and negatives, is stored.
                Me.SetField(Me(dt760_191.S508RateAnnColumn), Value, dt760_191.S508RateAnnColumn.ColumnName)
            End Set
        End Property

#End Region

#Region "Proprieta'/Metodi per la colonna 'S508RataN'"

        ''' <summary>
        ''' Property di accesso alla colonna 'S508RataN'
        ''' </summary>
        ''' <value>Valore da inserire</value>
        ''' <returns>Valore corrente nella riga corrente</returns>
        Public Property S508RataN() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_191.S508RataNColumn), dt760_191.S508RataNColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' S508RataN is stored without any check against S508RateAnn, so an instalment
                ' number above the number of yearly instalments is accepted here.
                Me.SetField(Me(dt760_191.S508RataNColumn), Value, dt760_191.S508RataNColumn.ColumnName)
            End Set
        End Property

#End Region

#Region "Proprieta'/Metodi per la colonna 'S508ImpRata'"

        ''' <summary>
        ''' Property di accesso alla colonna 'S508ImpRata'
        ''' </summary>
        ''' <value>Valore da inserire</value>
        ''' <returns>Valore corrente nella riga corrente</returns>
        Public Property S508ImpRata() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_191.S508ImpRataColumn), dt760_191.S508ImpRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' These setters store S508ImpRata, S508TotSpesa and S508RateAnn independently, and
                ' nothing here keeps the instalment amount in step with the total and the
                ' instalment count.
                Me.SetField(Me(dt760_191.S508ImpRataColumn), Value, dt760_191.S508ImpRataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Property di accesso alla colonna 'S508ImpRata'
        ''' </summary>
        ''' <returns>Valore corrente nella riga corrente</returns>
        Public ReadOnly Property S508ImpRata(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_191.S508ImpRataColumn), dt760_191.S508ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Proprieta'/Metodi per la colonna 'S509Anno'"

        ''' <summary>
        ''' Property di accesso alla colonna 'S509Anno'
        ''' </summary>
        ''' <value>Valore da inserire</value>
        ''' <returns>Valore corrente nella riga corrente</returns>
        Public Property S509Anno() As String
            Get
                ' S509Anno is a String column, so the year is not checked here for format or
                ' range.
                Return Me.GetFieldString(Me(dt760_191.S509AnnoColumn), dt760_191.S509AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_191.S509AnnoColumn), Value, dt760_191.S509AnnoColumn.ColumnName)
            End Set
        End Property

#End Region

#Region "Proprieta'/Metodi per la colonna 'S509Periodo'"

        ''' <summary>
        ''' Property di accesso alla colonna 'S509Periodo'
        ''' </summary>
        ''' <value>Valore da inserire</value>
        ''' <returns>Valore corrente nella riga corrente</returns>
        Public Property S509Periodo() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_191.S509PeriodoColumn), dt760_191.S509PeriodoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' This list differs from the S508Periodo one, since here 4 is accepted and 7 is
                ' refused. Each period column has bridator own list, so check the right one before
                ' copying or merging them.
                If Not "0|1|2|3|4|5|6".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S509Periodo della tabella 760_191", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(dt760_191.S509PeriodoColumn), Value, dt760_191.S509PeriodoColumn.ColumnName)
            End Set
        End Property

#End Region

#Region "Proprieta'/Metodi per la colonna 'S509TotSpesa'"

        ''' <summary>
        ''' Property di accesso alla colonna 'S509TotSpesa'
        ''' </summary>
        ''' <value>Valore da inserire</value>
        ''' <returns>Valore corrente nella riga corrente</returns>
        Public Property S509TotSpesa() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_191.S509TotSpesaColumn), dt760_191.S509TotSpesaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_191.S509TotSpesaColumn), Value, dt760_191.S509TotSpesaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Property di accesso alla colonna 'S509TotSpesa'
        ''' </summary>
        ''' <returns>Valore corrente nella riga corrente</returns>
        Public ReadOnly Property S509TotSpesa(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_191.S509TotSpesaColumn), dt760_191.S509TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Proprieta'/Metodi per la colonna 'S509SpesaMan'"

        ''' <summary>
        ''' Property di accesso alla colonna 'S509SpesaMan'
        ''' </summary>
        ''' <value>Valore da inserire</value>
        ''' <returns>Valore corrente nella riga corrente</returns>
        Public Property S509SpesaMan() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_191.S509SpesaManColumn), dt760_191.S509SpesaManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_191.S509SpesaManColumn), Value, dt760_191.S509SpesaManColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Property di accesso alla colonna 'S509SpesaMan'
        ''' </summary>
        ''' <returns>Valore corrente nella riga corrente</returns>
        Public ReadOnly Property S509SpesaMan(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_191.S509SpesaManColumn), dt760_191.S509SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Proprieta'/Metodi per la colonna 'S509Detraz'"

        ''' <summary>
        ''' Property di accesso alla colonna 'S509Detraz'
        ''' </summary>
        ''' <value>Valore da inserire</value>
        ''' <returns>Valore corrente nella riga corrente</returns>
        Public Property S509Detraz() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_191.S509DetrazColumn), dt760_191.S509DetrazColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_191.S509DetrazColumn), Value, dt760_191.S509DetrazColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Property di accesso alla colonna 'S509Detraz'
        ''' </summary>
        ''' <returns>Valore corrente nella riga corrente</returns>
        Public ReadOnly Property S509Detraz(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_191.S509DetrazColumn), dt760_191.S509DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Proprieta'/Metodi per la colonna 'S509RateAnn'"

        ''' <summary>
        ''' Property di accesso alla colonna 'S509RateAnn'
        ''' </summary>
        ''' <value>Valore da inserire</value>
        ''' <returns>Valore corrente nella riga corrente</returns>
        Public Property S509RateAnn() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_191.S509RateAnnColumn), dt760_191.S509RateAnnColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' As for S508RateAnn, no allowed-value list is applied, so any Int16 is stored.
                Me.SetField(Me(dt760_191.S509RateAnnColumn), Value, dt760_191.S509RateAnnColumn.ColumnName)
            End Set
        End Property

#End Region

#Region "Proprieta'/Metodi per la colonna 'S509RataN'"

        ''' <summary>
        ''' Property di accesso alla colonna 'S509RataN'
        ''' </summary>
        ''' <value>Valore da inserire</value>
        ''' <returns>Valore corrente nella riga corrente</returns>
        Public Property S509RataN() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_191.S509RataNColumn), dt760_191.S509RataNColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' S509RataN is not compared with S509RateAnn before it is stored.
                Me.SetField(Me(dt760_191.S509RataNColumn), Value, dt760_191.S509RataNColumn.ColumnName)
            End Set
        End Property

#End Region

#Region "Proprieta'/Metodi per la colonna 'S509ImpRata'"

        ''' <summary>
        ''' Property di accesso alla colonna 'S509ImpRata'
        ''' </summary>
        ''' <value>Valore da inserire</value>
        ''' <returns>Valore corrente nella riga corrente</returns>
        Public Property S509ImpRata() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_191.S509ImpRataColumn), dt760_191.S509ImpRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_191.S509ImpRataColumn), Value, dt760_191.S509ImpRataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Property di accesso alla colonna 'S509ImpRata'
        ''' </summary>
        ''' <returns>Valore corrente nella riga corrente</returns>
        Public ReadOnly Property S509ImpRata(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_191.S509ImpRataColumn), dt760_191.S509ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Proprieta'/Metodi per la colonna 'S510Anno'"

        ''' <summary>
        ''' Property di accesso alla colonna 'S510Anno'
        ''' </summary>
        ''' <value>Valore da inserire</value>
        ''' <returns>Valore corrente nella riga corrente</returns>
        Public Property S510Anno() As String
            Get
                Return Me.GetFieldString(Me(dt760_191.S510AnnoColumn), dt760_191.S510AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' S510Anno is stored as given, the same as S509Anno, with no format or range
                ' check.
                Me.SetField(Me(dt760_191.S510AnnoColumn), Value, dt760_191.S510AnnoColumn.ColumnName)
            End Set
        End Property

#End Region

#Region "Proprieta'/Metodi per la colonna 'S510Periodo'"

        ''' <summary>
        ''' Property di accesso alla colonna 'S510Periodo'
        ''' </summary>
        ''' <value>Valore da inserire</value>
        ''' <returns>Valore corrente nella riga corrente</returns>
        Public Property S510Periodo() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_191.S510PeriodoColumn), dt760_191.S510PeriodoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Only 0, 1, 2, 4 and 5 pass for S510Periodo, so 3 is refused here although both
                ' other period columns accept it.
                If Not "0|1|2|4|5".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S510Periodo della tabella 760_191", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(dt760_191.S510PeriodoColumn), Value, dt760_191.S510PeriodoColumn.ColumnName)
            End Set
        End Property

#End Region

#Region "Proprieta'/Metodi per la colonna 'S510TotSpesa'"

        ''' <summary>
        ''' Property di accesso alla colonna 'S510TotSpesa'
        ''' </summary>
        ''' <value>Valore da inserire</value>
        ''' <returns>Valore corrente nella riga corrente</returns>
        Public Property S510TotSpesa() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_191.S510TotSpesaColumn), dt760_191.S510TotSpesaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_191.S510TotSpesaColumn), Value, dt760_191.S510TotSpesaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Property di accesso alla colonna 'S510TotSpesa'
        ''' </summary>
        ''' <returns>Valore corrente nella riga corrente</returns>
        Public ReadOnly Property S510TotSpesa(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_191.S510TotSpesaColumn), dt760_191.S510TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Proprieta'/Metodi per la colonna 'S510SpesaMan'"

        ''' <summary>
        ''' Property di accesso alla colonna 'S510SpesaMan'
        ''' </summary>
        ''' <value>Valore da inserire</value>
        ''' <returns>Valore corrente nella riga corrente</returns>
        Public Property S510SpesaMan() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_191.S510SpesaManColumn), dt760_191.S510SpesaManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_191.S510SpesaManColumn), Value, dt760_191.S510SpesaManColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Property di accesso alla colonna 'S510SpesaMan'
        ''' </summary>
        ''' <returns>Valore corrente nella riga corrente</returns>
        Public ReadOnly Property S510SpesaMan(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_191.S510SpesaManColumn), dt760_191.S510SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Proprieta'/Metodi per la colonna 'S510Detraz'"

        ''' <summary>
        ''' Property di accesso alla colonna 'S510Detraz'
        ''' </summary>
        ''' <value>Valore da inserire</value>
        ''' <returns>Valore corrente nella riga corrente</returns>
        Public Property S510Detraz() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_191.S510DetrazColumn), dt760_191.S510DetrazColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_191.S510DetrazColumn), Value, dt760_191.S510DetrazColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Property di accesso alla colonna 'S510Detraz'
        ''' </summary>
        ''' <returns>Valore corrente nella riga corrente</returns>
        Public ReadOnly Property S510Detraz(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_191.S510DetrazColumn), dt760_191.S510DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

    End Class

#End Region

End Class
