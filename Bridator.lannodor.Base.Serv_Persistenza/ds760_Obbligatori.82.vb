' Adds typed Long accessors to the _760_032Row row class of the ds760_Obbligatori dataset, one
' pair for each column the code reaches through dt760_032. Each read takes the row's current raw
' cell value from the DataRow indexer, keyed by the DataColumn object, and passes it with that
' column's name to the inherited GetFieldlong helper. Each write passes the raw cell value, the
' new Long and the column name to the inherited SetField helper. The parameterless getters fix
' GetFieldlong's third argument at False, while the Boolean overloads forward the caller's flag
' unchanged. Conversion, null handling and the actual cell update happen in DataRowBase, and
' Option Strict Off lets this file use implicit narrowing conversions and late binding.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase
    
    Partial Public Class _760_032Row
        Inherits DataRowBase
        
        'Metodi Di accesso ai campi della tabella: _760_032 
        ''' <summary>
        ''' [Property] 
        ''' Obbligatorio: False
        ''' </summary>        
        Public Property Filler04 As Long
            Get
                ' Me(column) reads the current version of the cell, which can be DBNull, and hands
                ' that raw Object to GetFieldlong. On a deleted row the DataRow indexer throws
                ' before the helper is reached, so such a row cannot be read through this
                ' property.
                Return MyBase.GetFieldlong(Me(Me.dt760_032.Filler04Column), Me.dt760_032.Filler04Column.ColumnName, False)
            End Get
            Set
                ' The current cell value is read before SetField runs and is passed along with the
                ' new value. The setter therefore also needs a row whose current version is
                ' accessible, and it throws on a deleted row just as the getter does.
                MyBase.SetField(Me(Me.dt760_032.Filler04Column), Value, Me.dt760_032.Filler04Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload differs only by bridator Boolean parameter, so callers write Filler04(True) for
        ''' a flagged read while Filler04 alone stays writable. It is read-only, so writes always go
        ''' through the parameterless form.
        ''' </summary>
        Public ReadOnly Property Filler04(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload reads the same column, makes the same cell read and calls the same
                ' helper as the plain getter. Only bolNegative replaces the literal False, so
                ' Filler04(False) returns exactly what Filler04 returns.
                Return MyBase.GetFieldlong(Me(Me.dt760_032.Filler04Column), Me.dt760_032.Filler04Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' [Property] 
        ''' Obbligatorio: False
        ''' </summary>        
        Public Property Q25RE_Ecc As Long
            Get
                ' The column object and its ColumnName both come from the same dt760_032 entry.
                ' The name is read at run time, so the text passed to the helper always matches
                ' the column that was actually indexed.
                Return MyBase.GetFieldlong(Me(Me.dt760_032.Q25RE_EccColumn), Me.dt760_032.Q25RE_EccColumn.ColumnName, False)
            End Get
            Set
                ' Value is the caller's Long and is forwarded without conversion. Whether and how
                ' it becomes the stored cell value is decided inside SetField.
                MyBase.SetField(Me(Me.dt760_032.Q25RE_EccColumn), Value, Me.dt760_032.Q25RE_EccColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Because it takes an argument and has no setter, this form can only be read. A statement
        ''' such as Q25RE_Ecc(True) = 5 will not compile, and writes must use Q25RE_Ecc with no
        ''' arguments.
        ''' </summary>
        Public ReadOnly Property Q25RE_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_032.Q25RE_EccColumn), Me.dt760_032.Q25RE_EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        '''  [Property] 
        ''' Obbligatorio: False
        ''' </summary>        
        Public Property Q15E_Deb As Long
            Get
                ' This getter follows the same pattern as the others, with Q15E_DebColumn
                ' supplying both the cell and the name. Passing False here is what makes Q15E_Deb
                ' and Q15E_Deb(False) equivalent.
                Return MyBase.GetFieldlong(Me(Me.dt760_032.Q15E_DebColumn), Me.dt760_032.Q15E_DebColumn.ColumnName, False)
            End Get
            Set
                ' This writes only to Q15E_DebColumn. Each column has its own setter, so changing
                ' one property never touches a neighbouring cell in this row.
                MyBase.SetField(Me(Me.dt760_032.Q15E_DebColumn), Value, Me.dt760_032.Q15E_DebColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q15E_Deb(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag goes straight to GetFieldlong. Any difference between
                ' Q15E_Deb(True) and Q15E_Deb comes from the helper, not from this code.
                Return MyBase.GetFieldlong(Me(Me.dt760_032.Q15E_DebColumn), Me.dt760_032.Q15E_DebColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' [Property] 
        ''' Obbligatorio: False
        ''' </summary>        
        Public Property Q15E_Rimb As Long
            Get
                ' This reads Q15E_RimbColumn with the flag fixed at False, matching the other
                ' parameterless getters.
                Return MyBase.GetFieldlong(Me(Me.dt760_032.Q15E_RimbColumn), Me.dt760_032.Q15E_RimbColumn.ColumnName, False)
            End Get
            Set
                ' The new value, the old cell content and the column name go to SetField in the
                ' same argument order used by every setter in this row.
                MyBase.SetField(Me(Me.dt760_032.Q15E_RimbColumn), Value, Me.dt760_032.Q15E_RimbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q15E_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                ' Same read as the getter above, except that bolNegative is forwarded.
                Return MyBase.GetFieldlong(Me(Me.dt760_032.Q15E_RimbColumn), Me.dt760_032.Q15E_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' [Property] 
        ''' Obbligatorio: False
        ''' </summary>        
        Public Property Q15E_Comp As Long
            Get
                ' Q15E_CompColumn is both the indexer key and the source of the name argument. If
                ' these two were mixed up, the helper would receive a value and a name that belong
                ' to different columns.
                Return MyBase.GetFieldlong(Me(Me.dt760_032.Q15E_CompColumn), Me.dt760_032.Q15E_CompColumn.ColumnName, False)
            End Get
            Set
                ' The current value is read first, which needs an accessible row version, and then
                ' SetField receives the new value.
                MyBase.SetField(Me(Me.dt760_032.Q15E_CompColumn), Value, Me.dt760_032.Q15E_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q15E_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged variant of Q15E_Comp. With False it duplicates the plain getter.
                Return MyBase.GetFieldlong(Me(Me.dt760_032.Q15E_CompColumn), Me.dt760_032.Q15E_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' [Property] 
        ''' Obbligatorio: False
        ''' </summary>        
        Public Property Q15E_Ecc As Long
            Get
                ' This reads Q15E_EccColumn with the default False flag.
                Return MyBase.GetFieldlong(Me(Me.dt760_032.Q15E_EccColumn), Me.dt760_032.Q15E_EccColumn.ColumnName, False)
            End Get
            Set
                ' This writes through SetField with the same three-argument pattern as every other
                ' setter in the row.
                MyBase.SetField(Me(Me.dt760_032.Q15E_EccColumn), Value, Me.dt760_032.Q15E_EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q15E_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                ' This passes the caller's flag, so Q15E_Ecc(False) returns what Q15E_Ecc returns.
                Return MyBase.GetFieldlong(Me(Me.dt760_032.Q15E_EccColumn), Me.dt760_032.Q15E_EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' [Property] 
        ''' Obbligatorio: False
        ''' </summary>        
        Public Property I_Deb As Long
            Get
                ' This is the first of the I_ group. Each member of the group reads its own I_
                ' column of dt760_032 in the same way, with the flag set to False.
                Return MyBase.GetFieldlong(Me(Me.dt760_032.I_DebColumn), Me.dt760_032.I_DebColumn.ColumnName, False)
            End Get
            Set
                ' Only I_DebColumn is updated, and the old cell value is read from the current row
                ' version before the call.
                MyBase.SetField(Me(Me.dt760_032.I_DebColumn), Value, Me.dt760_032.I_DebColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I_Deb(ByVal bolNegative As Boolean) As Long
            Get
                ' This forwards bolNegative to GetFieldlong for I_DebColumn.
                Return MyBase.GetFieldlong(Me(Me.dt760_032.I_DebColumn), Me.dt760_032.I_DebColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' [Property] 
        ''' Obbligatorio: False
        ''' </summary>        
        Public Property I_Cred As Long
            Get
                ' This reads I_CredColumn with the flag fixed at False.
                Return MyBase.GetFieldlong(Me(Me.dt760_032.I_CredColumn), Me.dt760_032.I_CredColumn.ColumnName, False)
            End Get
            Set
                ' This hands the new Long to SetField for I_CredColumn.
                MyBase.SetField(Me(Me.dt760_032.I_CredColumn), Value, Me.dt760_032.I_CredColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I_Cred(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged overload. It is read-only, so I_Cred(True) can appear only on the
                ' right of an assignment.
                Return MyBase.GetFieldlong(Me(Me.dt760_032.I_CredColumn), Me.dt760_032.I_CredColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' [Property] 
        ''' Obbligatorio: False
        ''' </summary>        
        Public Property I_Rimb As Long
            Get
                ' This reads I_RimbColumn through GetFieldlong with False.
                Return MyBase.GetFieldlong(Me(Me.dt760_032.I_RimbColumn), Me.dt760_032.I_RimbColumn.ColumnName, False)
            End Get
            Set
                ' The setter for I_RimbColumn, which works like the setters above.
                MyBase.SetField(Me(Me.dt760_032.I_RimbColumn), Value, Me.dt760_032.I_RimbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                ' This forwards the caller's flag for I_RimbColumn.
                Return MyBase.GetFieldlong(Me(Me.dt760_032.I_RimbColumn), Me.dt760_032.I_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' [Property] 
        ''' Obbligatorio: False
        ''' </summary>        
        Public Property I_Comp As Long
            Get
                ' This reads I_CompColumn with the default flag.
                Return MyBase.GetFieldlong(Me(Me.dt760_032.I_CompColumn), Me.dt760_032.I_CompColumn.ColumnName, False)
            End Get
            Set
                ' This writes I_CompColumn through SetField.
                MyBase.SetField(Me(Me.dt760_032.I_CompColumn), Value, Me.dt760_032.I_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged read of I_CompColumn.
                Return MyBase.GetFieldlong(Me(Me.dt760_032.I_CompColumn), Me.dt760_032.I_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' [Property] 
        ''' Obbligatorio: False
        ''' </summary>        
        Public Property I_SaldoVersato As Long
            Get
                ' This reads I_SaldoVersatoColumn with the flag at False.
                Return MyBase.GetFieldlong(Me(Me.dt760_032.I_SaldoVersatoColumn), Me.dt760_032.I_SaldoVersatoColumn.ColumnName, False)
            End Get
            Set
                ' This writes I_SaldoVersatoColumn. The current value is read first and requires
                ' an accessible row.
                MyBase.SetField(Me(Me.dt760_032.I_SaldoVersatoColumn), Value, Me.dt760_032.I_SaldoVersatoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I_SaldoVersato(ByVal bolNegative As Boolean) As Long
            Get
                ' This passes bolNegative through for I_SaldoVersatoColumn.
                Return MyBase.GetFieldlong(Me(Me.dt760_032.I_SaldoVersatoColumn), Me.dt760_032.I_SaldoVersatoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' [Property] 
        ''' Obbligatorio: False
        ''' </summary>        
        Public Property I_Ecc As Long
            Get
                ' This reads I_EccColumn with False, the last column of the I_ group.
                Return MyBase.GetFieldlong(Me(Me.dt760_032.I_EccColumn), Me.dt760_032.I_EccColumn.ColumnName, False)
            End Get
            Set
                ' This writes I_EccColumn through SetField.
                MyBase.SetField(Me(Me.dt760_032.I_EccColumn), Value, Me.dt760_032.I_EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged read of I_EccColumn.
                Return MyBase.GetFieldlong(Me(Me.dt760_032.I_EccColumn), Me.dt760_032.I_EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' [Property] 
        ''' Obbligatorio: False
        ''' </summary>        
        Public Property IVAFEE_Deb As Long
            Get
                ' This is the first of the IVAFEE_ group. Each member reads its own column with
                ' the same helper and the same default flag.
                Return MyBase.GetFieldlong(Me(Me.dt760_032.IVAFEE_DebColumn), Me.dt760_032.IVAFEE_DebColumn.ColumnName, False)
            End Get
            Set
                ' This writes IVAFEE_DebColumn through SetField.
                MyBase.SetField(Me(Me.dt760_032.IVAFEE_DebColumn), Value, Me.dt760_032.IVAFEE_DebColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IVAFEE_Deb(ByVal bolNegative As Boolean) As Long
            Get
                ' This forwards the caller's flag for IVAFEE_DebColumn.
                Return MyBase.GetFieldlong(Me(Me.dt760_032.IVAFEE_DebColumn), Me.dt760_032.IVAFEE_DebColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' [Property] 
        ''' Obbligatorio: False
        ''' </summary>        
        Public Property IVAFEE_Cred As Long
            Get
                ' This reads IVAFEE_CredColumn with the flag fixed at False.
                Return MyBase.GetFieldlong(Me(Me.dt760_032.IVAFEE_CredColumn), Me.dt760_032.IVAFEE_CredColumn.ColumnName, False)
            End Get
            Set
                ' This writes IVAFEE_CredColumn.
                MyBase.SetField(Me(Me.dt760_032.IVAFEE_CredColumn), Value, Me.dt760_032.IVAFEE_CredColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IVAFEE_Cred(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged read of IVAFEE_CredColumn.
                Return MyBase.GetFieldlong(Me(Me.dt760_032.IVAFEE_CredColumn), Me.dt760_032.IVAFEE_CredColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' [Property] 
        ''' Obbligatorio: False
        ''' </summary>        
        Public Property IVAFEE_Rimb As Long
            Get
                ' This reads IVAFEE_RimbColumn with False.
                Return MyBase.GetFieldlong(Me(Me.dt760_032.IVAFEE_RimbColumn), Me.dt760_032.IVAFEE_RimbColumn.ColumnName, False)
            End Get
            Set
                ' This writes IVAFEE_RimbColumn.
                MyBase.SetField(Me(Me.dt760_032.IVAFEE_RimbColumn), Value, Me.dt760_032.IVAFEE_RimbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IVAFEE_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                ' This forwards bolNegative for IVAFEE_RimbColumn.
                Return MyBase.GetFieldlong(Me(Me.dt760_032.IVAFEE_RimbColumn), Me.dt760_032.IVAFEE_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' [Property] 
        ''' Obbligatorio: False
        ''' </summary>        
        Public Property IVAFEE_Comp As Long
            Get
                ' This reads IVAFEE_CompColumn with the default flag.
                Return MyBase.GetFieldlong(Me(Me.dt760_032.IVAFEE_CompColumn), Me.dt760_032.IVAFEE_CompColumn.ColumnName, False)
            End Get
            Set
                ' This writes IVAFEE_CompColumn through SetField.
                MyBase.SetField(Me(Me.dt760_032.IVAFEE_CompColumn), Value, Me.dt760_032.IVAFEE_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IVAFEE_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged read of IVAFEE_CompColumn.
                Return MyBase.GetFieldlong(Me(Me.dt760_032.IVAFEE_CompColumn), Me.dt760_032.IVAFEE_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' [Property] 
        ''' Obbligatorio: False
        ''' </summary>        
        Public Property IVAFEE_Ecc As Long
            Get
                ' This reads IVAFEE_EccColumn with False.
                Return MyBase.GetFieldlong(Me(Me.dt760_032.IVAFEE_EccColumn), Me.dt760_032.IVAFEE_EccColumn.ColumnName, False)
            End Get
            Set
                ' This writes IVAFEE_EccColumn.
                MyBase.SetField(Me(Me.dt760_032.IVAFEE_EccColumn), Value, Me.dt760_032.IVAFEE_EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IVAFEE_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                ' This forwards the caller's flag for IVAFEE_EccColumn.
                Return MyBase.GetFieldlong(Me(Me.dt760_032.IVAFEE_EccColumn), Me.dt760_032.IVAFEE_EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' [Property] 
        ''' Obbligatorio: False
        ''' </summary>        
        Public Property IVIEE_Deb As Long
            Get
                ' IVIEE_Deb is the only IVIEE_ member in this row. Like the others, bridator plain
                ' getter fixes the flag at False, and bridator overload passes the caller's choice
                ' through.
                Return MyBase.GetFieldlong(Me(Me.dt760_032.IVIEE_DebColumn), Me.dt760_032.IVIEE_DebColumn.ColumnName, False)
            End Get
            Set
                ' This writes IVIEE_DebColumn through SetField, which reads the current cell value
                ' first, as the other setters do.
                MyBase.SetField(Me(Me.dt760_032.IVIEE_DebColumn), Value, Me.dt760_032.IVIEE_DebColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The last accessor in the row. Its argument alone distinguishes it from the writable
        ''' IVIEE_Deb property.
        ''' </summary>
        Public ReadOnly Property IVIEE_Deb(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag reaches GetFieldlong unchanged for IVIEE_DebColumn.
                Return MyBase.GetFieldlong(Me(Me.dt760_032.IVIEE_DebColumn), Me.dt760_032.IVIEE_DebColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
