' Gives the typed row _760_027 of ds760_Obbligatori a pair of Long properties for each of its
' amount columns, each pair bound to one column of the table object dt760_027. A read passes the
' row's stored cell value, the column name and a bolNegative flag to the base-class helper
' GetFieldlong, which returns the Long. A write passes the cell's current value, the new Long and
' the column name to SetField. The properties declare no fields of their own and keep no shared
' state, so they can be read or written in any order.
Option Strict Off
Option Explicit On

Imports System.Data
Imports Microsoft.VisualBasic
Imports System

Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "_760_027Row"
    Partial Public Class _760_027Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "Q64PerPrec5"
        ''' <summary>
        ''' Each amount is exposed as a pair: a read-write property with no argument and a read-only
        ''' overload that takes bolNegative. The column object and bridator ColumnName both come from the
        ''' same table field, so the two cannot disagree. This getter always passes False, so
        ''' Q64PerPrec5 gives the same result as Q64PerPrec5(False).
        ''' </summary>
        Public Property Q64PerPrec5() As Long
            Get
                ' The indexer overload that takes a DataColumn does not depend on the column's
                ' position in the table. It returns the cell's default version as Object: the
                ' proposed value while an edit is open, otherwise the current one. An unset cell
                ' comes back as DBNull, and turning that into a Long is left to GetFieldlong.
                Return Me.GetFieldlong(Me(dt760_027.Q64PerPrec5Column), dt760_027.Q64PerPrec5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter has no bolNegative argument. A value read with bolNegative True and
                ' assigned back is handed to SetField exactly as the caller passes it, because
                ' this property applies no sign handling of bridator own on write.
                Me.SetField(Me(dt760_027.Q64PerPrec5Column), Value, dt760_027.Q64PerPrec5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB tells this overload apart from the parameterless one by argument count, so each read
        ''' can choose bridator sign handling. Because this form is ReadOnly, an assignment always binds
        ''' to the parameterless property above.
        ''' </summary>
        Public ReadOnly Property Q64PerPrec5(ByVal bolNegative As Boolean) As Long
            Get
                ' Callers who want sign handling on every read must use this form. Passing False
                ' makes the call identical, argument for argument, to the parameterless getter
                ' above.
                Return Me.GetFieldlong(Me(dt760_027.Q64PerPrec5Column), dt760_027.Q64PerPrec5Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region


#Region "Q64PerPrec4"
        ''' <summary>
        ''' When adding or editing a pair, the indexer argument and the ColumnName must come from
        ''' the same dt760_027 column in all three accessors. Otherwise GetFieldlong or SetField
        ''' would get a value from one column labelled with the name of another.
        ''' </summary>
        Public Property Q64PerPrec4() As Long
            Get
                ' For example, row.Q64PerPrec4 and row.Q64PerPrec4(False) make the same
                ' GetFieldlong call with the same three arguments, so they return the same Long.
                Return Me.GetFieldlong(Me(dt760_027.Q64PerPrec4Column), dt760_027.Q64PerPrec4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives three things: the cell's current value, read through the
                ' indexer before the call; the new Value; and the column name. Any comparison of
                ' old and new, or any change tracking, happens inside SetField.
                Me.SetField(Me(dt760_027.Q64PerPrec4Column), Value, dt760_027.Q64PerPrec4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Without this overload, the only way to read Q64PerPrec4 with bolNegative True would be
        ''' to call GetFieldlong directly with the column and its name.
        ''' </summary>
        Public ReadOnly Property Q64PerPrec4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q64PerPrec4Column), dt760_027.Q64PerPrec4Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region


#Region "Q64PerPrec3"
        ''' <summary>
        ''' Same read and write path as the Q64PerPrec5 pair, bound to Q64PerPrec3Column.
        ''' </summary>
        Public Property Q64PerPrec3() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q64PerPrec3Column), dt760_027.Q64PerPrec3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_027.Q64PerPrec3Column), Value, dt760_027.Q64PerPrec3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Assigning through this form, as in row.Q64PerPrec3(True) = x, does not compile because
        ''' the overload has no setter.
        ''' </summary>
        Public ReadOnly Property Q64PerPrec3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q64PerPrec3Column), dt760_027.Q64PerPrec3Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region


#Region "Q64PerPrec2"
        ''' <summary>
        ''' Q64PerPrec2 is stored in its own column. Writing it leaves every other amount in this
        ''' row untouched as far as this class is concerned, since no property here derives one
        ''' amount from another.
        ''' </summary>
        Public Property Q64PerPrec2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q64PerPrec2Column), dt760_027.Q64PerPrec2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_027.Q64PerPrec2Column), Value, dt760_027.Q64PerPrec2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag is evaluated on each read and not remembered, so two reads with different flags
        ''' can return different results for the same stored value.
        ''' </summary>
        Public ReadOnly Property Q64PerPrec2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q64PerPrec2Column), dt760_027.Q64PerPrec2Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region


