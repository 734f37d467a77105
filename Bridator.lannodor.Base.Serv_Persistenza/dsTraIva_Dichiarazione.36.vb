' Gives typed access to the numeric fields of one row of the _IVA_019 table in this dataset. Each
' field has its own column in dtIVA_019, and each accessor hands the row's cell and that column's
' name to helpers of the DataRowBase base class. Reads go through GetFieldlong or GetFieldShort,
' and writes go through SetField(Of T). No accessor reads or writes any column but its own, so the
' properties can be set and read in any order. Every Int64 field has two forms: a read-write
' property, and a read-only overload whose Boolean is passed on to GetFieldlong. The single Int16
' field has only the read-write form.
Partial Public Class dsTraIva_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "Tabella _IVA_019"

#Region "Accesso campi"
    Partial Public Class _IVA_019Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Me(column) is the DataRow indexer that takes a DataColumn object. The column must belong
        ''' to this row's table, or System.Data throws ArgumentException before GetFieldlong is
        ''' reached.
        ''' </summary>
        Public Property L22() As Int64
            Get
                ' The cell and the column name come from the same column object. Every accessor of
                ' a field must name that one column in bridator getter, bridator setter and bridator overload, or
                ' a copied block would read one line and write another.
                Return Me.GetFieldlong(Me(dtIVA_019.L22Column), dtIVA_019.L22Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Only this setter stores L22. The Boolean overload below has no Set block, so an
                ' assignment must always use the parameterless form.
                Me.SetField(Of Int64)(Me(dtIVA_019.L22Column), value, dtIVA_019.L22Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic overloads a property by bridator parameters, so L22 and L22(bolNegative) exist
        ''' side by side. Only this form passes the caller's flag on to GetFieldlong, and reading
        ''' L22 gives the same result as reading L22(False).
        ''' </summary>
        Public ReadOnly Property L22(ByVal bolNegative As Boolean) As Int64
            Get
                ' The flag reaches GetFieldlong unchanged, with no check or conversion here.
                ' Whatever effect it has on the returned Int64 is decided entirely in the base
                ' class.
                Return Me.GetFieldlong(Me(dtIVA_019.L22Column), dtIVA_019.L22Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' L23 through L29 have the same two-accessor shape as L22, each bound to its own column.
        ''' Setting one of them never changes what another returns.
        ''' </summary>
        Public Property L23() As Int64
            Get
                Return Me.GetFieldlong(Me(dtIVA_019.L23Column), dtIVA_019.L23Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The write touches L23Column alone. No accessor in this class recalculates
                ' TotDeb, TotCre or TotIvaCre afterwards, so a caller that changes a line must
                ' update any total itself.
                Me.SetField(Of Int64)(Me(dtIVA_019.L23Column), value, dtIVA_019.L23Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload takes a parameter and is read-only. VB therefore picks it only when an
        ''' argument is supplied, as in L23(True); a bare L23 binds to the read-write property
        ''' above.
        ''' </summary>
        Public ReadOnly Property L23(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dtIVA_019.L23Column), dtIVA_019.L23Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property L24() As Int64
            Get
                Return Me.GetFieldlong(Me(dtIVA_019.L24Column), dtIVA_019.L24Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' As with every Int64 setter here, SetField is called with Of Int64. The stored
                ' value therefore keeps the property's 64-bit type whatever expression the caller
                ' assigned.
                Me.SetField(Of Int64)(Me(dtIVA_019.L24Column), value, dtIVA_019.L24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L24(ByVal bolNegative As Boolean) As Int64
            Get
                ' The overload reads the same L24Column cell as the property above. Only the flag
                ' passed to GetFieldlong can make the two results differ.
                Return Me.GetFieldlong(Me(dtIVA_019.L24Column), dtIVA_019.L24Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property L25() As Int64
            Get
                Return Me.GetFieldlong(Me(dtIVA_019.L25Column), dtIVA_019.L25Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(dtIVA_019.L25Column), value, dtIVA_019.L25Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L25(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dtIVA_019.L25Column), dtIVA_019.L25Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property L26() As Int64
            Get
                Return Me.GetFieldlong(Me(dtIVA_019.L26Column), dtIVA_019.L26Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' L26 is written through its own column only. Copying this block for a new field
                ' means renaming every L26Column reference in the getter, setter and overload
                ' together.
                Me.SetField(Of Int64)(Me(dtIVA_019.L26Column), value, dtIVA_019.L26Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L26(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dtIVA_019.L26Column), dtIVA_019.L26Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property L27() As Int64
            Get
                Return Me.GetFieldlong(Me(dtIVA_019.L27Column), dtIVA_019.L27Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(dtIVA_019.L27Column), value, dtIVA_019.L27Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L27(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dtIVA_019.L27Column), dtIVA_019.L27Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property L28() As Int64
            Get
                Return Me.GetFieldlong(Me(dtIVA_019.L28Column), dtIVA_019.L28Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(dtIVA_019.L28Column), value, dtIVA_019.L28Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L28(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dtIVA_019.L28Column), dtIVA_019.L28Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property L29() As Int64
            Get
                Return Me.GetFieldlong(Me(dtIVA_019.L29Column), dtIVA_019.L29Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(dtIVA_019.L29Column), value, dtIVA_019.L29Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L29(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dtIVA_019.L29Column), dtIVA_019.L29Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property L30IvaPerDaCont() As Int64
            Get
                ' L30IvaPerDaCont reads L30IvaPerDaContColumn. The shared L30 prefix links it to
                ' no other accessor in the code.
                Return Me.GetFieldlong(Me(dtIVA_019.L30IvaPerDaContColumn), dtIVA_019.L30IvaPerDaContColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(dtIVA_019.L30IvaPerDaContColumn), value, dtIVA_019.L30IvaPerDaContColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L30IvaPerDaCont(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dtIVA_019.L30IvaPerDaContColumn), dtIVA_019.L30IvaPerDaContColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' FlagL30Dovuta is the one Int16 field. Its getter uses GetFieldShort, which takes no
        ''' flag, so the field has no Boolean overload.
        ''' </summary>
        Public Property FlagL30Dovuta() As Int16
            Get
                Return Me.GetFieldShort(Me(dtIVA_019.FlagL30DovutaColumn), dtIVA_019.FlagL30DovutaColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' SetField is given Int16 here. A wider value must be converted first, and CShort
                ' of a number outside -32768 to 32767 throws OverflowException before SetField is
                ' called.
                Me.SetField(Of Int16)(Me(dtIVA_019.FlagL30DovutaColumn), value, dtIVA_019.FlagL30DovutaColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' L30Dovuta is stored apart from FlagL30Dovuta. Setting the flag writes nothing into this
        ''' amount, and setting the amount leaves the flag as it was.
        ''' </summary>
        Public Property L30Dovuta() As Int64
            Get
                Return Me.GetFieldlong(Me(dtIVA_019.L30DovutaColumn), dtIVA_019.L30DovutaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(dtIVA_019.L30DovutaColumn), value, dtIVA_019.L30DovutaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L30Dovuta(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dtIVA_019.L30DovutaColumn), dtIVA_019.L30DovutaColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' L30Versata has its own column. Nothing here compares it with L30Dovuta or fills one from
        ''' the other.
        ''' </summary>
        Public Property L30Versata() As Int64
            Get
                Return Me.GetFieldlong(Me(dtIVA_019.L30VersataColumn), dtIVA_019.L30VersataColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(dtIVA_019.L30VersataColumn), value, dtIVA_019.L30VersataColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L30Versata(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dtIVA_019.L30VersataColumn), dtIVA_019.L30VersataColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' L30RicComunica is read and written through L30RicComunicaColumn alone, like the other
        ''' L30 fields.
        ''' </summary>
        Public Property L30RicComunica() As Int64
            Get
                Return Me.GetFieldlong(Me(dtIVA_019.L30RicComunicaColumn), dtIVA_019.L30RicComunicaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(dtIVA_019.L30RicComunicaColumn), value, dtIVA_019.L30RicComunicaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L30RicComunica(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dtIVA_019.L30RicComunicaColumn), dtIVA_019.L30RicComunicaColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' L30 maps to bridator own column, separate from L30IvaPerDaCont, L30Dovuta, L30Versata and
        ''' L30RicComunica. None of these accessors derives one value from another, so each must be
        ''' set on bridator own.
        ''' </summary>
        Public Property L30() As Int64
            Get
                Return Me.GetFieldlong(Me(dtIVA_019.L30Column), dtIVA_019.L30Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Writing L30 leaves L30IvaPerDaCont, L30Dovuta, L30Versata and L30RicComunica
                ' unchanged. Each setter stores into a single cell.
                Me.SetField(Of Int64)(Me(dtIVA_019.L30Column), value, dtIVA_019.L30Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L30(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dtIVA_019.L30Column), dtIVA_019.L30Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' L31 is the last numbered line in this row and follows the same pair pattern as L22
        ''' through L30.
        ''' </summary>
        Public Property L31() As Int64
            Get
                Return Me.GetFieldlong(Me(dtIVA_019.L31Column), dtIVA_019.L31Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(dtIVA_019.L31Column), value, dtIVA_019.L31Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L31(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dtIVA_019.L31Column), dtIVA_019.L31Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' TotDeb is a stored column, not a sum worked out from the L fields. Its getter reads only
        ''' TotDebColumn, so it returns what was last set or loaded.
        ''' </summary>
        Public Property TotDeb() As Int64
            Get
                Return Me.GetFieldlong(Me(dtIVA_019.TotDebColumn), dtIVA_019.TotDebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(dtIVA_019.TotDebColumn), value, dtIVA_019.TotDebColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotDeb(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dtIVA_019.TotDebColumn), dtIVA_019.TotDebColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' TotCre is likewise a stored value. Changing any line field does not alter what this
        ''' getter returns.
        ''' </summary>
        Public Property TotCre() As Int64
            Get
                Return Me.GetFieldlong(Me(dtIVA_019.TotCreColumn), dtIVA_019.TotCreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(dtIVA_019.TotCreColumn), value, dtIVA_019.TotCreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCre(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dtIVA_019.TotCreColumn), dtIVA_019.TotCreColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' TotIvaCre is a separate column from TotCre, and each is read and written only through
        ''' bridator own accessors.
        ''' </summary>
        Public Property TotIvaCre() As Int64
            Get
                Return Me.GetFieldlong(Me(dtIVA_019.TotIvaCreColumn), dtIVA_019.TotIvaCreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The write goes to TotIvaCreColumn only and leaves TotCre untouched, even when
                ' both are meant to carry related amounts.
                Me.SetField(Of Int64)(Me(dtIVA_019.TotIvaCreColumn), value, dtIVA_019.TotIvaCreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotIvaCre(ByVal bolNegative As Boolean) As Int64
            Get
                ' This is the Boolean form for TotIvaCre. Like every such overload here, it reads
                ' the same cell as the read-write property and differs only in the flag passed to
                ' GetFieldlong.
                Return Me.GetFieldlong(Me(dtIVA_019.TotIvaCreColumn), dtIVA_019.TotIvaCreColumn.ColumnName, bolNegative)
            End Get
        End Property


    End Class


#End Region

#End Region

End Class
