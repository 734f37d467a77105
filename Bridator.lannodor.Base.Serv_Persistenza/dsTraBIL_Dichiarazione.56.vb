' Exposes the columns of a _BIL_005 row as typed Long properties on partial versions of the
' dataset and row classes, so these members merge with any other part of the same classes. Every
' column gets a pair of members. One is a read/write property whose getter calls GetFieldlong with
' False and whose setter forwards to SetField. The other is a read-only overload taking
' bolNegative, which passes that flag unchanged to GetFieldlong. Both members of a pair find the
' cell through the row's dtBIL_005 table, using one column object for the indexer lookup and for
' the name string. No member keeps state of its own, so the properties can be called in any order.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Getter and setter address the cell with Me(column), the DataRow indexer, so every read
        ''' and write in this class acts on this row's default version of the value rather than on a
        ''' cached copy.
        ''' </summary>
        Public Property CII1Entro() As Long
            Get
                ' The hard-coded False makes this getter equal to CII1Entro(False). Changing it
                ' here changes every parameterless read of the column, while the overload keeps
                ' honouring the caller's flag.
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CII1EntroColumn), Me.dtBIL_005.CII1EntroColumn.ColumnName, False)
            End Get
            Set
                ' Me(column) is evaluated before SetField runs, so the base receives the value
                ' stored before the assignment, the new Long and the column name; whatever it does
                ' with them happens there, not in this row.
                MyBase.SetField(Me(Me.dtBIL_005.CII1EntroColumn), value, Me.dtBIL_005.CII1EntroColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VB tells the two members apart by parameter list, so callers writing CII1Entro get the
        ''' read/write form and CII1Entro(True) this read-only one. There is no setter taking the
        ''' flag, so writes go only through the parameterless property.
        ''' </summary>
        Public ReadOnly Property CII1Entro(ByVal bolNegative As Boolean) As Long
            Get
                ' Column object and column name both come from CII1EntroColumn. If the column is
                ' renamed or re-pointed, this call and the pair's other two calls must change
                ' together, or the lookup and the reported name will disagree.
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CII1EntroColumn), Me.dtBIL_005.CII1EntroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same pattern as CII1Entro, bound to CII1OltreColumn; the three CII1 pairs differ only in
        ''' the column they name.
        ''' </summary>
        Public Property CII1Oltre() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CII1OltreColumn), Me.dtBIL_005.CII1OltreColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.CII1OltreColumn), value, Me.dtBIL_005.CII1OltreColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The flag is forwarded unchanged, so CII1Oltre(False) and CII1Oltre return the same Long
        ''' for any stored value.
        ''' </summary>
        Public ReadOnly Property CII1Oltre(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CII1OltreColumn), Me.dtBIL_005.CII1OltreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Bound to CII1Oltre5Column; a copy-paste slip that leaves one of its six column
        ''' references pointing at CII1OltreColumn would silently read or write the wrong cell.
        ''' </summary>
        Public Property CII1Oltre5() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CII1Oltre5Column), Me.dtBIL_005.CII1Oltre5Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.CII1Oltre5Column), value, Me.dtBIL_005.CII1Oltre5Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Last CII1 member; unlike the CII2 and CII3 groups, the CII1 group exposes no plain or
        ''' Var column, only Entro, Oltre and Oltre5.
        ''' </summary>
        Public ReadOnly Property CII1Oltre5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CII1Oltre5Column), Me.dtBIL_005.CII1Oltre5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Opens a group of five pairs: CII2, CII2Var, CII2Entro, CII2Oltre and CII2Oltre5. The
        ''' CII3 group repeats this layout, and the CII4 group ends after CII4Oltre.
        ''' </summary>
        Public Property CII2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CII2Column), Me.dtBIL_005.CII2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.CII2Column), value, Me.dtBIL_005.CII2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only flag overload of CII2; reading CII2 is the same as calling this with False.
        ''' </summary>
        Public ReadOnly Property CII2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CII2Column), Me.dtBIL_005.CII2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Var amounts are stored and read exactly like the totals. Nothing in this row ties a Var
        ''' value to bridator total, so callers must keep the two consistent.
        ''' </summary>
        Public Property CII2Var() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CII2VarColumn), Me.dtBIL_005.CII2VarColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.CII2VarColumn), value, Me.dtBIL_005.CII2VarColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The Var overload takes the same flag as the other columns, so whatever GetFieldlong does
        ''' with bolNegative applies to Var values exactly as it does to the rest.
        ''' </summary>
        Public ReadOnly Property CII2Var(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CII2VarColumn), Me.dtBIL_005.CII2VarColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Bound to CII2EntroColumn; the setter accepts any Long, since this row applies no range
        ''' check before handing the value to SetField.
        ''' </summary>
        Public Property CII2Entro() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CII2EntroColumn), Me.dtBIL_005.CII2EntroColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.CII2EntroColumn), value, Me.dtBIL_005.CII2EntroColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CII2Entro(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CII2EntroColumn), Me.dtBIL_005.CII2EntroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Bound to CII2OltreColumn, following the same getter, setter and overload shape as
        ''' CII2Entro.
        ''' </summary>
        Public Property CII2Oltre() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CII2OltreColumn), Me.dtBIL_005.CII2OltreColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.CII2OltreColumn), value, Me.dtBIL_005.CII2OltreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CII2Oltre(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CII2OltreColumn), Me.dtBIL_005.CII2OltreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Closes the CII2 group; the property reads and writes only its own column and never
        ''' recomputes neighbouring CII2 columns when one changes.
        ''' </summary>
        Public Property CII2Oltre5() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CII2Oltre5Column), Me.dtBIL_005.CII2Oltre5Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.CII2Oltre5Column), value, Me.dtBIL_005.CII2Oltre5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CII2Oltre5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CII2Oltre5Column), Me.dtBIL_005.CII2Oltre5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Starts the CII3 group, which mirrors CII2 member for member, so a change made to one
        ''' group's pattern usually has to be repeated in the other.
        ''' </summary>
        Public Property CII3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CII3Column), Me.dtBIL_005.CII3Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.CII3Column), value, Me.dtBIL_005.CII3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CII3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CII3Column), Me.dtBIL_005.CII3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Like CII2Var, this value is independent storage; setting CII3Var leaves CII3 and the
        ''' other CII3 columns untouched.
        ''' </summary>
        Public Property CII3Var() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CII3VarColumn), Me.dtBIL_005.CII3VarColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.CII3VarColumn), value, Me.dtBIL_005.CII3VarColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CII3Var(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CII3VarColumn), Me.dtBIL_005.CII3VarColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Bound to CII3EntroColumn; both the getter and the overload pass this row's cell, so two
        ''' rows of the table never share a value through these properties.
        ''' </summary>
        Public Property CII3Entro() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CII3EntroColumn), Me.dtBIL_005.CII3EntroColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.CII3EntroColumn), value, Me.dtBIL_005.CII3EntroColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CII3Entro(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CII3EntroColumn), Me.dtBIL_005.CII3EntroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Bound to CII3OltreColumn, with the same pairing of a False getter and a caller-chosen
        ''' flag overload.
        ''' </summary>
        Public Property CII3Oltre() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CII3OltreColumn), Me.dtBIL_005.CII3OltreColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.CII3OltreColumn), value, Me.dtBIL_005.CII3OltreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CII3Oltre(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CII3OltreColumn), Me.dtBIL_005.CII3OltreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Last CII3 member, bound to CII3Oltre5Column.
        ''' </summary>
        Public Property CII3Oltre5() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CII3Oltre5Column), Me.dtBIL_005.CII3Oltre5Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.CII3Oltre5Column), value, Me.dtBIL_005.CII3Oltre5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CII3Oltre5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CII3Oltre5Column), Me.dtBIL_005.CII3Oltre5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Starts the CII4 group: CII4, CII4Var, CII4Entro and CII4Oltre, four pairs in the same
        ''' shape as the other groups.
        ''' </summary>
        Public Property CII4() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CII4Column), Me.dtBIL_005.CII4Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.CII4Column), value, Me.dtBIL_005.CII4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CII4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CII4Column), Me.dtBIL_005.CII4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Bound to CII4VarColumn; as with the other Var columns, consistency with CII4 is left to
        ''' the caller.
        ''' </summary>
        Public Property CII4Var() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CII4VarColumn), Me.dtBIL_005.CII4VarColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.CII4VarColumn), value, Me.dtBIL_005.CII4VarColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CII4Var(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CII4VarColumn), Me.dtBIL_005.CII4VarColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Bound to CII4EntroColumn; the value parameter is already Long, so an Integer argument
        ''' widens implicitly before reaching SetField.
        ''' </summary>
        Public Property CII4Entro() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CII4EntroColumn), Me.dtBIL_005.CII4EntroColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.CII4EntroColumn), value, Me.dtBIL_005.CII4EntroColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CII4Entro(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CII4EntroColumn), Me.dtBIL_005.CII4EntroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Final read/write property of the row, bound to CII4OltreColumn.
        ''' </summary>
        Public Property CII4Oltre() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CII4OltreColumn), Me.dtBIL_005.CII4OltreColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.CII4OltreColumn), value, Me.dtBIL_005.CII4OltreColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Final flag overload; it returns GetFieldlong's result for CII4OltreColumn with the
        ''' caller's bolNegative, and offers no write path.
        ''' </summary>
        Public ReadOnly Property CII4Oltre(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CII4OltreColumn), Me.dtBIL_005.CII4OltreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