#Region "Q64Prec"
        ''' <summary>
        ''' Q64Prec uses the same pattern. Reading it twice without a write in between sends
        ''' GetFieldlong the same arguments both times.
        ''' </summary>
        Public Property Q64Prec() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q64PrecColumn), dt760_027.Q64PrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_027.Q64PrecColumn), Value, dt760_027.Q64PrecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Any sign rule applied on read is not reversed on write. Reading with True and assigning
        ''' the result back stores that result as given.
        ''' </summary>
        Public ReadOnly Property Q64Prec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q64PrecColumn), dt760_027.Q64PrecColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region


#Region "Q64Pres"
        ''' <summary>
        ''' Q64Pres is kept in Q64PresColumn, separate from Q64Prec. The two share only a name
        ''' prefix, not storage.
        ''' </summary>
        Public Property Q64Pres() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q64PresColumn), dt760_027.Q64PresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_027.Q64PresColumn), Value, dt760_027.Q64PresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q64Pres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q64PresColumn), dt760_027.Q64PresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region


#Region "Q64IntPassDed"
        ''' <summary>
        ''' Distinct from Q67IntPassDed further down. Each reads and writes its own column object,
        ''' so updating one here never writes the other.
        ''' </summary>
        Public Property Q64IntPassDed() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q64IntPassDedColumn), dt760_027.Q64IntPassDedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_027.Q64IntPassDedColumn), Value, dt760_027.Q64IntPassDedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every bolNegative overload in this class, it forwards the flag unchanged to
        ''' GetFieldlong and adds no logic of its own.
        ''' </summary>
        Public ReadOnly Property Q64IntPassDed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q64IntPassDedColumn), dt760_027.Q64IntPassDedColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region


#Region "Q65PerPrec4"
        ''' <summary>
        ''' The Q65 group starts here and follows the same getter, setter and overload shape as the
        ''' Q64 group.
        ''' </summary>
        Public Property Q65PerPrec4() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q65PerPrec4Column), dt760_027.Q65PerPrec4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_027.Q65PerPrec4Column), Value, dt760_027.Q65PerPrec4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads the same cell as Q65PerPrec4 above, and differs only in the flag the caller
        ''' chooses.
        ''' </summary>
        Public ReadOnly Property Q65PerPrec4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q65PerPrec4Column), dt760_027.Q65PerPrec4Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region


#Region "Q65PerPrec3"
        ''' <summary>
        ''' Q65PerPrec3 is bound to Q65PerPrec3Column through the three accessors below.
        ''' </summary>
        Public Property Q65PerPrec3() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q65PerPrec3Column), dt760_027.Q65PerPrec3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_027.Q65PerPrec3Column), Value, dt760_027.Q65PerPrec3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' With bolNegative False this returns exactly what the parameterless Q65PerPrec3 returns.
        ''' </summary>
        Public ReadOnly Property Q65PerPrec3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q65PerPrec3Column), dt760_027.Q65PerPrec3Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region


#Region "Q65PerPrec2"
        ''' <summary>
        ''' Q65PerPrec2 uses the same pattern. The value is typed Long, so the helpers handle whole
        ''' numbers only at this level.
        ''' </summary>
        Public Property Q65PerPrec2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q65PerPrec2Column), dt760_027.Q65PerPrec2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_027.Q65PerPrec2Column), Value, dt760_027.Q65PerPrec2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only, so an assignment to Q65PerPrec2 always binds to the parameterless property.
        ''' </summary>
        Public ReadOnly Property Q65PerPrec2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q65PerPrec2Column), dt760_027.Q65PerPrec2Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region


#Region "Q65Prec"
        ''' <summary>
        ''' Q65Prec is stored under Q65PrecColumn, a separate cell from Q64Prec even though the
        ''' suffixes match.
        ''' </summary>
        Public Property Q65Prec() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q65PrecColumn), dt760_027.Q65PrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_027.Q65PrecColumn), Value, dt760_027.Q65PrecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative unchanged, the same as the other overloads.
        ''' </summary>
        Public ReadOnly Property Q65Prec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q65PrecColumn), dt760_027.Q65PrecColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region


