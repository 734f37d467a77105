' Gives a dataset derived from DataSetBase one typed row class, so callers read and write each
' column of a row through a named property rather than by indexing columns. Every getter reads the
' raw cell with the DataRow indexer and passes it, with the column name, to GetFieldString or
' GetFieldlong from DataRowBase, which return a String or Long. Every setter passes the old cell,
' the new value and the column name to SetField. Column objects are looked up through dt760_199 on
' each access, and the properties add no fields of their own. Option Strict Off allows implicit
' narrowing conversions and late binding here, so a change to a helper's signature may only show
' up at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_199
    Inherits DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_199Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Every String property below has this shape. The getter reads the current cell with
        ''' Me(column) and lets GetFieldString convert it, passing the column name as well. As with
        ''' any DataRow, reading a deleted row through the indexer throws.
        ''' </summary>
        Public Property S112Com() As String
            Get 
                ' For an empty cell, Me(column) yields DBNull.Value, not Nothing, so how this
                ' property treats a null value depends entirely on what GetFieldString does with
                ' that object.
                Return Me.GetFieldString(Me(dt760_199.S112ComColumn), dt760_199.S112ComColumn.ColumnName)
            End Get
            Set
                ' The setter passes the cell's current value as well as the new one, so SetField
                ' receives both. Whether assigning an equal value changes the row state is decided
                ' in SetField, not here.
                Me.SetField(Me(dt760_199.S112ComColumn), value, dt760_199.S112ComColumn.ColumnName)
            End Set
        End Property
        
        Public Property S112Pro() As String
            Get 
                ' The name is read from the column object instead of being written as a literal,
                ' so the name passed to the helper always matches the column being read.
                Return Me.GetFieldString(Me(dt760_199.S112ProColumn), dt760_199.S112ProColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_199.S112ProColumn), value, dt760_199.S112ProColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This column is handled exactly like S112Com and S112Pro; only the column object differs.
        ''' </summary>
        Public Property S112CodCom() As String
            Get 
                Return Me.GetFieldString(Me(dt760_199.S112CodComColumn), dt760_199.S112CodComColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_199.S112CodComColumn), value, dt760_199.S112CodComColumn.ColumnName)
            End Set
        End Property
        
        Public Property S112Ind() As String
            Get 
                Return Me.GetFieldString(Me(dt760_199.S112IndColumn), dt760_199.S112IndColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_199.S112IndColumn), value, dt760_199.S112IndColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This column is still read as a String like the others, so callers that need a number
        ''' must convert it themselves.
        ''' </summary>
        Public Property S112Cap() As String
            Get 
                Return Me.GetFieldString(Me(dt760_199.S112CapColumn), dt760_199.S112CapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_199.S112CapColumn), value, dt760_199.S112CapColumn.ColumnName)
            End Set
        End Property
        
        Public Property S112Categ() As String
            Get 
                Return Me.GetFieldString(Me(dt760_199.S112CategColumn), dt760_199.S112CategColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_199.S112CategColumn), value, dt760_199.S112CategColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This column is also exposed as a String, so no parsing or formatting of its contents
        ''' happens in this property.
        ''' </summary>
        Public Property S112DataVer() As String
            Get 
                Return Me.GetFieldString(Me(dt760_199.S112DataVerColumn), dt760_199.S112DataVerColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_199.S112DataVerColumn), value, dt760_199.S112DataVerColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The Long properties differ from the String ones only by the third Boolean argument of
        ''' GetFieldlong. The parameterless getter always passes False, so it returns the same value
        ''' as S113_Increm(False).
        ''' </summary>
        Public Property S113_Increm() As Long
            Get 
                Return Me.GetFieldlong(Me(dt760_199.S113_IncremColumn), dt760_199.S113_IncremColumn.ColumnName, false)
            End Get
            Set
                ' Writes of Long values go through the same SetField used for strings, so the
                ' Boolean argument affects reads only and has no effect on what is stored.
                Me.SetField(Me(dt760_199.S113_IncremColumn), value, dt760_199.S113_IncremColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload differs only by bridator Boolean argument, which is passed straight to
        ''' GetFieldlong. It is read-only, so the column can only be assigned through the
        ''' parameterless property. Each Long amount below repeats this pair.
        ''' </summary>
        Public ReadOnly Property S113_Increm(bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(dt760_199.S113_IncremColumn), dt760_199.S113_IncremColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' S113_Decr repeats the S113_Increm pair on its own column. A read-write parameterless
        ''' property plus a read-only Boolean overload is the pattern for each Long column from here
        ''' through S113EccRip.
        ''' </summary>
        Public Property S113_Decr() As Long
            Get 
                Return Me.GetFieldlong(Me(dt760_199.S113_DecrColumn), dt760_199.S113_DecrColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(dt760_199.S113_DecrColumn), value, dt760_199.S113_DecrColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' A caller that needs this value with the Boolean set to True must use this overload,
        ''' because the parameterless property always passes False.
        ''' </summary>
        Public ReadOnly Property S113_Decr(bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(dt760_199.S113_DecrColumn), dt760_199.S113_DecrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S113_Riduz() As Long
            Get 
                Return Me.GetFieldlong(Me(dt760_199.S113_RiduzColumn), dt760_199.S113_RiduzColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(dt760_199.S113_RiduzColumn), value, dt760_199.S113_RiduzColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S113_Riduz(bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(dt760_199.S113_RiduzColumn), dt760_199.S113_RiduzColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This value is stored in its own column. Nothing in this class computes it from
        ''' S113_Increm or S113_Decr, so it changes only when it is assigned.
        ''' </summary>
        Public Property S113_Diff() As Long
            Get 
                Return Me.GetFieldlong(Me(dt760_199.S113_DiffColumn), dt760_199.S113_DiffColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(dt760_199.S113_DiffColumn), value, dt760_199.S113_DiffColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S113_Diff(bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(dt760_199.S113_DiffColumn), dt760_199.S113_DiffColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This is the same Long pair on yet another column, and its getter again defaults the
        ''' Boolean to False.
        ''' </summary>
        Public Property S113_DaPN() As Long
            Get 
                Return Me.GetFieldlong(Me(dt760_199.S113_DaPNColumn), dt760_199.S113_DaPNColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(dt760_199.S113_DaPNColumn), value, dt760_199.S113_DaPNColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S113_DaPN(bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(dt760_199.S113_DaPNColumn), dt760_199.S113_DaPNColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Assigning this property through the setter and reading it back with S113_MinImp(False)
        ''' both use the same column object, so the two stay consistent.
        ''' </summary>
        Public Property S113_MinImp() As Long
            Get 
                Return Me.GetFieldlong(Me(dt760_199.S113_MinImpColumn), dt760_199.S113_MinImpColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(dt760_199.S113_MinImpColumn), value, dt760_199.S113_MinImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S113_MinImp(bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(dt760_199.S113_MinImpColumn), dt760_199.S113_MinImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S113_Rend() As Long
            Get 
                Return Me.GetFieldlong(Me(dt760_199.S113_RendColumn), dt760_199.S113_RendColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(dt760_199.S113_RendColumn), value, dt760_199.S113_RendColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S113_Rend(bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(dt760_199.S113_RendColumn), dt760_199.S113_RendColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' S113_CodFis sits among the Long columns but is a String, so it uses GetFieldString and
        ''' has no Boolean overload.
        ''' </summary>
        Public Property S113_CodFis() As String
            Get 
                Return Me.GetFieldString(Me(dt760_199.S113_CodFisColumn), dt760_199.S113_CodFisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_199.S113_CodFisColumn), value, dt760_199.S113_CodFisColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' From here the Long pairs continue unchanged. Each overload must name the same column as
        ''' its parameterless property, or the two reads would diverge.
        ''' </summary>
        Public Property S113_RendAttr() As Long
            Get 
                Return Me.GetFieldlong(Me(dt760_199.S113_RendAttrColumn), dt760_199.S113_RendAttrColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(dt760_199.S113_RendAttrColumn), value, dt760_199.S113_RendAttrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S113_RendAttr(bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(dt760_199.S113_RendAttrColumn), dt760_199.S113_RendAttrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S113_EccPreg() As Long
            Get 
                Return Me.GetFieldlong(Me(dt760_199.S113_EccPregColumn), dt760_199.S113_EccPregColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(dt760_199.S113_EccPregColumn), value, dt760_199.S113_EccPregColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S113_EccPreg(bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(dt760_199.S113_EccPregColumn), dt760_199.S113_EccPregColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S113_EccNoAttr() As Long
            Get 
                Return Me.GetFieldlong(Me(dt760_199.S113_EccNoAttrColumn), dt760_199.S113_EccNoAttrColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(dt760_199.S113_EccNoAttrColumn), value, dt760_199.S113_EccNoAttrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S113_EccNoAttr(bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(dt760_199.S113_EccNoAttrColumn), dt760_199.S113_EccNoAttrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This is another stored column. No code here sums the other Long columns into it, so it
        ''' holds whatever was last assigned.
        ''' </summary>
        Public Property S113_RendTot() As Long
            Get 
                Return Me.GetFieldlong(Me(dt760_199.S113_RendTotColumn), dt760_199.S113_RendTotColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(dt760_199.S113_RendTotColumn), value, dt760_199.S113_RendTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S113_RendTot(bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(dt760_199.S113_RendTotColumn), dt760_199.S113_RendTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This Long pair follows the same pattern; its getter passes False to GetFieldlong just
        ''' like the others.
        ''' </summary>
        Public Property S113EcccreIRAP() As Long
            Get 
                Return Me.GetFieldlong(Me(dt760_199.S113EcccreIRAPColumn), dt760_199.S113EcccreIRAPColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(dt760_199.S113EcccreIRAPColumn), value, dt760_199.S113EcccreIRAPColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S113EcccreIRAP(bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(dt760_199.S113EcccreIRAPColumn), dt760_199.S113EcccreIRAPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' S113EccRip has the last Long pair in the class.
        ''' </summary>
        Public Property S113EccRip() As Long
            Get 
                Return Me.GetFieldlong(Me(dt760_199.S113EccRipColumn), dt760_199.S113EccRipColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(dt760_199.S113EccRipColumn), value, dt760_199.S113EccRipColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S113EccRip(bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(dt760_199.S113EccRipColumn), dt760_199.S113EccRipColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' S113c15 is a String, so like S113_CodFis it has only the single read-write property.
        ''' </summary>
        Public Property S113c15() As String
            Get 
                Return Me.GetFieldString(Me(dt760_199.S113c15Column), dt760_199.S113c15Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_199.S113c15Column), value, dt760_199.S113c15Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' S114_EccPreg_c1 is the only Long property here without a read-only Boolean overload, so
        ''' its value can be read only with the Boolean fixed at False.
        ''' </summary>
        Public Property S114_EccPreg_c1() As Long
            Get 
                Return Me.GetFieldlong(Me(dt760_199.S114_EccPreg_c1Column), dt760_199.S114_EccPreg_c1Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(dt760_199.S114_EccPreg_c1Column), value, dt760_199.S114_EccPreg_c1Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
