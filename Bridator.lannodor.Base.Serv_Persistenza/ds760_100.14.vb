' Exposes the columns of one dt760_100 row as typed properties, so callers read and write row
' counts, module counts and a date/time pair by name instead of looking up columns. Each getter
' takes the current cell, read through the row indexer with a column object from dt760_100, and
' passes it with that column's name to a GetField helper of the inherited base row. Each setter
' passes the same cell, the new value and the column name to SetField. Long columns also have a
' read-only form taking bolNegative, which is forwarded to GetFieldlong, while Short and String
' columns have a single read/write form. The class keeps no fields of its own, so the row's cells
' are the only shared state and no property relies on another being called first.
Partial Public Class ds760_100
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " _760_100Row "
    Partial Public Class _760_100Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ' dt760_100 (typed DataTable)

        Public ReadOnly Property E_NumRH_II(ByVal bolNegative As Boolean) As Long
            Get
                ' E_NumRH_II appears here only in this flagged, read-only form, so whatever
                ' bolNegative the caller gives goes straight to GetFieldlong, and this class
                ' offers no way to write the column.
                Return GetFieldlong(Me(dt760_100.E_NumRH_IIColumn), dt760_100.E_NumRH_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        '''  Numero Righe Sezione I del 13  Classe
        ''' </summary>
        Public Property E_NumRM_I_13 As Long
            Get
                ' The plain getter always passes False as the flag, so E_NumRM_I_13 and
                ' E_NumRM_I_13(False) make the same GetFieldlong call and return the same value.
                Return GetFieldlong(Me(dt760_100.E_NumRM_I_13Column), dt760_100.E_NumRM_I_13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' One column object both indexes the row and supplies the name, so the cell handed
                ' to SetField and the name beside it always belong to the same column.
                SetField(Me(dt760_100.E_NumRM_I_13Column), Value, dt760_100.E_NumRM_I_13Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB overloads this property by bridator parameter. A call with no argument binds to the
        ''' read/write E_NumRM_I_13 above, and a call with a Boolean binds here. This form has no
        ''' setter, so writes always go through the plain property.
        ''' </summary>
        Public ReadOnly Property E_NumRM_I_13(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing True is the only way to call GetFieldlong with a different flag, but the
                ' value still comes from the same column the plain property writes.
                Return GetFieldlong(Me(dt760_100.E_NumRM_I_13Column), dt760_100.E_NumRM_I_13Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        '''  Numero Righe Sezione II del Quadro RM
        ''' </summary>
        Public Property E_NumRM_II As Long
            Get
                ' Because the property type is Long, it accepts a count such as 40000 that would
                ' not fit in the Short properties further down. Whether the row keeps that value
                ' depends on the column's own type and on SetField.
                Return GetFieldlong(Me(dt760_100.E_NumRM_IIColumn), dt760_100.E_NumRM_IIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_100.E_NumRM_IIColumn), Value, dt760_100.E_NumRM_IIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pair as E_NumRM_I_13: the plain form reads with False and can write, while this
        ''' form only reads, with the caller's flag.
        ''' </summary>
        Public ReadOnly Property E_NumRM_II(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_100.E_NumRM_IIColumn), dt760_100.E_NumRM_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        '''  Numero Righe Sezione III del Quadro RM
        ''' </summary>
        Public Property E_NumRM_III As Long
            Get
                Return GetFieldlong(Me(dt760_100.E_NumRM_IIIColumn), dt760_100.E_NumRM_IIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_100.E_NumRM_IIIColumn), Value, dt760_100.E_NumRM_IIIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_NumRM_III(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_100.E_NumRM_IIIColumn), dt760_100.E_NumRM_IIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        '''  Numero Righe del Quadro RO
        ''' </summary>
        Public Property E_NumRO As Long
            Get
                Return GetFieldlong(Me(dt760_100.E_NumROColumn), dt760_100.E_NumROColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_100.E_NumROColumn), Value, dt760_100.E_NumROColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The RO and RW counts follow the same pattern, and each reads and writes only its own
        ''' column, so changing one count never alters another.
        ''' </summary>
        Public ReadOnly Property E_NumRO(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_100.E_NumROColumn), dt760_100.E_NumROColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        '''  Numero Righe del Quadro RW
        ''' </summary>
        Public Property E_NumRW As Long
            Get
                Return GetFieldlong(Me(dt760_100.E_NumRWColumn), dt760_100.E_NumRWColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_100.E_NumRWColumn), Value, dt760_100.E_NumRWColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_NumRW(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_100.E_NumRWColumn), dt760_100.E_NumRWColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        '''  Numero Righe Sezione II del Quadro RL
        ''' </summary>
        Public Property E_NumRL_II As Long
            Get
                Return GetFieldlong(Me(dt760_100.E_NumRL_IIColumn), dt760_100.E_NumRL_IIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_100.E_NumRL_IIColumn), Value, dt760_100.E_NumRL_IIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the last Long count with a flagged overload. The Short properties that follow
        ''' call GetFieldShort, which takes no flag.
        ''' </summary>
        Public ReadOnly Property E_NumRL_II(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_100.E_NumRL_IIColumn), dt760_100.E_NumRL_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        '''  Numero Righe per Sezione II Quadro F
        ''' </summary>
        Public Property S_NumRighiXSezII As Short
            Get
                ' Since GetFieldShort has no bolNegative argument, Short columns have one read
                ' form only, and every read of them goes the same way.
                Return GetFieldShort(Me(dt760_100.S_NumRighiXSezIIColumn), dt760_100.S_NumRighiXSezIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.S_NumRighiXSezIIColumn), Value, dt760_100.S_NumRighiXSezIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S_NumRighiXSezII and E_NumRighiXSezII are separate columns. Nothing in this class copies
        ''' one into the other or compares them, so each must be set on its own.
        ''' </summary>
        Public Property E_NumRighiXSezII As Short
            Get
                Return GetFieldShort(Me(dt760_100.E_NumRighiXSezIIColumn), dt760_100.E_NumRighiXSezIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' A value outside the Short range of -32768 to 32767 never reaches SetField. An
                ' Integer such as 40000 assigned here fails when it is converted to Short at the
                ' call, before the row is touched.
                SetField(Me(dt760_100.E_NumRighiXSezIIColumn), Value, dt760_100.E_NumRighiXSezIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        '''  Numero Righe per Sezione IV Quadro F
        ''' </summary>
        Public Property S_NumRighiXSezIV As Short
            Get
                Return GetFieldShort(Me(dt760_100.S_NumRighiXSezIVColumn), dt760_100.S_NumRighiXSezIVColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.S_NumRighiXSezIVColumn), Value, dt760_100.S_NumRighiXSezIVColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like the Sezione II pair, the IV pair uses two columns with no link between them.
        ''' Setting S_NumRighiXSezIV leaves this value unchanged.
        ''' </summary>
        Public Property E_NumRighiXSezIV As Short
            Get
                Return GetFieldShort(Me(dt760_100.E_NumRighiXSezIVColumn), dt760_100.E_NumRighiXSezIVColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.E_NumRighiXSezIVColumn), Value, dt760_100.E_NumRighiXSezIVColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        '''  Numero Righe per Sezione I Quadro F
        ''' </summary>
        Public Property E_NumRighiRACont As Short
            Get
                ' This property reads and writes only E_NumRighiRAContColumn. E_NumRighiRBCont
                ' below has its own column, so the two counts are independent.
                Return GetFieldShort(Me(dt760_100.E_NumRighiRAContColumn), dt760_100.E_NumRighiRAContColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.E_NumRighiRAContColumn), Value, dt760_100.E_NumRighiRAContColumn.ColumnName)
            End Set
        End Property

        Public Property E_NumRighiRBCont As Short
            Get
                Return GetFieldShort(Me(dt760_100.E_NumRighiRBContColumn), dt760_100.E_NumRighiRBContColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.E_NumRighiRBContColumn), Value, dt760_100.E_NumRighiRBContColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        '''  Numero Moduli della Sezione I del Quadro M 
        ''' </summary>
        Public Property NumE_MSezI As Short
            Get
                ' NumE_MSezI is a Short, unlike the Long row counts above, so it has only the
                ' plain read/write form.
                Return GetFieldShort(Me(dt760_100.NumE_MSezIColumn), dt760_100.NumE_MSezIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.NumE_MSezIColumn), Value, dt760_100.NumE_MSezIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        '''  Numero Righe Sezione I del 4 Classe 
        ''' </summary>
        Public Property E_NumRM_I_4 As Long
            Get
                ' E_NumRM_I_4 follows the Long pattern: this getter passes False, and the overload
                ' below forwards the caller's flag unchanged.
                Return GetFieldlong(Me(dt760_100.E_NumRM_I_4Column), dt760_100.E_NumRM_I_4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_100.E_NumRM_I_4Column), Value, dt760_100.E_NumRM_I_4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_NumRM_I_4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_100.E_NumRM_I_4Column), dt760_100.E_NumRM_I_4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        '''  Numero Moduli per la Sezione I del Quadro S401 
        ''' </summary>
        Public Property NumS_S401 As Short
            Get
                ' The S401 and S402 counts are four separate Short properties, an S and an E form
                ' for each, and each is bound to its own column. Setting NumS_S401 leaves
                ' NumE_S401 as it was.
                Return GetFieldShort(Me(dt760_100.NumS_S401Column), dt760_100.NumS_S401Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.NumS_S401Column), Value, dt760_100.NumS_S401Column.ColumnName)
            End Set
        End Property

        Public Property NumE_S401 As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumE_S401Column), dt760_100.NumE_S401Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.NumE_S401Column), Value, dt760_100.NumE_S401Column.ColumnName)
            End Set
        End Property

        Public Property NumS_S402 As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_S402Column), dt760_100.NumS_S402Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.NumS_S402Column), Value, dt760_100.NumS_S402Column.ColumnName)
            End Set
        End Property

        Public Property NumE_S402 As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumE_S402Column), dt760_100.NumE_S402Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.NumE_S402Column), Value, dt760_100.NumE_S402Column.ColumnName)
            End Set
        End Property

        Public Property DatVarRXdaF24 As String
            Get
                ' The date is held as a String and passed as given to GetFieldString and SetField.
                ' This class neither parses nor formats it, so any text a caller sets is what the
                ' row receives.
                Return GetFieldString(Me(dt760_100.DatVarRXdaF24Column), dt760_100.DatVarRXdaF24Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_100.DatVarRXdaF24Column), Value, dt760_100.DatVarRXdaF24Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The time lives in bridator own string column, apart from DatVarRXdaF24. Nothing here keeps
        ''' the two together, so writing one without the other leaves them describing different
        ''' moments.
        ''' </summary>
        Public Property OraVarRXdaF24 As String
            Get
                Return GetFieldString(Me(dt760_100.OraVarRXdaF24Column), dt760_100.OraVarRXdaF24Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_100.OraVarRXdaF24Column), Value, dt760_100.OraVarRXdaF24Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        '''  NumS_S420
        ''' </summary>
        Public Property NumS_S420 As Short
            Get
                ' NumS_S420 and NumS_S421 each have an E counterpart further down, again with one
                ' column per property and no check between the pairs.
                Return GetFieldShort(Me(dt760_100.NumS_S420Column), dt760_100.NumS_S420Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.NumS_S420Column), Value, dt760_100.NumS_S420Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        '''  NumS_S421
        ''' </summary>
        Public Property NumS_S421 As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_S421Column), dt760_100.NumS_S421Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.NumS_S421Column), Value, dt760_100.NumS_S421Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The E forms for S420 and S421 read and write their own columns, so the S values above
        ''' are not changed through them.
        ''' </summary>
        Public Property NumE_S420 As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumE_S420Column), dt760_100.NumE_S420Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.NumE_S420Column), Value, dt760_100.NumE_S420Column.ColumnName)
            End Set
        End Property

        Public Property NumE_S421 As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumE_S421Column), dt760_100.NumE_S421Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.NumE_S421Column), Value, dt760_100.NumE_S421Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        '''  Numero Righe Sezione I del 26 Classe 
        ''' </summary>
        Public Property NumM_CS26 As Short
            Get
                ' This is the last column of the row. Like the other Short counts, it is passed to
                ' SetField as given and is not linked to any other property here.
                Return GetFieldShort(Me(dt760_100.NumM_CS26Column), dt760_100.NumM_CS26Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_100.NumM_CS26Column), Value, dt760_100.NumM_CS26Column.ColumnName)
            End Set
        End Property

    End Class
#End Region

End Class
