Option Strict Off
Option Explicit On

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _BIL_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Varia automat.
        ''' </summary>
        ''' <remarks>Valori ammessi estremi inclusi: [Valore minimo: -9999999999999]  [Valore massimo: 9999999999999]</remarks>
        Public Property BIII1dTotVar() As Long
            Get
                ' The column object and bridator ColumnName must name the same column; copying a line
                ' and changing only one of the two would read one column while passing another's
                ' name. The parameterless getter always passes False, so BIII1dTotVar gives the
                ' same result as BIII1dTotVar(False).
                Return GetFieldlong(Me(dtBIL_005.BIII1dTotVarColumn), dtBIL_005.BIII1dTotVarColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter takes no sign flag, so any sign handling happens only on the read
                ' side, through GetFieldlong's third argument. The getter and setter of a pair
                ' must target the same column, or a value written here would not be the one read
                ' back.
                SetField(Me(dtBIL_005.BIII1dTotVarColumn), value, dtBIL_005.BIII1dTotVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Varia automat.
        ''' </summary>
        ''' <remarks>Valori ammessi estremi inclusi: [Valore minimo: -9999999999999]  [Valore massimo: 9999999999999]</remarks>
        Public ReadOnly Property BIII1dTotVar(ByVal bolNegative As Boolean) As Long
            Get
                ' VB lets this read-only overload share bridator name with the read/write property
                ' above because the parameter lists differ; callers choose it by passing the flag.
                ' Me(column) is the DataRow indexer, which returns Object, so the conversion to
                ' Long happens inside GetFieldlong.
                Return GetFieldlong(Me(dtBIL_005.BIII1dTotVarColumn), dtBIL_005.BIII1dTotVarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Totale
        ''' </summary>
        ''' <remarks>Valori ammessi estremi inclusi: [Valore minimo: -9999999999999]  [Valore massimo: 9999999999999]</remarks>
        Public Property BIII1dCosto() As Long
            Get
                ' The allowed range of plus or minus 9,999,999,999,999 is 13 digits, about 4,656
                ' times Int32.MaxValue (2,147,483,647), so these fields must stay Long; narrowing
                ' them to Integer would overflow on legal amounts.
                Return GetFieldlong(Me(dtBIL_005.BIII1dCostoColumn), dtBIL_005.BIII1dCostoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.BIII1dCostoColumn), value, dtBIL_005.BIII1dCostoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Totale
        ''' </summary>
        ''' <remarks>Valori ammessi estremi inclusi: [Valore minimo: -9999999999999]  [Valore massimo: 9999999999999]</remarks>
        Public ReadOnly Property BIII1dCosto(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII1dCostoColumn), dtBIL_005.BIII1dCostoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Totale
        ''' </summary>
        ''' <remarks>Valori ammessi estremi inclusi: [Valore minimo: -9999999999999]  [Valore massimo: 9999999999999]</remarks>
        Public Property BIII1dRivalTot() As Long
            Get
                ' Like the Costo and SvalTot properties around it, this one carries the summary
                ' "Totale", so the summary does not tell these columns apart; only the property
                ' and column names do.
                Return GetFieldlong(Me(dtBIL_005.BIII1dRivalTotColumn), dtBIL_005.BIII1dRivalTotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.BIII1dRivalTotColumn), value, dtBIL_005.BIII1dRivalTotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Totale
        ''' </summary>
        ''' <remarks>Valori ammessi estremi inclusi: [Valore minimo: -9999999999999]  [Valore massimo: 9999999999999]</remarks>
        Public ReadOnly Property BIII1dRivalTot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII1dRivalTotColumn), dtBIL_005.BIII1dRivalTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Totale
        ''' </summary>
        ''' <remarks>Valori ammessi estremi inclusi: [Valore minimo: -9999999999999]  [Valore massimo: 9999999999999]</remarks>
        Public Property BIII1dSvalTot() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII1dSvalTotColumn), dtBIL_005.BIII1dSvalTotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.BIII1dSvalTotColumn), value, dtBIL_005.BIII1dSvalTotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Totale
        ''' </summary>
        ''' <remarks>Valori ammessi estremi inclusi: [Valore minimo: -9999999999999]  [Valore massimo: 9999999999999]</remarks>
        Public ReadOnly Property BIII1dSvalTot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII1dSvalTotColumn), dtBIL_005.BIII1dSvalTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Totale precedente
        ''' </summary>
        ''' <remarks>Valori ammessi estremi inclusi: [Valore minimo: -9999999999999]  [Valore massimo: 9999999999999]</remarks>
        Public Property BIII1dbis() As Long
            Get
                ' BIII1dbis and Q_BIII1dbis carry the same summary but are separate columns, and
                ' writing one leaves the other unchanged.
                Return GetFieldlong(Me(dtBIL_005.BIII1dbisColumn), dtBIL_005.BIII1dbisColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.BIII1dbisColumn), value, dtBIL_005.BIII1dbisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Totale precedente
        ''' </summary>
        ''' <remarks>Valori ammessi estremi inclusi: [Valore minimo: -9999999999999]  [Valore massimo: 9999999999999]</remarks>
        Public ReadOnly Property BIII1dbis(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII1dbisColumn), dtBIL_005.BIII1dbisColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Totale precedente
        ''' </summary>
        ''' <remarks>Valori ammessi estremi inclusi: [Valore minimo: -9999999999999]  [Valore massimo: 9999999999999]</remarks>
        Public Property Q_BIII1dbis() As Long
            Get
                ' The Q_ prefix is part of the column name as it stands, and this accessor reads
                ' only Q_BIII1dbisColumn.
                Return GetFieldlong(Me(dtBIL_005.Q_BIII1dbisColumn), dtBIL_005.Q_BIII1dbisColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.Q_BIII1dbisColumn), value, dtBIL_005.Q_BIII1dbisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Totale precedente
        ''' </summary>
        ''' <remarks>Valori ammessi estremi inclusi: [Valore minimo: -9999999999999]  [Valore massimo: 9999999999999]</remarks>
        Public ReadOnly Property Q_BIII1dbis(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.Q_BIII1dbisColumn), dtBIL_005.Q_BIII1dbisColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Incrementi
        ''' </summary>
        ''' <remarks>Valori ammessi estremi inclusi: [Valore minimo: -9999999999999]  [Valore massimo: 9999999999999]</remarks>
        Public Property BIII1dbisIncre() As Long
            Get
                ' The increase, decrease, write-down, revaluation, reclassification and
                ' other-change fields are each stored in their own column, and nothing in these
                ' accessors ties them to one another.
                Return GetFieldlong(Me(dtBIL_005.BIII1dbisIncreColumn), dtBIL_005.BIII1dbisIncreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.BIII1dbisIncreColumn), value, dtBIL_005.BIII1dbisIncreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Incrementi
        ''' </summary>
        ''' <remarks>Valori ammessi estremi inclusi: [Valore minimo: -9999999999999]  [Valore massimo: 9999999999999]</remarks>
        Public ReadOnly Property BIII1dbisIncre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII1dbisIncreColumn), dtBIL_005.BIII1dbisIncreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decrementi
        ''' </summary>
        ''' <remarks>Valori ammessi estremi inclusi: [Valore minimo: -9999999999999]  [Valore massimo: 9999999999999]</remarks>
        Public Property BIII1dbisDecre() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII1dbisDecreColumn), dtBIL_005.BIII1dbisDecreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.BIII1dbisDecreColumn), value, dtBIL_005.BIII1dbisDecreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Decrementi
        ''' </summary>
        ''' <remarks>Valori ammessi estremi inclusi: [Valore minimo: -9999999999999]  [Valore massimo: 9999999999999]</remarks>
        Public ReadOnly Property BIII1dbisDecre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII1dbisDecreColumn), dtBIL_005.BIII1dbisDecreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Svalutazioni
        ''' </summary>
        ''' <remarks>Valori ammessi estremi inclusi: [Valore minimo: -9999999999999]  [Valore massimo: 9999999999999]</remarks>
        Public Property BIII1dbisSval() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII1dbisSvalColumn), dtBIL_005.BIII1dbisSvalColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.BIII1dbisSvalColumn), value, dtBIL_005.BIII1dbisSvalColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Svalutazioni
        ''' </summary>
        ''' <remarks>Valori ammessi estremi inclusi: [Valore minimo: -9999999999999]  [Valore massimo: 9999999999999]</remarks>
        Public ReadOnly Property BIII1dbisSval(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII1dbisSvalColumn), dtBIL_005.BIII1dbisSvalColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Rivalutazioni
        ''' </summary>
        ''' <remarks>Valori ammessi estremi inclusi: [Valore minimo: -9999999999999]  [Valore massimo: 9999999999999]</remarks>
        Public Property BIII1dbisRival() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII1dbisRivalColumn), dtBIL_005.BIII1dbisRivalColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.BIII1dbisRivalColumn), value, dtBIL_005.BIII1dbisRivalColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Rivalutazioni
        ''' </summary>
        ''' <remarks>Valori ammessi estremi inclusi: [Valore minimo: -9999999999999]  [Valore massimo: 9999999999999]</remarks>
        Public ReadOnly Property BIII1dbisRival(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII1dbisRivalColumn), dtBIL_005.BIII1dbisRivalColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Riclassificazioni
        ''' </summary>
        ''' <remarks>Valori ammessi estremi inclusi: [Valore minimo: -9999999999999]  [Valore massimo: 9999999999999]</remarks>
        Public Property BIII1dbisRicla() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII1dbisRiclaColumn), dtBIL_005.BIII1dbisRiclaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.BIII1dbisRiclaColumn), value, dtBIL_005.BIII1dbisRiclaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Riclassificazioni
        ''' </summary>
        ''' <remarks>Valori ammessi estremi inclusi: [Valore minimo: -9999999999999]  [Valore massimo: 9999999999999]</remarks>
        Public ReadOnly Property BIII1dbisRicla(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII1dbisRiclaColumn), dtBIL_005.BIII1dbisRiclaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Altre variazioni
        ''' </summary>
        ''' <remarks>Valori ammessi estremi inclusi: [Valore minimo: -9999999999999]  [Valore massimo: 9999999999999]</remarks>
        Public Property BIII1dbisAltreVar() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII1dbisAltreVarColumn), dtBIL_005.BIII1dbisAltreVarColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.BIII1dbisAltreVarColumn), value, dtBIL_005.BIII1dbisAltreVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Altre variazioni
        ''' </summary>
        ''' <remarks>Valori ammessi estremi inclusi: [Valore minimo: -9999999999999]  [Valore massimo: 9999999999999]</remarks>
        Public ReadOnly Property BIII1dbisAltreVar(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII1dbisAltreVarColumn), dtBIL_005.BIII1dbisAltreVarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Variazioni totali
        ''' </summary>
        ''' <remarks>Valori ammessi estremi inclusi: [Valore minimo: -9999999999999]  [Valore massimo: 9999999999999]</remarks>
        Public Property BIII1dbisTotVar() As Long
            Get
                ' This total of changes is a stored column in bridator own right. Writing
                ' BIII1dbisIncre, BIII1dbisDecre or the other change fields does not update it
                ' here, so a caller that changes those fields must set this value itself if the
                ' two are to agree.
                Return GetFieldlong(Me(dtBIL_005.BIII1dbisTotVarColumn), dtBIL_005.BIII1dbisTotVarColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.BIII1dbisTotVarColumn), value, dtBIL_005.BIII1dbisTotVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Variazioni totali
        ''' </summary>
        ''' <remarks>Valori ammessi estremi inclusi: [Valore minimo: -9999999999999]  [Valore massimo: 9999999999999]</remarks>
        Public ReadOnly Property BIII1dbisTotVar(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII1dbisTotVarColumn), dtBIL_005.BIII1dbisTotVarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Totale
        ''' </summary>
        ''' <remarks>Valori ammessi estremi inclusi: [Valore minimo: -9999999999999]  [Valore massimo: 9999999999999]</remarks>
        Public Property BIII1dbisCosto() As Long
            Get
                ' The BIII1dbis group repeats the BIII1d fields (Costo, RivalTot, SvalTot) in
                ' separate columns. A value written to one group never appears in the other.
                Return GetFieldlong(Me(dtBIL_005.BIII1dbisCostoColumn), dtBIL_005.BIII1dbisCostoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.BIII1dbisCostoColumn), value, dtBIL_005.BIII1dbisCostoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Totale
        ''' </summary>
        ''' <remarks>Valori ammessi estremi inclusi: [Valore minimo: -9999999999999]  [Valore massimo: 9999999999999]</remarks>
        Public ReadOnly Property BIII1dbisCosto(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII1dbisCostoColumn), dtBIL_005.BIII1dbisCostoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Totale
        ''' </summary>
        ''' <remarks>Valori ammessi estremi inclusi: [Valore minimo: -9999999999999]  [Valore massimo: 9999999999999]</remarks>
        Public Property BIII1dbisRivalTot() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII1dbisRivalTotColumn), dtBIL_005.BIII1dbisRivalTotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.BIII1dbisRivalTotColumn), value, dtBIL_005.BIII1dbisRivalTotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Totale
        ''' </summary>
        ''' <remarks>Valori ammessi estremi inclusi: [Valore minimo: -9999999999999]  [Valore massimo: 9999999999999]</remarks>
        Public ReadOnly Property BIII1dbisRivalTot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII1dbisRivalTotColumn), dtBIL_005.BIII1dbisRivalTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Totale
        ''' </summary>
        ''' <remarks>Valori ammessi estremi inclusi: [Valore minimo: -9999999999999]  [Valore massimo: 9999999999999]</remarks>
        Public Property BIII1dbisSvalTot() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BIII1dbisSvalTotColumn), dtBIL_005.BIII1dbisSvalTotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.BIII1dbisSvalTotColumn), value, dtBIL_005.BIII1dbisSvalTotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Totale
        ''' </summary>
        ''' <remarks>Valori ammessi estremi inclusi: [Valore minimo: -9999999999999]  [Valore massimo: 9999999999999]</remarks>
        Public ReadOnly Property BIII1dbisSvalTot(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged getters differ from the parameterless ones only in passing
                ' bolNegative through, so any change to sign behaviour belongs in GetFieldlong and
                ' not in these accessors.
                Return GetFieldlong(Me(dtBIL_005.BIII1dbisSvalTotColumn), dtBIL_005.BIII1dbisSvalTotColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
