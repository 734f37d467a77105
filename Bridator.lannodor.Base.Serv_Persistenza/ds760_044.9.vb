' Exposes one row of the 760_044 table as typed properties, with Option Strict Off allowing late
' binding and implicit narrowing throughout. Each property is a thin wrapper: it finds its cell
' through the matching column object on dt760_044, then passes the raw cell value and that
' column's name to a base-class helper. Reads use GetFieldShort, GetFieldlong or GetFieldString
' according to the property's type, and every write goes through SetField. None of these
' properties keeps a value of its own, so each get goes back to the cell.
Option Strict Off
Option Explicit On

Imports System.Data.SqlTypes
Imports Bridator.Framework.Base.Serv_DefBase.CommonDefinition

Partial Public Class ds760_044
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_044Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' This is the only Short-typed field here. A caller holding a wider number must convert it
        ''' before the setter sees it; under Option Strict Off that conversion is implicit and
        ''' throws OverflowException outside -32768..32767.
        ''' </summary>
        Public Property FlagIrapPersDip() As Short
            Get
                ' The flag is read as a Short. The column object picks the cell and bridator ColumnName
                ' goes along, so the helper gets the field name together with the raw Object
                ' value. With Option Strict Off that value is not type-checked at this call.
                Return GetFieldShort(Me(Me.dt760_044.FlagIrapPersDipColumn), Me.dt760_044.FlagIrapPersDipColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The cell's current value goes first, then the new value and the column name. Any
                ' conversion or validation is left to SetField, because the setter does none of
                ' its own.
                SetField(Me(Me.dt760_044.FlagIrapPersDipColumn), value, Me.dt760_044.FlagIrapPersDipColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The plain getter fixes the third argument at False. So IrapDipendente and
        ''' IrapDipendente(False) return the same result, and only the Boolean overload below lets a
        ''' caller pass True.
        ''' </summary>
        Public Property IrapDipendente() As Long
            Get
                ' Me(column) is the DataRow default indexer taking a DataColumn, so the cell is
                ' found by column object rather than by name or ordinal. The name travels only for
                ' the helper's use.
                Return GetFieldlong(Me(Me.dt760_044.IrapDipendenteColumn), Me.dt760_044.IrapDipendenteColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter takes no flag, because the Boolean mode exists only on reads. A
                ' written value can later be read back through either form.
                SetField(Me(Me.dt760_044.IrapDipendenteColumn), value, Me.dt760_044.IrapDipendenteColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Boolean goes straight to GetFieldlong as its third parameter, so what True changes
        ''' is decided there and not in this class. This overload is ReadOnly, so assignments must
        ''' use the parameterless form.
        ''' </summary>
        Public ReadOnly Property IrapDipendente(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.IrapDipendenteColumn), Me.dt760_044.IrapDipendenteColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Codes and values live in separate columns with matching suffixes, such as Cod16 with
        ''' Val16. Each setter passes only bridator own column to SetField, so a caller changing a pair
        ''' must write both halves.
        ''' </summary>
        Public Property VarDimCod16() As String
            Get
                Return GetFieldString(Me(Me.dt760_044.VarDimCod16Column), Me.dt760_044.VarDimCod16Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' A Nothing string is handed to SetField unchanged. Whether it ends up as DBNull
                ' or as an empty string is that helper's rule.
                SetField(Me(Me.dt760_044.VarDimCod16Column), value, Me.dt760_044.VarDimCod16Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal16() As Long
            Get
                ' Every Val getter follows the same shape: the cell value, the column name and
                ' False. Changing the helper's meaning of the flag therefore changes all the
                ' parameterless Long reads at once.
                Return GetFieldlong(Me(Me.dt760_044.VarDimVal16Column), Me.dt760_044.VarDimVal16Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_044.VarDimVal16Column), value, Me.dt760_044.VarDimVal16Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Example: VarDimVal16 and VarDimVal16(True) read the same cell and differ only in the
        ''' third argument given to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property VarDimVal16(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.VarDimVal16Column), Me.dt760_044.VarDimVal16Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod17() As String
            Get
                ' Cod getters return whatever GetFieldString makes of the cell, so the result for
                ' an empty or DBNull cell comes from that helper and not from here.
                Return GetFieldString(Me(Me.dt760_044.VarDimCod17Column), Me.dt760_044.VarDimCod17Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_044.VarDimCod17Column), value, Me.dt760_044.VarDimCod17Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal17() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.VarDimVal17Column), Me.dt760_044.VarDimVal17Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_044.VarDimVal17Column), value, Me.dt760_044.VarDimVal17Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal17(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.VarDimVal17Column), Me.dt760_044.VarDimVal17Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The suffixes jump from 17 to 19 because they follow the column names on dt760_044. Code
        ''' that builds property or column names from a running index would not line up with these.
        ''' </summary>
        Public Property VarDimCod19() As String
            Get
                Return GetFieldString(Me(Me.dt760_044.VarDimCod19Column), Me.dt760_044.VarDimCod19Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_044.VarDimCod19Column), value, Me.dt760_044.VarDimCod19Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal19() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.VarDimVal19Column), Me.dt760_044.VarDimVal19Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_044.VarDimVal19Column), value, Me.dt760_044.VarDimVal19Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal19(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.VarDimVal19Column), Me.dt760_044.VarDimVal19Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod20() As String
            Get
                ' As with the other codes, the getter does no trimming or case change, so
                ' comparisons against this value see the text exactly as the helper returns it.
                Return GetFieldString(Me(Me.dt760_044.VarDimCod20Column), Me.dt760_044.VarDimCod20Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_044.VarDimCod20Column), value, Me.dt760_044.VarDimCod20Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal20() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.VarDimVal20Column), Me.dt760_044.VarDimVal20Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_044.VarDimVal20Column), value, Me.dt760_044.VarDimVal20Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal20(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.VarDimVal20Column), Me.dt760_044.VarDimVal20Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod22() As String
            Get
                Return GetFieldString(Me(Me.dt760_044.VarDimCod22Column), Me.dt760_044.VarDimCod22Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_044.VarDimCod22Column), value, Me.dt760_044.VarDimCod22Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal22() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.VarDimVal22Column), Me.dt760_044.VarDimVal22Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_044.VarDimVal22Column), value, Me.dt760_044.VarDimVal22Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal22(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.VarDimVal22Column), Me.dt760_044.VarDimVal22Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod23() As String
            Get
                Return GetFieldString(Me(Me.dt760_044.VarDimCod23Column), Me.dt760_044.VarDimCod23Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_044.VarDimCod23Column), value, Me.dt760_044.VarDimCod23Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ImuDed breaks the Cod/Val naming but keeps the Long pattern: a read/write form with the
        ''' flag fixed at False, plus a ReadOnly Boolean overload.
        ''' </summary>
        Public Property ImuDed() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.ImuDedColumn), Me.dt760_044.ImuDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_044.ImuDedColumn), value, Me.dt760_044.ImuDedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing False here gives the same result as the parameterless ImuDed.
        ''' </summary>
        Public ReadOnly Property ImuDed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.ImuDedColumn), Me.dt760_044.ImuDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod26() As String
            Get
                Return GetFieldString(Me(Me.dt760_044.VarDimCod26Column), Me.dt760_044.VarDimCod26Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_044.VarDimCod26Column), value, Me.dt760_044.VarDimCod26Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal26() As Long
            Get
                ' Because the value and its code sit in separate cells, a row can hold a value
                ' here with an empty VarDimCod26. Nothing in these properties ties the two
                ' together.
                Return GetFieldlong(Me(Me.dt760_044.VarDimVal26Column), Me.dt760_044.VarDimVal26Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_044.VarDimVal26Column), value, Me.dt760_044.VarDimVal26Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal26(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.VarDimVal26Column), Me.dt760_044.VarDimVal26Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod27() As String
            Get
                Return GetFieldString(Me(Me.dt760_044.VarDimCod27Column), Me.dt760_044.VarDimCod27Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_044.VarDimCod27Column), value, Me.dt760_044.VarDimCod27Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal27() As Long
            Get
                ' The read goes through the DataRow indexer each time, so a value changed through
                ' the table or another row reference shows up on the next get.
                Return GetFieldlong(Me(Me.dt760_044.VarDimVal27Column), Me.dt760_044.VarDimVal27Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_044.VarDimVal27Column), value, Me.dt760_044.VarDimVal27Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal27(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.VarDimVal27Column), Me.dt760_044.VarDimVal27Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod28() As String
            Get
                Return GetFieldString(Me(Me.dt760_044.VarDimCod28Column), Me.dt760_044.VarDimCod28Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_044.VarDimCod28Column), value, Me.dt760_044.VarDimCod28Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal28() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.VarDimVal28Column), Me.dt760_044.VarDimVal28Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Like every setter here, this passes the Long as an Object argument alongside the
                ' column name. Type matching against the column is left to SetField and the
                ' DataRow.
                SetField(Me(Me.dt760_044.VarDimVal28Column), value, Me.dt760_044.VarDimVal28Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal28(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.VarDimVal28Column), Me.dt760_044.VarDimVal28Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod29() As String
            Get
                Return GetFieldString(Me(Me.dt760_044.VarDimCod29Column), Me.dt760_044.VarDimCod29Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_044.VarDimCod29Column), value, Me.dt760_044.VarDimCod29Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal29() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.VarDimVal29Column), Me.dt760_044.VarDimVal29Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_044.VarDimVal29Column), value, Me.dt760_044.VarDimVal29Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal29(ByVal bolNegative As Boolean) As Long
            Get
                ' Same cell as VarDimVal29, read with the caller's flag instead of False.
                Return GetFieldlong(Me(Me.dt760_044.VarDimVal29Column), Me.dt760_044.VarDimVal29Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod34() As String
            Get
                Return GetFieldString(Me(Me.dt760_044.VarDimCod34Column), Me.dt760_044.VarDimCod34Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Writing a code does not clear or update VarDimVal34; callers changing one of the
                ' pair must set the other themselves.
                SetField(Me(Me.dt760_044.VarDimCod34Column), value, Me.dt760_044.VarDimCod34Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal34() As Long
            Get
                ' This getter passes False to GetFieldlong like the other Val getters, and
                ' VarDimVal34 is offered only in this read/write form.
                Return GetFieldlong(Me(Me.dt760_044.VarDimVal34Column), Me.dt760_044.VarDimVal34Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_044.VarDimVal34Column), value, Me.dt760_044.VarDimVal34Column.ColumnName)
            End Set
        End Property


    End Class

End Class
