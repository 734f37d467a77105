Imports System.Data.SqlTypes


Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_006Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        '@DO NOT: This property should not be changed (or columnproperty as it is inside the table definition inside the typed dataset)
        Public Property PossibAVIII() As String
            Get
                ' The row indexer throws ArgumentException when the column belongs to another
                ' table, so both the column and bridator name are taken from the same dtBIL_006 member.
                ' Text fields have no overload that reads a negative value.
                Return MyBase.GetFieldString(Me(dtBIL_006.PossibAVIIIColumn), dtBIL_006.PossibAVIIIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The column and bridator name are passed as a pair and must come from the same column,
                ' so the name handed to the base class matches the cell being written.
                MyBase.SetField(Me(dtBIL_006.PossibAVIIIColumn), Value, dtBIL_006.PossibAVIIIColumn.ColumnName)
            End Set
        End Property

        '@DO NOT: This property should not be changed (or columnproperty as it is inside the table definition inside the typed dataset)
        Public Property QuotaAVIII() As Long
            Get
                ' This is the same read as the read-only overload with bolNegative set to False.
                ' Keep the two calls identical apart from that flag so plain and signed reads of
                ' QuotaAVIII stay consistent.
                Return MyBase.GetFieldlong(Me(dtBIL_006.QuotaAVIIIColumn), dtBIL_006.QuotaAVIIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter takes no sign flag. Any sign handling the signed getter applies has
                ' no matching step on write, so a value read with bolNegative True should not be
                ' written back without care.
                MyBase.SetField(Me(dtBIL_006.QuotaAVIIIColumn), Value, dtBIL_006.QuotaAVIIIColumn.ColumnName)
            End Set
        End Property

        '@DO NOT: This property should not be changed (or columnproperty as it is inside the table definition inside the typed dataset)
        Public ReadOnly Property QuotaAVIII(ByVal bolNegative As Boolean) As Long
            Get
                ' Read-only overload: a signed value has no setter here, so every write goes
                ' through the parameterless QuotaAVIII.
                Return MyBase.GetFieldlong(Me(dtBIL_006.QuotaAVIIIColumn), dtBIL_006.QuotaAVIIIColumn.ColumnName, bolNegative)
            End Get
        End Property


        '@DO NOT: This property should not be changed (or columnproperty as it is inside the table definition inside the typed dataset)
        Public Property RiepCopPerdAVIII() As Long
            Get
                ' RiepCopPerd holds the amount used to cover losses in the AVIII section. The I,
                ' II and III fields below are bridator breakdown. Each one has a plain read/write
                ' property and a signed read-only overload, and all of them use the same column.
                Return MyBase.GetFieldlong(Me(dtBIL_006.RiepCopPerdAVIIIColumn), dtBIL_006.RiepCopPerdAVIIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_006.RiepCopPerdAVIIIColumn), Value, dtBIL_006.RiepCopPerdAVIIIColumn.ColumnName)
            End Set
        End Property

        '@DO NOT: This property should not be changed (or columnproperty as it is inside the table definition inside the typed dataset)
        Public ReadOnly Property RiepCopPerdAVIII(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.RiepCopPerdAVIIIColumn), dtBIL_006.RiepCopPerdAVIIIColumn.ColumnName, bolNegative)
            End Get
        End Property


        '@DO NOT: This property should not be changed (or columnproperty as it is inside the table definition inside the typed dataset)
        Public Property RiepCopPerdIAVIII() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.RiepCopPerdIAVIIIColumn), dtBIL_006.RiepCopPerdIAVIIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_006.RiepCopPerdIAVIIIColumn), Value, dtBIL_006.RiepCopPerdIAVIIIColumn.ColumnName)
            End Set
        End Property

        '@DO NOT: This property should not be changed (or columnproperty as it is inside the table definition inside the typed dataset)
        Public ReadOnly Property RiepCopPerdIAVIII(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.RiepCopPerdIAVIIIColumn), dtBIL_006.RiepCopPerdIAVIIIColumn.ColumnName, bolNegative)
            End Get
        End Property


        '@DO NOT: This property should not be changed (or columnproperty as it is inside the table definition inside the typed dataset)
        Public Property RiepCopPerdIIAVIII() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.RiepCopPerdIIAVIIIColumn), dtBIL_006.RiepCopPerdIIAVIIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_006.RiepCopPerdIIAVIIIColumn), Value, dtBIL_006.RiepCopPerdIIAVIIIColumn.ColumnName)
            End Set
        End Property

        '@DO NOT: This property should not be changed (or columnproperty as it is inside the table definition inside the typed dataset)
        Public ReadOnly Property RiepCopPerdIIAVIII(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.RiepCopPerdIIAVIIIColumn), dtBIL_006.RiepCopPerdIIAVIIIColumn.ColumnName, bolNegative)
            End Get
        End Property


        '@DO NOT: This property should not be changed (or columnproperty as it is inside the table definition inside the typed dataset)
        Public Property RiepCopPerdIIIAVIII() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.RiepCopPerdIIIAVIIIColumn), dtBIL_006.RiepCopPerdIIIAVIIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_006.RiepCopPerdIIIAVIIIColumn), Value, dtBIL_006.RiepCopPerdIIIAVIIIColumn.ColumnName)
            End Set
        End Property

        '@DO NOT: This property should not be changed (or columnproperty as it is inside the table definition inside the typed dataset)
        Public ReadOnly Property RiepCopPerdIIIAVIII(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.RiepCopPerdIIIAVIIIColumn), dtBIL_006.RiepCopPerdIIIAVIIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        '@DO NOT: This property should not be changed (or columnproperty as it is inside the table definition inside the typed dataset)
        Public Property RiepAltreAVIII() As Long
            Get
                ' RiepAltre holds the amounts for other purposes in the AVIII section. It has the
                ' same I, II and III breakdown and the same plain/signed pairing as RiepCopPerd
                ' above.
                Return MyBase.GetFieldlong(Me(dtBIL_006.RiepAltreAVIIIColumn), dtBIL_006.RiepAltreAVIIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_006.RiepAltreAVIIIColumn), Value, dtBIL_006.RiepAltreAVIIIColumn.ColumnName)
            End Set
        End Property

        '@DO NOT: This property should not be changed (or columnproperty as it is inside the table definition inside the typed dataset)
        Public ReadOnly Property RiepAltreAVIII(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.RiepAltreAVIIIColumn), dtBIL_006.RiepAltreAVIIIColumn.ColumnName, bolNegative)
            End Get
        End Property


        '@DO NOT: This property should not be changed (or columnproperty as it is inside the table definition inside the typed dataset)
        Public Property RiepAltreIAVIII() As Long
            Get
                ' Each breakdown field is independent here. Nothing in this row keeps the I, II
                ' and III amounts in step with RiepAltreAVIII, so any totals rule has to be
                ' applied by the caller.
                Return MyBase.GetFieldlong(Me(dtBIL_006.RiepAltreIAVIIIColumn), dtBIL_006.RiepAltreIAVIIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_006.RiepAltreIAVIIIColumn), Value, dtBIL_006.RiepAltreIAVIIIColumn.ColumnName)
            End Set
        End Property

        '@DO NOT: This property should not be changed (or columnproperty as it is inside the table definition inside the typed dataset)
        Public ReadOnly Property RiepAltreIAVIII(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.RiepAltreIAVIIIColumn), dtBIL_006.RiepAltreIAVIIIColumn.ColumnName, bolNegative)
            End Get
        End Property


        '@DO NOT: This property should not be changed (or columnproperty as it is inside the table definition inside the typed dataset)
        Public Property RiepAltreIIAVIII() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.RiepAltreIIAVIIIColumn), dtBIL_006.RiepAltreIIAVIIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_006.RiepAltreIIAVIIIColumn), Value, dtBIL_006.RiepAltreIIAVIIIColumn.ColumnName)
            End Set
        End Property

        '@DO NOT: This property should not be changed (or columnproperty as it is inside the table definition inside the typed dataset)
        Public ReadOnly Property RiepAltreIIAVIII(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.RiepAltreIIAVIIIColumn), dtBIL_006.RiepAltreIIAVIIIColumn.ColumnName, bolNegative)
            End Get
        End Property


        '@DO NOT: This property should not be changed (or columnproperty as it is inside the table definition inside the typed dataset)
        Public Property RiepAltreIIIAVIII() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.RiepAltreIIIAVIIIColumn), dtBIL_006.RiepAltreIIIAVIIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_006.RiepAltreIIIAVIIIColumn), Value, dtBIL_006.RiepAltreIIIAVIIIColumn.ColumnName)
            End Set
        End Property

        '@DO NOT: This property should not be changed (or columnproperty as it is inside the table definition inside the typed dataset)
        Public ReadOnly Property RiepAltreIIIAVIII(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.RiepAltreIIIAVIIIColumn), dtBIL_006.RiepAltreIIIAVIIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        '@DO NOT: This property should not be changed (or columnproperty as it is inside the table definition inside the typed dataset)
        Public Property OrigineAX() As String
            Get
                ' The AX section starts here and mirrors AVIII. OrigineAX is the only origin field
                ' this row exposes; AVIII has no matching property.
                Return MyBase.GetFieldString(Me(dtBIL_006.OrigineAXColumn), dtBIL_006.OrigineAXColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtBIL_006.OrigineAXColumn), Value, dtBIL_006.OrigineAXColumn.ColumnName)
            End Set
        End Property

        '@DO NOT: This property should not be changed (or columnproperty as it is inside the table definition inside the typed dataset)
        Public Property PossibAX() As String
            Get
                ' A text field like PossibAVIII, read and written with no sign handling.
                Return MyBase.GetFieldString(Me(dtBIL_006.PossibAXColumn), dtBIL_006.PossibAXColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtBIL_006.PossibAXColumn), Value, dtBIL_006.PossibAXColumn.ColumnName)
            End Set
        End Property

        '@DO NOT: This property should not be changed (or columnproperty as it is inside the table definition inside the typed dataset)
        Public Property QuotaAX() As Long
            Get
                ' The same plain/signed pairing as QuotaAVIII. Only the column differs, so changes
                ' to how one quota is read should be made to both sections.
                Return MyBase.GetFieldlong(Me(dtBIL_006.QuotaAXColumn), dtBIL_006.QuotaAXColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_006.QuotaAXColumn), Value, dtBIL_006.QuotaAXColumn.ColumnName)
            End Set
        End Property

        '@DO NOT: This property should not be changed (or columnproperty as it is inside the table definition inside the typed dataset)
        Public ReadOnly Property QuotaAX(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.QuotaAXColumn), dtBIL_006.QuotaAXColumn.ColumnName, bolNegative)
            End Get
        End Property


        '@DO NOT: This property should not be changed (or columnproperty as it is inside the table definition inside the typed dataset)
        Public Property RiepCopPerdAX() As Long
            Get
                ' The loss-cover amount for the AX section, with bridator I, II and III breakdown
                ' below. This row exposes no RiepAltre fields for AX.
                Return MyBase.GetFieldlong(Me(dtBIL_006.RiepCopPerdAXColumn), dtBIL_006.RiepCopPerdAXColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_006.RiepCopPerdAXColumn), Value, dtBIL_006.RiepCopPerdAXColumn.ColumnName)
            End Set
        End Property

        '@DO NOT: This property should not be changed (or columnproperty as it is inside the table definition inside the typed dataset)
        Public ReadOnly Property RiepCopPerdAX(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.RiepCopPerdAXColumn), dtBIL_006.RiepCopPerdAXColumn.ColumnName, bolNegative)
            End Get
        End Property


        '@DO NOT: This property should not be changed (or columnproperty as it is inside the table definition inside the typed dataset)
        Public Property RiepCopPerdIAX() As Long
            Get
                ' A new breakdown field needs both overloads and a column with this exact member
                ' name in the typed table, because the column is resolved through dtBIL_006 when
                ' the property is accessed.
                Return MyBase.GetFieldlong(Me(dtBIL_006.RiepCopPerdIAXColumn), dtBIL_006.RiepCopPerdIAXColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_006.RiepCopPerdIAXColumn), Value, dtBIL_006.RiepCopPerdIAXColumn.ColumnName)
            End Set
        End Property

        '@DO NOT: This property should not be changed (or columnproperty as it is inside the table definition inside the typed dataset)
        Public ReadOnly Property RiepCopPerdIAX(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.RiepCopPerdIAXColumn), dtBIL_006.RiepCopPerdIAXColumn.ColumnName, bolNegative)
            End Get
        End Property


        '@DO NOT: This property should not be changed (or columnproperty as it is inside the table definition inside the typed dataset)
        Public Property RiepCopPerdIIAX() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.RiepCopPerdIIAXColumn), dtBIL_006.RiepCopPerdIIAXColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_006.RiepCopPerdIIAXColumn), Value, dtBIL_006.RiepCopPerdIIAXColumn.ColumnName)
            End Set
        End Property

        '@DO NOT: This property should not be changed (or columnproperty as it is inside the table definition inside the typed dataset)
        Public ReadOnly Property RiepCopPerdIIAX(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.RiepCopPerdIIAXColumn), dtBIL_006.RiepCopPerdIIAXColumn.ColumnName, bolNegative)
            End Get
        End Property


        '@DO NOT: This property should not be changed (or columnproperty as it is inside the table definition inside the typed dataset)
        Public Property RiepCopPerdIIIAX() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.RiepCopPerdIIIAXColumn), dtBIL_006.RiepCopPerdIIIAXColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_006.RiepCopPerdIIIAXColumn), Value, dtBIL_006.RiepCopPerdIIIAXColumn.ColumnName)
            End Set
        End Property

        '@DO NOT: This property should not be changed (or columnproperty as it is inside the table definition inside the typed dataset)
        Public ReadOnly Property RiepCopPerdIIIAX(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_006.RiepCopPerdIIIAXColumn), dtBIL_006.RiepCopPerdIIIAXColumn.ColumnName, bolNegative)
            End Get
        End Property


    End Class

End Class
