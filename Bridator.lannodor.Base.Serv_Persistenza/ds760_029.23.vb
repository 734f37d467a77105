Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_029
    Inherits DataSetBase

    Partial Public Class _760_029Row
        Inherits DataRowBase

        ''' <summary>
        ''' Long is the same 64-bit type as the Int64 used by the amount properties in the other
        ''' part of this row class, so values move between them without conversion. The flag goes to
        ''' GetFieldlong unchanged, and this property adds no sign logic of its own.
        ''' </summary>
        Public Overloads ReadOnly Property Q62Totale_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' The column object and bridator ColumnName are passed together, so both must name the
                ' same column when a property is copied for a new field.
                Return GetFieldlong(Me(dt760_029.Q62Totale_IresColumn), dt760_029.Q62Totale_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The parameterless getter is the same read as the overload below called with bolNegative
        ''' = False. Code that needs the other handling must call the overload explicitly.
        ''' </summary>
        Public Overloads Property Q62Fondi_Ires() As Long
            Get
                ' Me(...) looks up the row's cell through the DataColumn object, not through a
                ' name string. That cell, the name and the fixed False are all GetFieldlong
                ' receives.
                Return GetFieldlong(Me(dt760_029.Q62Fondi_IresColumn), dt760_029.Q62Fondi_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The value is stored as given. This setter checks neither sign nor range.
                SetField(Me(dt760_029.Q62Fondi_IresColumn), Value, dt760_029.Q62Fondi_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The overloads taking bolNegative are read-only. Writes always go through the
        ''' parameterless property, which hands the value to SetField without any sign option.
        ''' </summary>
        Public Overloads ReadOnly Property Q62Fondi_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' The only difference from the parameterless getter is the third argument. Any
                ' difference between Q62Fondi_Ires and Q62Fondi_Ires(True) therefore comes
                ' entirely from how GetFieldlong treats that flag.
                Return GetFieldlong(Me(dt760_029.Q62Fondi_IresColumn), dt760_029.Q62Fondi_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This flag is a Short with a single property and no bolNegative overload. Unlike the
        ''' amount columns, it has no separate sign-aware read.
        ''' </summary>
        Public Property Q62Rip_Ires() As Short
            Get
                ' The getter does no range check. A value put in the column by another route,
                ' bypassing the setter above, is returned unchanged.
                Return GetFieldShort(Me(dt760_029.Q62Rip_IresColumn), dt760_029.Q62Rip_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' This is a substring test on the text of the value, not a list lookup. It still
                ' admits only 0 and 1, because no other Short prints as a substring of "0|1". For
                ' example, 10 gives "10" and -1 gives "-1", and both are rejected.
                If Not "0|1".Contains(Value.ToString()) Then
                    ' A rejected value only raises this dialog. No exception is thrown and the
                    ' column keeps bridator previous value, so a caller cannot tell from the setter
                    ' that the assignment was dropped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Q62Rip_Ires della tabella 760_029", Value.ToString()))
                Else
                    ' A value reaches the row only on this branch, so after this setter runs the
                    ' column holds 0, 1, or whatever it held before.
                    SetField(Me(dt760_029.Q62Rip_IresColumn), Value, dt760_029.Q62Rip_IresColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Each amount from here on follows the same pattern of a read/write property plus a
        ''' read-only overload with bolNegative. A new amount column should declare both, keeping
        ''' the Overloads keyword on each.
        ''' </summary>
        Public Overloads Property Q62PerdLim_Ires() As Long
            Get
                ' Passing False keeps this read identical to Q62PerdLim_Ires(False) below. The
                ' no-argument form can never pass True, so a caller that needs the flagged reading
                ' has to name the overload.
                Return GetFieldlong(Me(dt760_029.Q62PerdLim_IresColumn), dt760_029.Q62PerdLim_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' With Option Strict Off at the top of this file, a Decimal or Double assigned
                ' here is narrowed to Long implicitly, with halves rounded to even. So 7.5 is
                ' stored as 8 and 6.5 as 6, and a value beyond the Long range throws
                ' OverflowException before SetField runs.
                SetField(Me(dt760_029.Q62PerdLim_IresColumn), Value, dt760_029.Q62PerdLim_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB binds Q62PerdLim_Ires with no argument to the read/write property above and
        ''' Q62PerdLim_Ires(x) to this read-only one. An assignment to Q62PerdLim_Ires(True)
        ''' therefore does not compile.
        ''' </summary>
        Public Overloads ReadOnly Property Q62PerdLim_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62PerdLim_IresColumn), dt760_029.Q62PerdLim_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q62PerdPiena_Ires is bound to its own column object, separate from Q62PerdLim_Ires.
        ''' Writing one leaves the other unchanged, and nothing here keeps the two in step.
        ''' </summary>
        Public Overloads Property Q62PerdPiena_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62PerdPiena_IresColumn), dt760_029.Q62PerdPiena_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The new value goes to SetField with the column's name. The property neither
                ' compares it with the old value nor rejects any Long.
                SetField(Me(dt760_029.Q62PerdPiena_IresColumn), Value, dt760_029.Q62PerdPiena_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q62PerdPiena_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62PerdPiena_IresColumn), dt760_029.Q62PerdPiena_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q62StartUp_Ires and Q62Startup2_Ires below differ only by the trailing 2, not by case,
        ''' because VB identifiers are case-insensitive. Dropping the digit from the second name
        ''' would make it clash with this one.
        ''' </summary>
        Public Overloads Property Q62StartUp_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62StartUp_IresColumn), dt760_029.Q62StartUp_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Q62StartUp_IresColumn), Value, dt760_029.Q62StartUp_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q62StartUp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62StartUp_IresColumn), dt760_029.Q62StartUp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This pair repeats the PerdLim shape exactly, changing only the property name and the
        ''' column object. An amount copied from it must replace the column object in all three
        ''' calls, both as the cell and as the source of ColumnName.
        ''' </summary>
        Public Overloads Property Q62ACE_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62ACE_IresColumn), dt760_029.Q62ACE_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Q62ACE_IresColumn), Value, dt760_029.Q62ACE_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q62ACE_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62ACE_IresColumn), dt760_029.Q62ACE_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property Q62TerzoSettore_Ires() As Long
            Get
                ' Every other parameterless Long getter in this file also passes False here.
                ' Switching this one to True would make its default read disagree with its
                ' neighbours.
                Return GetFieldlong(Me(dt760_029.Q62TerzoSettore_IresColumn), dt760_029.Q62TerzoSettore_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Q62TerzoSettore_IresColumn), Value, dt760_029.Q62TerzoSettore_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q62TerzoSettore_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62TerzoSettore_IresColumn), dt760_029.Q62TerzoSettore_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q62Imponibile_Ires, Q62Imposta_Ires, Q62Detraz_Ires and Q62ImpNetta_Ires are separate
        ''' stored columns, and no property here derives one from another. A caller that changes one
        ''' must set any related amount itself.
        ''' </summary>
        Public Overloads Property Q62Imponibile_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62Imponibile_IresColumn), dt760_029.Q62Imponibile_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Q62Imponibile_IresColumn), Value, dt760_029.Q62Imponibile_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q62Imponibile_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62Imponibile_IresColumn), dt760_029.Q62Imponibile_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property Q62Imposta_Ires() As Long
            Get
                ' The tax amount is read on its own, and nothing links it to Q62Imponibile_Ires at
                ' read time either. The two can disagree if only one was updated.
                Return GetFieldlong(Me(dt760_029.Q62Imposta_IresColumn), dt760_029.Q62Imposta_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Setting this amount neither recomputes nor clears any other column of the row.
                ' SetField receives only this column's cell, value and name.
                SetField(Me(dt760_029.Q62Imposta_IresColumn), Value, dt760_029.Q62Imposta_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q62Imposta_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62Imposta_IresColumn), dt760_029.Q62Imposta_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is a separate column from Q62StartUp_Ires above, with its own getter, setter and
        ''' flagged overload. The two are never summed or copied into each other here.
        ''' </summary>
        Public Overloads Property Q62Startup2_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62Startup2_IresColumn), dt760_029.Q62Startup2_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Q62Startup2_IresColumn), Value, dt760_029.Q62Startup2_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q62Startup2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62Startup2_IresColumn), dt760_029.Q62Startup2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property Q62ErogLib_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62ErogLib_IresColumn), dt760_029.Q62ErogLib_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Q62ErogLib_IresColumn), Value, dt760_029.Q62ErogLib_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q62ErogLib_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62ErogLib_IresColumn), dt760_029.Q62ErogLib_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q62AltrDet_Ires and Q62Detraz_Ires below are independent columns. Any total that
        ''' includes both is computed outside these properties.
        ''' </summary>
        Public Overloads Property Q62AltrDet_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62AltrDet_IresColumn), dt760_029.Q62AltrDet_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Q62AltrDet_IresColumn), Value, dt760_029.Q62AltrDet_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q62AltrDet_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62AltrDet_IresColumn), dt760_029.Q62AltrDet_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property Q62Detraz_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62Detraz_IresColumn), dt760_029.Q62Detraz_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Q62Detraz_IresColumn), Value, dt760_029.Q62Detraz_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q62Detraz_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62Detraz_IresColumn), dt760_029.Q62Detraz_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property Q62ImpNetta_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62ImpNetta_IresColumn), dt760_029.Q62ImpNetta_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' A Long can hold negative amounts, and this setter stores them as given. The
                ' bolNegative overload below changes only what GetFieldlong is asked to do, not
                ' what is stored.
                SetField(Me(dt760_029.Q62ImpNetta_IresColumn), Value, dt760_029.Q62ImpNetta_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q62ImpNetta_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62ImpNetta_IresColumn), dt760_029.Q62ImpNetta_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property Q62CredImpRit_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62CredImpRit_IresColumn), dt760_029.Q62CredImpRit_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Q62CredImpRit_IresColumn), Value, dt760_029.Q62CredImpRit_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q62CredImpRit_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62CredImpRit_IresColumn), dt760_029.Q62CredImpRit_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property Q62AlloggiSoc_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62AlloggiSoc_IresColumn), dt760_029.Q62AlloggiSoc_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Q62AlloggiSoc_IresColumn), Value, dt760_029.Q62AlloggiSoc_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q62AlloggiSoc_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62AlloggiSoc_IresColumn), dt760_029.Q62AlloggiSoc_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property Q62AltriCre_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62AltriCre_IresColumn), dt760_029.Q62AltriCre_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Q62AltriCre_IresColumn), Value, dt760_029.Q62AltriCre_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q62AltriCre_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62AltriCre_IresColumn), dt760_029.Q62AltriCre_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property Q62ImpAcc_Ires() As Long
            Get
                ' This is the last pair in this file and follows the same shape. Its default read
                ' passes False, as the other amount getters do.
                Return GetFieldlong(Me(dt760_029.Q62ImpAcc_IresColumn), dt760_029.Q62ImpAcc_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Q62ImpAcc_IresColumn), Value, dt760_029.Q62ImpAcc_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Q62ImpAcc_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' Like every flagged overload in this file, this read-only form only forwards
                ' bolNegative. It reads the same cell as Q62ImpAcc_Ires and never writes.
                Return GetFieldlong(Me(dt760_029.Q62ImpAcc_IresColumn), dt760_029.Q62ImpAcc_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
