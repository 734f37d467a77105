' Exposes the cells of one dt760_178 row as typed properties, so callers read and write Long,
' String and Short values instead of raw cells. Each getter passes the row's cell for a column and
' that column's name to a read helper (GetFieldlong, GetFieldString or GetFieldShort). Each setter
' passes the same cell, the new value and the name to SetField. The Long fields come in pairs: a
' read-write property that always passes False as the extra flag, and a read-only overload that
' takes the flag from the caller. No property caches a value, so every read goes back to the row,
' and Option Strict Off lets implicit narrowing and late-bound calls compile here, so a type
' mismatch in these calls shows up at run time rather than at build time.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_178
    Inherits DataSetBase

    Partial Public Class _760_178Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read-write form of the first total, with the getter's flag fixed to False. Writes are
        ''' only possible through this parameterless form, because the flagged overload below has no
        ''' setter.
        ''' </summary>
        Public Property S76Col1Tot As Long
            Get
                ' One column object supplies both the cell lookup and the name, so the two can
                ' never point at different columns as long as the same ...Column member is used in
                ' both places.
                Return GetFieldlong(Me(dt760_178.S76Col1TotColumn), dt760_178.S76Col1TotColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                ' Each setter passes the cell, the new value and the column's name to SetField.
                ' The row keeps no state of bridator own beyond the table reference.
                SetField(Me(dt760_178.S76Col1TotColumn), Value, dt760_178.S76Col1TotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overloaded by parameter: S76Col1Tot(True) and S76Col1Tot(False) read the same cell as
        ''' S76Col1Tot. S76Col1Tot(False) returns exactly what the parameterless getter returns,
        ''' because both make the identical call.
        ''' </summary>
        Public ReadOnly Property S76Col1Tot(bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded untouched, so what it changes in the returned Long is
                ' decided inside GetFieldlong and not in this property.
                Return GetFieldlong(Me(dt760_178.S76Col1TotColumn), dt760_178.S76Col1TotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Second total, same pattern as the first: the getter passes False.
        ''' </summary>
        Public Property S76Col2Tot As Long
            Get
                Return GetFieldlong(Me(dt760_178.S76Col2TotColumn), dt760_178.S76Col2TotColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                ' No check runs before SetField, so zero and negative Longs reach it exactly as
                ' positive ones do.
                SetField(Me(dt760_178.S76Col2TotColumn), Value, dt760_178.S76Col2TotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of the second total. It has no setter, so an assignment such as
        ''' S76Col2Tot(True) = 5 does not compile.
        ''' </summary>
        Public ReadOnly Property S76Col2Tot(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S76Col2TotColumn), dt760_178.S76Col2TotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like every Long pair here, the plain getter and the flagged getter differ only in the
        ''' third argument to GetFieldlong.
        ''' </summary>
        Public Property S79SpNewCostResiduo As Long
            Get
                Return GetFieldlong(Me(dt760_178.S79SpNewCostResiduoColumn), dt760_178.S79SpNewCostResiduoColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                SetField(Me(dt760_178.S79SpNewCostResiduoColumn), Value, dt760_178.S79SpNewCostResiduoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Use this form when the flag is only known at run time; the parameterless property is the
        ''' fixed False case.
        ''' </summary>
        Public ReadOnly Property S79SpNewCostResiduo(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S79SpNewCostResiduoColumn), dt760_178.S79SpNewCostResiduoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' GetFieldString takes no flag, so String fields have no read-only overload. Each one is a
        ''' single getter and setter on one column.
        ''' </summary>
        Public Property S80_CodFis As String
            Get
                Return GetFieldString(Me(dt760_178.S80_CodFisColumn), dt760_178.S80_CodFisColumn.ColumnName)
            End Get
            Set(Value As String)
                ' A Nothing or empty string is passed on to SetField as given; the setter gives
                ' neither value special handling.
                SetField(Me(dt760_178.S80_CodFisColumn), Value, dt760_178.S80_CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property S80_FisEst As String
            Get
                Return GetFieldString(Me(dt760_178.S80_FisEstColumn), dt760_178.S80_FisEstColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_178.S80_FisEstColumn), Value, dt760_178.S80_FisEstColumn.ColumnName)
            End Set
        End Property

        Public Property S80_Denom1 As String
            Get
                Return GetFieldString(Me(dt760_178.S80_Denom1Column), dt760_178.S80_Denom1Column.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_178.S80_Denom1Column), Value, dt760_178.S80_Denom1Column.ColumnName)
            End Set
        End Property

        Public Property S80_CodRapp As String
            Get
                Return GetFieldString(Me(dt760_178.S80_CodRappColumn), dt760_178.S80_CodRappColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_178.S80_CodRappColumn), Value, dt760_178.S80_CodRappColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' First of the nine S81_ fields. They are listed in the same order as the nine S82_ fields
        ''' below, which makes the pairs easy to compare line by line.
        ''' </summary>
        Public Property S81_Intestazione As String
            Get
                Return GetFieldString(Me(dt760_178.S81_IntestazioneColumn), dt760_178.S81_IntestazioneColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_178.S81_IntestazioneColumn), Value, dt760_178.S81_IntestazioneColumn.ColumnName)
            End Set
        End Property

        Public Property S81_NumAbb As String
            Get
                Return GetFieldString(Me(dt760_178.S81_NumAbbColumn), dt760_178.S81_NumAbbColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_178.S81_NumAbbColumn), Value, dt760_178.S81_NumAbbColumn.ColumnName)
            End Set
        End Property

        Public Property S81_Com As String
            Get
                Return GetFieldString(Me(dt760_178.S81_ComColumn), dt760_178.S81_ComColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_178.S81_ComColumn), Value, dt760_178.S81_ComColumn.ColumnName)
            End Set
        End Property

        Public Property S81_Pro As String
            Get
                Return GetFieldString(Me(dt760_178.S81_ProColumn), dt760_178.S81_ProColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_178.S81_ProColumn), Value, dt760_178.S81_ProColumn.ColumnName)
            End Set
        End Property

        Public Property S81_CodCom As String
            Get
                Return GetFieldString(Me(dt760_178.S81_CodComColumn), dt760_178.S81_CodComColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_178.S81_CodComColumn), Value, dt760_178.S81_CodComColumn.ColumnName)
            End Set
        End Property

        Public Property S81_Ind As String
            Get
                Return GetFieldString(Me(dt760_178.S81_IndColumn), dt760_178.S81_IndColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_178.S81_IndColumn), Value, dt760_178.S81_IndColumn.ColumnName)
            End Set
        End Property

        Public Property S81_Cap As String
            Get
                Return GetFieldString(Me(dt760_178.S81_CapColumn), dt760_178.S81_CapColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_178.S81_CapColumn), Value, dt760_178.S81_CapColumn.ColumnName)
            End Set
        End Property

        Public Property S81_Categ As String
            Get
                Return GetFieldString(Me(dt760_178.S81_CategColumn), dt760_178.S81_CategColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_178.S81_CategColumn), Value, dt760_178.S81_CategColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The property type is String and the getter does no date parsing. Whatever text sits in
        ''' the cell comes back as text, and callers needing a date must convert it themselves.
        ''' </summary>
        Public Property S81_DataVer As String
            Get
                Return GetFieldString(Me(dt760_178.S81_DataVerColumn), dt760_178.S81_DataVerColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_178.S81_DataVerColumn), Value, dt760_178.S81_DataVerColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This group mirrors the S81_* group field for field, on bridator own columns. A field added to
        ''' one group needs bridator pair in the other to keep the two aligned.
        ''' </summary>
        Public Property S82_Intestazione As String
            Get
                ' Reads dt760_178.S82_IntestazioneColumn. Pointing any S82_ accessor at an S81_
                ' column would still compile and would quietly read the other group's data, so
                ' check the column member when editing this group.
                Return GetFieldString(Me(dt760_178.S82_IntestazioneColumn), dt760_178.S82_IntestazioneColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_178.S82_IntestazioneColumn), Value, dt760_178.S82_IntestazioneColumn.ColumnName)
            End Set
        End Property

        Public Property S82_NumAbb As String
            Get
                Return GetFieldString(Me(dt760_178.S82_NumAbbColumn), dt760_178.S82_NumAbbColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_178.S82_NumAbbColumn), Value, dt760_178.S82_NumAbbColumn.ColumnName)
            End Set
        End Property

        Public Property S82_Com As String
            Get
                Return GetFieldString(Me(dt760_178.S82_ComColumn), dt760_178.S82_ComColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_178.S82_ComColumn), Value, dt760_178.S82_ComColumn.ColumnName)
            End Set
        End Property

        Public Property S82_Pro As String
            Get
                Return GetFieldString(Me(dt760_178.S82_ProColumn), dt760_178.S82_ProColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_178.S82_ProColumn), Value, dt760_178.S82_ProColumn.ColumnName)
            End Set
        End Property

        Public Property S82_CodCom As String
            Get
                Return GetFieldString(Me(dt760_178.S82_CodComColumn), dt760_178.S82_CodComColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_178.S82_CodComColumn), Value, dt760_178.S82_CodComColumn.ColumnName)
            End Set
        End Property

        Public Property S82_Ind As String
            Get
                Return GetFieldString(Me(dt760_178.S82_IndColumn), dt760_178.S82_IndColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_178.S82_IndColumn), Value, dt760_178.S82_IndColumn.ColumnName)
            End Set
        End Property

        Public Property S82_Cap As String
            Get
                Return GetFieldString(Me(dt760_178.S82_CapColumn), dt760_178.S82_CapColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_178.S82_CapColumn), Value, dt760_178.S82_CapColumn.ColumnName)
            End Set
        End Property

        Public Property S82_Categ As String
            Get
                Return GetFieldString(Me(dt760_178.S82_CategColumn), dt760_178.S82_CategColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_178.S82_CategColumn), Value, dt760_178.S82_CategColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Kept as a String like S81_DataVer, with the same lack of date parsing.
        ''' </summary>
        Public Property S82_DataVer As String
            Get
                Return GetFieldString(Me(dt760_178.S82_DataVerColumn), dt760_178.S82_DataVerColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_178.S82_DataVerColumn), Value, dt760_178.S82_DataVerColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The only Short field. GetFieldShort takes no flag, so unlike the Long fields it has no
        ''' flagged overload.
        ''' </summary>
        Public Property S83Conservazione As Short
            Get
                Return GetFieldShort(Me(dt760_178.S83ConservazioneColumn), dt760_178.S83ConservazioneColumn.ColumnName)
            End Get
            Set(Value As Short)
                ' SetField is called with Long, String and Short values across this class; the
                ' Short goes to it without widening in the setter.
                SetField(Me(dt760_178.S83ConservazioneColumn), Value, dt760_178.S83ConservazioneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S84CodFis uses its own column, separate from S80_CodFis, so writing one leaves the other
        ''' unchanged.
        ''' </summary>
        Public Property S84CodFis As String
            Get
                Return GetFieldString(Me(dt760_178.S84CodFisColumn), dt760_178.S84CodFisColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_178.S84CodFisColumn), Value, dt760_178.S84CodFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last Long pair, built like S76Col1Tot: the read-write getter passes False and the setter
        ''' writes straight through SetField.
        ''' </summary>
        Public Property S84RendAttr As Long
            Get
                Return GetFieldlong(Me(dt760_178.S84RendAttrColumn), dt760_178.S84RendAttrColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                SetField(Me(dt760_178.S84RendAttrColumn), Value, dt760_178.S84RendAttrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same flagged overload as the other Long fields, so S84RendAttr(False) returns the same
        ''' value as reading S84RendAttr without an argument.
        ''' </summary>
        Public ReadOnly Property S84RendAttr(bolNegative As Boolean) As Long
            Get
                ' The caller's flag goes to GetFieldlong as is; this overload adds no handling of
                ' its own before or after the call.
                Return GetFieldlong(Me(dt760_178.S84RendAttrColumn), dt760_178.S84RendAttrColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
