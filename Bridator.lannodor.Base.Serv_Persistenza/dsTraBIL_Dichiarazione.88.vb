' Typed accessors for the cells of one row of the BIL_006 table, covering two parallel blocks of
' columns whose names end in AVI2 and AVI3. Each getter reads its cell through the DataRow
' indexer, using the column object held by dtBIL_006. It then passes that value and the column
' name to GetFieldString or GetFieldlong of the base row class. Each setter passes the same pair
' to SetField. Numeric columns pair a read-write property with a read-only overload that takes a
' bolNegative flag. Nothing is cached, so every read sees the latest write to that cell.
Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_006Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Text column of the AVI2 block, so unlike the numeric columns below it has no overload
        ''' with a bolNegative flag.
        ''' </summary>
        Public Property OrigineAVI2() As String
            Get
                ' The cell is fetched by column object rather than by name and passed on
                ' unconverted, so a DBNull cell is not cast on this line; GetFieldString decides
                ' what it becomes.
                Return Me.GetFieldString(Me(dtBIL_006.OrigineAVI2Column), dtBIL_006.OrigineAVI2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The write goes through SetField with the column and its name instead of
                ' assigning Me(column) directly, so the base row class sees every change to this
                ' cell.
                Me.SetField(Me(dtBIL_006.OrigineAVI2Column), value, dtBIL_006.OrigineAVI2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same read and write path as OrigineAVI2, bound to the PossibAVI2 column instead.
        ''' </summary>
        Public Property PossibAVI2() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_006.PossibAVI2Column), dtBIL_006.PossibAVI2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtBIL_006.PossibAVI2Column), value, dtBIL_006.PossibAVI2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only this parameterless form has a setter, so an assignment such as row.QuotaAVI2 = 5
        ''' resolves here, while a call with an argument picks the read-only overload.
        ''' </summary>
        Public Property QuotaAVI2() As Long
            Get
                ' Passing False gives the plain reading of the stored amount. Use the overload
                ' below when the figure is wanted in bridator negative form.
                Return Me.GetFieldlong(Me(dtBIL_006.QuotaAVI2Column), dtBIL_006.QuotaAVI2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' This setter takes no bolNegative flag, so the sign handling that can be chosen
                ' on read has no counterpart on write.
                Me.SetField(Me(dtBIL_006.QuotaAVI2Column), value, dtBIL_006.QuotaAVI2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Worked case: row.QuotaAVI2(False) makes exactly the same GetFieldlong call as
        ''' row.QuotaAVI2, and row.QuotaAVI2(True) differs only in the flag passed.
        ''' </summary>
        Public ReadOnly Property QuotaAVI2(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag is forwarded unchanged, so any effect it has on the returned
                ' figure comes from GetFieldlong.
                Return Me.GetFieldlong(Me(dtBIL_006.QuotaAVI2Column), dtBIL_006.QuotaAVI2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The loss-coverage summary comes as a base column plus I, II and III variants. Each one
        ''' maps to bridator own column and follows the same getter, setter and bolNegative pattern.
        ''' </summary>
        Public Property RiepCopPerdAVI2() As Long
            Get
                ' Like every parameterless numeric getter in this class, the base summary read
                ' passes False.
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdAVI2Column), dtBIL_006.RiepCopPerdAVI2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepCopPerdAVI2Column), value, dtBIL_006.RiepCopPerdAVI2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepCopPerdAVI2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdAVI2Column), dtBIL_006.RiepCopPerdAVI2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RiepCopPerdIAVI2() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdIAVI2Column), dtBIL_006.RiepCopPerdIAVI2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepCopPerdIAVI2Column), value, dtBIL_006.RiepCopPerdIAVI2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepCopPerdIAVI2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdIAVI2Column), dtBIL_006.RiepCopPerdIAVI2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each accessor repeats its own column reference three times (getter, setter, overload),
        ''' so an edit must keep all three pointing at the same column.
        ''' </summary>
        Public Property RiepCopPerdIIAVI2() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdIIAVI2Column), dtBIL_006.RiepCopPerdIIAVI2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepCopPerdIIAVI2Column), value, dtBIL_006.RiepCopPerdIIAVI2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepCopPerdIIAVI2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdIIAVI2Column), dtBIL_006.RiepCopPerdIIAVI2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Variant III is the last column of the loss-coverage group in the AVI2 block.
        ''' </summary>
        Public Property RiepCopPerdIIIAVI2() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdIIIAVI2Column), dtBIL_006.RiepCopPerdIIIAVI2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepCopPerdIIIAVI2Column), value, dtBIL_006.RiepCopPerdIIIAVI2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepCopPerdIIIAVI2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdIIIAVI2Column), dtBIL_006.RiepCopPerdIIIAVI2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Second summary group of the AVI2 block, again made of a base column followed by I, II
        ''' and III variants with identical accessors.
        ''' </summary>
        Public Property RiepAltreAVI2() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepAltreAVI2Column), dtBIL_006.RiepAltreAVI2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepAltreAVI2Column), value, dtBIL_006.RiepAltreAVI2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepAltreAVI2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepAltreAVI2Column), dtBIL_006.RiepAltreAVI2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RiepAltreIAVI2() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepAltreIAVI2Column), dtBIL_006.RiepAltreIAVI2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepAltreIAVI2Column), value, dtBIL_006.RiepAltreIAVI2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepAltreIAVI2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepAltreIAVI2Column), dtBIL_006.RiepAltreIAVI2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Variant II of the second summary group, with its own column used in every call.
        ''' </summary>
        Public Property RiepAltreIIAVI2() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepAltreIIAVI2Column), dtBIL_006.RiepAltreIIAVI2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepAltreIIAVI2Column), value, dtBIL_006.RiepAltreIIAVI2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepAltreIIAVI2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepAltreIIAVI2Column), dtBIL_006.RiepAltreIIAVI2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Variant III, the last AVI2 column here.
        ''' </summary>
        Public Property RiepAltreIIIAVI2() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepAltreIIIAVI2Column), dtBIL_006.RiepAltreIIIAVI2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepAltreIIIAVI2Column), value, dtBIL_006.RiepAltreIIIAVI2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepAltreIIIAVI2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepAltreIIIAVI2Column), dtBIL_006.RiepAltreIIIAVI2Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The AVI3 block names bridator columns like the AVI2 block with only the suffix changed, so a
        ''' column added or renamed for one entry is normally matched in the other.
        ''' </summary>
        Public Property OrigineAVI3() As String
            Get
                ' Reads go through the same GetFieldString call as OrigineAVI2, so a change to
                ' text handling in the base class affects both blocks alike.
                Return Me.GetFieldString(Me(dtBIL_006.OrigineAVI3Column), dtBIL_006.OrigineAVI3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtBIL_006.OrigineAVI3Column), value, dtBIL_006.OrigineAVI3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Text column like PossibAVI2, bound to its AVI3 counterpart.
        ''' </summary>
        Public Property PossibAVI3() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_006.PossibAVI3Column), dtBIL_006.PossibAVI3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtBIL_006.PossibAVI3Column), value, dtBIL_006.PossibAVI3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' First numeric column of the AVI3 block; its parameterless read passes False just as
        ''' QuotaAVI2 does.
        ''' </summary>
        Public Property QuotaAVI3() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.QuotaAVI3Column), dtBIL_006.QuotaAVI3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.QuotaAVI3Column), value, dtBIL_006.QuotaAVI3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' On the same row, QuotaAVI3(False) and QuotaAVI3 return the same value, because they make
        ''' identical calls.
        ''' </summary>
        Public ReadOnly Property QuotaAVI3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.QuotaAVI3Column), dtBIL_006.QuotaAVI3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Start of the AVI3 loss-coverage group, laid out like its AVI2 counterpart.
        ''' </summary>
        Public Property RiepCopPerdAVI3() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdAVI3Column), dtBIL_006.RiepCopPerdAVI3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepCopPerdAVI3Column), value, dtBIL_006.RiepCopPerdAVI3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepCopPerdAVI3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdAVI3Column), dtBIL_006.RiepCopPerdAVI3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RiepCopPerdIAVI3() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdIAVI3Column), dtBIL_006.RiepCopPerdIAVI3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepCopPerdIAVI3Column), value, dtBIL_006.RiepCopPerdIAVI3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepCopPerdIAVI3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdIAVI3Column), dtBIL_006.RiepCopPerdIAVI3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Variant II of the AVI3 loss-coverage group, with a read-only overload that forwards the
        ''' caller's flag.
        ''' </summary>
        Public Property RiepCopPerdIIAVI3() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdIIAVI3Column), dtBIL_006.RiepCopPerdIIAVI3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_006.RiepCopPerdIIAVI3Column), value, dtBIL_006.RiepCopPerdIIAVI3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepCopPerdIIAVI3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdIIAVI3Column), dtBIL_006.RiepCopPerdIIAVI3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Variant III of the AVI3 loss-coverage group; reads of it go through this parameterless
        ''' getter, which passes False.
        ''' </summary>
        Public Property RiepCopPerdIIIAVI3() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_006.RiepCopPerdIIIAVI3Column), dtBIL_006.RiepCopPerdIIIAVI3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Same SetField path as the other setters, writing to the IIIAVI3 loss-coverage
                ' column.
                Me.SetField(Me(dtBIL_006.RiepCopPerdIIIAVI3Column), value, dtBIL_006.RiepCopPerdIIIAVI3Column.ColumnName)
            End Set
        End Property

    End Class

End Class