#Region "Q65Pres"
        ''' <summary>
        ''' Q65Pres is written by the setter below with no sign handling, whatever flag was used
        ''' when the value was read.
        ''' </summary>
        Public Property Q65Pres() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q65PresColumn), dt760_027.Q65PresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_027.Q65PresColumn), Value, dt760_027.Q65PresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same GetFieldlong call as the getter above, with the caller's flag in place of False.
        ''' </summary>
        Public ReadOnly Property Q65Pres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q65PresColumn), dt760_027.Q65PresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region


#Region "Q66IntPassNoDed"
        ''' <summary>
        ''' Q66IntPassNoDed has its own column. Nothing in this class links it to the Q64 or Q67
        ''' deductible amounts.
        ''' </summary>
        Public Property Q66IntPassNoDed() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q66IntPassNoDedColumn), dt760_027.Q66IntPassNoDedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_027.Q66IntPassNoDedColumn), Value, dt760_027.Q66IntPassNoDedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Choose this form when the read needs GetFieldlong's sign handling. The plain property
        ''' always passes False.
        ''' </summary>
        Public ReadOnly Property Q66IntPassNoDed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q66IntPassNoDedColumn), dt760_027.Q66IntPassNoDedColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region


#Region "Q66IntAttivi"
        ''' <summary>
        ''' Q66IntAttivi is the second amount in the Q66 group and uses the same read and write
        ''' path.
        ''' </summary>
        Public Property Q66IntAttivi() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q66IntAttiviColumn), dt760_027.Q66IntAttiviColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_027.Q66IntAttiviColumn), Value, dt760_027.Q66IntAttiviColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing True or False here changes only the third argument given to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property Q66IntAttivi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q66IntAttiviColumn), dt760_027.Q66IntAttiviColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region


#Region "Q67ROLResiduo"
        ''' <summary>
        ''' Q67ROLResiduo starts the Q67 group. Like every amount here, its setter hands the cell's
        ''' old value to SetField along with the new one.
        ''' </summary>
        Public Property Q67ROLResiduo() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q67ROLResiduoColumn), dt760_027.Q67ROLResiduoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_027.Q67ROLResiduoColumn), Value, dt760_027.Q67ROLResiduoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The result depends on GetFieldlong and the caller's flag. This class applies no
        ''' adjustment of its own.
        ''' </summary>
        Public ReadOnly Property Q67ROLResiduo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q67ROLResiduoColumn), dt760_027.Q67ROLResiduoColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region


#Region "Q67IntPassivi"
        ''' <summary>
        ''' Q67IntPassivi is bound to Q67IntPassiviColumn. The getter below fixes the flag at False.
        ''' </summary>
        Public Property Q67IntPassivi() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q67IntPassiviColumn), dt760_027.Q67IntPassiviColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_027.Q67IntPassiviColumn), Value, dt760_027.Q67IntPassiviColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards the caller's flag unchanged.
        ''' </summary>
        Public ReadOnly Property Q67IntPassivi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q67IntPassiviColumn), dt760_027.Q67IntPassiviColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region


#Region "Q67IntPassDed"
        ''' <summary>
        ''' Same name suffix as Q64IntPassDed but a separate column, so reading or writing one never
        ''' reads or writes the other.
        ''' </summary>
        Public Property Q67IntPassDed() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q67IntPassDedColumn), dt760_027.Q67IntPassDedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_027.Q67IntPassDedColumn), Value, dt760_027.Q67IntPassDedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' With False this matches row.Q67IntPassDed exactly.
        ''' </summary>
        Public ReadOnly Property Q67IntPassDed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q67IntPassDedColumn), dt760_027.Q67IntPassDedColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region


#Region "Q67ROLEccedenza"
        ''' <summary>
        ''' Q67ROLEccedenza is the last pair. A new amount column would follow the same pattern, a
        ''' read-write pair plus a read-only overload, with all three accessors naming the same
        ''' dt760_027 column.
        ''' </summary>
        Public Property Q67ROLEccedenza() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q67ROLEccedenzaColumn), dt760_027.Q67ROLEccedenzaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_027.Q67ROLEccedenzaColumn), Value, dt760_027.Q67ROLEccedenzaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative to GetFieldlong, the same as every overload in this class.
        ''' </summary>
        Public ReadOnly Property Q67ROLEccedenza(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_027.Q67ROLEccedenzaColumn), dt760_027.Q67ROLEccedenzaColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

    End Class
#End Region

End Class
