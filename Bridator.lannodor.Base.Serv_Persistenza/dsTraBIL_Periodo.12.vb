' Exposes columns of the BIL_001 table as String properties on its row class, so callers read and
' write fields by property name rather than by column object or key. Each getter takes its column
' object from dtBIL_001, reads the row's stored value through the DataRow indexer, and hands that
' value and the column's name to GetFieldString. Each setter hands the current stored value, the
' incoming value and the name to SetField. No state is kept here beyond the row itself, and no
' call order is needed, because each property touches only its own column.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Periodo
    Inherits DataSetBase
    
    Partial Public Class _BIL_001Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' CodComColleLiqui5 and ComColleLiqui5 form a pair sharing the ColleLiqui5 suffix, while
        ''' the later groups in this class start with a DatNas property before their CodCom and Com
        ''' members.
        ''' </summary>
        Public Property CodComColleLiqui5() As String
            Get
                ' The column object is fetched twice, once to index the row and once for its
                ' ColumnName, so a renamed column flows into the helper call without editing this
                ' line; both references must name the same column, or the value of one would be
                ' passed under the name of the other.
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComColleLiqui5Column), Me.dtBIL_001.CodComColleLiqui5Column.ColumnName)
            End Get
            Set
                ' The first argument is read before the write, so SetField receives the old value,
                ' the new value and the column name together; with Option Strict Off, a caller
                ' passing a non-String is converted implicitly instead of being rejected at
                ' compile time.
                Me.SetField(Me(Me.dtBIL_001.CodComColleLiqui5Column), value, Me.dtBIL_001.CodComColleLiqui5Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' ComColleLiqui5 is a separate column from its CodCom partner, so writing one never
        ''' changes the other and keeping them consistent is up to the caller.
        ''' </summary>
        Public Property ComColleLiqui5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComColleLiqui5Column), Me.dtBIL_001.ComColleLiqui5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.ComColleLiqui5Column), value, Me.dtBIL_001.ComColleLiqui5Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' DatNasPre is typed String like every other property here, so callers receive whatever
        ''' form GetFieldString returns, and the setter accepts only text.
        ''' </summary>
        Public Property DatNasPre() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.DatNasPreColumn), Me.dtBIL_001.DatNasPreColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.DatNasPreColumn), value, Me.dtBIL_001.DatNasPreColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' CodComPres and ComPres use the suffix Pres, while the property just above them uses Pre,
        ''' so code that finds the members of one group by name has to allow for that difference.
        ''' </summary>
        Public Property CodComPres() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComPresColumn), Me.dtBIL_001.CodComPresColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.CodComPresColumn), value, Me.dtBIL_001.CodComPresColumn.ColumnName)
            End Set
        End Property
        
        Public Property ComPres() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComPresColumn), Me.dtBIL_001.ComPresColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.ComPresColumn), value, Me.dtBIL_001.ComPresColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The AmmDel group repeats the DatNas, CodCom, Com order used for Pres; filling the group
        ''' takes three separate assignments, since each setter writes only its own column.
        ''' </summary>
        Public Property DatNasAmmDel() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.DatNasAmmDelColumn), Me.dtBIL_001.DatNasAmmDelColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.DatNasAmmDelColumn), value, Me.dtBIL_001.DatNasAmmDelColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodComAmmDel() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComAmmDelColumn), Me.dtBIL_001.CodComAmmDelColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.CodComAmmDelColumn), value, Me.dtBIL_001.CodComAmmDelColumn.ColumnName)
            End Set
        End Property
        
        Public Property ComAmmDel() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComAmmDelColumn), Me.dtBIL_001.ComAmmDelColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.ComAmmDelColumn), value, Me.dtBIL_001.ComAmmDelColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' AmmiDis and AmmDel differ only by the letter i in their suffix; they are distinct
        ''' columns and properties, so mixing them up still compiles and silently targets the other
        ''' field.
        ''' </summary>
        Public Property DatNasAmmiDis() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.DatNasAmmiDisColumn), Me.dtBIL_001.DatNasAmmiDisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.DatNasAmmiDisColumn), value, Me.dtBIL_001.DatNasAmmiDisColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodComAmmiDis() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComAmmiDisColumn), Me.dtBIL_001.CodComAmmiDisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.CodComAmmiDisColumn), value, Me.dtBIL_001.CodComAmmiDisColumn.ColumnName)
            End Set
        End Property
        
        Public Property ComAmmiDis() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComAmmiDisColumn), Me.dtBIL_001.ComAmmiDisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.ComAmmiDisColumn), value, Me.dtBIL_001.ComAmmiDisColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The numbered sets 1 through 5 are fixed, separate columns with no indexed access. Code
        ''' that walks them must name each property, and a new slot needs bridator own column and
        ''' property triple.
        ''' </summary>
        Public Property DatNasAmmiCon1() As String
            Get
                ' The DataRow indexer yields DBNull.Value for a null field, and what callers then
                ' receive is decided by GetFieldString, not by this getter.
                Return Me.GetFieldString(Me(Me.dtBIL_001.DatNasAmmiCon1Column), Me.dtBIL_001.DatNasAmmiCon1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.DatNasAmmiCon1Column), value, Me.dtBIL_001.DatNasAmmiCon1Column.ColumnName)
            End Set
        End Property
        
        Public Property CodComAmmiCon1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComAmmiCon1Column), Me.dtBIL_001.CodComAmmiCon1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.CodComAmmiCon1Column), value, Me.dtBIL_001.CodComAmmiCon1Column.ColumnName)
            End Set
        End Property
        
        Public Property ComAmmiCon1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComAmmiCon1Column), Me.dtBIL_001.ComAmmiCon1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.ComAmmiCon1Column), value, Me.dtBIL_001.ComAmmiCon1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Slot 2 mirrors slot 1 column for column; the digit appears in the property name and in
        ''' every column reference, and all of them must change together when a slot is copied.
        ''' </summary>
        Public Property DatNasAmmiCon2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.DatNasAmmiCon2Column), Me.dtBIL_001.DatNasAmmiCon2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.DatNasAmmiCon2Column), value, Me.dtBIL_001.DatNasAmmiCon2Column.ColumnName)
            End Set
        End Property
        
        Public Property CodComAmmiCon2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComAmmiCon2Column), Me.dtBIL_001.CodComAmmiCon2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.CodComAmmiCon2Column), value, Me.dtBIL_001.CodComAmmiCon2Column.ColumnName)
            End Set
        End Property
        
        Public Property ComAmmiCon2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComAmmiCon2Column), Me.dtBIL_001.ComAmmiCon2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.ComAmmiCon2Column), value, Me.dtBIL_001.ComAmmiCon2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing in slot 3 links it to the other numbered slots, so updating a slot means setting
        ''' each of its three properties, and reading all five means naming fifteen properties.
        ''' </summary>
        Public Property DatNasAmmiCon3() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.DatNasAmmiCon3Column), Me.dtBIL_001.DatNasAmmiCon3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.DatNasAmmiCon3Column), value, Me.dtBIL_001.DatNasAmmiCon3Column.ColumnName)
            End Set
        End Property
        
        Public Property CodComAmmiCon3() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComAmmiCon3Column), Me.dtBIL_001.CodComAmmiCon3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.CodComAmmiCon3Column), value, Me.dtBIL_001.CodComAmmiCon3Column.ColumnName)
            End Set
        End Property
        
        Public Property ComAmmiCon3() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComAmmiCon3Column), Me.dtBIL_001.ComAmmiCon3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.ComAmmiCon3Column), value, Me.dtBIL_001.ComAmmiCon3Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Slot 4 follows the same getter shape, passing the row value and the column name taken
        ''' from the same column object.
        ''' </summary>
        Public Property DatNasAmmiCon4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.DatNasAmmiCon4Column), Me.dtBIL_001.DatNasAmmiCon4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.DatNasAmmiCon4Column), value, Me.dtBIL_001.DatNasAmmiCon4Column.ColumnName)
            End Set
        End Property
        
        Public Property CodComAmmiCon4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComAmmiCon4Column), Me.dtBIL_001.CodComAmmiCon4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.CodComAmmiCon4Column), value, Me.dtBIL_001.CodComAmmiCon4Column.ColumnName)
            End Set
        End Property
        
        Public Property ComAmmiCon4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComAmmiCon4Column), Me.dtBIL_001.ComAmmiCon4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.ComAmmiCon4Column), value, Me.dtBIL_001.ComAmmiCon4Column.ColumnName)
            End Set
        End Property
        
        Public Property DatNasAmmiCon5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.DatNasAmmiCon5Column), Me.dtBIL_001.DatNasAmmiCon5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.DatNasAmmiCon5Column), value, Me.dtBIL_001.DatNasAmmiCon5Column.ColumnName)
            End Set
        End Property
        
        Public Property CodComAmmiCon5() As String
            Get
                ' The CodCom getter of slot 5 follows the same pattern as the earlier slots; only
                ' the digit in the column reference tells it apart from slot 4.
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComAmmiCon5Column), Me.dtBIL_001.CodComAmmiCon5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.CodComAmmiCon5Column), value, Me.dtBIL_001.CodComAmmiCon5Column.ColumnName)
            End Set
        End Property
        
        Public Property ComAmmiCon5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComAmmiCon5Column), Me.dtBIL_001.ComAmmiCon5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.ComAmmiCon5Column), value, Me.dtBIL_001.ComAmmiCon5Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' DatNasPresDir stands alone at the end of this class body, with no CodCom or Com partner
        ''' after it here.
        ''' </summary>
        Public Property DatNasPresDir() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.DatNasPresDirColumn), Me.dtBIL_001.DatNasPresDirColumn.ColumnName)
            End Get
            Set
                ' The setter writes through SetField instead of assigning the indexer directly, so
                ' reads and writes of this field both pass through the base-class helpers, with
                ' the prior value available to the write.
                Me.SetField(Me(Me.dtBIL_001.DatNasPresDirColumn), value, Me.dtBIL_001.DatNasPresDirColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
