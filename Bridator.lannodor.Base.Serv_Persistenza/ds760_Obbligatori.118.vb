' Wraps one row of the 760_034 table in typed properties, so callers read and write amounts and
' counts without handling DataRow cells or column names. Every property reaches its cell through
' the row's dt760_034 table reference. A getter passes the cell value, the column name and a
' Boolean flag to GetFieldDec for Decimal columns or to GetFieldlong for Long columns, and a
' setter passes the cell, the new value and the column name to SetField. Most columns have a
' read/write property plus a read-only overload taking bolNegative. Many amounts exist twice,
' plain and with an I_ prefix, each in its own column, and no state beyond the row itself is kept.
Imports System.Data.SqlTypes
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

#Region "CLASSE DATAROW 760_034"
    Partial Public Class _760_034Row
        Inherits DataRowBase


#Region "PROPRIETA'"
        ''' <summary>
        ''' The parameterless getter always passes False as the flag, so row.I_SalIVIE returns
        ''' exactly what row.I_SalIVIE(False) returns; callers needing the flag set must use the
        ''' overload below.
        ''' </summary>
        Public Property I_SalIVIE As Decimal
            Get
                ' The cell value comes from the first argument and the column name from the
                ' second, so when retargeting a property both references must be changed to the
                ' same column, or the helper would get one column's value under another's name.
                Return Me.GetFieldDec(Me(Me.dt760_034.I_SalIVIEColumn), Me.dt760_034.I_SalIVIEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The write affects only this one column; nothing in the setter copies the value
                ' to a related column or recomputes any other property.
                Me.SetField(Me(Me.dt760_034.I_SalIVIEColumn), value, Me.dt760_034.I_SalIVIEColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB accepts this overload because its parameter list differs from the property above; it
        ''' has no setter, so every write to the column goes through the parameterless form.
        ''' </summary>
        Public ReadOnly Property I_SalIVIE(ByVal bolNegative As Boolean) As Decimal
            Get
                ' bolNegative is passed to GetFieldDec unchanged. This class does no sign handling
                ' of bridator own, so any change in how negatives behave belongs in the helper.
                Return Me.GetFieldDec(Me(Me.dt760_034.I_SalIVIEColumn), Me.dt760_034.I_SalIVIEColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair as I_SalIVIE but bound to the I_Ac1IVIE column: a read/write property that
        ''' reads with the flag False, and a read-only overload that forwards the caller's flag.
        ''' </summary>
        Public Property I_Ac1IVIE As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_Ac1IVIEColumn), Me.dt760_034.I_Ac1IVIEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_034.I_Ac1IVIEColumn), value, Me.dt760_034.I_Ac1IVIEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Ac1IVIE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_Ac1IVIEColumn), Me.dt760_034.I_Ac1IVIEColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I_Ac2IVAFE and the I_Ac2IVIE property that follows are backed by separate columns, so
        ''' setting one leaves the other as it was.
        ''' </summary>
        Public Property I_Ac2IVAFE As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_Ac2IVAFEColumn), Me.dt760_034.I_Ac2IVAFEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_034.I_Ac2IVAFEColumn), value, Me.dt760_034.I_Ac2IVAFEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Ac2IVAFE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_Ac2IVAFEColumn), Me.dt760_034.I_Ac2IVAFEColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same read/write and flagged-read pair, bound to the I_Ac2IVIE column.
        ''' </summary>
        Public Property I_Ac2IVIE As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_Ac2IVIEColumn), Me.dt760_034.I_Ac2IVIEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_034.I_Ac2IVIEColumn), value, Me.dt760_034.I_Ac2IVIEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Ac2IVIE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_Ac2IVIEColumn), Me.dt760_034.I_Ac2IVIEColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpSosT105_2 has its own column; its I_-prefixed counterpart follows, and neither setter
        ''' writes the other.
        ''' </summary>
        Public Property ImpSosT105_2 As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosT105_2Column), Me.dt760_034.ImpSosT105_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_034.ImpSosT105_2Column), value, Me.dt760_034.ImpSosT105_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSosT105_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosT105_2Column), Me.dt760_034.ImpSosT105_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This value is stored in bridator own column, separate from ImpSosT105_2. Writing one never
        ''' updates the other, so callers that need both set must assign each one.
        ''' </summary>
        Public Property I_ImpSosT105_2 As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosT105_2Column), Me.dt760_034.I_ImpSosT105_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_034.I_ImpSosT105_2Column), value, Me.dt760_034.I_ImpSosT105_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpSosT105_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosT105_2Column), Me.dt760_034.I_ImpSosT105_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotIRataT_2 and I_TotIRataT_2 form another plain/I_ pair with independent columns; code
        ''' that fills one and expects the other to match must assign both.
        ''' </summary>
        Public Property TotIRataT_2 As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.TotIRataT_2Column), Me.dt760_034.TotIRataT_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_034.TotIRataT_2Column), value, Me.dt760_034.TotIRataT_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotIRataT_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.TotIRataT_2Column), Me.dt760_034.TotIRataT_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reads and writes only the I_TotIRataT_2 column; the default read passes False, like
        ''' every other parameterless getter here.
        ''' </summary>
        Public Property I_TotIRataT_2 As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_TotIRataT_2Column), Me.dt760_034.I_TotIRataT_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_034.I_TotIRataT_2Column), value, Me.dt760_034.I_TotIRataT_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_TotIRataT_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_TotIRataT_2Column), Me.dt760_034.I_TotIRataT_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpSosMRataI_2 and I_ImpSosMRataI_2 repeat the pairing: two Decimal columns, each with
        ''' its own read/write property and flagged reader.
        ''' </summary>
        Public Property ImpSosMRataI_2 As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosMRataI_2Column), Me.dt760_034.ImpSosMRataI_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_034.ImpSosMRataI_2Column), value, Me.dt760_034.ImpSosMRataI_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSosMRataI_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosMRataI_2Column), Me.dt760_034.ImpSosMRataI_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' As with the other I_ properties, this column is not derived from its plain twin; its
        ''' value is whatever was last stored in it.
        ''' </summary>
        Public Property I_ImpSosMRataI_2 As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosMRataI_2Column), Me.dt760_034.I_ImpSosMRataI_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_034.I_ImpSosMRataI_2Column), value, Me.dt760_034.I_ImpSosMRataI_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpSosMRataI_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosMRataI_2Column), Me.dt760_034.I_ImpSosMRataI_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpSosQ110 and I_ImpSosQ110 follow the same pattern; for example row.ImpSosQ110 = 250D
        ''' hands 250 to SetField for the ImpSosQ110 column only, and row.I_ImpSosQ110 then still
        ''' returns its earlier value.
        ''' </summary>
        Public Property ImpSosQ110 As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ110Column), Me.dt760_034.ImpSosQ110Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_034.ImpSosQ110Column), value, Me.dt760_034.ImpSosQ110Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSosQ110(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ110Column), Me.dt760_034.ImpSosQ110Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter and the overload below differ only in the third argument given to
        ''' GetFieldDec, so for any row I_ImpSosQ110 and I_ImpSosQ110(False) agree.
        ''' </summary>
        Public Property I_ImpSosQ110 As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosQ110Column), Me.dt760_034.I_ImpSosQ110Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_034.I_ImpSosQ110Column), value, Me.dt760_034.I_ImpSosQ110Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpSosQ110(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosQ110Column), Me.dt760_034.I_ImpSosQ110Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' From here on the columns hold whole numbers: properties are typed Long and getters call
        ''' GetFieldlong instead of GetFieldDec, while setters still go through the same SetField
        ''' call.
        ''' </summary>
        Public Property Q102S_Comp As Long
            Get
                ' The argument layout matches the Decimal getters, including False as the default
                ' flag; only the helper and the return type change.
                Return Me.GetFieldlong(Me(Me.dt760_034.Q102S_CompColumn), Me.dt760_034.Q102S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_034.Q102S_CompColumn), value, Me.dt760_034.Q102S_CompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged reader for a Long column works like the Decimal ones: bolNegative goes to
        ''' GetFieldlong unchanged.
        ''' </summary>
        Public ReadOnly Property Q102S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.Q102S_CompColumn), Me.dt760_034.Q102S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q15S_Comp is a separate column from Q102S_Comp above; the two are read and written
        ''' independently.
        ''' </summary>
        Public Property Q15S_Comp As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.Q15S_CompColumn), Me.dt760_034.Q15S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_034.Q15S_CompColumn), value, Me.dt760_034.Q15S_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q15S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.Q15S_CompColumn), Me.dt760_034.Q15S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I_Q102S_Comp and the following I_Q15S_Comp are the I_-prefixed twins of the two S
        ''' columns, each in its own column, so four distinct Long columns are covered by this
        ''' group.
        ''' </summary>
        Public Property I_Q102S_Comp As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Q102S_CompColumn), Me.dt760_034.I_Q102S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_034.I_Q102S_CompColumn), value, Me.dt760_034.I_Q102S_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Q102S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Q102S_CompColumn), Me.dt760_034.I_Q102S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reads and writes only I_Q15S_Comp, with the usual default-False read and a flagged
        ''' overload.
        ''' </summary>
        Public Property I_Q15S_Comp As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Q15S_CompColumn), Me.dt760_034.I_Q15S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_034.I_Q15S_CompColumn), value, Me.dt760_034.I_Q15S_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Q15S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Q15S_CompColumn), Me.dt760_034.I_Q15S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q102E_Comp and Q15E_Comp mirror the S-suffixed pair above but are bound to their own
        ''' columns, so values set on one pair never show up in the other.
        ''' </summary>
        Public Property Q102E_Comp As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.Q102E_CompColumn), Me.dt760_034.Q102E_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_034.Q102E_CompColumn), value, Me.dt760_034.Q102E_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q102E_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.Q102E_CompColumn), Me.dt760_034.Q102E_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q15E_Comp is declared here only as the parameterless read/write property, so reads
        ''' through this class always pass False to GetFieldlong.
        ''' </summary>
        Public Property Q15E_Comp As Long
            Get
                ' Same getter shape as the other Long columns: cell value, column name, then the
                ' flag.
                Return Me.GetFieldlong(Me(Me.dt760_034.Q15E_CompColumn), Me.dt760_034.Q15E_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Stores the new Long value in the Q15E_Comp cell through SetField; no other
                ' column is touched.
                Me.SetField(Me(Me.dt760_034.Q15E_CompColumn), value, Me.dt760_034.Q15E_CompColumn.ColumnName)
            End Set
        End Property
#End Region

    End Class
#End Region

End Class
