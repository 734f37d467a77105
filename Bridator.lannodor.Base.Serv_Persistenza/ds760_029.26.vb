' Gives each row of table 760_029 typed access to its columns, as part of the partial row class
' declared in the dataset. Every property goes through the same helpers. Getters take the row's
' current cell, found by indexing the row with the column object from dt760_029, and pass it with
' that column's name to GetFieldlong or GetFieldShort. Setters pass the cell, the new value and
' the name to SetField. Most numeric columns come as a pair: a read/write Long property, plus a
' read-only overload that takes bolNegative and forwards it to GetFieldlong. Rip_Bil is the one
' Short column and the only setter that checks its value before storing it.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_029
    Inherits DataSetBase

    Partial Public Class _760_029Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read-only form of A2022_Prov. It uses the same column lookup as the other getters and
        ''' hands bolNegative unchanged to GetFieldlong as a third argument, so any effect of the
        ''' flag is decided inside that helper, not here.
        ''' </summary>
        Public ReadOnly Property A2022_Prov(ByVal bolNegative As Boolean) As Long
            Get
                ' The cell and its name both come from the same column object, and ColumnName is
                ' read at run time. Renaming the column in the table definition therefore keeps
                ' this accessor in step without editing any string.
                Return GetFieldlong(Me(dt760_029.A2022_ProvColumn), dt760_029.A2022_ProvColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The parameterless A2022_Comuni reads and writes the column as a Long. It can sit beside
        ''' the bolNegative overload below because VB lets properties be overloaded by parameter
        ''' list.
        ''' </summary>
        Public Property A2022_Comuni() As Long
            Get
                Return GetFieldlong(Me(dt760_029.A2022_ComuniColumn), dt760_029.A2022_ComuniColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Every write goes through the shared SetField helper rather than assigning
                ' Me(column) directly. Changing how values are stored therefore means editing
                ' SetField, not each property.
                SetField(Me(dt760_029.A2022_ComuniColumn), Value, dt760_029.A2022_ComuniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads the same cell as the property above; only the extra bolNegative argument passed to
        ''' GetFieldlong differs.
        ''' </summary>
        Public ReadOnly Property A2022_Comuni(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.A2022_ComuniColumn), dt760_029.A2022_ComuniColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Med_Beni starts a run of Med_ columns that repeat the same getter, setter and overload
        ''' triple. When adding a column, copy one block and change every column reference in it. A
        ''' mismatch between the indexed cell and the passed name would read one column while naming
        ''' another.
        ''' </summary>
        Public Property Med_Beni() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Med_BeniColumn), dt760_029.Med_BeniColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Med_BeniColumn), Value, dt760_029.Med_BeniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as the other bolNegative readers: the flag is not interpreted here.
        ''' </summary>
        Public ReadOnly Property Med_Beni(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Med_BeniColumn), dt760_029.Med_BeniColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Med_ImmA10, Med_ImmAb and Med_Imm are three separate columns. Each property touches only
        ''' its own cell, and none of them is computed from the others in this class.
        ''' </summary>
        Public Property Med_ImmA10() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Med_ImmA10Column), dt760_029.Med_ImmA10Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Med_ImmA10Column), Value, dt760_029.Med_ImmA10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Med_ImmA10(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Med_ImmA10Column), dt760_029.Med_ImmA10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Separate column from Med_ImmA10 despite the similar name; check the column reference
        ''' when editing either block.
        ''' </summary>
        Public Property Med_ImmAb() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Med_ImmAbColumn), dt760_029.Med_ImmAbColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Med_ImmAbColumn), Value, dt760_029.Med_ImmAbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Med_ImmAb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Med_ImmAbColumn), dt760_029.Med_ImmAbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Med_Imm() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Med_ImmColumn), dt760_029.Med_ImmColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Med_ImmColumn), Value, dt760_029.Med_ImmColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Med_Imm(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Med_ImmColumn), dt760_029.Med_ImmColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Med_Altre follows the same Long pair pattern; nothing here restricts its range beyond
        ''' what the Long type and the helpers allow.
        ''' </summary>
        Public Property Med_Altre() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Med_AltreColumn), dt760_029.Med_AltreColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Med_AltreColumn), Value, dt760_029.Med_AltreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Med_Altre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Med_AltreColumn), dt760_029.Med_AltreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Med_Ricavi is stored and read exactly like the other Med_ amounts, with no validation in
        ''' the setter.
        ''' </summary>
        Public Property Med_Ricavi() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Med_RicaviColumn), dt760_029.Med_RicaviColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Med_RicaviColumn), Value, dt760_029.Med_RicaviColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Med_Ricavi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Med_RicaviColumn), dt760_029.Med_RicaviColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Med_IncRim() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Med_IncRimColumn), dt760_029.Med_IncRimColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Med_IncRimColumn), Value, dt760_029.Med_IncRimColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Med_IncRim(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Med_IncRimColumn), dt760_029.Med_IncRimColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike A2022_Prov, which has only the bolNegative reader in this class, Med_Prov has a
        ''' full read/write property as well as its overload.
        ''' </summary>
        Public Property Med_Prov() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Med_ProvColumn), dt760_029.Med_ProvColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Med_ProvColumn), Value, dt760_029.Med_ProvColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Med_Prov(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Med_ProvColumn), dt760_029.Med_ProvColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Med_Comuni mirrors A2022_Comuni: the same pair of accessors over its own column.
        ''' </summary>
        Public Property Med_Comuni() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Med_ComuniColumn), dt760_029.Med_ComuniColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Med_ComuniColumn), Value, dt760_029.Med_ComuniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Med_Comuni(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Med_ComuniColumn), dt760_029.Med_ComuniColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Rip_Bil is read with GetFieldShort and has no bolNegative overload, unlike the Long
        ''' columns around it.
        ''' </summary>
        Public Property Rip_Bil() As Short
            Get
                Return GetFieldShort(Me(dt760_029.Rip_BilColumn), dt760_029.Rip_BilColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The test is a substring check: Value.ToString() must occur inside "0|1". 0 gives
                ' "0" and 1 gives "1", and both are found. 2 gives "2" and -1 gives "-1", and
                ' neither is found. 10 gives "10", which is also rejected because "0|1" does not
                ' contain "10". A Short's text can never contain "|", so only 0 and 1 pass.
                If Not "0|1".Contains(Value.ToString()) Then
                    ' The rejection is reported in a modal message box. The setter blocks until
                    ' the user closes it, and no exception reaches the caller.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Rip_Bil della tabella 760_029", Value.ToString))
                    ' Leaving here skips SetField, so the cell keeps its previous value. A caller
                    ' that needs to know whether the write took effect must read Rip_Bil back.
                    Exit Property
                End If
                ' Reached only for 0 or 1, so this column never receives any other value through
                ' this property.
                SetField(Me(dt760_029.Rip_BilColumn), Value, dt760_029.Rip_BilColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The S117 to S120 columns each come in c1 and c4 variants, and every one uses the same
        ''' Long pair of read/write property and bolNegative reader.
        ''' </summary>
        Public Property S117_c1() As Long
            Get
                Return GetFieldlong(Me(dt760_029.S117_c1Column), dt760_029.S117_c1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.S117_c1Column), Value, dt760_029.S117_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S117_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.S117_c1Column), dt760_029.S117_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S117_c4 is a separate cell from S117_c1; the two accessors share nothing but the helper
        ''' calls.
        ''' </summary>
        Public Property S117_c4() As Long
            Get
                Return GetFieldlong(Me(dt760_029.S117_c4Column), dt760_029.S117_c4Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.S117_c4Column), Value, dt760_029.S117_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S117_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.S117_c4Column), dt760_029.S117_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same structure as the S117 block; when adding another S-numbered column, copy a whole
        ''' pair so the overload stays in step.
        ''' </summary>
        Public Property S118_c1() As Long
            Get
                Return GetFieldlong(Me(dt760_029.S118_c1Column), dt760_029.S118_c1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.S118_c1Column), Value, dt760_029.S118_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S118_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.S118_c1Column), dt760_029.S118_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S118_c4() As Long
            Get
                Return GetFieldlong(Me(dt760_029.S118_c4Column), dt760_029.S118_c4Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.S118_c4Column), Value, dt760_029.S118_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S118_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.S118_c4Column), dt760_029.S118_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S119 columns follow the same pattern with no range check in their setters.
        ''' </summary>
        Public Property S119_c1() As Long
            Get
                Return GetFieldlong(Me(dt760_029.S119_c1Column), dt760_029.S119_c1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.S119_c1Column), Value, dt760_029.S119_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S119_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.S119_c1Column), dt760_029.S119_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S119_c4() As Long
            Get
                Return GetFieldlong(Me(dt760_029.S119_c4Column), dt760_029.S119_c4Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.S119_c4Column), Value, dt760_029.S119_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S119_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.S119_c4Column), dt760_029.S119_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S120_c1 and S120_c4 close the run of S-numbered columns.
        ''' </summary>
        Public Property S120_c1() As Long
            Get
                Return GetFieldlong(Me(dt760_029.S120_c1Column), dt760_029.S120_c1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.S120_c1Column), Value, dt760_029.S120_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S120_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.S120_c1Column), dt760_029.S120_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S120_c4() As Long
            Get
                Return GetFieldlong(Me(dt760_029.S120_c4Column), dt760_029.S120_c4Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.S120_c4Column), Value, dt760_029.S120_c4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The last overload, like every bolNegative reader here, reads the current cell and leaves
        ''' the flag's meaning to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property S120_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.S120_c4Column), dt760_029.S120_c4Column.ColumnName, bolNegative)
            End Get
        End Property


    End Class

End Class
