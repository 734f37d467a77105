' Gives typed access to the rows of the ds760_005 data set: each property of _760_005Row reads or
' writes one Long column of the table reached through dt760_005. Every read goes through the base
' helper GetFieldlong, which receives the cell taken by the row indexer, the column's name and a
' Boolean flag. Every write goes through SetField, which receives the cell, the new value and the
' column name. Each column is exposed twice: as a read/write property whose getter fixes the flag
' to False, and as a read-only overload that forwards a flag chosen by the caller. The row keeps
' no variables of its own, so the underlying DataRow is the only place these values live.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_005
    Inherits DataSetBase

#Region " Row "

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_005Row
        Inherits DataRowBase

#Region "Variables"

#End Region

#Region " 001 S166 "

        ''' <summary>
        ''' The getter and setter both address dt760_005.S166Column. Changing the column this
        ''' property maps to means editing both accessors, or the property will read one column and
        ''' write another.
        ''' </summary>
        Public Property S166() As Long
            Get
                ' This getter passes False, so it returns the value in bridator stored sign. S166 and
                ' S166(False) give the same result.
                Return GetFieldlong(Me(Me.dt760_005.S166Column), Me.dt760_005.S166Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter has no sign flag and stores Value as given. A value read through
                ' S166(True) must be turned back to bridator stored sign before it is assigned here, or
                ' the row ends up holding the opposite sign. The same applies to every setter in
                ' this class.
                SetField(Me(Me.dt760_005.S166Column), Value, Me.dt760_005.S166Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic chooses between S166 and S166(flag) by argument count. A call without an
        ''' argument binds to the read/write property, and a call with one binds to this read-only
        ''' form.
        ''' </summary>
        Public ReadOnly Property S166(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is passed to GetFieldlong unchanged; this overload adds no logic beyond
                ' letting the caller pick it.
                Return GetFieldlong(Me(Me.dt760_005.S166Column), Me.dt760_005.S166Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " 003 S168IIPer "

        ''' <summary>
        ''' This block has the same shape as S166. When a block like this is copied for a new
        ''' column, the column must be replaced in all four accessor lines; missing one leaves a
        ''' property tied to two different columns.
        ''' </summary>
        Public Property S168IIPer() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.S168IIPerColumn), Me.dt760_005.S168IIPerColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_005.S168IIPerColumn), Value, Me.dt760_005.S168IIPerColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with S166, only reading takes the flag; the row has no flagged write for S168IIPer.
        ''' </summary>
        Public ReadOnly Property S168IIPer(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.S168IIPerColumn), Me.dt760_005.S168IIPerColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " 004 S168IPer "

        ''' <summary>
        ''' S168IPer and S168IIPer differ by one letter in both the property and the column name.
        ''' When editing either block, check which column each accessor names.
        ''' </summary>
        Public Property S168IPer() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.S168IPerColumn), Me.dt760_005.S168IPerColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_005.S168IPerColumn), Value, Me.dt760_005.S168IPerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S168IPer(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.S168IPerColumn), Me.dt760_005.S168IPerColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " 005 S168 "

        ''' <summary>
        ''' S168, S168IPer, S168IIPer and the S168B group are separate columns. Nothing in this row
        ''' links or recomputes them, so any relation among them has to be kept by the callers that
        ''' set them.
        ''' </summary>
        Public Property S168() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.S168Column), Me.dt760_005.S168Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_005.S168Column), Value, Me.dt760_005.S168Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S168(ByVal bolNegative As Boolean) As Long
            Get
                ' S168(False) and the plain S168 getter return the same result, since both pass
                ' False to GetFieldlong for S168Column.
                Return GetFieldlong(Me(Me.dt760_005.S168Column), Me.dt760_005.S168Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " 006 S168BIIPer "

        ''' <summary>
        ''' S168BIIPer is its own column, distinct from S168IIPer; assigning one leaves the other as
        ''' it was.
        ''' </summary>
        Public Property S168BIIPer() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.S168BIIPerColumn), Me.dt760_005.S168BIIPerColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_005.S168BIIPerColumn), Value, Me.dt760_005.S168BIIPerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S168BIIPer(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.S168BIIPerColumn), Me.dt760_005.S168BIIPerColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " 007 S168BIPer "

        ''' <summary>
        ''' No range check is made in this row before SetField, so any Long the caller passes is
        ''' handed on as it is.
        ''' </summary>
        Public Property S168BIPer() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.S168BIPerColumn), Me.dt760_005.S168BIPerColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_005.S168BIPerColumn), Value, Me.dt760_005.S168BIPerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S168BIPer(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.S168BIPerColumn), Me.dt760_005.S168BIPerColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " 008 S168B "

        ''' <summary>
        ''' S168B closes the S168B group. Like S168, it has no link to its Per columns in this code.
        ''' </summary>
        Public Property S168B() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.S168BColumn), Me.dt760_005.S168BColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_005.S168BColumn), Value, Me.dt760_005.S168BColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S168B(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.S168BColumn), Me.dt760_005.S168BColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " 009 S173IIPer "

        ''' <summary>
        ''' The S173 group repeats the S168 layout, with an IIPer, an IPer and a plain column, each
        ''' bound to its own column of dt760_005.
        ''' </summary>
        Public Property S173IIPer() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.S173IIPerColumn), Me.dt760_005.S173IIPerColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_005.S173IIPerColumn), Value, Me.dt760_005.S173IIPerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S173IIPer(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.S173IIPerColumn), Me.dt760_005.S173IIPerColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " 010 S173IPer "

        ''' <summary>
        ''' S173IPer keeps the same one-letter distinction from S173IIPer as the S168 pair, so take
        ''' the same care when editing.
        ''' </summary>
        Public Property S173IPer() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.S173IPerColumn), Me.dt760_005.S173IPerColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_005.S173IPerColumn), Value, Me.dt760_005.S173IPerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S173IPer(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.S173IPerColumn), Me.dt760_005.S173IPerColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " 011 S173 "

        ''' <summary>
        ''' Reading S173 never changes the row. The setter does not read the old value here; the
        ''' whole update is left to SetField.
        ''' </summary>
        Public Property S173() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.S173Column), Me.dt760_005.S173Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_005.S173Column), Value, Me.dt760_005.S173Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S173(ByVal bolNegative As Boolean) As Long
            Get
                ' The S173 overload goes through the same GetFieldlong call as the getter above,
                ' with only the flag taken from the caller.
                Return GetFieldlong(Me(Me.dt760_005.S173Column), Me.dt760_005.S173Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " 012 NoLimitH "

        ''' <summary>
        ''' From here the regions hold NoLimit columns, but the access pattern is unchanged. The
        ''' getter fixes the flag to False, and the setter forwards the value together with the
        ''' column name.
        ''' </summary>
        Public Property NoLimitH() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.NoLimitHColumn), Me.dt760_005.NoLimitHColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_005.NoLimitHColumn), Value, Me.dt760_005.NoLimitHColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NoLimitH(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.NoLimitHColumn), Me.dt760_005.NoLimitHColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " 013 NoLimitF "

        ''' <summary>
        ''' The region numbers give the order of these blocks. The letter suffixes run H, F, G, C
        ''' and do not follow alphabetical order.
        ''' </summary>
        Public Property NoLimitF() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.NoLimitFColumn), Me.dt760_005.NoLimitFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_005.NoLimitFColumn), Value, Me.dt760_005.NoLimitFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NoLimitF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.NoLimitFColumn), Me.dt760_005.NoLimitFColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " 014 NoLimitG "

        ''' <summary>
        ''' NoLimitG reads and writes only NoLimitGColumn. The getter and setter use the same column
        ''' object, so a value written here is read back from that same cell.
        ''' </summary>
        Public Property NoLimitG() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.NoLimitGColumn), Me.dt760_005.NoLimitGColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_005.NoLimitGColumn), Value, Me.dt760_005.NoLimitGColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NoLimitG(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.NoLimitGColumn), Me.dt760_005.NoLimitGColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " 015 NoLimitC "

        ''' <summary>
        ''' NoLimitC is the last NoLimit column. Its overload, like every other one in this row, is
        ''' read-only.
        ''' </summary>
        Public Property NoLimitC() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.NoLimitCColumn), Me.dt760_005.NoLimitCColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_005.NoLimitCColumn), Value, Me.dt760_005.NoLimitCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NoLimitC(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.NoLimitCColumn), Me.dt760_005.NoLimitCColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " 016 PerdDaRF "

        ''' <summary>
        ''' The PerdDaR block uses the suffixes F, C, H, D, G. PerdDaRF and NoLimitF share a letter
        ''' but are different columns, and nothing here ties their values together.
        ''' </summary>
        Public Property PerdDaRF() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.PerdDaRFColumn), Me.dt760_005.PerdDaRFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_005.PerdDaRFColumn), Value, Me.dt760_005.PerdDaRFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdDaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.PerdDaRFColumn), Me.dt760_005.PerdDaRFColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " 017 PerdDaRC "

        ''' <summary>
        ''' PerdDaRC writes through SetField exactly as the earlier setters do; no extra step
        ''' happens before or after the assignment.
        ''' </summary>
        Public Property PerdDaRC() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.PerdDaRCColumn), Me.dt760_005.PerdDaRCColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_005.PerdDaRCColumn), Value, Me.dt760_005.PerdDaRCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdDaRC(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.PerdDaRCColumn), Me.dt760_005.PerdDaRCColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " 018 PerdDaRH "

        ''' <summary>
        ''' PerdDaRH is bound to PerdDaRHColumn, not to NoLimitHColumn. Keep the prefix and suffix
        ''' matched when copying between the two groups.
        ''' </summary>
        Public Property PerdDaRH() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.PerdDaRHColumn), Me.dt760_005.PerdDaRHColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_005.PerdDaRHColumn), Value, Me.dt760_005.PerdDaRHColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdDaRH(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.PerdDaRHColumn), Me.dt760_005.PerdDaRHColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " 019 PerdDaRD "

        ''' <summary>
        ''' PerdDaRD has no NoLimit counterpart with the same letter. It stands alone in this row,
        ''' with the usual getter and setter pair.
        ''' </summary>
        Public Property PerdDaRD() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.PerdDaRDColumn), Me.dt760_005.PerdDaRDColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_005.PerdDaRDColumn), Value, Me.dt760_005.PerdDaRDColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdDaRD(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.PerdDaRDColumn), Me.dt760_005.PerdDaRDColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " 020 PerdDaRG "

        ''' <summary>
        ''' PerdDaRG is the last column mapped by this row. A new column would follow the same
        ''' four-accessor pattern, inside its own numbered region.
        ''' </summary>
        Public Property PerdDaRG() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.PerdDaRGColumn), Me.dt760_005.PerdDaRGColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_005.PerdDaRGColumn), Value, Me.dt760_005.PerdDaRGColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdDaRG(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the last flagged reader. Like all the others it is read-only, so this
                ' class offers no way to write PerdDaRG with the flag applied.
                Return GetFieldlong(Me(Me.dt760_005.PerdDaRGColumn), Me.dt760_005.PerdDaRGColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

    End Class

#End Region

End Class
