' Typed accessors for the rows of table 760_155, declared as a partial nested row class inside the
' ds760_Obbligatori dataset. Every getter passes the cell from Me.Item together with its column
' name, both taken from dt760_155, to a type-specific helper of DataRowBase: GetFieldDec,
' GetFieldShort, GetFieldString or GetFieldInt. Every setter hands the new value to SetField in
' the same way. Each decimal column also has a read-only overload that forwards a bolNegative flag
' to GetFieldDec. SimulaRide is the only property whose setter checks the incoming value.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data
Imports System.Data.SqlClient
Imports System.xml
Imports System.math

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

#Region " Classe _760_155Row : DataRow "

    Partial Public Class _760_155Row
        Inherits DataRowBase

#Region "Proprietà"

        ''' <summary>
        ''' Reading without arguments passes False as the third argument to GetFieldDec, so it
        ''' returns the same as W_AccRid(False). If the column binding changes, the getter, the
        ''' setter and the overload below all name the column and must change together.
        ''' </summary>
        Public Property W_AccRid() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_155.W_AccRidColumn), dt760_155.W_AccRidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(dt760_155.W_AccRidColumn), value, dt760_155.W_AccRidColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passes the caller's flag to GetFieldDec unchanged. This overload has no setter, so
        ''' writes must go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property W_AccRid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_155.W_AccRidColumn), dt760_155.W_AccRidColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Follows the W_AccRid pattern: the parameterless getter fixes bolNegative at False and
        ''' the overload below forwards it.
        ''' </summary>
        Public Property W_IAccDovRid() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_155.W_IAccDovRidColumn), dt760_155.W_IAccDovRidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(dt760_155.W_IAccDovRidColumn), value, dt760_155.W_IAccDovRidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W_IAccDovRid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_155.W_IAccDovRidColumn), dt760_155.W_IAccDovRidColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair layout as the other decimal columns, bound to W_IIAccDovRidColumn in the
        ''' getter, the setter and the overload.
        ''' </summary>
        Public Property W_IIAccDovRid() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_155.W_IIAccDovRidColumn), dt760_155.W_IIAccDovRidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(dt760_155.W_IIAccDovRidColumn), value, dt760_155.W_IIAccDovRidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W_IIAccDovRid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_155.W_IIAccDovRidColumn), dt760_155.W_IIAccDovRidColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Another decimal pair, bound to W_IAccDaVersRidColumn in all three places.
        ''' </summary>
        Public Property W_IAccDaVersRid() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_155.W_IAccDaVersRidColumn), dt760_155.W_IAccDaVersRidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(dt760_155.W_IAccDaVersRidColumn), value, dt760_155.W_IAccDaVersRidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W_IAccDaVersRid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_155.W_IAccDaVersRidColumn), dt760_155.W_IAccDaVersRidColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The last decimal pair, bound to W_IIAccDaVersRidColumn in all three places.
        ''' </summary>
        Public Property W_IIAccDaVersRid() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_155.W_IIAccDaVersRidColumn), dt760_155.W_IIAccDaVersRidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(dt760_155.W_IIAccDaVersRidColumn), value, dt760_155.W_IIAccDaVersRidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W_IIAccDaVersRid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_155.W_IIAccDaVersRidColumn), dt760_155.W_IIAccDaVersRidColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read back as a short through GetFieldShort. Unlike the decimal columns, it has no
        ''' bolNegative overload.
        ''' </summary>
        Public Property SimulaRide() As Int16
            Get
                Return GetFieldShort(Me.Item(dt760_155.SimulaRideColumn), dt760_155.SimulaRideColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The value is checked by substring search on its text, which accepts exactly 0, 1
                ' and 2. For example, 1 gives "1", which is found, so it is stored. 12 gives "12",
                ' which is not found because the digits are separated by pipes. -1 gives "-1",
                ' which is rejected, and so is any other value.
                If "0|1|2".Contains(Value.ToString) Then
                    SetField(Me.Item(dt760_155.SimulaRideColumn), Value, dt760_155.SimulaRideColumn.ColumnName)
                Else
                    ' A rejected value is not stored and no exception is raised. The column
                    ' keeps bridator previous content, so callers cannot detect the refusal from
                    ' the return. The modal box blocks until dismissed.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo " & _
                        "associato alla colonna SimulaRide della tabella 760_155", _
                        Value.ToString))
                End If
            End Set
        End Property

        ''' <summary>
        ''' Text column read through GetFieldString. The setter does no checking of its own, so
        ''' whatever reaches SetField is passed on as it is.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me.Item(dt760_155.Sys_NumArcColumn), dt760_155.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dt760_155.Sys_NumArcColumn), value, dt760_155.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Integer column with a public setter. Nothing in this class stops callers from
        ''' overwriting it.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Me.Item(dt760_155.Sys_IdentityColumn), dt760_155.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                SetField(Me.Item(dt760_155.Sys_IdentityColumn), value, dt760_155.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Integer column using the same GetFieldInt/SetField pairing as Sys_Identity, with no
        ''' range check on writes.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return GetFieldInt(Me.Item(dt760_155.Sys_NumDicColumn), dt760_155.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                SetField(Me.Item(dt760_155.Sys_NumDicColumn), value, dt760_155.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

#End Region

End Class
