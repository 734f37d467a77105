Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_166
    Inherits DataSetBase

    Partial Public Class _760_166Row
        Inherits DataRowBase

        '''<summary>
        ''' Rappresenta la proprieta' DataType della colonna 'E_Base' 
        '''</summary>
        Public Property E_Base As Decimal
            Get
                ' GetFieldDec receives both the row's current cell value and the column name,
                ' so how an empty or DBNull cell becomes a Decimal is decided there, not here.
                Return Me.GetFieldDec(Me(dt760_166.E_BaseColumn), dt760_166.E_BaseColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' SetField receives the current cell value before the new one, followed by the
                ' column name. Every setter in this row uses that argument order, so a new
                ' column should follow it too.
                Me.SetField(Me(dt760_166.E_BaseColumn), Value, dt760_166.E_BaseColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same column with an explicit sign flag. It is read-only, so
        ''' writes always go through the parameterless property. E_Base(False) returns the same
        ''' value as E_Base, because the plain getter passes False as this flag.
        ''' </summary>
        Public ReadOnly Property E_Base(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flag is only forwarded to GetFieldDec as bridator third argument. This getter
                ' has no logic of bridator own, so any sign handling lives in GetFieldDec.
                Return Me.GetFieldDec(Me(dt760_166.E_BaseColumn), dt760_166.E_BaseColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Rappresenta la proprieta' DataType della colonna 'ImpQuadroCompilato' 
        '''</summary>
        Public Property ImpQuadroCompilato As Decimal
            Get
                ' The name is taken from the column object rather than written as a literal,
                ' so renaming the column in the table keeps the name passed here in step. The
                ' column object and bridator ColumnName must come from the same column. Otherwise a
                ' read would pair one column's value with another column's name.
                Return Me.GetFieldDec(Me(dt760_166.ImpQuadroCompilatoColumn), dt760_166.ImpQuadroCompilatoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_166.ImpQuadroCompilatoColumn), Value, dt760_166.ImpQuadroCompilatoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the read-only signed variant. ImpQuadroCompilato(False) returns the same
        ''' value as ImpQuadroCompilato.
        ''' </summary>
        Public ReadOnly Property ImpQuadroCompilato(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_166.ImpQuadroCompilatoColumn), dt760_166.ImpQuadroCompilatoColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Rappresenta la proprieta' DataType della colonna 'ImpStudi' 
        '''</summary>
        Public Property ImpStudi As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_166.ImpStudiColumn), dt760_166.ImpStudiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_166.ImpStudiColumn), Value, dt760_166.ImpStudiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpStudi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_166.ImpStudiColumn), dt760_166.ImpStudiColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Rappresenta la proprieta' DataType della colonna 'Filler01' 
        '''</summary>
        Public Property Filler01 As Decimal
            Get
                ' Filler01 is mapped exactly like the named amounts, with a getter, a setter
                ' and a signed read. Bridator value therefore goes through the same GetFieldDec and
                ' SetField path as every other column of the row.
                Return Me.GetFieldDec(Me(dt760_166.Filler01Column), dt760_166.Filler01Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_166.Filler01Column), Value, dt760_166.Filler01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The signed read exists for this column as well. Callers can therefore treat every
        ''' amount in the row uniformly, whatever the column.
        ''' </summary>
        Public ReadOnly Property Filler01(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_166.Filler01Column), dt760_166.Filler01Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Rappresenta la proprieta' DataType della colonna 'ImpIresIAcc' 
        '''</summary>
        Public Property ImpIresIAcc As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_166.ImpIresIAccColumn), dt760_166.ImpIresIAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_166.ImpIresIAccColumn), Value, dt760_166.ImpIresIAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpIresIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_166.ImpIresIAccColumn), dt760_166.ImpIresIAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Rappresenta la proprieta' DataType della colonna 'ImpIresIIAcc' 
        '''</summary>
        Public Property ImpIresIIAcc As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_166.ImpIresIIAccColumn), dt760_166.ImpIresIIAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_166.ImpIresIIAccColumn), Value, dt760_166.ImpIresIIAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpIresIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_166.ImpIresIIAccColumn), dt760_166.ImpIresIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Rappresenta la proprieta' DataType della colonna 'ImpIrapIAcc' 
        '''</summary>
        Public Property ImpIrapIAcc As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_166.ImpIrapIAccColumn), dt760_166.ImpIrapIAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_166.ImpIrapIAccColumn), Value, dt760_166.ImpIrapIAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpIrapIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_166.ImpIrapIAccColumn), dt760_166.ImpIrapIAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Rappresenta la proprieta' DataType della colonna 'ImpIrapIIAcc' 
        '''</summary>
        Public Property ImpIrapIIAcc As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_166.ImpIrapIIAccColumn), dt760_166.ImpIrapIIAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_166.ImpIrapIIAccColumn), Value, dt760_166.ImpIrapIIAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpIrapIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_166.ImpIrapIIAccColumn), dt760_166.ImpIrapIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Rappresenta la proprieta' DataType della colonna 'ImpMaggIresIAcc' 
        '''</summary>
        Public Property ImpMaggIresIAcc As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_166.ImpMaggIresIAccColumn), dt760_166.ImpMaggIresIAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_166.ImpMaggIresIAccColumn), Value, dt760_166.ImpMaggIresIAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpMaggIresIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_166.ImpMaggIresIAccColumn), dt760_166.ImpMaggIresIAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Rappresenta la proprieta' DataType della colonna 'ImpMaggIresIIAcc' 
        '''</summary>
        Public Property ImpMaggIresIIAcc As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_166.ImpMaggIresIIAccColumn), dt760_166.ImpMaggIresIIAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_166.ImpMaggIresIIAccColumn), Value, dt760_166.ImpMaggIresIIAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpMaggIresIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_166.ImpMaggIresIIAccColumn), dt760_166.ImpMaggIresIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Rappresenta la proprieta' DataType della colonna 'ImpEticaIAcc' 
        '''</summary>
        Public Property ImpEticaIAcc As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_166.ImpEticaIAccColumn), dt760_166.ImpEticaIAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_166.ImpEticaIAccColumn), Value, dt760_166.ImpEticaIAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpEticaIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_166.ImpEticaIAccColumn), dt760_166.ImpEticaIAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Rappresenta la proprieta' DataType della colonna 'ImpEticaIIAcc' 
        '''</summary>
        Public Property ImpEticaIIAcc As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_166.ImpEticaIIAccColumn), dt760_166.ImpEticaIIAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_166.ImpEticaIIAccColumn), Value, dt760_166.ImpEticaIIAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpEticaIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_166.ImpEticaIIAccColumn), dt760_166.ImpEticaIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Rappresenta la proprieta' DataType della colonna 'ImpRedEstIAcc' 
        '''</summary>
        Public Property ImpRedEstIAcc As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_166.ImpRedEstIAccColumn), dt760_166.ImpRedEstIAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_166.ImpRedEstIAccColumn), Value, dt760_166.ImpRedEstIAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpRedEstIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_166.ImpRedEstIAccColumn), dt760_166.ImpRedEstIAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Rappresenta la proprieta' DataType della colonna 'ImpRedEstIIAcc' 
        '''</summary>
        Public Property ImpRedEstIIAcc As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_166.ImpRedEstIIAccColumn), dt760_166.ImpRedEstIIAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_166.ImpRedEstIIAccColumn), Value, dt760_166.ImpRedEstIIAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpRedEstIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_166.ImpRedEstIIAccColumn), dt760_166.ImpRedEstIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Rappresenta la proprieta' DataType della colonna 'ImpQuadroCompCNM' 
        '''</summary>
        Public Property ImpQuadroCompCNM As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_166.ImpQuadroCompCNMColumn), dt760_166.ImpQuadroCompCNMColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_166.ImpQuadroCompCNMColumn), Value, dt760_166.ImpQuadroCompCNMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpQuadroCompCNM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_166.ImpQuadroCompCNMColumn), dt760_166.ImpQuadroCompCNMColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Rappresenta la proprieta' DataType della colonna 'ImpConsolidato' 
        '''</summary>
        Public Property ImpConsolidato As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_166.ImpConsolidatoColumn), dt760_166.ImpConsolidatoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_166.ImpConsolidatoColumn), Value, dt760_166.ImpConsolidatoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The plain property and this overload both resolve ImpConsolidatoColumn through
        ''' dt760_166. If the table is rebuilt with a different schema, both break together
        ''' rather than one of them silently reading a stale column.
        ''' </summary>
        Public ReadOnly Property ImpConsolidato(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_166.ImpConsolidatoColumn), dt760_166.ImpConsolidatoColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Rappresenta la proprieta' DataType della colonna 'ImpTrust' 
        '''</summary>
        Public Property ImpTrust As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_166.ImpTrustColumn), dt760_166.ImpTrustColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_166.ImpTrustColumn), Value, dt760_166.ImpTrustColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpTrust(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_166.ImpTrustColumn), dt760_166.ImpTrustColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Rappresenta la proprieta' DataType della colonna 'ImpTrasparenza' 
        '''</summary>
        Public Property ImpTrasparenza As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_166.ImpTrasparenzaColumn), dt760_166.ImpTrasparenzaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_166.ImpTrasparenzaColumn), Value, dt760_166.ImpTrasparenzaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpTrasparenza(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This is the last column of the row. A new amount needs three pieces in the
                ' same shape: a getter that passes False, a setter, and a read-only overload
                ' that takes bolNegative.
                Return Me.GetFieldDec(Me(dt760_166.ImpTrasparenzaColumn), dt760_166.ImpTrasparenzaColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
