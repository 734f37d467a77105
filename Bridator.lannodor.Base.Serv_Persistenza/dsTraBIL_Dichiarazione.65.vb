' Gives typed access to the cells of one row of the table reached through dtBIL_005: Long totals,
' Short flags and String texts. Each getter passes the current cell value, read through the
' DataRow indexer with the column object, and the column name to GetFieldlong, GetFieldShort or
' GetFieldString, and each setter passes them with the new value to SetField. Each Long column has
' two forms: a read-write property that always passes False to GetFieldlong, and a read-only
' overload that forwards the caller's bolNegative flag. No accessor touches another column, so
' totals, flags and texts are independent and can be read or written in any order.
Option Strict Off
Option Explicit On

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _BIL_005Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Default form of the BI5 total, always passing False as the third argument of
        ''' GetFieldlong; the setter writes the value without any range check in this class.
        ''' </summary>
        Public Overloads Property BI5AltreVarTot As Long
            Get
                ' Me(column) is the DataRow indexer keyed by the DataColumn, so it yields the raw
                ' cell value; the column name is passed alongside so the helper gets the field by
                ' name as well as by value.
                Return GetFieldlong(Me(Me.dtBIL_005.BI5AltreVarTotColumn), Me.dtBIL_005.BI5AltreVarTotColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' SetField gets the present cell value, the new Long and the column name; any
                ' handling of null or conversion happens inside SetField, not here.
                SetField(Me(Me.dtBIL_005.BI5AltreVarTotColumn), value, Me.dtBIL_005.BI5AltreVarTotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic picks this overload whenever an argument is written, so
        ''' row.BI5AltreVarTot(True) passes True to GetFieldlong while row.BI5AltreVarTot passes
        ''' False. It is read-only, so writes always go through the parameterless property.
        ''' </summary>
        Public Overloads ReadOnly Property BI5AltreVarTot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI5AltreVarTotColumn), Me.dtBIL_005.BI5AltreVarTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The BI6 total repeats the BI5 pair exactly, differing only in which column of dtBIL_005
        ''' it targets.
        ''' </summary>
        Public Overloads Property BI6AltreVarTot As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI6AltreVarTotColumn), Me.dtBIL_005.BI6AltreVarTotColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dtBIL_005.BI6AltreVarTotColumn), value, Me.dtBIL_005.BI6AltreVarTotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only flagged read of BI6; with bolNegative False it gives the same result as the
        ''' parameterless getter, since both make the same call.
        ''' </summary>
        Public Overloads ReadOnly Property BI6AltreVarTot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI6AltreVarTotColumn), Me.dtBIL_005.BI6AltreVarTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The BI7 total follows the same pattern; adding a further column means copying both
        ''' accessors and pointing them at the new column property of dtBIL_005.
        ''' </summary>
        Public Overloads Property BI7AltreVarTot As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI7AltreVarTotColumn), Me.dtBIL_005.BI7AltreVarTotColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dtBIL_005.BI7AltreVarTotColumn), value, Me.dtBIL_005.BI7AltreVarTotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only flagged read of BI7, forwarding bolNegative unchanged.
        ''' </summary>
        Public Overloads ReadOnly Property BI7AltreVarTot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI7AltreVarTotColumn), Me.dtBIL_005.BI7AltreVarTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BIAltreVarTot is stored in bridator own column, like BI5 to BI7. Nothing in this row computes
        ''' it from them, so writing one of those columns leaves this total unchanged.
        ''' </summary>
        Public Overloads Property BIAltreVarTot As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BIAltreVarTotColumn), Me.dtBIL_005.BIAltreVarTotColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dtBIL_005.BIAltreVarTotColumn), value, Me.dtBIL_005.BIAltreVarTotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of the stored BI total; it reads only BIAltreVarTotColumn, never the BI5 to
        ''' BI7 columns.
        ''' </summary>
        Public Overloads ReadOnly Property BIAltreVarTot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BIAltreVarTotColumn), Me.dtBIL_005.BIAltreVarTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The flag for the BI total is a Short read through GetFieldShort, which takes no
        ''' bolNegative argument, so flags have no overloaded read-only form. Setting this flag
        ''' leaves BIAltreVarTot unchanged, and the reverse also holds.
        ''' </summary>
        Public Property BIAltreVarTot_Flag As Short
            Get
                Return GetFieldShort(Me(Me.dtBIL_005.BIAltreVarTot_FlagColumn), Me.dtBIL_005.BIAltreVarTot_FlagColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(Me.dtBIL_005.BIAltreVarTot_FlagColumn), value, Me.dtBIL_005.BIAltreVarTot_FlagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' BII1 opens the BII group, built like the BI group: a read-write property passing False
        ''' plus a read-only overload taking the flag.
        ''' </summary>
        Public Overloads Property BII1AltreVarTot As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BII1AltreVarTotColumn), Me.dtBIL_005.BII1AltreVarTotColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dtBIL_005.BII1AltreVarTotColumn), value, Me.dtBIL_005.BII1AltreVarTotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only flagged read of BII1, forwarding bolNegative to GetFieldlong.
        ''' </summary>
        Public Overloads ReadOnly Property BII1AltreVarTot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BII1AltreVarTotColumn), Me.dtBIL_005.BII1AltreVarTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BII2 total, same pair pattern as BII1.
        ''' </summary>
        Public Overloads Property BII2AltreVarTot As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BII2AltreVarTotColumn), Me.dtBIL_005.BII2AltreVarTotColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dtBIL_005.BII2AltreVarTotColumn), value, Me.dtBIL_005.BII2AltreVarTotColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property BII2AltreVarTot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BII2AltreVarTotColumn), Me.dtBIL_005.BII2AltreVarTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BII3 total, same pair pattern.
        ''' </summary>
        Public Overloads Property BII3AltreVarTot As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BII3AltreVarTotColumn), Me.dtBIL_005.BII3AltreVarTotColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dtBIL_005.BII3AltreVarTotColumn), value, Me.dtBIL_005.BII3AltreVarTotColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property BII3AltreVarTot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BII3AltreVarTotColumn), Me.dtBIL_005.BII3AltreVarTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BII4 total, same pair pattern.
        ''' </summary>
        Public Overloads Property BII4AltreVarTot As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BII4AltreVarTotColumn), Me.dtBIL_005.BII4AltreVarTotColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dtBIL_005.BII4AltreVarTotColumn), value, Me.dtBIL_005.BII4AltreVarTotColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property BII4AltreVarTot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BII4AltreVarTotColumn), Me.dtBIL_005.BII4AltreVarTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BII5 total, the last of the BII group.
        ''' </summary>
        Public Overloads Property BII5AltreVarTot As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BII5AltreVarTotColumn), Me.dtBIL_005.BII5AltreVarTotColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dtBIL_005.BII5AltreVarTotColumn), value, Me.dtBIL_005.BII5AltreVarTotColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property BII5AltreVarTot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BII5AltreVarTotColumn), Me.dtBIL_005.BII5AltreVarTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like the BI total, the BII total has its own column and nothing here sums BII1 to BII5
        ''' into it, so a caller that changes one of those values must set this total itself if the
        ''' two are to agree.
        ''' </summary>
        Public Overloads Property BIIAltreVarTot As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BIIAltreVarTotColumn), Me.dtBIL_005.BIIAltreVarTotColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dtBIL_005.BIIAltreVarTotColumn), value, Me.dtBIL_005.BIIAltreVarTotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of the stored BII total, forwarding bolNegative.
        ''' </summary>
        Public Overloads ReadOnly Property BIIAltreVarTot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BIIAltreVarTotColumn), Me.dtBIL_005.BIIAltreVarTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Flag for the BII total, kept in its own Short column apart from the value.
        ''' </summary>
        Public Property BIIAltreVarTot_Flag As Short
            Get
                Return GetFieldShort(Me(Me.dtBIL_005.BIIAltreVarTot_FlagColumn), Me.dtBIL_005.BIIAltreVarTot_FlagColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(Me.dtBIL_005.BIIAltreVarTot_FlagColumn), value, Me.dtBIL_005.BIIAltreVarTot_FlagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A Short flag column with no matching Long total property among this row's accessors.
        ''' </summary>
        Public Property BAltreVarTot_Flag As Short
            Get
                Return GetFieldShort(Me(Me.dtBIL_005.BAltreVarTot_FlagColumn), Me.dtBIL_005.BAltreVarTot_FlagColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(Me.dtBIL_005.BAltreVarTot_FlagColumn), value, Me.dtBIL_005.BAltreVarTot_FlagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CIIEntro_Flag and the next three flags are plain Short accessors; their values are read
        ''' and written as given, with no link to any other column in this row.
        ''' </summary>
        Public Property CIIEntro_Flag As Short
            Get
                Return GetFieldShort(Me(Me.dtBIL_005.CIIEntro_FlagColumn), Me.dtBIL_005.CIIEntro_FlagColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(Me.dtBIL_005.CIIEntro_FlagColumn), value, Me.dtBIL_005.CIIEntro_FlagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag column read and written exactly like CIIEntro_Flag.
        ''' </summary>
        Public Property CIIEntroA_Flag As Short
            Get
                Return GetFieldShort(Me(Me.dtBIL_005.CIIEntroA_FlagColumn), Me.dtBIL_005.CIIEntroA_FlagColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(Me.dtBIL_005.CIIEntroA_FlagColumn), value, Me.dtBIL_005.CIIEntroA_FlagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag column read and written exactly like CIIEntro_Flag.
        ''' </summary>
        Public Property CIIOltre_Flag As Short
            Get
                Return GetFieldShort(Me(Me.dtBIL_005.CIIOltre_FlagColumn), Me.dtBIL_005.CIIOltre_FlagColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(Me.dtBIL_005.CIIOltre_FlagColumn), value, Me.dtBIL_005.CIIOltre_FlagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag column read and written exactly like CIIEntro_Flag.
        ''' </summary>
        Public Property CIIOltreA_Flag As Short
            Get
                Return GetFieldShort(Me(Me.dtBIL_005.CIIOltreA_FlagColumn), Me.dtBIL_005.CIIOltreA_FlagColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(Me.dtBIL_005.CIIOltreA_FlagColumn), value, Me.dtBIL_005.CIIOltreA_FlagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Text columns go through GetFieldString and SetField; no length or content check is made
        ''' in this class, so any limit comes from the column or the helpers.
        ''' </summary>
        Public Property PrincReda As String
            Get
                Return GetFieldString(Me(Me.dtBIL_005.PrincRedaColumn), Me.dtBIL_005.PrincRedaColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dtBIL_005.PrincRedaColumn), value, Me.dtBIL_005.PrincRedaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Text column read and written the same way as PrincReda.
        ''' </summary>
        Public Property CasiEcc As String
            Get
                Return GetFieldString(Me(Me.dtBIL_005.CasiEccColumn), Me.dtBIL_005.CasiEccColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dtBIL_005.CasiEccColumn), value, Me.dtBIL_005.CasiEccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The last text column, using the same GetFieldString and SetField pair as the other two.
        ''' </summary>
        Public Property CambioPrincipi As String
            Get
                Return GetFieldString(Me(Me.dtBIL_005.CambioPrincipiColumn), Me.dtBIL_005.CambioPrincipiColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dtBIL_005.CambioPrincipiColumn), value, Me.dtBIL_005.CambioPrincipiColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
