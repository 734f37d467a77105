' Gives typed, named access to the cells of one row of the dt760_032 table, as part of a partial
' dataset class whose other parts are defined elsewhere. Every getter hands the cell and its
' column name to a base-class reader picked by type (GetFieldString, GetFieldInt, GetFieldShort or
' GetFieldDec), and every setter hands them to SetField. Decimal columns get two properties: a
' read/write one that passes False to GetFieldDec, and a read-only one that takes the bolNegative
' flag from the caller. Integer, Short and String columns have only the read/write form.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_032Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Each accessor passes both the cell and bridator ColumnName to the base helpers. When renaming
        ''' a column, keep the two in step.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_032.Sys_NumArcColumn), dt760_032.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_032.Sys_NumArcColumn), Value, dt760_032.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Integer columns go through GetFieldInt. GetFieldInt, unlike GetFieldDec, takes no flag,
        ''' so there is no second overload here.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_032.Sys_IdentityColumn), dt760_032.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_032.Sys_IdentityColumn), Value, dt760_032.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_032.Sys_NumDicColumn), dt760_032.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_032.Sys_NumDicColumn), Value, dt760_032.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The parameterless getter always passes False as the last GetFieldDec argument. A caller
        ''' that wants the other behaviour must use the indexed overload below.
        ''' </summary>
        Public Property ImpSos22_Q19_2_Rid() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q19_2_RidColumn), dt760_032.ImpSos22_Q19_2_RidColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos22_Q19_2_RidColumn), Value, dt760_032.ImpSos22_Q19_2_RidColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic allows this overload because its parameter list differs from the read/write
        ''' property, so a call such as row.ImpSos22_Q19_2_Rid(True) lands here. It is ReadOnly, so
        ''' every write goes through the parameterless property's SetField.
        ''' </summary>
        Public ReadOnly Property ImpSos22_Q19_2_Rid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q19_2_RidColumn), dt760_032.ImpSos22_Q19_2_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This column follows the same Decimal pair pattern as ImpSos22_Q19_2_Rid: a False default
        ''' here, and a caller-chosen flag in the overload that follows.
        ''' </summary>
        Public Property DirIncrementato() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.DirIncrementatoColumn), dt760_032.DirIncrementatoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.DirIncrementatoColumn), Value, dt760_032.DirIncrementatoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DirIncrementato(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.DirIncrementatoColumn), dt760_032.DirIncrementatoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This Short column is read through GetFieldShort. No flag overload is added, because only
        ''' the Decimal columns in this class have one.
        ''' </summary>
        Public Property FlagIncremento() As Short
            Get
                Return GetFieldShort(Me(dt760_032.FlagIncrementoColumn), dt760_032.FlagIncrementoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_032.FlagIncrementoColumn), Value, dt760_032.FlagIncrementoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Incremento is a Decimal column, so it again gets both the read/write property and a
        ''' flagged read-only overload.
        ''' </summary>
        Public Property Incremento() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.IncrementoColumn), dt760_032.IncrementoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.IncrementoColumn), Value, dt760_032.IncrementoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Incremento(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.IncrementoColumn), dt760_032.IncrementoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' When you add a Decimal column, copy both members of a pair such as this one. Otherwise
        ''' callers that pass bolNegative will not find an overload for the new column.
        ''' </summary>
        Public Property ImpSost23_Q96() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSost23_Q96Column), dt760_032.ImpSost23_Q96Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSost23_Q96Column), Value, dt760_032.ImpSost23_Q96Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSost23_Q96(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSost23_Q96Column), dt760_032.ImpSost23_Q96Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This pair repeats the ImpSost23_Q96 pattern for its own column. Only the column object
        ''' differs.
        ''' </summary>
        Public Property ImpSost23_Q97() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSost23_Q97Column), dt760_032.ImpSost23_Q97Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSost23_Q97Column), Value, dt760_032.ImpSost23_Q97Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' As in every flagged overload here, the caller's bolNegative reaches GetFieldDec
        ''' unchanged.
        ''' </summary>
        Public ReadOnly Property ImpSost23_Q97(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSost23_Q97Column), dt760_032.ImpSost23_Q97Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class


End Class
