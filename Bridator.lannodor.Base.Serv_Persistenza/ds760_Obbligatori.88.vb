' Typed accessors for one row of table 760_032 inside the ds760_Obbligatori dataset, built on
' DataRowBase. Every decimal column follows one pattern. A read/write property's getter reads the
' cell through the row's default indexer and passes it, with the column name, to GetFieldDec, and
' its setter hands the new value to SetField. A read-only overload of the same name adds a
' bolNegative flag that is forwarded unchanged to GetFieldDec. The one Short column, TipoCalcAcc,
' checks its value against a fixed list before storing it.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_032Row
        Inherits DataRowBase

        ''' <summary>
        ''' This is the parameterless form of the pair. The value read is whatever GetFieldDec
        ''' returns for the raw cell, so any conversion or null handling happens in DataRowBase
        ''' rather than here.
        ''' </summary>
        Public Property TotXRata_Ires() As Decimal
            Get
                TotXRata_Ires = GetFieldDec(Me(dt760_032.TotXRata_IresColumn), dt760_032.TotXRata_IresColumn.ColumnName)
            End Get

            Set(ByVal Value As Decimal)
                ' The setter passes the cell, the new value and the column name to SetField and
                ' does nothing else, so whether a write is accepted is decided inside DataRowBase.
                SetField(Me(dt760_032.TotXRata_IresColumn), Value, dt760_032.TotXRata_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overloading on a Boolean lets callers write TotXRata_Ires(True) or TotXRata_Ires(False)
        ''' inside an expression. The flag is not interpreted in this class; it only becomes the
        ''' third argument to GetFieldDec. There is no setter, so writes must go through the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property TotXRata_Ires(ByVal bolNegative As Boolean) As Decimal
            Get
                TotXRata_Ires = GetFieldDec(Me(dt760_032.TotXRata_IresColumn), dt760_032.TotXRata_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This has the same getter and setter shape as TotXRata_Ires, bound to
        ''' TotXRata_MaggColumn. Both properties of the pair address that one column, so swapping
        ''' the column object means changing all three references together.
        ''' </summary>
        Public Property TotXRata_Magg() As Decimal
            Get
                TotXRata_Magg = GetFieldDec(Me(dt760_032.TotXRata_MaggColumn), dt760_032.TotXRata_MaggColumn.ColumnName)
            End Get

            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.TotXRata_MaggColumn), Value, dt760_032.TotXRata_MaggColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotXRata_Magg(ByVal bolNegative As Boolean) As Decimal
            Get
                TotXRata_Magg = GetFieldDec(Me(dt760_032.TotXRata_MaggColumn), dt760_032.TotXRata_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The column used here is TotXRata_AddIResColumn, spelled as the property is. Ac2AddIres
        ''' further down reads a different column, so the two are not aliases of one value.
        ''' </summary>
        Public Property TotXRata_AddIRes() As Decimal
            Get
                TotXRata_AddIRes = GetFieldDec(Me(dt760_032.TotXRata_AddIResColumn), dt760_032.TotXRata_AddIResColumn.ColumnName)
            End Get

            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.TotXRata_AddIResColumn), Value, dt760_032.TotXRata_AddIResColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotXRata_AddIRes(ByVal bolNegative As Boolean) As Decimal
            Get
                TotXRata_AddIRes = GetFieldDec(Me(dt760_032.TotXRata_AddIResColumn), dt760_032.TotXRata_AddIResColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpSos18_RT_3 follows the same pattern. Its getter, setter and flagged overload all
        ''' point at ImpSos18_RT_3Column and at nothing else.
        ''' </summary>
        Public Property ImpSos18_RT_3() As Decimal
            Get
                ImpSos18_RT_3 = GetFieldDec(Me(dt760_032.ImpSos18_RT_3Column), dt760_032.ImpSos18_RT_3Column.ColumnName)
            End Get

            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos18_RT_3Column), Value, dt760_032.ImpSos18_RT_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSos18_RT_3(ByVal bolNegative As Boolean) As Decimal
            Get
                ImpSos18_RT_3 = GetFieldDec(Me(dt760_032.ImpSos18_RT_3Column), dt760_032.ImpSos18_RT_3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotSal is stored in its own column and is read back as stored. No property in this row
        ''' derives it from other columns, so a caller that wants it to match other figures must set
        ''' it explicitly.
        ''' </summary>
        Public Property TotSal() As Decimal
            Get
                TotSal = GetFieldDec(Me(dt760_032.TotSalColumn), dt760_032.TotSalColumn.ColumnName)
            End Get

            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.TotSalColumn), Value, dt760_032.TotSalColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotSal(ByVal bolNegative As Boolean) As Decimal
            Get
                TotSal = GetFieldDec(Me(dt760_032.TotSalColumn), dt760_032.TotSalColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotCreDimI() As Decimal
            Get
                TotCreDimI = GetFieldDec(Me(dt760_032.TotCreDimIColumn), dt760_032.TotCreDimIColumn.ColumnName)
            End Get

            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.TotCreDimIColumn), Value, dt760_032.TotCreDimIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCreDimI(ByVal bolNegative As Boolean) As Decimal
            Get
                TotCreDimI = GetFieldDec(Me(dt760_032.TotCreDimIColumn), dt760_032.TotCreDimIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotVersI is an independent stored value. Writing it through this setter changes no other
        ''' column in this class, including TotVers.
        ''' </summary>
        Public Property TotVersI() As Decimal
            Get
                TotVersI = GetFieldDec(Me(dt760_032.TotVersIColumn), dt760_032.TotVersIColumn.ColumnName)
            End Get

            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.TotVersIColumn), Value, dt760_032.TotVersIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotVersI(ByVal bolNegative As Boolean) As Decimal
            Get
                TotVersI = GetFieldDec(Me(dt760_032.TotVersIColumn), dt760_032.TotVersIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Ac2 group, from Ac2Irpeg through Ac2AddIres, repeats the pattern column by column.
        ''' Each setter writes only its own cell, and nothing in this class recomputes TotAccII when
        ''' one of them changes.
        ''' </summary>
        Public Property Ac2Irpeg() As Decimal
            Get
                Ac2Irpeg = GetFieldDec(Me(dt760_032.Ac2IrpegColumn), dt760_032.Ac2IrpegColumn.ColumnName)
            End Get

            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.Ac2IrpegColumn), Value, dt760_032.Ac2IrpegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac2Irpeg(ByVal bolNegative As Boolean) As Decimal
            Get
                Ac2Irpeg = GetFieldDec(Me(dt760_032.Ac2IrpegColumn), dt760_032.Ac2IrpegColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac2Irap() As Decimal
            Get
                Ac2Irap = GetFieldDec(Me(dt760_032.Ac2IrapColumn), dt760_032.Ac2IrapColumn.ColumnName)
            End Get

            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.Ac2IrapColumn), Value, dt760_032.Ac2IrapColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac2Irap(ByVal bolNegative As Boolean) As Decimal
            Get
                Ac2Irap = GetFieldDec(Me(dt760_032.Ac2IrapColumn), dt760_032.Ac2IrapColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac2QuadroM() As Decimal
            Get
                Ac2QuadroM = GetFieldDec(Me(dt760_032.Ac2QuadroMColumn), dt760_032.Ac2QuadroMColumn.ColumnName)
            End Get

            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.Ac2QuadroMColumn), Value, dt760_032.Ac2QuadroMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac2QuadroM(ByVal bolNegative As Boolean) As Decimal
            Get
                Ac2QuadroM = GetFieldDec(Me(dt760_032.Ac2QuadroMColumn), dt760_032.Ac2QuadroMColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac2Q49() As Decimal
            Get
                Ac2Q49 = GetFieldDec(Me(dt760_032.Ac2Q49Column), dt760_032.Ac2Q49Column.ColumnName)
            End Get

            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.Ac2Q49Column), Value, dt760_032.Ac2Q49Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac2Q49(ByVal bolNegative As Boolean) As Decimal
            Get
                Ac2Q49 = GetFieldDec(Me(dt760_032.Ac2Q49Column), dt760_032.Ac2Q49Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac2MaggIres() As Decimal
            Get
                Ac2MaggIres = GetFieldDec(Me(dt760_032.Ac2MaggIresColumn), dt760_032.Ac2MaggIresColumn.ColumnName)
            End Get

            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.Ac2MaggIresColumn), Value, dt760_032.Ac2MaggIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac2MaggIres(ByVal bolNegative As Boolean) As Decimal
            Get
                Ac2MaggIres = GetFieldDec(Me(dt760_032.Ac2MaggIresColumn), dt760_032.Ac2MaggIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac2AddIres() As Decimal
            Get
                Ac2AddIres = GetFieldDec(Me(dt760_032.Ac2AddIresColumn), dt760_032.Ac2AddIresColumn.ColumnName)
            End Get

            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.Ac2AddIresColumn), Value, dt760_032.Ac2AddIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac2AddIres(ByVal bolNegative As Boolean) As Decimal
            Get
                Ac2AddIres = GetFieldDec(Me(dt760_032.Ac2AddIresColumn), dt760_032.Ac2AddIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotAccII is read and written like any other decimal column here, so its value is
        ''' whatever was last assigned, not a sum taken from the Ac2 properties.
        ''' </summary>
        Public Property TotAccII() As Decimal
            Get
                TotAccII = GetFieldDec(Me(dt760_032.TotAccIIColumn), dt760_032.TotAccIIColumn.ColumnName)
            End Get

            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.TotAccIIColumn), Value, dt760_032.TotAccIIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotAccII(ByVal bolNegative As Boolean) As Decimal
            Get
                TotAccII = GetFieldDec(Me(dt760_032.TotAccIIColumn), dt760_032.TotAccIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotCreDimII() As Decimal
            Get
                TotCreDimII = GetFieldDec(Me(dt760_032.TotCreDimIIColumn), dt760_032.TotCreDimIIColumn.ColumnName)
            End Get

            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.TotCreDimIIColumn), Value, dt760_032.TotCreDimIIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCreDimII(ByVal bolNegative As Boolean) As Decimal
            Get
                TotCreDimII = GetFieldDec(Me(dt760_032.TotCreDimIIColumn), dt760_032.TotCreDimIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotVersII() As Decimal
            Get
                TotVersII = GetFieldDec(Me(dt760_032.TotVersIIColumn), dt760_032.TotVersIIColumn.ColumnName)
            End Get

            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.TotVersIIColumn), Value, dt760_032.TotVersIIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotVersII(ByVal bolNegative As Boolean) As Decimal
            Get
                TotVersII = GetFieldDec(Me(dt760_032.TotVersIIColumn), dt760_032.TotVersIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotVers is stored as bridator own column and is not computed from TotVersI and TotVersII
        ''' here. Nothing in this row keeps it equal to their sum.
        ''' </summary>
        Public Property TotVers() As Decimal
            Get
                TotVers = GetFieldDec(Me(dt760_032.TotVersColumn), dt760_032.TotVersColumn.ColumnName)
            End Get

            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.TotVersColumn), Value, dt760_032.TotVersColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged overload of TotVers reads the same stored column as the property above it.
        ''' Like that property, it ignores TotVersI and TotVersII.
        ''' </summary>
        Public ReadOnly Property TotVers(ByVal bolNegative As Boolean) As Decimal
            Get
                TotVers = GetFieldDec(Me(dt760_032.TotVersColumn), dt760_032.TotVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TipoCalcAcc is read through GetFieldShort rather than GetFieldDec. Unlike every decimal
        ''' column in this row, it has no bolNegative overload.
        ''' </summary>
        Public Property TipoCalcAcc() As Short
            Get
                TipoCalcAcc = GetFieldShort(Me(dt760_032.TipoCalcAccColumn), dt760_032.TipoCalcAccColumn.ColumnName)
            End Get

            Set(ByVal value As Short)
                ' This is a substring test on the text "0|1|2", yet it still admits only 0, 1
                ' and 2. A Short's text never contains the separator, and no negative or
                ' multi-digit value appears in the list. If a multi-digit code is ever added,
                ' bridator separate digits would pass too. For example, adding 35 would also let 3
                ' and 5 through, so recheck the test whenever the list changes.
                If "0|1|2".Contains(value.ToString()) = False Then
                    ' A rejected value shows a modal message box naming the value, the column and
                    ' table 760_032, and it waits until the user closes the box. No exception is
                    ' raised, so the caller carries on as if the assignment had worked.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoCalcAcc della tabella 760_032", value.ToString))
                    ' Leaving the setter here keeps the cell's previous value. Assigning 3 gives
                    ' "3", which is not found in "0|1|2", so the message is shown and the cell is
                    ' unchanged. Assigning 12 gives "12", which is not a substring either because
                    ' the text holds "1|2", so it is rejected too. Assigning 1 finds "1" and falls
                    ' through to SetField.
                    Exit Property
                End If
                ' Only values that passed the list check reach this call. It receives the Short
                ' itself, not the text form used for the check.
                SetField(Me(dt760_032.TipoCalcAccColumn), value, dt760_032.TipoCalcAccColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
