' Exposes each Long column of the 760_172 table as a typed property on its row class, so callers
' read and write values by property rather than by column-name string. Every field comes as a
' pair: a read-write property whose getter calls the base class's GetFieldlong and whose setter
' calls SetField, and a read-only overload taking bolNegative that forwards that flag to
' GetFieldlong. Both find their column through the row's dt760_172 reference and the ColumnName of
' the matching column object, so every access depends on that reference and its column members
' being set. No property reads another, so each value is stored on its own and no total is
' computed here.
Option Strict Off
Option Explicit On

Partial Public Class ds760_172
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_172Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The read-write and read-only forms share one name and differ only by parameter list, so
        ''' VB picks the overload from the arguments. A use with no arguments, including any
        ''' assignment, binds to this read-write form, because the flagged form has no setter.
        ''' </summary>
        Public Property GC15VocSociale_Ires() As Long
            Get
                ' The name comes from the column object's ColumnName rather than a string literal,
                ' so renaming the column in the table keeps this getter pointing at it. Under
                ' Option Strict Off, if GetFieldlong returns a type other than Long, the
                ' conversion to Long happens implicitly at run time, and a value outside the Long
                ' range throws there instead of failing to compile.
                Return Me.GetFieldlong(Me.dt760_172.GC15VocSociale_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' SetField takes the value first and the column name second, the opposite order to
                ' GetFieldlong; keep that order when adding fields.
                Me.SetField(value, Me.dt760_172.GC15VocSociale_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property GC15VocSociale_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' Calling GC15VocSociale_Ires(False) selects this overload, not the parameterless
                ' one. Whether the two return the same value depends on GetFieldlong treating an
                ' explicit False like bridator single-argument form.
                Return Me.GetFieldlong(Me.dt760_172.GC15VocSociale_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' GC15Erog_Ires sits beside GC15VocSociale_Ires, but the two use separate columns, and
        ''' neither getter reads or adjusts the other.
        ''' </summary>
        Public Property GC15Erog_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.dt760_172.GC15Erog_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(value, Me.dt760_172.GC15Erog_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' bolNegative only changes what is read; no flag reaches SetField, so a value written
        ''' through GC15Erog_Ires is stored without regard to how it will later be read.
        ''' </summary>
        Public ReadOnly Property GC15Erog_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.dt760_172.GC15Erog_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Example: assigning 1200 to GC17_Ires calls SetField(1200, name of GC17_IresColumn), and
        ''' a later read of GC17_Ires passes that same name to GetFieldlong, so writes and both read
        ''' forms all meet on one column.
        ''' </summary>
        Public Property GC17_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.dt760_172.GC17_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(value, Me.dt760_172.GC17_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property GC17_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.dt760_172.GC17_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The three GC22 fields, Ace, StartUp and PlusDet, each map to their own column; nothing
        ''' in this row checks, limits or combines them.
        ''' </summary>
        Public Property GC22Ace_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.dt760_172.GC22Ace_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(value, Me.dt760_172.GC22Ace_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property GC22Ace_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.dt760_172.GC22Ace_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property GC22StartUp_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.dt760_172.GC22StartUp_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(value, Me.dt760_172.GC22StartUp_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' bolNegative is passed through exactly as given; any handling of sign or negation belongs
        ''' to GetFieldlong, not to this property.
        ''' </summary>
        Public ReadOnly Property GC22StartUp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.dt760_172.GC22StartUp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property GC22PlusDet_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.dt760_172.GC22PlusDet_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(value, Me.dt760_172.GC22PlusDet_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property GC22PlusDet_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.dt760_172.GC22PlusDet_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RipEccedenza follows the same pair pattern as the credit fields, with bridator own column on
        ''' the table. Nothing here ties bridator value to the other fields or totals.
        ''' </summary>
        Public Property RipEccedenza() As Long
            Get
                Return Me.GetFieldlong(Me.dt760_172.RipEccedenzaColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' RipEccedenza is written through the same SetField call as every other field,
                ' with no range or sign check before storing.
                Me.SetField(value, Me.dt760_172.RipEccedenzaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RipEccedenza(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.dt760_172.RipEccedenzaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Tot_S1 group holds one total per code: 01, 02, 03, 05, 06, 09, VS, TS, 17, 20 and
        ''' 24. Each total is stored as it is set, and none is summed from the GC or RipEccedenza
        ''' fields here, so callers must keep totals and details consistent.
        ''' </summary>
        Public Property Tot_S1_Cod01() As Long
            Get
                Return Me.GetFieldlong(Me.dt760_172.Tot_S1_Cod01Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(value, Me.dt760_172.Tot_S1_Cod01Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod01(ByVal bolNegative As Boolean) As Long
            Get
                ' Reading Tot_S1_Cod01(True) and Tot_S1_Cod01 hit the same column; any difference
                ' between the two results comes only from GetFieldlong's use of the flag.
                Return Me.GetFieldlong(Me.dt760_172.Tot_S1_Cod01Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod02() As Long
            Get
                Return Me.GetFieldlong(Me.dt760_172.Tot_S1_Cod02Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(value, Me.dt760_172.Tot_S1_Cod02Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod02(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.dt760_172.Tot_S1_Cod02Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod03() As Long
            Get
                Return Me.GetFieldlong(Me.dt760_172.Tot_S1_Cod03Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(value, Me.dt760_172.Tot_S1_Cod03Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod03(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.dt760_172.Tot_S1_Cod03Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod05() As Long
            Get
                Return Me.GetFieldlong(Me.dt760_172.Tot_S1_Cod05Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(value, Me.dt760_172.Tot_S1_Cod05Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod05(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.dt760_172.Tot_S1_Cod05Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod06() As Long
            Get
                Return Me.GetFieldlong(Me.dt760_172.Tot_S1_Cod06Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(value, Me.dt760_172.Tot_S1_Cod06Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod06(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.dt760_172.Tot_S1_Cod06Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod09() As Long
            Get
                Return Me.GetFieldlong(Me.dt760_172.Tot_S1_Cod09Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(value, Me.dt760_172.Tot_S1_Cod09Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod09(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.dt760_172.Tot_S1_Cod09Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CodVS and CodTS break the numeric suffix pattern but use the same lookup through
        ''' Tot_S1_CodVSColumn and Tot_S1_CodTSColumn, so a new code needs both a property pair and
        ''' a matching column member on dt760_172 to compile.
        ''' </summary>
        Public Property Tot_S1_CodVS() As Long
            Get
                Return Me.GetFieldlong(Me.dt760_172.Tot_S1_CodVSColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(value, Me.dt760_172.Tot_S1_CodVSColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodVS(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.dt760_172.Tot_S1_CodVSColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Tot_S1_CodTS follows the pair shape exactly; changing its column object changes both the
        ''' getter and the setter together.
        ''' </summary>
        Public Property Tot_S1_CodTS() As Long
            Get
                Return Me.GetFieldlong(Me.dt760_172.Tot_S1_CodTSColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(value, Me.dt760_172.Tot_S1_CodTSColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodTS(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.dt760_172.Tot_S1_CodTSColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod17() As Long
            Get
                Return Me.GetFieldlong(Me.dt760_172.Tot_S1_Cod17Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(value, Me.dt760_172.Tot_S1_Cod17Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The read-only Tot_S1_Cod17 overload keeps callers that pass a flag working; dropping it
        ''' would break any call written as Tot_S1_Cod17(value).
        ''' </summary>
        Public ReadOnly Property Tot_S1_Cod17(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.dt760_172.Tot_S1_Cod17Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod20() As Long
            Get
                Return Me.GetFieldlong(Me.dt760_172.Tot_S1_Cod20Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(value, Me.dt760_172.Tot_S1_Cod20Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod20(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.dt760_172.Tot_S1_Cod20Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Tot_S1_Cod24 ends the property list. A new field should add both the read-write and the
        ''' read-only overload, so code that passes bolNegative to every field still compiles.
        ''' </summary>
        Public Property Tot_S1_Cod24() As Long
            Get
                Return Me.GetFieldlong(Me.dt760_172.Tot_S1_Cod24Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(value, Me.dt760_172.Tot_S1_Cod24Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with the other flagged getters, this one is read-only; assigning to
        ''' Tot_S1_Cod24(True) does not compile, so writes always go through the plain property
        ''' above.
        ''' </summary>
        Public ReadOnly Property Tot_S1_Cod24(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.dt760_172.Tot_S1_Cod24Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
