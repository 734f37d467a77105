' Exposes the cells of a dataset row as typed properties, grouped into sections Z8 to Z12, so
' callers read and write fields by name instead of by column. Every property gets its DataColumn
' through dt760_184, reads the cell with Me.Item and hands both the cell and the column name to a
' helper inherited from DataRowBase. Decimal fields are read through GetFieldDec and string fields
' through GetFieldString, and all writes go through SetField with the matching type argument. Each
' decimal field also has a read-only overload that takes a bolNegative flag. That overload reads
' the same cell and only changes the flag passed to GetFieldDec, which the plain getter fixes at
' False.
Partial Public Class ds760_184
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_184Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The plain getter fixes bolNegative at False, so reading Z8_Somme gives the same result
        ''' as Z8_Somme(False). The two stay in step only while both name the same column.
        ''' </summary>
        Public Property Z8_Somme() As Decimal
            Get
                ' Me.Item(column) yields the current cell value, which can be DBNull for an empty
                ' cell. Turning that into a Decimal is left to GetFieldDec, and the column name is
                ' passed along with it.
                Return Me.GetFieldDec(Me.Item(Me.dt760_184.Z8_SommeColumn), Me.dt760_184.Z8_SommeColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The cell is passed as an argument expression rather than assigned directly. If
                ' SetField declares that parameter ByRef, VB copies the value back into the cell
                ' after the call, so swapping Me.Item here for a local variable would keep the
                ' write from reaching the row.
                Me.SetField(Of Decimal)(Me.Item(Me.dt760_184.Z8_SommeColumn), value, Me.dt760_184.Z8_SommeColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB overloads properties by parameter list, so row.Z8_Somme(True) picks this read-only
        ''' form and row.Z8_Somme with no argument picks the read/write one. No setter takes the
        ''' flag, so writes always go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property Z8_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This uses the same column and helper as the plain getter and forwards the
                ' caller's flag unchanged, so passing False returns exactly what Z8_Somme returns.
                Return Me.GetFieldDec(Me.Item(Me.dt760_184.Z8_SommeColumn), Me.dt760_184.Z8_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Follows the Z8_Somme pattern on its own column. When copying a block for a new field,
        ''' change the column in both getters and the setter, because one missed reference silently
        ''' reads or writes another field's cell.
        ''' </summary>
        Public Property Z8_Ali() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_184.Z8_AliColumn), Me.dt760_184.Z8_AliColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(Me.dt760_184.Z8_AliColumn), value, Me.dt760_184.Z8_AliColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z8_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_184.Z8_AliColumn), Me.dt760_184.Z8_AliColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Completes the Z8 trio. Sections Z9 and Z10 repeat these same three decimal fields.
        ''' </summary>
        Public Property Z8_Riten() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_184.Z8_RitenColumn), Me.dt760_184.Z8_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(Me.dt760_184.Z8_RitenColumn), value, Me.dt760_184.Z8_RitenColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z8_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_184.Z8_RitenColumn), Me.dt760_184.Z8_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Section Z9 mirrors Z8 field for field, with each name bound to its Z9 column, so Z8 and
        ''' Z9 values never share a cell.
        ''' </summary>
        Public Property Z9_Somme() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_184.Z9_SommeColumn), Me.dt760_184.Z9_SommeColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(Me.dt760_184.Z9_SommeColumn), value, Me.dt760_184.Z9_SommeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z9_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_184.Z9_SommeColumn), Me.dt760_184.Z9_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same accessor shape as Z8_Ali, but it reads and writes the Z9 column.
        ''' </summary>
        Public Property Z9_Ali() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_184.Z9_AliColumn), Me.dt760_184.Z9_AliColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(Me.dt760_184.Z9_AliColumn), value, Me.dt760_184.Z9_AliColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z9_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_184.Z9_AliColumn), Me.dt760_184.Z9_AliColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z9_Riten() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_184.Z9_RitenColumn), Me.dt760_184.Z9_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(Me.dt760_184.Z9_RitenColumn), value, Me.dt760_184.Z9_RitenColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z9_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_184.Z9_RitenColumn), Me.dt760_184.Z9_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Section Z10 is the third copy of the Somme, Ali and Riten trio, again bound to its own
        ''' columns.
        ''' </summary>
        Public Property Z10_Somme() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_184.Z10_SommeColumn), Me.dt760_184.Z10_SommeColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(Me.dt760_184.Z10_SommeColumn), value, Me.dt760_184.Z10_SommeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z10_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_184.Z10_SommeColumn), Me.dt760_184.Z10_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z10_Ali() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_184.Z10_AliColumn), Me.dt760_184.Z10_AliColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(Me.dt760_184.Z10_AliColumn), value, Me.dt760_184.Z10_AliColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z10_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_184.Z10_AliColumn), Me.dt760_184.Z10_AliColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like the other Riten fields, this has the full getter, setter and flag overload.
        ''' </summary>
        Public Property Z10_Riten() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_184.Z10_RitenColumn), Me.dt760_184.Z10_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(Me.dt760_184.Z10_RitenColumn), value, Me.dt760_184.Z10_RitenColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z10_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_184.Z10_RitenColumn), Me.dt760_184.Z10_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String fields use GetFieldString, which takes no bolNegative argument, so none of the
        ''' text fields has a flag overload.
        ''' </summary>
        Public Property Z11_Periodo() As String
            Get
                ' How an empty or DBNull cell turns into text is decided by GetFieldString, not
                ' here.
                Return Me.GetFieldString(Me.Item(Me.dt760_184.Z11_PeriodoColumn), Me.dt760_184.Z11_PeriodoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' SetField(Of String) has the same three-argument shape as the decimal setters and
                ' differs only in its type argument.
                Me.SetField(Of String)(Me.Item(Me.dt760_184.Z11_PeriodoColumn), value, Me.dt760_184.Z11_PeriodoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Z11 mixes decimal and text fields. The decimal ones (Ritenute, CreImp, ImpVers and
        ''' Interessi) keep the getter, setter and flag-overload trio.
        ''' </summary>
        Public Property Z11_Ritenute() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_184.Z11_RitenuteColumn), Me.dt760_184.Z11_RitenuteColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(Me.dt760_184.Z11_RitenuteColumn), value, Me.dt760_184.Z11_RitenuteColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z11_Ritenute(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_184.Z11_RitenuteColumn), Me.dt760_184.Z11_RitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z11_CreImp() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_184.Z11_CreImpColumn), Me.dt760_184.Z11_CreImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(Me.dt760_184.Z11_CreImpColumn), value, Me.dt760_184.Z11_CreImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z11_CreImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_184.Z11_CreImpColumn), Me.dt760_184.Z11_CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Another Z11 decimal field with the same trio, bound to its own column.
        ''' </summary>
        Public Property Z11_ImpVers() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_184.Z11_ImpVersColumn), Me.dt760_184.Z11_ImpVersColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(Me.dt760_184.Z11_ImpVersColumn), value, Me.dt760_184.Z11_ImpVersColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z11_ImpVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_184.Z11_ImpVersColumn), Me.dt760_184.Z11_ImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last of the Z11 decimal fields. The Z11 fields that follow are text only.
        ''' </summary>
        Public Property Z11_Interessi() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_184.Z11_InteressiColumn), Me.dt760_184.Z11_InteressiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(Me.dt760_184.Z11_InteressiColumn), value, Me.dt760_184.Z11_InteressiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z11_Interessi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_184.Z11_InteressiColumn), Me.dt760_184.Z11_InteressiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Held as text rather than as a Boolean or number, so any encoding of its value is up to
        ''' the caller.
        ''' </summary>
        Public Property Z11_Ravvedimento() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_184.Z11_RavvedimentoColumn), Me.dt760_184.Z11_RavvedimentoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(Me.dt760_184.Z11_RavvedimentoColumn), value, Me.dt760_184.Z11_RavvedimentoColumn.ColumnName)
            End Set
        End Property

        Public Property Z11_Note() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_184.Z11_NoteColumn), Me.dt760_184.Z11_NoteColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(Me.dt760_184.Z11_NoteColumn), value, Me.dt760_184.Z11_NoteColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Held as a plain String, and nothing here checks its content or length.
        ''' </summary>
        Public Property Z11_CodTrib() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_184.Z11_CodTribColumn), Me.dt760_184.Z11_CodTribColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(Me.dt760_184.Z11_CodTribColumn), value, Me.dt760_184.Z11_CodTribColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Stored as String, not Date. Nothing here parses or checks the format, so callers that
        ''' compare or sort these values must convert them first.
        ''' </summary>
        Public Property Z11_DataVers() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_184.Z11_DataVersColumn), Me.dt760_184.Z11_DataVersColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(Me.dt760_184.Z11_DataVersColumn), value, Me.dt760_184.Z11_DataVersColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Section Z12 repeats the Z11 period, withholding and tax credit accessors against bridator own
        ''' columns.
        ''' </summary>
        Public Property Z12_Periodo() As String
            Get
                ' Bound to the Z12 column, not the Z11 one, so writing a Z12 field leaves the
                ' matching Z11 field unchanged.
                Return Me.GetFieldString(Me.Item(Me.dt760_184.Z12_PeriodoColumn), Me.dt760_184.Z12_PeriodoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(Me.dt760_184.Z12_PeriodoColumn), value, Me.dt760_184.Z12_PeriodoColumn.ColumnName)
            End Set
        End Property

        Public Property Z12_Ritenute() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_184.Z12_RitenuteColumn), Me.dt760_184.Z12_RitenuteColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(Me.dt760_184.Z12_RitenuteColumn), value, Me.dt760_184.Z12_RitenuteColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag overload forwards bolNegative to GetFieldDec exactly as the Z11 version does.
        ''' </summary>
        Public ReadOnly Property Z12_Ritenute(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_184.Z12_RitenuteColumn), Me.dt760_184.Z12_RitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z12_CreImp() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_184.Z12_CreImpColumn), Me.dt760_184.Z12_CreImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(Me.dt760_184.Z12_CreImpColumn), value, Me.dt760_184.Z12_CreImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Last accessor of the row. As elsewhere, a new field needs its column defined on
        ''' dt760_184 before a property here can refer to it.
        ''' </summary>
        Public ReadOnly Property Z12_CreImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_184.Z12_CreImpColumn), Me.dt760_184.Z12_CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property


    End Class

End Class
