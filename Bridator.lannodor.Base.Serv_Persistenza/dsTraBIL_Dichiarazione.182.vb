Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase
    
    Partial Public Class _BIL_301Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' The accessors come in groups of three that share one suffix: DatNas..., CodCom... and
        ''' Com.... Each one is bridator own column, and nothing in these accessors keeps the members of
        ''' a group consistent with each other.
        ''' </summary>
        Public Property CodComColleLiqui3() As String
            Get 
                ' Me(column) is the DataRow indexer. It returns the current value as Object,
                ' returns DBNull.Value when the field is empty, and throws on a deleted row.
                ' Turning that value into a String is left to GetFieldString. The column name
                ' comes from the same column object as the value, so both arguments stay in step
                ' if the column is renamed.
                Return Me.GetFieldString(Me(Me.dtBIL_301.CodComColleLiqui3Column),Me.dtBIL_301.CodComColleLiqui3Column.ColumnName)
            End Get
            Set(ByVal vNewValue As String)
                ' The current value is read through the indexer before SetField runs, and it is
                ' passed along with the new one. On a deleted row the setter therefore fails at
                ' that read, before SetField is called.
                Me.SetField(Me(Me.dtBIL_301.CodComColleLiqui3Column),vNewValue,Me.dtBIL_301.CodComColleLiqui3Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Each accessor names its column four times, twice in the getter and twice in the setter.
        ''' All four must be the same column: pairing ComColleLiqui3Column for the value with
        ''' CodComColleLiqui3Column for the name still compiles, and it quietly matches one field's
        ''' value with another field's name.
        ''' </summary>
        Public Property ComColleLiqui3() As String
            Get 
                ' Without a version argument, the indexer returns the Proposed value while the row
                ' is between BeginEdit and EndEdit, and the Current value otherwise. A read during
                ' an edit therefore already sees assignments that are not yet committed.
                Return Me.GetFieldString(Me(Me.dtBIL_301.ComColleLiqui3Column),Me.dtBIL_301.ComColleLiqui3Column.ColumnName)
            End Get
            Set(ByVal vNewValue As String)
                ' During an edit, the old value handed to SetField is the proposed one, not the
                ' Original version. Code that needs the value as it was last accepted must read
                ' Me(column, DataRowVersion.Original) itself.
                Me.SetField(Me(Me.dtBIL_301.ComColleLiqui3Column),vNewValue,Me.dtBIL_301.ComColleLiqui3Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Birth dates are exposed as String like every other field here. These accessors do no
        ''' date parsing or validation, so any text passed in reaches SetField unchanged.
        ''' </summary>
        Public Property DatNasColleLiqui4() As String
            Get 
                ' Under Option Strict Off, the Object from the indexer goes to GetFieldString with
                ' no explicit cast. If that parameter is narrower than Object, a mismatch throws
                ' InvalidCastException at run time instead of failing to compile.
                Return Me.GetFieldString(Me(Me.dtBIL_301.DatNasColleLiqui4Column),Me.dtBIL_301.DatNasColleLiqui4Column.ColumnName)
            End Get
            Set(ByVal vNewValue As String)
                ' vNewValue is forwarded exactly as received, including Nothing and the empty
                ' string. Whether either becomes DBNull, and whether the two are told apart, is
                ' left to SetField, not to this setter.
                Me.SetField(Me(Me.dtBIL_301.DatNasColleLiqui4Column),vNewValue,Me.dtBIL_301.DatNasColleLiqui4Column.ColumnName)
            End Set
        End Property
        
        Public Property CodComColleLiqui4() As String
            Get 
                ' The DataRow indexer checks that the column belongs to this row's table and
                ' throws ArgumentException if it does not. So dtBIL_301 has to be the table that
                ' owns this row, not another table with the same columns.
                Return Me.GetFieldString(Me(Me.dtBIL_301.CodComColleLiqui4Column),Me.dtBIL_301.CodComColleLiqui4Column.ColumnName)
            End Get
            Set(ByVal vNewValue As String)
                Me.SetField(Me(Me.dtBIL_301.CodComColleLiqui4Column),vNewValue,Me.dtBIL_301.CodComColleLiqui4Column.ColumnName)
            End Set
        End Property
        
        Public Property ComColleLiqui4() As String
            Get 
                Return Me.GetFieldString(Me(Me.dtBIL_301.ComColleLiqui4Column),Me.dtBIL_301.ComColleLiqui4Column.ColumnName)
            End Get
            Set(ByVal vNewValue As String)
                ' VB evaluates arguments left to right, so the indexer read happens before
                ' ColumnName is fetched. If the read throws, the remaining arguments are never
                ' evaluated.
                Me.SetField(Me(Me.dtBIL_301.ComColleLiqui4Column),vNewValue,Me.dtBIL_301.ComColleLiqui4Column.ColumnName)
            End Set
        End Property
        
        Public Property DatNasColleLiqui5() As String
            Get 
                ' Comparing two of these date strings with < or = compares characters, not dates.
                ' Whether that matches chronological order depends on how the text is stored, and
                ' these accessors fix no format.
                Return Me.GetFieldString(Me(Me.dtBIL_301.DatNasColleLiqui5Column),Me.dtBIL_301.DatNasColleLiqui5Column.ColumnName)
            End Get
            Set(ByVal vNewValue As String)
                Me.SetField(Me(Me.dtBIL_301.DatNasColleLiqui5Column),vNewValue,Me.dtBIL_301.DatNasColleLiqui5Column.ColumnName)
            End Set
        End Property
        
        Public Property CodComColleLiqui5() As String
            Get 
                ' Nothing is cached in the row object. Each get goes through the indexer and
                ' GetFieldString again, so a value written to the same row by any other path shows
                ' up on the next read.
                Return Me.GetFieldString(Me(Me.dtBIL_301.CodComColleLiqui5Column),Me.dtBIL_301.CodComColleLiqui5Column.ColumnName)
            End Get
            Set(ByVal vNewValue As String)
                ' Assigning the value the field already holds still calls SetField, because no
                ' equality check happens here. Any effect SetField has on an unchanged value
                ' happens every time.
                Me.SetField(Me(Me.dtBIL_301.CodComColleLiqui5Column),vNewValue,Me.dtBIL_301.CodComColleLiqui5Column.ColumnName)
            End Set
        End Property
        
        Public Property ComColleLiqui5() As String
            Get 
                Return Me.GetFieldString(Me(Me.dtBIL_301.ComColleLiqui5Column),Me.dtBIL_301.ComColleLiqui5Column.ColumnName)
            End Get
            Set(ByVal vNewValue As String)
                Me.SetField(Me(Me.dtBIL_301.ComColleLiqui5Column),vNewValue,Me.dtBIL_301.ComColleLiqui5Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This date property uses the suffix Pre, while bridator two municipality fields use Pres. A
        ''' search on one suffix misses the other.
        ''' </summary>
        Public Property DatNasPre() As String
            Get 
                Return Me.GetFieldString(Me(Me.dtBIL_301.DatNasPreColumn),Me.dtBIL_301.DatNasPreColumn.ColumnName)
            End Get
            Set(ByVal vNewValue As String)
                Me.SetField(Me(Me.dtBIL_301.DatNasPreColumn),vNewValue,Me.dtBIL_301.DatNasPreColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodComPres() As String
            Get 
                ' DataSet and its rows are safe for concurrent reads only. Writers on other
                ' threads must be synchronized by the caller, since these accessors take no lock.
                Return Me.GetFieldString(Me(Me.dtBIL_301.CodComPresColumn),Me.dtBIL_301.CodComPresColumn.ColumnName)
            End Get
            Set(ByVal vNewValue As String)
                Me.SetField(Me(Me.dtBIL_301.CodComPresColumn),vNewValue,Me.dtBIL_301.CodComPresColumn.ColumnName)
            End Set
        End Property
        
        Public Property ComPres() As String
            Get 
                ' ComPres reads only its own column and is not derived from CodComPres. After
                ' CodComPres is set to a new code, ComPres keeps returning the old text until it
                ' is assigned too.
                Return Me.GetFieldString(Me(Me.dtBIL_301.ComPresColumn),Me.dtBIL_301.ComPresColumn.ColumnName)
            End Get
            Set(ByVal vNewValue As String)
                Me.SetField(Me(Me.dtBIL_301.ComPresColumn),vNewValue,Me.dtBIL_301.ComPresColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This triple uses the prefix Amm, while the AmmiDis and AmmiCon accessors use Ammi. A
        ''' search for Ammi skips DatNasAmmDel, CodComAmmDel and ComAmmDel.
        ''' </summary>
        Public Property DatNasAmmDel() As String
            Get 
                Return Me.GetFieldString(Me(Me.dtBIL_301.DatNasAmmDelColumn),Me.dtBIL_301.DatNasAmmDelColumn.ColumnName)
            End Get
            Set(ByVal vNewValue As String)
                Me.SetField(Me(Me.dtBIL_301.DatNasAmmDelColumn),vNewValue,Me.dtBIL_301.DatNasAmmDelColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodComAmmDel() As String
            Get 
                Return Me.GetFieldString(Me(Me.dtBIL_301.CodComAmmDelColumn),Me.dtBIL_301.CodComAmmDelColumn.ColumnName)
            End Get
            Set(ByVal vNewValue As String)
                Me.SetField(Me(Me.dtBIL_301.CodComAmmDelColumn),vNewValue,Me.dtBIL_301.CodComAmmDelColumn.ColumnName)
            End Set
        End Property
        
        Public Property ComAmmDel() As String
            Get 
                Return Me.GetFieldString(Me(Me.dtBIL_301.ComAmmDelColumn),Me.dtBIL_301.ComAmmDelColumn.ColumnName)
            End Get
            Set(ByVal vNewValue As String)
                ' An empty field and a field holding a zero-length string both pass through
                ' GetFieldString. To test for DBNull directly,
                ' IsNull(Me.dtBIL_301.ComAmmDelColumn) on the row avoids depending on how that
                ' method converts values.
                Me.SetField(Me(Me.dtBIL_301.ComAmmDelColumn),vNewValue,Me.dtBIL_301.ComAmmDelColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatNasAmmiDis() As String
            Get 
                Return Me.GetFieldString(Me(Me.dtBIL_301.DatNasAmmiDisColumn),Me.dtBIL_301.DatNasAmmiDisColumn.ColumnName)
            End Get
            Set(ByVal vNewValue As String)
                Me.SetField(Me(Me.dtBIL_301.DatNasAmmiDisColumn),vNewValue,Me.dtBIL_301.DatNasAmmiDisColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodComAmmiDis() As String
            Get 
                Return Me.GetFieldString(Me(Me.dtBIL_301.CodComAmmiDisColumn),Me.dtBIL_301.CodComAmmiDisColumn.ColumnName)
            End Get
            Set(ByVal vNewValue As String)
                Me.SetField(Me(Me.dtBIL_301.CodComAmmiDisColumn),vNewValue,Me.dtBIL_301.CodComAmmiDisColumn.ColumnName)
            End Set
        End Property
        
        Public Property ComAmmiDis() As String
            Get 
                Return Me.GetFieldString(Me(Me.dtBIL_301.ComAmmiDisColumn),Me.dtBIL_301.ComAmmiDisColumn.ColumnName)
            End Get
            Set(ByVal vNewValue As String)
                ' The setter has no Try block. An exception from the indexer or from SetField
                ' reaches the caller directly, and no partial assignment is reported.
                Me.SetField(Me(Me.dtBIL_301.ComAmmiDisColumn),vNewValue,Me.dtBIL_301.ComAmmiDisColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The trailing digit is part of the column name, as with the Liqui3 to Liqui5 group. Each
        ''' numbered property maps to exactly one fixed column, not to a position in a list.
        ''' </summary>
        Public Property DatNasAmmiCon1() As String
            Get 
                Return Me.GetFieldString(Me(Me.dtBIL_301.DatNasAmmiCon1Column),Me.dtBIL_301.DatNasAmmiCon1Column.ColumnName)
            End Get
            Set(ByVal vNewValue As String)
                Me.SetField(Me(Me.dtBIL_301.DatNasAmmiCon1Column),vNewValue,Me.dtBIL_301.DatNasAmmiCon1Column.ColumnName)
            End Set
        End Property
        
        Public Property CodComAmmiCon1() As String
            Get 
                Return Me.GetFieldString(Me(Me.dtBIL_301.CodComAmmiCon1Column),Me.dtBIL_301.CodComAmmiCon1Column.ColumnName)
            End Get
            Set(ByVal vNewValue As String)
                Me.SetField(Me(Me.dtBIL_301.CodComAmmiCon1Column),vNewValue,Me.dtBIL_301.CodComAmmiCon1Column.ColumnName)
            End Set
        End Property
        
        Public Property ComAmmiCon1() As String
            Get 
                Return Me.GetFieldString(Me(Me.dtBIL_301.ComAmmiCon1Column),Me.dtBIL_301.ComAmmiCon1Column.ColumnName)
            End Get
            Set(ByVal vNewValue As String)
                Me.SetField(Me(Me.dtBIL_301.ComAmmiCon1Column),vNewValue,Me.dtBIL_301.ComAmmiCon1Column.ColumnName)
            End Set
        End Property
        
        Public Property DatNasAmmiCon2() As String
            Get 
                ' Copying with row.DatNasAmmiCon2 = row.DatNasAmmiCon1 goes through GetFieldString
                ' and then SetField. What gets stored is the String form, not the source Object,
                ' so a DBNull source arrives as whatever GetFieldString returns for it.
                Return Me.GetFieldString(Me(Me.dtBIL_301.DatNasAmmiCon2Column),Me.dtBIL_301.DatNasAmmiCon2Column.ColumnName)
            End Get
            Set(ByVal vNewValue As String)
                Me.SetField(Me(Me.dtBIL_301.DatNasAmmiCon2Column),vNewValue,Me.dtBIL_301.DatNasAmmiCon2Column.ColumnName)
            End Set
        End Property
        
        Public Property CodComAmmiCon2() As String
            Get 
                Return Me.GetFieldString(Me(Me.dtBIL_301.CodComAmmiCon2Column),Me.dtBIL_301.CodComAmmiCon2Column.ColumnName)
            End Get
            Set(ByVal vNewValue As String)
                Me.SetField(Me(Me.dtBIL_301.CodComAmmiCon2Column),vNewValue,Me.dtBIL_301.CodComAmmiCon2Column.ColumnName)
            End Set
        End Property
        
        Public Property ComAmmiCon2() As String
            Get 
                Return Me.GetFieldString(Me(Me.dtBIL_301.ComAmmiCon2Column),Me.dtBIL_301.ComAmmiCon2Column.ColumnName)
            End Get
            Set(ByVal vNewValue As String)
                Me.SetField(Me(Me.dtBIL_301.ComAmmiCon2Column),vNewValue,Me.dtBIL_301.ComAmmiCon2Column.ColumnName)
            End Set
        End Property
        
        Public Property DatNasAmmiCon3() As String
            Get 
                ' The three Con numbers share no code path. Each reads and writes through its own
                ' column property, so a mistake in one triple's column references does not show up
                ' in the others.
                Return Me.GetFieldString(Me(Me.dtBIL_301.DatNasAmmiCon3Column),Me.dtBIL_301.DatNasAmmiCon3Column.ColumnName)
            End Get
            Set(ByVal vNewValue As String)
                Me.SetField(Me(Me.dtBIL_301.DatNasAmmiCon3Column),vNewValue,Me.dtBIL_301.DatNasAmmiCon3Column.ColumnName)
            End Set
        End Property
        
        Public Property CodComAmmiCon3() As String
            Get 
                Return Me.GetFieldString(Me(Me.dtBIL_301.CodComAmmiCon3Column),Me.dtBIL_301.CodComAmmiCon3Column.ColumnName)
            End Get
            Set(ByVal vNewValue As String)
                Me.SetField(Me(Me.dtBIL_301.CodComAmmiCon3Column),vNewValue,Me.dtBIL_301.CodComAmmiCon3Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Con1 through Con3 give nine accessors, three per number. A Con4 would need three new
        ''' properties and three matching columns on dtBIL_301, because nothing here derives them
        ''' from the number.
        ''' </summary>
        Public Property ComAmmiCon3() As String
            Get 
                Return Me.GetFieldString(Me(Me.dtBIL_301.ComAmmiCon3Column),Me.dtBIL_301.ComAmmiCon3Column.ColumnName)
            End Get
            Set(ByVal vNewValue As String)
                ' The setter returns no indication of whether the stored value changed. A caller
                ' that needs to know must read the property before and after the assignment.
                Me.SetField(Me(Me.dtBIL_301.ComAmmiCon3Column),vNewValue,Me.dtBIL_301.ComAmmiCon3Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
