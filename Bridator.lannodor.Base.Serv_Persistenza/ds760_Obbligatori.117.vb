' Adds typed accessors for the count and amount columns of table dt760_034 to a nested row class
' of this dataset. Each column has a read/write property and a read-only overload that takes
' bolNegative. The read/write getter calls GetFieldlong for Long columns or GetFieldDec for
' Decimal columns with the flag fixed at False, and the overload passes the caller's flag to the
' same helper. Setters send the cell, the new value and the column name to SetField, so any
' handling of stored values lives in those base-class helpers. Option Strict Off lets implicit
' narrowing conversions compile here, so type mismatches with the helpers surface at run time.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data


Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_034Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        '(BASE\760NET\ATTIVITA_SCARTI\Oggetti dati(DS) originale in VB6.xls).I_IntUtiInvStartUp
        Public ReadOnly Property I_IntUtiInvStartUp(ByVal bolNegative As Boolean) As Long
            Get
                ' I_IntUtiInvStartUp has only this flagged read-only form, so no assignment to the
                ' column is possible through a property in this class. The cell is read again
                ' through the row's default indexer on every access, because the class keeps no
                ' fields or cache of its own.
                Return Me.GetFieldlong(Me(dt760_034.I_IntUtiInvStartUpColumn), dt760_034.I_IntUtiInvStartUpColumn.ColumnName, bolNegative)
            End Get
        End Property
        '(BASE\760NET\ATTIVITA_SCARTI\Oggetti dati(DS) originale in VB6.xls).ImpSosQ10
        Public Property ImpSosQ10() As Decimal
            Get
                ' VB picks between the two ImpSosQ10 properties by argument count. row.ImpSosQ10
                ' reaches this getter, and row.ImpSosQ10(True) reaches the read-only overload, so
                ' the plain form gives the same result as ImpSosQ10(False).
                Return Me.GetFieldDec(Me(dt760_034.ImpSosQ10Column), dt760_034.ImpSosQ10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The column object and bridator ColumnName come from the same table column, so
                ' renaming the column changes both arguments together. The Decimal goes to
                ' SetField as given, with no rounding or sign handling here.
                Me.SetField(Me(dt760_034.ImpSosQ10Column), Value, dt760_034.ImpSosQ10Column.ColumnName)
            End Set
        End Property
        '(BASE\760NET\ATTIVITA_SCARTI\Oggetti dati(DS) originale in VB6.xls).ImpSosQ10
        Public ReadOnly Property ImpSosQ10(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flag goes to GetFieldDec unchanged. This overload and the plain getter
                ' differ only in that third argument, so whatever True does to the result is
                ' decided entirely inside GetFieldDec.
                Return Me.GetFieldDec(Me(dt760_034.ImpSosQ10Column), dt760_034.ImpSosQ10Column.ColumnName, bolNegative)
            End Get
        End Property
        '(BASE\760NET\ATTIVITA_SCARTI\Oggetti dati(DS) originale in VB6.xls).I_ImpSosQ10
        Public Property I_ImpSosQ10() As Decimal
            Get
                ' The I_ figure is stored in bridator own column. Reading or writing it never touches
                ' ImpSosQ10, and the reverse is also true, so callers must set each one
                ' separately.
                Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ10Column), dt760_034.I_ImpSosQ10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Writes only I_ImpSosQ10Column. Copying ImpSosQ10 into bridator I_ counterpart is left
                ' to the caller.
                Me.SetField(Me(dt760_034.I_ImpSosQ10Column), Value, dt760_034.I_ImpSosQ10Column.ColumnName)
            End Set
        End Property
        '(BASE\760NET\ATTIVITA_SCARTI\Oggetti dati(DS) originale in VB6.xls).I_ImpSosQ10
        Public ReadOnly Property I_ImpSosQ10(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This overload is ReadOnly, so a statement such as row.I_ImpSosQ10(True) = x will
                ' not compile. Writes must go through the parameterless I_ImpSosQ10 property.
                Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ10Column), dt760_034.I_ImpSosQ10Column.ColumnName, bolNegative)
            End Get
        End Property
        '(BASE\760NET\ATTIVITA_SCARTI\Oggetti dati(DS) originale in VB6.xls).M3S_Comp
        Public Property M3S_Comp() As Long
            Get
                ' Count columns are typed Long, the 64-bit VB integer, and are read through
                ' GetFieldlong instead of GetFieldDec. Moving a column between the two groups
                ' means changing both the helper call and the declared property type.
                Return Me.GetFieldlong(Me(dt760_034.M3S_CompColumn), dt760_034.M3S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Long and Decimal setters share the single SetField helper. Me(column) is
                ' evaluated before SetField runs, so SetField gets the indexer's current result
                ' for the column together with the new value.
                Me.SetField(Me(dt760_034.M3S_CompColumn), Value, dt760_034.M3S_CompColumn.ColumnName)
            End Set
        End Property
        '(BASE\760NET\ATTIVITA_SCARTI\Oggetti dati(DS) originale in VB6.xls).M3S_Comp
        Public ReadOnly Property M3S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload matches the M3S_Comp getter above except for the last argument. A
                ' caller passing False gets exactly what the read/write property returns.
                Return Me.GetFieldlong(Me(dt760_034.M3S_CompColumn), dt760_034.M3S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        '(BASE\760NET\ATTIVITA_SCARTI\Oggetti dati(DS) originale in VB6.xls).Q22S_Ris_Comp
        Public Property Q22S_Ris_Comp() As Long
            Get
                ' For example, after row.Q22S_Ris_Comp = 5 the getter returns whatever
                ' GetFieldlong produces from that cell with the flag False. Nothing in this class
                ' alters the 5 between the set and the get.
                Return Me.GetFieldlong(Me(dt760_034.Q22S_Ris_CompColumn), dt760_034.Q22S_Ris_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Q22S_Ris_CompColumn supplies both the cell and the name, so both arguments
                ' follow any rename of the column.
                Me.SetField(Me(dt760_034.Q22S_Ris_CompColumn), Value, dt760_034.Q22S_Ris_CompColumn.ColumnName)
            End Set
        End Property
        '(BASE\760NET\ATTIVITA_SCARTI\Oggetti dati(DS) originale in VB6.xls).Q22S_Ris_Comp
        Public ReadOnly Property Q22S_Ris_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag reaches GetFieldlong unchanged. No range or sign check on the
                ' Long happens at this level.
                Return Me.GetFieldlong(Me(dt760_034.Q22S_Ris_CompColumn), dt760_034.Q22S_Ris_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        '(BASE\760NET\ATTIVITA_SCARTI\Oggetti dati(DS) originale in VB6.xls).T2S_Comp
        Public Property T2S_Comp() As Long
            Get
                ' Same read/write shape as the other count columns. Each read goes back to the
                ' row's current cell, so an edit made through another reference to the row shows
                ' up immediately.
                Return Me.GetFieldlong(Me(dt760_034.T2S_CompColumn), dt760_034.T2S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Assigning T2S_Comp updates only T2S_CompColumn. No other property here is
                ' recalculated from it.
                Me.SetField(Me(dt760_034.T2S_CompColumn), Value, dt760_034.T2S_CompColumn.ColumnName)
            End Set
        End Property
        '(BASE\760NET\ATTIVITA_SCARTI\Oggetti dati(DS) originale in VB6.xls).T2S_Comp
        Public ReadOnly Property T2S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing False gives the same result as the parameterless T2S_Comp getter.
                Return Me.GetFieldlong(Me(dt760_034.T2S_CompColumn), dt760_034.T2S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        '(BASE\760NET\ATTIVITA_SCARTI\Oggetti dati(DS) originale in VB6.xls).I_M3S_Comp
        Public Property I_M3S_Comp() As Long
            Get
                ' Each I_ count writes only bridator own column. Setting M3S_Comp leaves I_M3S_Comp
                ' unchanged, and the reverse is also true.
                Return Me.GetFieldlong(Me(dt760_034.I_M3S_CompColumn), dt760_034.I_M3S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter sends the value with I_M3S_CompColumn's own name. A name mismatch
                ' here would send SetField to the wrong column.
                Me.SetField(Me(dt760_034.I_M3S_CompColumn), Value, dt760_034.I_M3S_CompColumn.ColumnName)
            End Set
        End Property
        '(BASE\760NET\ATTIVITA_SCARTI\Oggetti dati(DS) originale in VB6.xls).I_M3S_Comp
        Public ReadOnly Property I_M3S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' The overload pairs with I_M3S_Comp above and shares its column. The two differ
                ' only in the flag passed to GetFieldlong.
                Return Me.GetFieldlong(Me(dt760_034.I_M3S_CompColumn), dt760_034.I_M3S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        '(BASE\760NET\ATTIVITA_SCARTI\Oggetti dati(DS) originale in VB6.xls).I_T7_Comp
        Public Property I_T7_Comp() As Long
            Get
                ' I_T7_Comp has an I_ column but no plain T7_Comp property in this class. Only the
                ' I_ form of this count can be read or written through a property here.
                Return Me.GetFieldlong(Me(dt760_034.I_T7_CompColumn), dt760_034.I_T7_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The value is written exactly as supplied. Zero and negative Long values reach
                ' SetField with no filtering at this level.
                Me.SetField(Me(dt760_034.I_T7_CompColumn), Value, dt760_034.I_T7_CompColumn.ColumnName)
            End Set
        End Property
        '(BASE\760NET\ATTIVITA_SCARTI\Oggetti dati(DS) originale in VB6.xls).I_T7_Comp
        Public ReadOnly Property I_T7_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' Flagged read of I_T7_CompColumn. It follows the same rule as the other read-only
                ' overloads: the argument goes to GetFieldlong and nothing else changes.
                Return Me.GetFieldlong(Me(dt760_034.I_T7_CompColumn), dt760_034.I_T7_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        '(BASE\760NET\ATTIVITA_SCARTI\Oggetti dati(DS) originale in VB6.xls).I_Q22S_Ris_Comp
        Public Property I_Q22S_Ris_Comp() As Long
            Get
                ' Reads I_Q22S_Ris_CompColumn through the same GetFieldlong path as Q22S_Ris_Comp,
                ' but from a different cell.
                Return Me.GetFieldlong(Me(dt760_034.I_Q22S_Ris_CompColumn), dt760_034.I_Q22S_Ris_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' As with the other I_ setters, only the I_ cell is written. Keeping it matched to
                ' Q22S_Ris_Comp is left to the calling code.
                Me.SetField(Me(dt760_034.I_Q22S_Ris_CompColumn), Value, dt760_034.I_Q22S_Ris_CompColumn.ColumnName)
            End Set
        End Property
        '(BASE\760NET\ATTIVITA_SCARTI\Oggetti dati(DS) originale in VB6.xls).I_Q22S_Ris_Comp
        Public ReadOnly Property I_Q22S_Ris_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' The read-only flagged form of I_Q22S_Ris_Comp, with the argument forwarded as
                ' given.
                Return Me.GetFieldlong(Me(dt760_034.I_Q22S_Ris_CompColumn), dt760_034.I_Q22S_Ris_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        '(BASE\760NET\ATTIVITA_SCARTI\Oggetti dati(DS) originale in VB6.xls).I_T2S_Comp
        Public Property I_T2S_Comp() As Long
            Get
                ' Reads I_T2S_CompColumn with the flag False. It is one of four I_ counts typed
                ' Long in this class.
                Return Me.GetFieldlong(Me(dt760_034.I_T2S_CompColumn), dt760_034.I_T2S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField takes the column name from I_T2S_CompColumn, so renaming the column in
                ' the table definition keeps this setter consistent.
                Me.SetField(Me(dt760_034.I_T2S_CompColumn), Value, dt760_034.I_T2S_CompColumn.ColumnName)
            End Set
        End Property
        '(BASE\760NET\ATTIVITA_SCARTI\Oggetti dati(DS) originale in VB6.xls).I_T2S_Comp
        Public ReadOnly Property I_T2S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged read of I_T2S_Comp, forwarded to GetFieldlong.
                Return Me.GetFieldlong(Me(dt760_034.I_T2S_CompColumn), dt760_034.I_T2S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        '(BASE\760NET\ATTIVITA_SCARTI\Oggetti dati(DS) originale in VB6.xls).SalIVAFE
        Public Property SalIVAFE() As Decimal
            Get
                ' Amount columns from here on are Decimal and go through GetFieldDec. For example,
                ' setting row.SalIVAFE = 12.50D and reading it back returns GetFieldDec's result
                ' for that cell with the flag False.
                Return Me.GetFieldDec(Me(dt760_034.SalIVAFEColumn), dt760_034.SalIVAFEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The Decimal goes to SetField with no rounding or scaling at this level.
                Me.SetField(Me(dt760_034.SalIVAFEColumn), Value, dt760_034.SalIVAFEColumn.ColumnName)
            End Set
        End Property
        '(BASE\760NET\ATTIVITA_SCARTI\Oggetti dati(DS) originale in VB6.xls).SalIVAFE
        Public ReadOnly Property SalIVAFE(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Flagged read of SalIVAFEColumn, with the argument forwarded to GetFieldDec.
                Return Me.GetFieldDec(Me(dt760_034.SalIVAFEColumn), dt760_034.SalIVAFEColumn.ColumnName, bolNegative)
            End Get
        End Property
        '(BASE\760NET\ATTIVITA_SCARTI\Oggetti dati(DS) originale in VB6.xls).Ac1IVAFE
        Public Property Ac1IVAFE() As Decimal
            Get
                ' Ac1IVAFE is read from its own column, separate from SalIVAFE. Setting one does
                ' not update the other.
                Return Me.GetFieldDec(Me(dt760_034.Ac1IVAFEColumn), dt760_034.Ac1IVAFEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_034.Ac1IVAFEColumn), Value, dt760_034.Ac1IVAFEColumn.ColumnName)
            End Set
        End Property
        '(BASE\760NET\ATTIVITA_SCARTI\Oggetti dati(DS) originale in VB6.xls).Ac1IVAFE
        Public ReadOnly Property Ac1IVAFE(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Flagged form of Ac1IVAFE, which uses the same column as the read/write property
                ' above.
                Return Me.GetFieldDec(Me(dt760_034.Ac1IVAFEColumn), dt760_034.Ac1IVAFEColumn.ColumnName, bolNegative)
            End Get
        End Property
        '(BASE\760NET\ATTIVITA_SCARTI\Oggetti dati(DS) originale in VB6.xls).SalIVIE
        Public Property SalIVIE() As Decimal
            Get
                ' SalIVIE uses the same Decimal getter pattern, through SalIVIEColumn.
                Return Me.GetFieldDec(Me(dt760_034.SalIVIEColumn), dt760_034.SalIVIEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_034.SalIVIEColumn), Value, dt760_034.SalIVIEColumn.ColumnName)
            End Set
        End Property
        '(BASE\760NET\ATTIVITA_SCARTI\Oggetti dati(DS) originale in VB6.xls).SalIVIE
        Public ReadOnly Property SalIVIE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_034.SalIVIEColumn), dt760_034.SalIVIEColumn.ColumnName, bolNegative)
            End Get
        End Property
        '(BASE\760NET\ATTIVITA_SCARTI\Oggetti dati(DS) originale in VB6.xls).Ac1IVIE
        Public Property Ac1IVIE() As Decimal
            Get
                ' Ac1IVIE reads Ac1IVIEColumn with the flag False.
                Return Me.GetFieldDec(Me(dt760_034.Ac1IVIEColumn), dt760_034.Ac1IVIEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_034.Ac1IVIEColumn), Value, dt760_034.Ac1IVIEColumn.ColumnName)
            End Set
        End Property
        '(BASE\760NET\ATTIVITA_SCARTI\Oggetti dati(DS) originale in VB6.xls).Ac1IVIE
        Public ReadOnly Property Ac1IVIE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_034.Ac1IVIEColumn), dt760_034.Ac1IVIEColumn.ColumnName, bolNegative)
            End Get
        End Property
        '(BASE\760NET\ATTIVITA_SCARTI\Oggetti dati(DS) originale in VB6.xls).Ac2IVAFE
        Public Property Ac2IVAFE() As Decimal
            Get
                ' Ac2IVAFE is stored separately from Ac1IVAFE. Each has its own column and pair of
                ' properties.
                Return Me.GetFieldDec(Me(dt760_034.Ac2IVAFEColumn), dt760_034.Ac2IVAFEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_034.Ac2IVAFEColumn), Value, dt760_034.Ac2IVAFEColumn.ColumnName)
            End Set
        End Property
        '(BASE\760NET\ATTIVITA_SCARTI\Oggetti dati(DS) originale in VB6.xls).Ac2IVAFE
        Public ReadOnly Property Ac2IVAFE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_034.Ac2IVAFEColumn), dt760_034.Ac2IVAFEColumn.ColumnName, bolNegative)
            End Get
        End Property
        '(BASE\760NET\ATTIVITA_SCARTI\Oggetti dati(DS) originale in VB6.xls).Ac2IVIE
        Public Property Ac2IVIE() As Decimal
            Get
                ' Ac2IVIE reads Ac2IVIEColumn with the flag False. The IVIE amounts have no I_
                ' counterparts in this class.
                Return Me.GetFieldDec(Me(dt760_034.Ac2IVIEColumn), dt760_034.Ac2IVIEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_034.Ac2IVIEColumn), Value, dt760_034.Ac2IVIEColumn.ColumnName)
            End Set
        End Property
        '(BASE\760NET\ATTIVITA_SCARTI\Oggetti dati(DS) originale in VB6.xls).Ac2IVIE
        Public ReadOnly Property Ac2IVIE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_034.Ac2IVIEColumn), dt760_034.Ac2IVIEColumn.ColumnName, bolNegative)
            End Get
        End Property
        '(BASE\760NET\ATTIVITA_SCARTI\Oggetti dati(DS) originale in VB6.xls).I_SalIVAFE
        Public Property I_SalIVAFE() As Decimal
            Get
                ' I_SalIVAFE keeps its own Decimal cell. Its value is unrelated to SalIVAFE unless
                ' the caller copies it across.
                Return Me.GetFieldDec(Me(dt760_034.I_SalIVAFEColumn), dt760_034.I_SalIVAFEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_034.I_SalIVAFEColumn), Value, dt760_034.I_SalIVAFEColumn.ColumnName)
            End Set
        End Property
        '(BASE\760NET\ATTIVITA_SCARTI\Oggetti dati(DS) originale in VB6.xls).I_SalIVAFE
        Public ReadOnly Property I_SalIVAFE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_034.I_SalIVAFEColumn), dt760_034.I_SalIVAFEColumn.ColumnName, bolNegative)
            End Get
        End Property
        '(BASE\760NET\ATTIVITA_SCARTI\Oggetti dati(DS) originale in VB6.xls).I_Ac1IVAFE
        Public Property I_Ac1IVAFE() As Decimal
            Get
                ' I_Ac1IVAFE is the last I_ amount declared here. It is read through GetFieldDec
                ' like the others.
                Return Me.GetFieldDec(Me(dt760_034.I_Ac1IVAFEColumn), dt760_034.I_Ac1IVAFEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_034.I_Ac1IVAFEColumn), Value, dt760_034.I_Ac1IVAFEColumn.ColumnName)
            End Set
        End Property
        '(BASE\760NET\ATTIVITA_SCARTI\Oggetti dati(DS) originale in VB6.xls).I_Ac1IVAFE
        Public ReadOnly Property I_Ac1IVAFE(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flagged form of I_Ac1IVAFE. It is read-only, so writes must go through the
                ' parameterless property above.
                Return Me.GetFieldDec(Me(dt760_034.I_Ac1IVAFEColumn), dt760_034.I_Ac1IVAFEColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
