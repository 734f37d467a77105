' Adds strongly typed Long accessors to a typed DataSet row, one pair for each amount column of
' the table reached through dt760_027. Each pair has the same shape. A read-write property reads
' through GetFieldlong with its flag fixed at False and writes through SetField. A read-only
' overload with the same name lets the caller choose that flag. Both look up the cell through the
' column object held by dt760_027, so that field must be set before any accessor runs. No accessor
' keeps state of its own; every read and write goes straight to the underlying DataRow.
Option Strict On
Option Explicit On

Imports System
Imports System.Xml.Schema
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

#Region " _760_027DataTable "
    Partial Public Class _760_027Row
        Inherits DataRowBase

        ''' <summary>
        ''' This is the read-write form of the column and the pattern every later pair repeats. A
        ''' change to how amounts are read or stored has to be applied to each pair in the same way.
        ''' </summary>
        Public Property ReddImpContSemp_P() As Long
            Get
                ' Me(column) is the DataRow indexer keyed by DataColumn, so GetFieldlong receives
                ' the stored cell value as an Object, not the column itself. That is why the
                ' column name is passed as a separate argument. Passing False makes this getter
                ' return the same result as the overload called with bolNegative False.
                Return GetFieldlong(Me(dt760_027.ReddImpContSemp_PColumn), dt760_027.ReddImpContSemp_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter passes the current cell, the new Long and the column name to
                ' SetField. No sign flag exists on this path, so whatever bolNegative changes on
                ' reads has no counterpart when writing.
                SetField(Me(dt760_027.ReddImpContSemp_PColumn), Value, dt760_027.ReddImpContSemp_PColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic lets a property be overloaded by its parameter list. Callers write
        ''' ReddImpContSemp_P(True) for this form and plain ReddImpContSemp_P for the one above.
        ''' Because this form is ReadOnly, an assignment can only target the parameterless property.
        ''' </summary>
        Public ReadOnly Property ReddImpContSemp_P(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is forwarded unchanged to GetFieldlong, which alone decides its effect;
                ' with False the result equals the parameterless getter.
                Return GetFieldlong(Me(dt760_027.ReddImpContSemp_PColumn), dt760_027.ReddImpContSemp_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair as above, for the ReddPartecip_P column; the getter and its overload differ
        ''' only in the flag forwarded.
        ''' </summary>
        Public Property ReddPartecip_P() As Long
            Get
                Return GetFieldlong(Me(dt760_027.ReddPartecip_PColumn), dt760_027.ReddPartecip_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.ReddPartecip_PColumn), Value, dt760_027.ReddPartecip_PColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload of ReddPartecip_P that forwards the caller's flag; it cannot be assigned.
        ''' </summary>
        Public ReadOnly Property ReddPartecip_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.ReddPartecip_PColumn), dt760_027.ReddPartecip_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same read-write pattern, for the ReddDiv_P column.
        ''' </summary>
        Public Property ReddDiv_P() As Long
            Get
                Return GetFieldlong(Me(dt760_027.ReddDiv_PColumn), dt760_027.ReddDiv_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.ReddDiv_PColumn), Value, dt760_027.ReddDiv_PColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddDiv_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.ReddDiv_PColumn), dt760_027.ReddDiv_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same read-write pattern, for the ReddCessPart_P column; the value read is exactly what
        ''' the last setter call or direct column write stored.
        ''' </summary>
        Public Property ReddCessPart_P() As Long
            Get
                Return GetFieldlong(Me(dt760_027.ReddCessPart_PColumn), dt760_027.ReddCessPart_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.ReddCessPart_PColumn), Value, dt760_027.ReddCessPart_PColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddCessPart_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.ReddCessPart_PColumn), dt760_027.ReddCessPart_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same read-write pattern, for the RimbOnPrecEs_P column.
        ''' </summary>
        Public Property RimbOnPrecEs_P() As Long
            Get
                Return GetFieldlong(Me(dt760_027.RimbOnPrecEs_PColumn), dt760_027.RimbOnPrecEs_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.RimbOnPrecEs_PColumn), Value, dt760_027.RimbOnPrecEs_PColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RimbOnPrecEs_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.RimbOnPrecEs_PColumn), dt760_027.RimbOnPrecEs_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same read-write pattern, for the ReddCompl_P column. The getter returns the stored cell
        ''' and does not combine it with any other column.
        ''' </summary>
        Public Property ReddCompl_P() As Long
            Get
                Return GetFieldlong(Me(dt760_027.ReddCompl_PColumn), dt760_027.ReddCompl_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.ReddCompl_PColumn), Value, dt760_027.ReddCompl_PColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddCompl_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.ReddCompl_PColumn), dt760_027.ReddCompl_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CredImp_P, AltCredImp_P and CredImpRU_P are three separate columns. Totals that combine
        ''' them must read each one on bridator own.
        ''' </summary>
        Public Property CredImp_P() As Long
            Get
                ' The getter reads this single cell and computes no total. Any figure built from
                ' several columns has to be assembled by the caller.
                Return GetFieldlong(Me(dt760_027.CredImp_PColumn), dt760_027.CredImp_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.CredImp_PColumn), Value, dt760_027.CredImp_PColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload for CredImp_P; it forwards bolNegative exactly as the other overloads do.
        ''' </summary>
        Public ReadOnly Property CredImp_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.CredImp_PColumn), dt760_027.CredImp_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same read-write pattern, for the ACEStartLib_P column.
        ''' </summary>
        Public Property ACEStartLib_P() As Long
            Get
                Return GetFieldlong(Me(dt760_027.ACEStartLib_PColumn), dt760_027.ACEStartLib_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.ACEStartLib_PColumn), Value, dt760_027.ACEStartLib_PColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ACEStartLib_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.ACEStartLib_PColumn), dt760_027.ACEStartLib_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same read-write pattern, for the ReddImpon_P column.
        ''' </summary>
        Public Property ReddImpon_P() As Long
            Get
                Return GetFieldlong(Me(dt760_027.ReddImpon_PColumn), dt760_027.ReddImpon_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.ReddImpon_PColumn), Value, dt760_027.ReddImpon_PColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddImpon_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.ReddImpon_PColumn), dt760_027.ReddImpon_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpReddImpon_P is a column of its own. Reading it does not consult ReddImpon_P.
        ''' </summary>
        Public Property ImpReddImpon_P() As Long
            Get
                Return GetFieldlong(Me(dt760_027.ImpReddImpon_PColumn), dt760_027.ImpReddImpon_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.ImpReddImpon_PColumn), Value, dt760_027.ImpReddImpon_PColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpReddImpon_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.ImpReddImpon_PColumn), dt760_027.ImpReddImpon_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same read-write pattern, for the DetrazImp_P column.
        ''' </summary>
        Public Property DetrazImp_P() As Long
            Get
                Return GetFieldlong(Me(dt760_027.DetrazImp_PColumn), dt760_027.DetrazImp_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.DetrazImp_PColumn), Value, dt760_027.DetrazImp_PColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DetrazImp_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.DetrazImp_PColumn), dt760_027.DetrazImp_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpNetta_P is stored, not derived here. The getter does not compute it from ReddImpon_P,
        ''' ImpReddImpon_P or DetrazImp_P, so it changes only when its own column is written.
        ''' </summary>
        Public Property ImpNetta_P() As Long
            Get
                Return GetFieldlong(Me(dt760_027.ImpNetta_PColumn), dt760_027.ImpNetta_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.ImpNetta_PColumn), Value, dt760_027.ImpNetta_PColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpNetta_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.ImpNetta_PColumn), dt760_027.ImpNetta_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AltCredImp_P is the second of the columns named in the note on CredImp_P. Its accessors
        ''' touch only its own cell.
        ''' </summary>
        Public Property AltCredImp_P() As Long
            Get
                Return GetFieldlong(Me(dt760_027.AltCredImp_PColumn), dt760_027.AltCredImp_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.AltCredImp_PColumn), Value, dt760_027.AltCredImp_PColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltCredImp_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.AltCredImp_PColumn), dt760_027.AltCredImp_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RitTot_P also holds a stored figure, not a sum calculated by this accessor.
        ''' </summary>
        Public Property RitTot_P() As Long
            Get
                Return GetFieldlong(Me(dt760_027.RitTot_PColumn), dt760_027.RitTot_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.RitTot_PColumn), Value, dt760_027.RitTot_PColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RitTot_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.RitTot_PColumn), dt760_027.RitTot_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same read-write pattern, for the Ires_P column.
        ''' </summary>
        Public Property Ires_P() As Long
            Get
                Return GetFieldlong(Me(dt760_027.Ires_PColumn), dt760_027.Ires_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.Ires_PColumn), Value, dt760_027.Ires_PColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ires_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.Ires_PColumn), dt760_027.Ires_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CredImpRU_P is the third column named in the note on CredImp_P. It is read and written
        ''' independently of the other two.
        ''' </summary>
        Public Property CredImpRU_P() As Long
            Get
                Return GetFieldlong(Me(dt760_027.CredImpRU_PColumn), dt760_027.CredImpRU_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.CredImpRU_PColumn), Value, dt760_027.CredImpRU_PColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CredImpRU_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.CredImpRU_PColumn), dt760_027.CredImpRU_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same read-write pattern, for the EccPrecDic_P column.
        ''' </summary>
        Public Property EccPrecDic_P() As Long
            Get
                Return GetFieldlong(Me(dt760_027.EccPrecDic_PColumn), dt760_027.EccPrecDic_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.EccPrecDic_PColumn), Value, dt760_027.EccPrecDic_PColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EccPrecDic_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.EccPrecDic_PColumn), dt760_027.EccPrecDic_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same read-write pattern, for the EccCompF24_P column, the last pair of this row type.
        ''' </summary>
        Public Property EccCompF24_P() As Long
            Get
                Return GetFieldlong(Me(dt760_027.EccCompF24_PColumn), dt760_027.EccCompF24_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.EccCompF24_PColumn), Value, dt760_027.EccCompF24_PColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Last overload of this row. Like the others, it passes the caller's flag straight to
        ''' GetFieldlong and cannot be assigned.
        ''' </summary>
        Public ReadOnly Property EccCompF24_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.EccCompF24_PColumn), dt760_027.EccCompF24_PColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class
#End Region

End Class
