' Typed Long accessors for one row class of the ds760_027 dataset, where every value lives in a
' DataRow cell and none is held in fields, since the Fields region is empty. Each column gets a
' read/write property, and every column but the last also gets a read-only overload that takes a
' Boolean. Reads pass the cell from the row indexer to the GetFieldlong helper, together with the
' column's name and a flag; writes pass the cell, the new value and the name to SetField(Of Long).
' The column object and its name are both taken from the same dt760_027 column property, so each
' call pairs a cell with its own name. Option Strict Off permits implicit narrowing, so callers
' can assign other numeric types without an explicit conversion.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports mcommand = System.Data.CommandType
Imports Microsoft.VisualBasic

Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.Framework


Partial Public Class ds760_027
    Inherits DataSetBase

#Region "_760_027Row"

    Partial Public Class _760_027Row
        Inherits DataRowBase

#Region " Fields "

#End Region
        ''' <summary>
        ''' Because the class has no fields, two instances wrapping the same DataRow always see the
        ''' same value for this column.
        ''' </summary>
        Public Property N20c3_Ires() As Long
            Get
                ' The cell is fetched through the row indexer on every call, so nothing is cached
                ' here. The value reflects the latest assignment to the row, including one made
                ' inside an open edit. The column object and bridator ColumnName are taken from the
                ' same table property, so the helper always receives a matching pair.
                Return GetFieldlong(Me(Me.dt760_027.N20c3_IresColumn), Me.dt760_027.N20c3_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The value goes to the shared helper typed as Long, with the column name
                ' alongside. This setter does no range check, rounding or sign handling of bridator
                ' own, so whatever the caller assigns is what the helper receives.
                SetField(Of Long)(Me(Me.dt760_027.N20c3_IresColumn), Value, Me.dt760_027.N20c3_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload has no setter, so writes always go through the parameterless property.
        ''' Calling the name with no argument selects the read/write property, and calling it with
        ''' one Boolean selects this overload.
        ''' </summary>
        Public ReadOnly Property N20c3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' The column and name match the plain getter, and only the third argument changes.
                ' So for a cell holding 1500, N20c3_Ires and N20c3_Ires(False) make identical
                ' calls, passing 1500, the column name and False, while N20c3_Ires(True) passes
                ' True in the last position.
                Return GetFieldlong(Me(Me.dt760_027.N20c3_IresColumn), Me.dt760_027.N20c3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Follows the N20c3 pattern, but every reference points at the N20c4 column property.
        ''' </summary>
        Public Property N20c4_Ires() As Long
            Get
                ' The indexer returns the stored object without conversion, so a DBNull cell
                ' reaches GetFieldlong unchanged, and the helper decides what Long to return for
                ' it.
                Return GetFieldlong(Me(Me.dt760_027.N20c4_IresColumn), Me.dt760_027.N20c4_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The cell argument and the name argument must name the same column property. If
                ' an edit changes one and not the other, one column's cell is paired with another
                ' column's name.
                SetField(Of Long)(Me(Me.dt760_027.N20c4_IresColumn), Value, Me.dt760_027.N20c4_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A read-only flag variant for N20c4 that forwards bolNegative unchanged.
        ''' </summary>
        Public ReadOnly Property N20c4_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N20c4_IresColumn), Me.dt760_027.N20c4_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The N20c5 accessors follow the same pattern.
        ''' </summary>
        Public Property N20c5_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N20c5_IresColumn), Me.dt760_027.N20c5_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The Long parameter fixes the type argument, so a wider value from a caller is
                ' narrowed by VB before the setter runs, because Option Strict is off.
                SetField(Of Long)(Me(Me.dt760_027.N20c5_IresColumn), Value, Me.dt760_027.N20c5_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The caller's flag for N20c5 is passed straight to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property N20c5_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N20c5_IresColumn), Me.dt760_027.N20c5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The columns are laid out in this file as N20c3 to N20c5, then N20. Each property refers
        ''' only to its own column, so the order here has no effect on behaviour.
        ''' </summary>
        Public Property N20_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N20_IresColumn), Me.dt760_027.N20_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes N20 through the same SetField(Of Long) path.
                SetField(Of Long)(Me(Me.dt760_027.N20_IresColumn), Value, Me.dt760_027.N20_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The getter reads N20 with the flag that the caller supplies.
        ''' </summary>
        Public ReadOnly Property N20_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N20_IresColumn), Me.dt760_027.N20_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The N21 pair repeats the same shape.
        ''' </summary>
        Public Property N21_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N21_IresColumn), Me.dt760_027.N21_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(Me.dt760_027.N21_IresColumn), Value, Me.dt760_027.N21_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The read-only variant adds no caching or conversion beyond what GetFieldlong does.
        ''' </summary>
        Public ReadOnly Property N21_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N21_IresColumn), Me.dt760_027.N21_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The N22 accessors follow the same pattern.
        ''' </summary>
        Public Property N22_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N22_IresColumn), Me.dt760_027.N22_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(Me.dt760_027.N22_IresColumn), Value, Me.dt760_027.N22_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' N22_Ires(True) and N22_Ires(False) read the same cell and differ only in the flag passed
        ''' to the helper.
        ''' </summary>
        Public ReadOnly Property N22_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N22_IresColumn), Me.dt760_027.N22_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N23Man has its own column property, distinct from N23 below, so the two are stored and
        ''' read independently.
        ''' </summary>
        Public Property N23Man_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N23Man_IresColumn), Me.dt760_027.N23Man_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Assigning N23Man leaves the N23 cell unchanged.
                SetField(Of Long)(Me(Me.dt760_027.N23Man_IresColumn), Value, Me.dt760_027.N23Man_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N23Man_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N23Man_IresColumn), Me.dt760_027.N23Man_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N23 reads and writes only the N23 column.
        ''' </summary>
        Public Property N23_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N23_IresColumn), Me.dt760_027.N23_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(Me.dt760_027.N23_IresColumn), Value, Me.dt760_027.N23_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag overload for N23 forwards bolNegative unchanged.
        ''' </summary>
        Public ReadOnly Property N23_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N23_IresColumn), Me.dt760_027.N23_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The N24 accessors follow the same pattern.
        ''' </summary>
        Public Property N24_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N24_IresColumn), Me.dt760_027.N24_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(Me.dt760_027.N24_IresColumn), Value, Me.dt760_027.N24_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The read-only flag variant for N24.
        ''' </summary>
        Public ReadOnly Property N24_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N24_IresColumn), Me.dt760_027.N24_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' A group of N25-prefixed columns follows, one column per property, ending with N25
        ''' itself.
        ''' </summary>
        Public Property N25_S253_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25_S253_IresColumn), Me.dt760_027.N25_S253_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes only the N25_S253 cell, and the N25 column further down is not touched by
                ' this setter.
                SetField(Of Long)(Me(Me.dt760_027.N25_S253_IresColumn), Value, Me.dt760_027.N25_S253_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N25_S253_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25_S253_IresColumn), Me.dt760_027.N25_S253_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The N25Bonus accessors follow the same pattern.
        ''' </summary>
        Public Property N25Bonus_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25Bonus_IresColumn), Me.dt760_027.N25Bonus_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(Me.dt760_027.N25Bonus_IresColumn), Value, Me.dt760_027.N25Bonus_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N25Bonus_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25Bonus_IresColumn), Me.dt760_027.N25Bonus_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The N25SchoolBonus accessors follow the same pattern.
        ''' </summary>
        Public Property N25SchoolBonus_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25SchoolBonus_IresColumn), Me.dt760_027.N25SchoolBonus_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(Me.dt760_027.N25SchoolBonus_IresColumn), Value, Me.dt760_027.N25SchoolBonus_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N25SchoolBonus_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25SchoolBonus_IresColumn), Me.dt760_027.N25SchoolBonus_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The N25SportBonus accessors follow the same pattern.
        ''' </summary>
        Public Property N25SportBonus_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25SportBonus_IresColumn), Me.dt760_027.N25SportBonus_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(Me.dt760_027.N25SportBonus_IresColumn), Value, Me.dt760_027.N25SportBonus_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N25SportBonus_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25SportBonus_IresColumn), Me.dt760_027.N25SportBonus_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The N25BonusBonif accessors follow the same pattern.
        ''' </summary>
        Public Property N25BonusBonif_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25BonusBonif_IresColumn), Me.dt760_027.N25BonusBonif_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(Me.dt760_027.N25BonusBonif_IresColumn), Value, Me.dt760_027.N25BonusBonif_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N25BonusBonif_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25BonusBonif_IresColumn), Me.dt760_027.N25BonusBonif_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The N25AlloggiSoc accessors follow the same pattern.
        ''' </summary>
        Public Property N25AlloggiSoc_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25AlloggiSoc_IresColumn), Me.dt760_027.N25AlloggiSoc_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(Me.dt760_027.N25AlloggiSoc_IresColumn), Value, Me.dt760_027.N25AlloggiSoc_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N25AlloggiSoc_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25AlloggiSoc_IresColumn), Me.dt760_027.N25AlloggiSoc_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The N25FondazionBRIDATOR accessors follow the same pattern, and the name is used exactly
        ''' as the column property spells it.
        ''' </summary>
        Public Property N25FondazionBRIDATOR_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25FondazionBRIDATOR_IresColumn), Me.dt760_027.N25FondazionBRIDATOR_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(Me.dt760_027.N25FondazionBRIDATOR_IresColumn), Value, Me.dt760_027.N25FondazionBRIDATOR_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N25FondazionBRIDATOR_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25FondazionBRIDATOR_IresColumn), Me.dt760_027.N25FondazionBRIDATOR_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The N25SocialBonus accessors follow the same pattern.
        ''' </summary>
        Public Property N25SocialBonus_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25SocialBonus_IresColumn), Me.dt760_027.N25SocialBonus_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(Me.dt760_027.N25SocialBonus_IresColumn), Value, Me.dt760_027.N25SocialBonus_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N25SocialBonus_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25SocialBonus_IresColumn), Me.dt760_027.N25SocialBonus_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N25 is stored in its own cell. Nothing in this class sums the N25-prefixed columns into
        ''' it or checks it against them.
        ''' </summary>
        Public Property N25_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25_IresColumn), Me.dt760_027.N25_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Assigning N25 leaves all of the N25-prefixed cells above unchanged.
                SetField(Of Long)(Me(Me.dt760_027.N25_IresColumn), Value, Me.dt760_027.N25_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The last flag overload in the file, which reads N25 with the caller's Boolean.
        ''' </summary>
        Public ReadOnly Property N25_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25_IresColumn), Me.dt760_027.N25_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Only the plain accessor exists for this column, so bridator reads always pass False for the
        ''' negative flag. A caller that needs the flag has no overload to call here.
        ''' </summary>
        Public Property N26RitNonUt_Ires() As Long
            Get
                ' Uses the same column property twice, as every getter here does.
                Return GetFieldlong(Me(Me.dt760_027.N26RitNonUt_IresColumn), Me.dt760_027.N26RitNonUt_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The final setter, which writes N26RitNonUt through SetField(Of Long) in the same
                ' way as the others.
                SetField(Of Long)(Me(Me.dt760_027.N26RitNonUt_IresColumn), Value, Me.dt760_027.N26RitNonUt_IresColumn.ColumnName)
            End Set
        End Property
    End Class
#End Region

End Class
