' Gives typed access to the cells of one row of the 760_003 table. Each property maps a single
' column to a Long, Short or String, reading through the base-class helpers GetFieldlong,
' GetFieldShort or GetFieldString and writing through SetField. Every accessor looks up its
' DataColumn on the row's dt760_003 object, fetches the cell with the row indexer, and hands that
' cell plus the column name to the helper, so the accessors keep no state of their own beyond the
' row's cells. Most Long columns come in pairs: a read-write property that passes False as the
' helper's last argument, and a read-only overload that passes the caller's bolNegative instead.
' With Option Strict Off, values convert implicitly wherever the helper types and the declared
' property types differ.
Option Strict Off
Option Explicit On

Imports System

Partial Public Class ds760_003
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_003Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Reading RipToQ29 makes the same call as RipToQ29(False). The overload below changes only
        ''' that last argument, so both read the same cell.
        ''' </summary>
        Public Property RipToQ29() As Long
            Get
                ' Me(column) is the DataRow indexer keyed by DataColumn, so GetFieldlong receives
                ' the raw cell value, and its result is returned as this property's Long.
                Return Me.GetFieldlong(Me(Me.dt760_003.RipToQ29Column), Me.dt760_003.RipToQ29Column.ColumnName, False)
            End Get
            Set
                ' The cell is addressed by the DataColumn object, not by bridator name, so the lookup
                ' still works if ColumnName changes. The name is only passed along to SetField.
                Me.SetField(Me(Me.dt760_003.RipToQ29Column), value, Me.dt760_003.RipToQ29Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VB allows this overload beside the read-write property because the parameter lists
        ''' differ. It is ReadOnly, so an assignment can only go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property RipToQ29(bolNegative As Boolean) As Long
            Get
                ' bolNegative reaches GetFieldlong unchanged. For example, RipToQ29(True) and
                ' RipToQ29(False) fetch the same cell, so any difference between their results
                ' comes from GetFieldlong alone.
                Return Me.GetFieldlong(Me(Me.dt760_003.RipToQ29Column), Me.dt760_003.RipToQ29Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' RipToQ30 follows the RipToQ29 pattern exactly. Only the column object looked up on
        ''' dt760_003 differs, so a new column of this kind needs both the read-write property and
        ''' the read-only overload written the same way.
        ''' </summary>
        Public Property RipToQ30() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.RipToQ30Column), Me.dt760_003.RipToQ30Column.ColumnName, False)
            End Get
            Set
                ' The first argument is the cell expression Me(column). If SetField declares that
                ' parameter ByRef, VB copies the value back into the cell after the call, so any
                ' change SetField makes to that argument lands in the row.
                Me.SetField(Me(Me.dt760_003.RipToQ30Column), value, Me.dt760_003.RipToQ30Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RipToQ30(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.RipToQ30Column), Me.dt760_003.RipToQ30Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' RipToQ29, RipToQ30 and RipToQ31 each address their own DataColumn, so assigning one
        ''' leaves the other two cells untouched.
        ''' </summary>
        Public Property RipToQ31() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.RipToQ31Column), Me.dt760_003.RipToQ31Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.RipToQ31Column), value, Me.dt760_003.RipToQ31Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RipToQ31(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.RipToQ31Column), Me.dt760_003.RipToQ31Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Short columns call GetFieldShort with only the cell and its name. No flag is passed,
        ''' which is why these columns have no bolNegative overload and every caller gets the same
        ''' read.
        ''' </summary>
        Public Property FlagExArt118e123() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_003.FlagExArt118e123Column), Me.dt760_003.FlagExArt118e123Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.FlagExArt118e123Column), value, Me.dt760_003.FlagExArt118e123Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The setter hands any Short to SetField as given, because no range check is made in this
        ''' property.
        ''' </summary>
        Public Property FlagArt96() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_003.FlagArt96Column), Me.dt760_003.FlagArt96Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.FlagArt96Column), value, Me.dt760_003.FlagArt96Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The _c1 and _c3 properties are separate columns, each with bridator own getter and setter, so
        ''' setting one leaves the other as it was.
        ''' </summary>
        Public Property FabbStrumNum_c1() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_003.FabbStrumNum_c1Column), Me.dt760_003.FabbStrumNum_c1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.FabbStrumNum_c1Column), value, Me.dt760_003.FabbStrumNum_c1Column.ColumnName)
            End Set
        End Property
        
        Public Property FabbStrumNum_c3() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_003.FabbStrumNum_c3Column), Me.dt760_003.FabbStrumNum_c3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.FabbStrumNum_c3Column), value, Me.dt760_003.FabbStrumNum_c3Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' AltriFabbNum uses the same _c1/_c3 pairing as FabbStrumNum. Each is a plain Short read
        ''' and write on its own column.
        ''' </summary>
        Public Property AltriFabbNum_c1() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_003.AltriFabbNum_c1Column), Me.dt760_003.AltriFabbNum_c1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.AltriFabbNum_c1Column), value, Me.dt760_003.AltriFabbNum_c1Column.ColumnName)
            End Set
        End Property
        
        Public Property AltriFabbNum_c3() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_003.AltriFabbNum_c3Column), Me.dt760_003.AltriFabbNum_c3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.AltriFabbNum_c3Column), value, Me.dt760_003.AltriFabbNum_c3Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This value is held as String rather than Date, so callers pass and receive bridator text
        ''' form. No conversion to or from a date happens in this property.
        ''' </summary>
        Public Property DatCessAtt() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.DatCessAttColumn), Me.dt760_003.DatCessAttColumn.ColumnName)
            End Get
            Set
                ' Any text, including an empty string, goes to SetField as received, because no
                ' format check happens in this setter.
                Me.SetField(Me(Me.dt760_003.DatCessAttColumn), value, Me.dt760_003.DatCessAttColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The parameterless F49DiCui and F49DiCui(False) make identical GetFieldlong calls, so
        ''' code may use either form without a change in result.
        ''' </summary>
        Public Property F49DiCui() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.F49DiCuiColumn), Me.dt760_003.F49DiCuiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.F49DiCuiColumn), value, Me.dt760_003.F49DiCuiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F49DiCui(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.F49DiCuiColumn), Me.dt760_003.F49DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' F49Bar is a String column even though it sits next to the Long F49DiCui, so it reads
        ''' through GetFieldString and takes no bolNegative argument.
        ''' </summary>
        Public Property F49Bar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.F49BarColumn), Me.dt760_003.F49BarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.F49BarColumn), value, Me.dt760_003.F49BarColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' F52c5Man and F52c5 read and write different columns. Setting one does not update the
        ''' other in this class, so callers that need them to agree must set both.
        ''' </summary>
        Public Property F52c5Man() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.F52c5ManColumn), Me.dt760_003.F52c5ManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.F52c5ManColumn), value, Me.dt760_003.F52c5ManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F52c5Man(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.F52c5ManColumn), Me.dt760_003.F52c5ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F52c5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.F52c5Column), Me.dt760_003.F52c5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.F52c5Column), value, Me.dt760_003.F52c5Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' As with the other overloads, only bolNegative differs from the parameterless F52c5
        ''' getter. The cell and the column name are the same.
        ''' </summary>
        Public ReadOnly Property F52c5(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.F52c5Column), Me.dt760_003.F52c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' NumModImpFam is held as Short, so values outside the Short range cannot reach this
        ''' setter without a conversion at the caller.
        ''' </summary>
        Public Property NumModImpFam() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_003.NumModImpFamColumn), Me.dt760_003.NumModImpFamColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.NumModImpFamColumn), value, Me.dt760_003.NumModImpFamColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' RitNoUtil_Flag reads through GetFieldShort like the other Short columns, so it has a
        ''' single read-write form and no bolNegative variant.
        ''' </summary>
        Public Property RitNoUtil_Flag() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_003.RitNoUtil_FlagColumn), Me.dt760_003.RitNoUtil_FlagColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.RitNoUtil_FlagColumn), value, Me.dt760_003.RitNoUtil_FlagColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' PerdNoCompIlliImpr keeps the Long pairing: the plain property passes False, and the
        ''' overload below passes the caller's flag.
        ''' </summary>
        Public Property PerdNoCompIlliImpr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.PerdNoCompIlliImprColumn), Me.dt760_003.PerdNoCompIlliImprColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.PerdNoCompIlliImprColumn), value, Me.dt760_003.PerdNoCompIlliImprColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdNoCompIlliImpr(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.PerdNoCompIlliImprColumn), Me.dt760_003.PerdNoCompIlliImprColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The IAS figures come in _c1 and _c2 columns per category. Each one except IASAltreAtt_c2
        ''' has a read-only bolNegative overload beside bridator read-write property.
        ''' </summary>
        Public Property IASImmobili_c1() As Long
            Get
                ' Each _c1 and _c2 property looks up its own DataColumn, so IASImmobili_c1 and
                ' IASImmobili_c2 are read and written independently.
                Return Me.GetFieldlong(Me(Me.dt760_003.IASImmobili_c1Column), Me.dt760_003.IASImmobili_c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.IASImmobili_c1Column), value, Me.dt760_003.IASImmobili_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IASImmobili_c1(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IASImmobili_c1Column), Me.dt760_003.IASImmobili_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' For example, reading IASImmobili_c2 calls GetFieldlong with the IASImmobili_c2 cell, its
        ''' column name and False. Reading IASImmobili_c2(True) passes the same cell and name with
        ''' True.
        ''' </summary>
        Public Property IASImmobili_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IASImmobili_c2Column), Me.dt760_003.IASImmobili_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.IASImmobili_c2Column), value, Me.dt760_003.IASImmobili_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IASImmobili_c2(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IASImmobili_c2Column), Me.dt760_003.IASImmobili_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IASAttiImmat_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IASAttiImmat_c1Column), Me.dt760_003.IASAttiImmat_c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.IASAttiImmat_c1Column), value, Me.dt760_003.IASAttiImmat_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IASAttiImmat_c1(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IASAttiImmat_c1Column), Me.dt760_003.IASAttiImmat_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' IASAttiImmat_c2 mirrors IASAttiImmat_c1 apart from the column object, so edits to one
        ''' pair member are usually needed in the other as well.
        ''' </summary>
        Public Property IASAttiImmat_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IASAttiImmat_c2Column), Me.dt760_003.IASAttiImmat_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.IASAttiImmat_c2Column), value, Me.dt760_003.IASAttiImmat_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IASAttiImmat_c2(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IASAttiImmat_c2Column), Me.dt760_003.IASAttiImmat_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IASAltreAtt_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IASAltreAtt_c1Column), Me.dt760_003.IASAltreAtt_c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.IASAltreAtt_c1Column), value, Me.dt760_003.IASAltreAtt_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IASAltreAtt_c1(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IASAltreAtt_c1Column), Me.dt760_003.IASAltreAtt_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Because this column has only the read-write form, every read of IASAltreAtt_c2 reaches
        ''' GetFieldlong with False, and a caller cannot pass True here.
        ''' </summary>
        Public Property IASAltreAtt_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IASAltreAtt_c2Column), Me.dt760_003.IASAltreAtt_c2Column.ColumnName, False)
            End Get
            Set
                ' The write path is the same SetField call as every other column. It passes the
                ' current cell, the new Long value and the column name.
                Me.SetField(Me(Me.dt760_003.IASAltreAtt_c2Column), value, Me.dt760_003.IASAltreAtt_c2Column.ColumnName)
            End Set
        End Property
    End Class
    
End Class
