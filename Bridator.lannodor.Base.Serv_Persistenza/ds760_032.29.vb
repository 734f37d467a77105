' Gives typed read and write access to the columns of one row of the dt760_032 table, through the
' _760_032Row class nested inside the ds760_032 data set. Every getter indexes the row with a
' column object taken from dt760_032. It then passes that cell and the column's name to a
' DataRowBase helper chosen by the property's type: GetFieldShort, GetFieldlong or GetFieldDec.
' Every setter passes the same cell, the new value and the column name to SetField. Each column
' except NumRighi_SezII also has a read-only twin that takes a Boolean and forwards it to the
' helper, while the plain getter always passes False.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_032
    Inherits DataSetBase

#Region " Custom "

    Partial Public Class _760_032Row
        Inherits DataRowBase

#Region " Properties "

        ''' <summary>
        ''' NumRighi_SezII is the only Short column here and the only one without a Boolean
        ''' overload, so it can be read with no flag at all. GetFieldShort receives just the cell
        ''' and the column name.
        ''' </summary>
        Public Property NumRighi_SezII() As Short
            Get
                ' dt760_032.NumRighi_SezIIColumn is referenced twice, once to index Me and once
                ' for its ColumnName. The helper gets the value and the name as separate
                ' arguments, so both references must stay on the same column whenever this line is
                ' edited.
                Return GetFieldShort(Me(dt760_032.NumRighi_SezIIColumn), dt760_032.NumRighi_SezIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The setter hands SetField the current cell of the column, the new Short value
                ' and the column's name, in that order, which is the same order every setter in
                ' this class uses.
                SetField(Me(dt760_032.NumRighi_SezIIColumn), Value, dt760_032.NumRighi_SezIIColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' For every Long column, the parameterless getter hard-codes False as the third
        ''' GetFieldlong argument. So row.Irpeg_DI and row.Irpeg_DI(False) make the identical call,
        ''' and only the overload can pass True.
        ''' </summary>
        Public Property Irpeg_DI() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Irpeg_DIColumn), dt760_032.Irpeg_DIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' All writes to the column go through this setter. For example, row.Irpeg_DI =
                ' 1200 calls SetField with the current Irpeg_DI cell, 1200 and that column's name.
                SetField(Me(dt760_032.Irpeg_DIColumn), Value, dt760_032.Irpeg_DIColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overloading a property on bridator parameter lets callers write row.Irpeg_DI(True). This
        ''' overload has no setter, so all writes go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property Irpeg_DI(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative reaches GetFieldlong unchanged. This accessor adds no logic of its
                ' own, so any effect of the flag comes from GetFieldlong alone.
                Return GetFieldlong(Me(dt760_032.Irpeg_DIColumn), dt760_032.Irpeg_DIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' I1_DI and the Long columns after it repeat the Irpeg_DI pattern exactly: a read/write
        ''' property fixed at False, plus a read-only overload that forwards the caller's flag. A
        ''' new Long column should copy that pair and point all of its column references at its own
        ''' dt760_032 column.
        ''' </summary>
        Public Property I1_DI() As Long
            Get
                Return GetFieldlong(Me(dt760_032.I1_DIColumn), dt760_032.I1_DIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.I1_DIColumn), Value, dt760_032.I1_DIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I1_DI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.I1_DIColumn), dt760_032.I1_DIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' For example, row.M_DI = 250 followed by row.M_DI(True) reads back through the same
        ''' M_DIColumn cell. It differs from a plain row.M_DI only in the flag that GetFieldlong
        ''' receives.
        ''' </summary>
        Public Property M_DI() As Long
            Get
                Return GetFieldlong(Me(dt760_032.M_DIColumn), dt760_032.M_DIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.M_DIColumn), Value, dt760_032.M_DIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property M_DI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.M_DIColumn), dt760_032.M_DIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q11BS_DI, Q12S_DI and Q18S_DI each map to their own dt760_032 column. The compiler
        ''' cannot tell when a getter, setter or overload points at another column of the same type,
        ''' so each set of references has to be checked by eye.
        ''' </summary>
        Public Property Q11BS_DI() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q11BS_DIColumn), dt760_032.Q11BS_DIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q11BS_DIColumn), Value, dt760_032.Q11BS_DIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q11BS_DI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q11BS_DIColumn), dt760_032.Q11BS_DIColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q12S_DI() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q12S_DIColumn), dt760_032.Q12S_DIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q12S_DIColumn), Value, dt760_032.Q12S_DIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q12S_DI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q12S_DIColumn), dt760_032.Q12S_DIColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q18S_DI() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q18S_DIColumn), dt760_032.Q18S_DIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q18S_DIColumn), Value, dt760_032.Q18S_DIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q18S_DI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q18S_DIColumn), dt760_032.Q18S_DIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' T_DI follows the same Long pattern, with both getters reading T_DIColumn and differing
        ''' only in the flag passed on.
        ''' </summary>
        Public Property T_DI() As Long
            Get
                Return GetFieldlong(Me(dt760_032.T_DIColumn), dt760_032.T_DIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.T_DIColumn), Value, dt760_032.T_DIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T_DI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.T_DIColumn), dt760_032.T_DIColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M2_DI() As Long
            Get
                Return GetFieldlong(Me(dt760_032.M2_DIColumn), dt760_032.M2_DIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.M2_DIColumn), Value, dt760_032.M2_DIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property M2_DI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.M2_DIColumn), dt760_032.M2_DIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q12E_DI and Q18E_DI are separate columns from Q12S_DI and Q18S_DI above, each with its
        ''' own column object on dt760_032.
        ''' </summary>
        Public Property Q12E_DI() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q12E_DIColumn), dt760_032.Q12E_DIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q12E_DIColumn), Value, dt760_032.Q12E_DIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q12E_DI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q12E_DIColumn), dt760_032.Q12E_DIColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q18E_DI() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q18E_DIColumn), dt760_032.Q18E_DIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q18E_DIColumn), Value, dt760_032.Q18E_DIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q18E_DI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q18E_DIColumn), dt760_032.Q18E_DIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' I_DI is a different column from I1_DI, and each accessor reads and writes only its own
        ''' column.
        ''' </summary>
        Public Property I_DI() As Long
            Get
                Return GetFieldlong(Me(dt760_032.I_DIColumn), dt760_032.I_DIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.I_DIColumn), Value, dt760_032.I_DIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I_DI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.I_DIColumn), dt760_032.I_DIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' K_DaRK does not share the _DI suffix of the columns before it, but it is handled the
        ''' same way, as a Long through GetFieldlong and SetField.
        ''' </summary>
        Public Property K_DaRK() As Long
            Get
                Return GetFieldlong(Me(dt760_032.K_DaRKColumn), dt760_032.K_DaRKColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.K_DaRKColumn), Value, dt760_032.K_DaRKColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property K_DaRK(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.K_DaRKColumn), dt760_032.K_DaRKColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is the first Decimal column. From here, reads go through GetFieldDec instead of
        ''' GetFieldlong, with the same argument order and the same False default in the plain
        ''' getter. The property type, the setter's Value parameter and the helper keep the value as
        ''' Decimal in every accessor of this column.
        ''' </summary>
        Public Property ImpSos19_RT_3() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos19_RT_3Column), dt760_032.ImpSos19_RT_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos19_RT_3Column), Value, dt760_032.ImpSos19_RT_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos19_RT_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos19_RT_3Column), dt760_032.ImpSos19_RT_3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q11AS_DI sits among the Decimal columns but is a Long read through GetFieldlong.
        ''' Changing its type means changing the property type, the setter parameter and both helper
        ''' calls together.
        ''' </summary>
        Public Property Q11AS_DI() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q11AS_DIColumn), dt760_032.Q11AS_DIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q11AS_DIColumn), Value, dt760_032.Q11AS_DIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q11AS_DI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q11AS_DIColumn), dt760_032.Q11AS_DIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ImpSos20_RT_2 and ImpSos20_RT_3 (the latter defined next) are distinct columns with
        ''' distinct column objects, so a copied accessor must have its column reference changed in
        ''' every getter, setter and overload.
        ''' </summary>
        Public Property ImpSos20_RT_2() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos20_RT_2Column), dt760_032.ImpSos20_RT_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos20_RT_2Column), Value, dt760_032.ImpSos20_RT_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos20_RT_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos20_RT_2Column), dt760_032.ImpSos20_RT_2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSos20_RT_3() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos20_RT_3Column), dt760_032.ImpSos20_RT_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos20_RT_3Column), Value, dt760_032.ImpSos20_RT_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos20_RT_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos20_RT_3Column), dt760_032.ImpSos20_RT_3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' SalIVAFE and Ac1IVAFE follow the Decimal pattern: GetFieldDec for reads, with False by
        ''' default or the caller's flag, and SetField for writes.
        ''' </summary>
        Public Property SalIVAFE() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.SalIVAFEColumn), dt760_032.SalIVAFEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.SalIVAFEColumn), Value, dt760_032.SalIVAFEColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SalIVAFE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.SalIVAFEColumn), dt760_032.SalIVAFEColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Ac1IVAFE() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.Ac1IVAFEColumn), dt760_032.Ac1IVAFEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.Ac1IVAFEColumn), Value, dt760_032.Ac1IVAFEColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ac1IVAFE(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This is the last accessor in the region. With it, 18 of the 19 columns exposed
                ' here have a Boolean read overload, NumRighi_SezII being the only exception.
                Return GetFieldDec(Me(dt760_032.Ac1IVAFEColumn), dt760_032.Ac1IVAFEColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

    End Class

#End Region

End Class
