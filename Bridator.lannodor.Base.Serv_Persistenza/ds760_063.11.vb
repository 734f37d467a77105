' Adds typed properties to the row class of this partial dataset, each mapping one column of the
' dt760_063 table onto a .NET type. Every getter reads the cell through the row's column indexer
' and passes it, with the column name, to a type-specific base helper. Every setter hands the
' cell, the new value and the column name to SetField. How values are converted or validated is
' therefore decided by those base helpers, not here. The Long columns also expose a read-only
' overload that takes a Boolean and forwards it to GetFieldLong, while their plain getters pass
' False.
Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_063
    Inherits DataSetBase

    Partial Public Class _760_063Row
        Inherits DataRowBase

		''' <summary>
		''' Short column read through GetFieldShort. Values are bounded by Short's range (-32768 to
		''' 32767), so a value that needs more must change both this property and the column.
		''' </summary>
		Public Property NumModRS410() As Short
            Get
                Return GetFieldShort(Me(dt760_063.NumModRS410Column), dt760_063.NumModRS410Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_063.NumModRS410Column), Value, dt760_063.NumModRS410Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as NumModRS410 but bound to a separate column, so the two are read and
        ''' written independently; setting one never touches the other.
        ''' </summary>
        Public Property NumModRS410_Son() As Short
            Get
                Return GetFieldShort(Me(dt760_063.NumModRS410_SonColumn), dt760_063.NumModRS410_SonColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_063.NumModRS410_SonColumn), Value, dt760_063.NumModRS410_SonColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The plain getter is equivalent to Importo_4(False), since both call GetFieldLong with
        ''' the same column and a False flag. Keep the two in step if the column or helper changes.
        ''' </summary>
        Public Property Importo_4() As Long
            Get
                Return GetFieldLong(Me(dt760_063.Importo_4Column), dt760_063.Importo_4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_063.Importo_4Column), Value, dt760_063.Importo_4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload: the caller's flag goes unchanged to GetFieldLong, so its effect on
        ''' the result is defined by that helper alone. There is no matching setter, so writes
        ''' always go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property Importo_4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_063.Importo_4Column), dt760_063.Importo_4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Importo_5() As Long
            Get
                Return GetFieldLong(Me(dt760_063.Importo_5Column), dt760_063.Importo_5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_063.Importo_5Column), Value, dt760_063.Importo_5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Importo_5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_063.Importo_5Column), dt760_063.Importo_5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Third amount column of the _4/_5 group, with the same plain getter, setter and flag
        ''' overload pattern as Importo_4 and Importo_5.
        ''' </summary>
        Public Property Importo_No4_5() As Long
            Get
                Return GetFieldLong(Me(dt760_063.Importo_No4_5Column), dt760_063.Importo_No4_5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_063.Importo_No4_5Column), Value, dt760_063.Importo_No4_5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Importo_No4_5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_063.Importo_No4_5Column), dt760_063.Importo_No4_5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The TotImpSpetUlt columns mirror the Importo columns one for one (_4, _5, _No4_5), each
        ''' with its own column and its own flag overload.
        ''' </summary>
        Public Property TotImpSpetUlt_4() As Long
            Get
                Return GetFieldLong(Me(dt760_063.TotImpSpetUlt_4Column), dt760_063.TotImpSpetUlt_4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_063.TotImpSpetUlt_4Column), Value, dt760_063.TotImpSpetUlt_4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotImpSpetUlt_4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_063.TotImpSpetUlt_4Column), dt760_063.TotImpSpetUlt_4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotImpSpetUlt_5() As Long
            Get
                Return GetFieldLong(Me(dt760_063.TotImpSpetUlt_5Column), dt760_063.TotImpSpetUlt_5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_063.TotImpSpetUlt_5Column), Value, dt760_063.TotImpSpetUlt_5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotImpSpetUlt_5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_063.TotImpSpetUlt_5Column), dt760_063.TotImpSpetUlt_5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' As with the other Long pairs, calling TotImpSpetUlt_No4_5 with no argument gives the
        ''' same result as passing False to the overload below.
        ''' </summary>
        Public Property TotImpSpetUlt_No4_5() As Long
            Get
                Return GetFieldLong(Me(dt760_063.TotImpSpetUlt_No4_5Column), dt760_063.TotImpSpetUlt_No4_5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_063.TotImpSpetUlt_No4_5Column), Value, dt760_063.TotImpSpetUlt_No4_5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotImpSpetUlt_No4_5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_063.TotImpSpetUlt_No4_5Column), dt760_063.TotImpSpetUlt_No4_5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short column. Values outside -32768 to 32767 cannot be assigned, because the setter
        ''' parameter is Short.
        ''' </summary>
        Public Property NumModMeccFront() As Short
            Get
                Return GetFieldShort(Me(dt760_063.NumModMeccFrontColumn), dt760_063.NumModMeccFrontColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_063.NumModMeccFrontColumn), Value, dt760_063.NumModMeccFrontColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Separate Short column from NumModMeccFront; the two are stored and read independently.
        ''' </summary>
        Public Property NumRighiMeccFront() As Short
            Get
                Return GetFieldShort(Me(dt760_063.NumRighiMeccFrontColumn), dt760_063.NumRighiMeccFrontColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_063.NumRighiMeccFrontColumn), Value, dt760_063.NumRighiMeccFrontColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Short column using the same GetFieldShort/SetField pair as the other counters in this
        ''' row.
        ''' </summary>
        Public Property NumModBarArch() As Short
            Get
                Return GetFieldShort(Me(dt760_063.NumModBarArchColumn), dt760_063.NumModBarArchColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_063.NumModBarArchColumn), Value, dt760_063.NumModBarArchColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long column with a parameterless getter that passes False to GetFieldLong, matching the
        ''' other Long amounts.
        ''' </summary>
        Public Property TotaleDetr() As Long
            Get
                Return GetFieldLong(Me(dt760_063.TotaleDetrColumn), dt760_063.TotaleDetrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_063.TotaleDetrColumn), Value, dt760_063.TotaleDetrColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag overload for TotaleDetr. It is read-only like the others, so it only changes how
        ''' the stored value is returned, never what is stored.
        ''' </summary>
        Public ReadOnly Property TotaleDetr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_063.TotaleDetrColumn), dt760_063.TotaleDetrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short column read through GetFieldShort, bounded by Short's range.
        ''' </summary>
        Public Property NumModPatentBox() As Short
            Get
                Return GetFieldShort(Me(dt760_063.NumModPatentBoxColumn), dt760_063.NumModPatentBoxColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_063.NumModPatentBoxColumn), Value, dt760_063.NumModPatentBoxColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read as Short through GetFieldShort, not through GetFieldLong like the Long amount
        ''' columns, so it has no flag overload and its range stops at 32767.
        ''' </summary>
        Public Property ImpDaPDS() As Short
            Get
                Return GetFieldShort(Me(dt760_063.ImpDaPDSColumn), dt760_063.ImpDaPDSColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_063.ImpDaPDSColumn), Value, dt760_063.ImpDaPDSColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Second Short column of the ImpDaPDS pair, bound to its own column.
        ''' </summary>
        Public Property ImpDaPDS_2() As Short
            Get
                Return GetFieldShort(Me(dt760_063.ImpDaPDS_2Column), dt760_063.ImpDaPDS_2Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_063.ImpDaPDS_2Column), Value, dt760_063.ImpDaPDS_2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String column read through GetFieldString; what an unset cell returns is decided by that
        ''' helper.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_063.Sys_NumArcColumn), dt760_063.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_063.Sys_NumArcColumn), Value, dt760_063.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Integer column read through GetFieldInt, with a public setter like every other property
        ''' here.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_063.Sys_IdentityColumn), dt760_063.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_063.Sys_IdentityColumn), Value, dt760_063.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Integer column with the same GetFieldInt/SetField pattern as Sys_Identity but a separate
        ''' column.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_063.Sys_NumDicColumn), dt760_063.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_063.Sys_NumDicColumn), Value, dt760_063.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

		''' <summary>
		''' String column using the same GetFieldString/SetField pair as Sys_NumArc.
		''' </summary>
		Public Property S1Art119() As String
			Get
				Return GetFieldString(Me(dt760_063.S1Art119Column), dt760_063.S1Art119Column.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_063.S1Art119Column), Value, dt760_063.S1Art119Column.ColumnName)
			End Set
		End Property
	End Class
End Class
